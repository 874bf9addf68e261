Imports Microsoft.VisualBasic
Imports System
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the trial counter, then fills the question table and shows the first random question;
    ''' the table must be filled before butAnswer can look up SideB.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim b
        ' On a new form Democount starts empty, so this makes it 1, and that is the value written
        ' to the file below.
        Democount = Democount + 1
        PlaceCounter = 1
        PlaceCounter2 = 1

        Dim reader As System.IO.StreamReader

        ' First run: create the counter file holding one line so the read loop below always has
        ' something to read.
        If My.Computer.FileSystem.FileExists("C:\zobedn3.TXT") = False Then
            Dim sw As StreamWriter = File.AppendText("C:\zobedn3.TXT")
            sw.WriteLine(Democount)
            sw.Close()
        End If

        ' The reader opens the file allowing others only to read it, so it has to be closed before
        ' either append further down.
        reader = IO.File.OpenText("C:\zobedn3.TXT")

        ' Reads every line; when the loop ends, b holds the last line, which the branch below
        ' uses.
        While reader.Peek <> -1
            b = reader.ReadLine()
            ' The line is compared as a number, so any stored value of 5 or more stops the program
            ' right away; End ends the process without running the rest of Load.
            If b >= 5 Then
                MsgBox("The trial version evaluation period has ended. Please go to http://downloads.example/motormath/index.htm and download the full version.")
                End
            End If
        End While

        ' Closing here releases the file so that File.AppendText can open it for writing.
        reader.Close()

        ' One of these branches appends another line to the counter file, so the file grows by one
        ' line on each run that gets this far.
        If b = False Then
            Dim sw As StreamWriter = File.AppendText("C:\zobedn3.TXT")
            sw.WriteLine(Democount)
            sw.Close()
        ElseIf b = True Then
            Dim swp As StreamWriter = File.AppendText("C:\zobedn3.TXT")
            swp.WriteLine(Democount + b)
            swp.Close()
        End If

        ' A new form starts with no race running, so the first answer press will start the timing.
        holdStartNumber = 1

        ' The picker draws indexes 1 to NumberCards, so this must equal the highest index filled
        ' below. Adding a question means adding both a SideA and a SideB entry and raising this
        ' count.
        NumberCards = 231


        '001 adding if you though of enter it here 
        SideA(1) = "          1 + 0 = ?"
        ' Each SideB entry is the answer padded with leading spaces; butAnswer trims it before
        ' comparing, so only the digits have to match what is typed. The SideA padding only
        ' changes how the question sits in the label.
        SideB(1) = "            1"

        SideA(2) = "          2 + 0 = ?"
        SideB(2) = "            2"

        SideA(3) = "          0 + 3 = ?"
        SideB(3) = "            3"

        SideA(4) = "          0 + 4 = ?"
        SideB(4) = "            4"

        SideA(5) = "          0 + 5 = ?"
        SideB(5) = "            5"

        SideA(6) = "          6 + 0 = ?"
        SideB(6) = "            6"

        SideA(7) = "          7 + 0 = ?"
        SideB(7) = "            7"

        SideA(8) = "          0 + 8 = ?"
        SideB(8) = "            8"

        SideA(9) = "          0 + 9 = ?"
        SideB(9) = "            9"

        ' From index 10 each string carries one leading space fewer.
        SideA(10) = "         1 + 1 = ?"
        SideB(10) = "           2"

        SideA(11) = "         1 + 2 = ?"
        SideB(11) = "           3"

        SideA(12) = "         3 + 1 = ?"
        SideB(12) = "           4"

        SideA(13) = "         4 + 1 = ?"
        SideB(13) = "           5"

        SideA(14) = "         1 + 5 = ?"
        SideB(14) = "           6"

        SideA(15) = "         1 + 6 = ?"
        SideB(15) = "           7"

        SideA(16) = "         1 + 7 = ?"
        SideB(16) = "           8"

        SideA(17) = "         8 + 1 = ?"
        SideB(17) = "           9"

        SideA(18) = "         9 + 1 = ?"
        SideB(18) = "           10"

        SideA(19) = "         2 + 1 = ?"
        SideB(19) = "           3"

        SideA(20) = "         2 + 2 = ?"
        SideB(20) = "           4"

        SideA(21) = "         2 + 3 = ?"
        SideB(21) = "           5"

        SideA(22) = "         2 + 4 = ?"
        SideB(22) = "           6"

        SideA(23) = "         5 + 2 = ?"
        SideB(23) = "           7"

        SideA(24) = "         6 + 2 = ?"
        SideB(24) = "           8"

        SideA(25) = "         7 + 2 = ?"
        SideB(25) = "           9"

        SideA(26) = "         2 + 8 = ?"
        SideB(26) = "           10"

        SideA(27) = "         2 + 9 = ?"
        SideB(27) = "           11"

        SideA(28) = "         1 + 3 = ?"
        SideB(28) = "           4"

        ' This sum also appears at index 21; a question stored at two indexes is picked twice as
        ' often as one stored once.
        SideA(29) = "         2 + 3 = ?"
        SideB(29) = "           5"

        SideA(30) = "         3 + 3 = ?"
        SideB(30) = "           6"

        SideA(31) = "         3 + 4 = ?"
        SideB(31) = "           7"

        SideA(32) = "         3 + 5 = ?"
        SideB(32) = "           8"

        SideA(33) = "         3 + 6 = ?"
        SideB(33) = "           9"

        SideA(34) = "         3 + 7 = ?"
        SideB(34) = "           10"

        SideA(35) = "         3 + 8 = ?"
        SideB(35) = "           11"

        SideA(36) = "         3 + 9 = ?"
        SideB(36) = "           12"

        SideA(37) = "         1 + 4 = ?"
        SideB(37) = "           5"

        SideA(38) = "         2 + 4 = ?"
        SideB(38) = "           6"

        SideA(39) = "         3 + 4 = ?"
        SideB(39) = "           7"

        SideA(40) = "         4 + 4 = ?"
        SideB(40) = "           8"

        SideA(41) = "         4 + 5 = ?"
        SideB(41) = "           9"

        SideA(42) = "         4 + 6 = ?"
        SideB(42) = "           10"

        SideA(43) = "         4 + 7 = ?"
        SideB(43) = "           11"

        SideA(44) = "         4 + 8 = ?"
        SideB(44) = "           12"

        SideA(45) = "         4 + 9 = ?"
        SideB(45) = "           13"

        SideA(46) = "         1 + 5 = ?"
        SideB(46) = "           6"

        SideA(47) = "         2 + 5 = ?"
        SideB(47) = "           7"

        SideA(48) = "         3 + 5 = ?"
        SideB(48) = "           8"

        SideA(49) = "         4 + 5 = ?"
        SideB(49) = "           9"

        SideA(50) = "         5 + 5 = ?"
        SideB(50) = "           10"

        SideA(51) = "         5 + 6 = ?"
        SideB(51) = "           11"

        SideA(52) = "         5 + 7 = ?"
        SideB(52) = "           12"

        SideA(53) = "         5 + 8 = ?"
        SideB(53) = "           13"

        SideA(54) = "         5 + 9 = ?"
        SideB(54) = "           14"

        SideA(55) = "         1 + 6 = ?"
        SideB(55) = "           7"

        SideA(56) = "         2 + 6 = ?"
        SideB(56) = "           8"

        SideA(57) = "         3 + 6 = ?"
        SideB(57) = "           9"

        SideA(58) = "         4 + 6 = ?"
        SideB(58) = "           10"

        SideA(59) = "         5 + 6 = ?"
        SideB(59) = "           11"

        SideA(60) = "         6 + 6 = ?"
        SideB(60) = "           12"

        SideA(61) = "         6 + 7 = ?"
        SideB(61) = "           13"

        SideA(62) = "         6 + 8 = ?"
        SideB(62) = "           14"

        SideA(63) = "         6 + 9 = ?"
        SideB(63) = "           15"

        SideA(64) = "         1 + 7 = ?"
        SideB(64) = "           8"

        SideA(65) = "         2 + 7 = ?"
        SideB(65) = "           9"

        SideA(66) = "         3 + 7 = ?"
        SideB(66) = "           10"

        SideA(67) = "         4 + 7 = ?"
        SideB(67) = "           11"

        SideA(68) = "         5 + 7 = ?"
        SideB(68) = "           12"

        SideA(69) = "         6 + 7 = ?"
        SideB(69) = "           13"

        SideA(70) = "         7 + 7 = ?"
        SideB(70) = "           14"

        SideA(71) = "         7 + 8 = ?"
        SideB(71) = "           15"

        SideA(72) = "         7 + 9 = ?"
        SideB(72) = "           16"

        SideA(73) = "         1 + 8 = ?"
        SideB(73) = "           9"

        SideA(74) = "         2 + 8 = ?"
        SideB(74) = "           10"

        SideA(75) = "         3 + 8 = ?"
        SideB(75) = "           11"

        SideA(76) = "         4 + 8 = ?"
        SideB(76) = "           12"

        SideA(77) = "         5 + 8 = ?"
        SideB(77) = "           13"

        SideA(78) = "         6 + 8 = ?"
        SideB(78) = "           14"

        SideA(79) = "         7 + 8 = ?"
        SideB(79) = "           15"

        SideA(80) = "         8 + 8 = ?"
        SideB(80) = "           16"

        SideA(81) = "         8 + 9 = ?"
        SideB(81) = "           17"

        SideA(82) = "         1 + 9 = ?"
        SideB(82) = "           10"

        SideA(83) = "         2 + 9 = ?"
        SideB(83) = "           11"

        SideA(84) = "         3 + 9 = ?"
        SideB(84) = "           12"

        SideA(85) = "         4 + 9 = ?"
        SideB(85) = "           13"

        SideA(86) = "         5 + 9 = ?"
        SideB(86) = "           14"

        SideA(87) = "         6 + 9 = ?"
        SideB(87) = "           15"

        SideA(88) = "         7 + 9 = ?"
        SideB(88) = "           16"

        SideA(89) = "         8 + 9 = ?"
        SideB(89) = "           17"

        SideA(90) = "         9 + 9 = ?"
        SideB(90) = "           18"

        SideA(91) = "         1 + 10 = ?"
        SideB(91) = "           11"

        SideA(92) = "         2 + 10 = ?"
        SideB(92) = "           12"

        SideA(93) = "         3 + 10 = ?"
        SideB(93) = "           13"

        SideA(94) = "         4 + 10 = ?"
        SideB(94) = "           14"

        SideA(95) = "         5 + 10 = ?"
        SideB(95) = "           15"

        SideA(96) = "         6 + 10 = ?"
        SideB(96) = "           16"

        SideA(97) = "         7 + 10 = ?"
        SideB(97) = "           17"

        SideA(98) = "         8 + 10 = ?"
        SideB(98) = "           18"

        SideA(99) = "         9 + 10 = ?"
        SideB(99) = "           19"

        ' From index 100 the leading padding drops by one more space, where the question text gets
        ' longer.
        SideA(100) = "        10 + 10 = ?"
        SideB(100) = "          20"

        SideA(101) = "        1 + 11 = ?"
        SideB(101) = "          12"

        SideA(102) = "        2 + 11 = ?"
        SideB(102) = "          13"

        SideA(103) = "        3 + 11 = ?"
        SideB(103) = "          14"

        SideA(104) = "        4 + 11 = ?"
        SideB(104) = "          15"

        SideA(105) = "        5 + 11 = ?"
        SideB(105) = "          16"

        SideA(106) = "        6 + 11 = ?"
        SideB(106) = "          17"

        SideA(107) = "        7 + 11 = ?"
        SideB(107) = "          18"

        SideA(108) = "        8 + 11 = ?"
        SideB(108) = "          19"

        SideA(109) = "        9 + 11 = ?"
        SideB(109) = "          20"

        SideA(110) = "        10 + 11 = ?"
        SideB(110) = "          21"

        SideA(111) = "        11 + 11 = ?"
        SideB(111) = "          22"

        SideA(112) = "        1 + 12 = ?"
        SideB(112) = "          13"

        SideA(113) = "        2 + 12 = ?"
        SideB(113) = "          14"

        SideA(114) = "        3 + 12 = ?"
        SideB(114) = "          15"

        SideA(115) = "        4 + 12 = ?"
        SideB(115) = "          16"

        SideA(116) = "        5 + 12 = ?"
        SideB(116) = "          17"

        SideA(117) = "        6 + 12 = ?"
        SideB(117) = "          18"

        SideA(118) = "        7 + 12 = ?"
        SideB(118) = "          19"

        SideA(119) = "        8 + 12 = ?"
        SideB(119) = "          20"

        SideA(120) = "        9 + 12 = ?"
        SideB(120) = "          21"

        SideA(121) = "        10 + 12 = ?"
        SideB(121) = "          22"

        SideA(122) = "        11 + 12 = ?"
        SideB(122) = "          23"

        SideA(123) = "        12 + 12 = ?"
        SideB(123) = "          24"

        SideA(124) = "        1 + 13 = ?"
        SideB(124) = "          14"

        SideA(125) = "        2 + 13 = ?"
        SideB(125) = "          15"

        SideA(126) = "        3 + 13 = ?"
        SideB(126) = "          16"

        SideA(127) = "        4 + 13 = ?"
        SideB(127) = "          17"

        SideA(128) = "        5 + 13 = ?"
        SideB(128) = "          18"

        SideA(129) = "        6 + 13 = ?"
        SideB(129) = "          19"

        SideA(130) = "        7 + 13 = ?"
        SideB(130) = "          20"

        SideA(131) = "        13 + 8 = ?"
        SideB(131) = "          21"

        SideA(132) = "        13 + 9 = ?"
        SideB(132) = "          22"

        SideA(133) = "        13 + 10 = ?"
        SideB(133) = "          23"

        SideA(134) = "        1 + 14 = ?"
        SideB(134) = "          15"

        SideA(135) = "        2 + 14 = ?"
        SideB(135) = "          16"

        SideA(136) = "        14 + 3 = ?"
        SideB(136) = "          17"

        SideA(137) = "        14 + 4 = ?"
        SideB(137) = "          18"

        SideA(138) = "        5 + 14 = ?"
        SideB(138) = "          19"

        SideA(139) = "        6 + 14 = ?"
        SideB(139) = "          20"

        SideA(140) = "        7 + 14 = ?"
        SideB(140) = "          21"

        SideA(141) = "        14 + 8 = ?"
        SideB(141) = "          22"

        SideA(142) = "        9 + 14 = ?"
        SideB(142) = "          23"

        SideA(143) = "        14 + 10 = ?"
        SideB(143) = "          24"

        SideA(144) = "        1 + 15 = ?"
        SideB(144) = "          16"

        SideA(145) = "        2 + 15 = ?"
        SideB(145) = "          17"

        SideA(146) = "        15 + 3 = ?"
        SideB(146) = "          18"

        SideA(147) = "        4 + 15 = ?"
        SideB(147) = "          19"

        SideA(148) = "        5 + 15 = ?"
        SideB(148) = "          20"

        SideA(149) = "        15 + 6 = ?"
        SideB(149) = "          21"

        SideA(150) = "        15 + 7 = ?"
        SideB(150) = "          22"

        SideA(151) = "        15 + 8 = ?"
        SideB(151) = "          23"

        SideA(152) = "        9 + 15 = ?"
        SideB(152) = "          24"

        SideA(153) = "        10 + 15 = ?"
        SideB(153) = "          25"

        SideA(154) = "        0 + 16 = ?"
        SideB(154) = "          16"

        SideA(155) = "        16 + 3 = ?"
        SideB(155) = "          19"

        SideA(156) = "        16 + 4 = ?"
        SideB(156) = "          20"

        SideA(157) = "        16 + 5 = ?"
        SideB(157) = "          21"

        SideA(158) = "        16 + 6 = ?"
        SideB(158) = "          22"

        SideA(159) = "        16 + 7 = ?"
        SideB(159) = "          23"

        SideA(160) = "        8 + 16 = ?"
        SideB(160) = "          24"

        SideA(161) = "        9 + 16 = ?"
        SideB(161) = "          25"

        SideA(162) = "        16 + 16 = ?"
        SideB(162) = "          32"

        SideA(163) = "        17 + 0 = ?"
        SideB(163) = "          17"

        SideA(164) = "        3 + 17 = ?"
        SideB(164) = "          20"

        SideA(165) = "        17 + 4 = ?"
        SideB(165) = "          21"

        SideA(166) = "        17 + 5 = ?"
        SideB(166) = "          22"

        SideA(167) = "        17 + 17 = ?"
        SideB(167) = "          34"

        SideA(168) = "        18 + 3 = ?"
        SideB(168) = "          21"

        SideA(169) = "        5 + 18 = ?"
        SideB(169) = "          23"

        SideA(170) = "        18 + 10 = ?"
        SideB(170) = "          28"

        SideA(171) = "        18 + 18 = ?"
        SideB(171) = "          36"

        SideA(172) = "        18 + 17 = ?"
        SideB(172) = "          35"

        SideA(173) = "        16 + 18 = ?"
        SideB(173) = "          34"

        SideA(174) = "        19 + 2 = ?"
        SideB(174) = "          21"

        SideA(175) = "        19 + 4 = ?"
        SideB(175) = "          23"

        SideA(176) = "        5 + 19 = ?"
        SideB(176) = "          24"

        SideA(177) = "        6 + 19 = ?"
        SideB(177) = "          25"

        SideA(178) = "        7 + 19 = ?"
        SideB(178) = "          26"

        SideA(179) = "        19 + 10 = ?"
        SideB(179) = "          29"

        SideA(180) = "        19 + 16 = ?"
        SideB(180) = "          35"

        SideA(181) = "        19 + 19 = ?"
        SideB(181) = "          38"

        SideA(182) = "        20 + 19 = ?"
        SideB(182) = "          39"

        SideA(183) = "        19 + 22 = ?"
        SideB(183) = "          41"

        SideA(184) = "        19 + 23 = ?"
        SideB(184) = "          42"

        SideA(185) = "        19 + 25 = ?"
        SideB(185) = "          44"

        SideA(186) = "        20 + 10 = ?"
        SideB(186) = "          30"

        SideA(187) = "        20 + 26 = ?"
        SideB(187) = "          46"

        SideA(188) = "        20 + 27 = ?"
        SideB(188) = "          47"

        SideA(189) = "        21 + 22 = ?"
        SideB(189) = "          43"

        SideA(190) = "        21 + 30 = ?"
        SideB(190) = "          51"

        SideA(191) = "        21 + 31 = ?"
        SideB(191) = "          52"

        SideA(192) = "        21 + 32 = ?"
        SideB(192) = "          53"

        SideA(193) = "        21 + 33 = ?"
        SideB(193) = "          54"

        SideA(194) = "        21 + 34 = ?"
        SideB(194) = "          55"

        SideA(195) = "        35 + 21 = ?"
        SideB(195) = "          56"

        SideA(196) = "        22 + 0 = ?"
        SideB(196) = "          22"

        SideA(197) = "        1 + 22 = ?"
        SideB(197) = "          23"

        SideA(198) = "        22 + 3 = ?"
        SideB(198) = "          25"

        SideA(199) = "        5 + 22 = ?"
        SideB(199) = "          27"

        SideA(200) = "        22 + 6 = ?"
        SideB(200) = "          28"

        SideA(201) = "        22 + 41 = ?"
        SideB(201) = "          63"

        SideA(202) = "        23 + 23 = ?"
        SideB(202) = "          46"

        SideA(203) = "        23 + 24 = ?"
        SideB(203) = "          47"

        SideA(204) = "        23 + 25 = ?"
        SideB(204) = "          48"

        SideA(205) = "        26 + 23 = ?"
        SideB(205) = "          49"

        SideA(206) = "        23 + 27 = ?"
        SideB(206) = "          50"

        SideA(207) = "        23 + 28 = ?"
        SideB(207) = "          51"

        SideA(208) = "        24 + 24 = ?"
        SideB(208) = "          48"

        SideA(209) = "        24 + 25 = ?"
        SideB(209) = "          49"

        SideA(210) = "        24 + 26 = ?"
        SideB(210) = "          50"

        SideA(211) = "        24 + 30 = ?"
        SideB(211) = "          54"

        SideA(212) = "        30 + 30 = ?"
        SideB(212) = "          60"

        SideA(213) = "        30 + 32 = ?"
        SideB(213) = "          62"

        SideA(214) = "        32 + 32 = ?"
        SideB(214) = "          64"

        SideA(215) = "        33 + 32 = ?"
        SideB(215) = "          65"

        SideA(216) = "        32 + 34 = ?"
        SideB(216) = "          66"

        SideA(217) = "        32 + 35 = ?"
        SideB(217) = "          67"

        SideA(218) = "        36 + 32 = ?"
        SideB(218) = "          68"

        SideA(219) = "        40 + 41 = ?"
        SideB(219) = "          81"

        SideA(220) = "        42 + 40 = ?"
        SideB(220) = "          82"

        SideA(221) = "        43 + 40 = ?"
        SideB(221) = "          83"

        SideA(222) = "        45 + 40 = ?"
        SideB(222) = "          85"

        SideA(223) = "        46 + 2 = ?"
        SideB(223) = "          48"

        SideA(224) = "        46 + 44 = ?"
        SideB(224) = "          90"

        SideA(225) = "        46 + 47 = ?"
        SideB(225) = "          93"

        SideA(226) = "        48 + 46 = ?"
        SideB(226) = "          94"

        SideA(227) = "        46 + 8 = ?"
        SideB(227) = "          54"

        SideA(228) = "        10 + 46 = ?"
        SideB(228) = "          56"

        SideA(229) = "        46 + 12 = ?"
        SideB(229) = "          58"

        SideA(230) = "        46 + 13 = ?"
        SideB(230) = "          59"

        ' Index 231 is the last entry and matches NumberCards; index 0 is never filled or drawn.
        SideA(231) = "        47 + 47 = ?"
        SideB(231) = "          94"


        Subscript = 1

        ' Randomize seeds Rnd from the system timer, so each run starts with a different sequence
        ' of questions.
        Randomize()
        ' Rnd returns a value in [0, 1), so Fix(231 * Rnd) falls in 0 to 230 and adding 1 gives 1
        ' to 231. For example, Rnd = 0.5 gives 115.5, then 115, then index 116.
        Subscript = Fix(NumberCards * Rnd()) + 1

        ' Only the question is shown; the answer stays in SideB(Subscript) until butAnswer
        ' compares against it.
        lblQuestion.Text = SideA(Subscript)

    End Sub


    ''' <summary>
    ''' Closes the form, which ends the program when this is the main form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handles every answer press: it starts the race on the first press, then either moves to a
    ''' new question or calls cars2.
    ''' </summary>
    Private Sub butAnswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAnswer.Click

        ' The first press of a race starts Timer1 and the stopwatch, so the time counts from the
        ' first answer rather than from when the form opened; setting 2 stops later presses from
        ' starting them again.
        If holdStartNumber = 1 Then
            Timer1.Enabled = True
            stpWatchInfo.Start()
            holdStartNumber = 2
            TextBox1.Focus()
        End If

        ' The trimmed answer must equal the typed text exactly. For SideB(12) = "           4" the
        ' trim gives "4", so "4" matches while " 4" or "04" does not.
        If Trim(SideB(Subscript)) = TextBox1.Text Then
            ' A new index is drawn after every correct answer; nothing stops the same question
            ' from being drawn again.
            Randomize()
            Subscript = Fix(NumberCards * Rnd()) + 1
            lblQuestion.Text = SideA(Subscript)
            ' Clearing the box before cars runs means the next question starts with an empty
            ' answer, even if cars shows a message.
            TextBox1.Text = ""
            ' Each correct answer moves the track one step; the eighth one finishes the race.
            cars()
            TextBox1.Focus()
        Else
            ' On a wrong answer the same question stays in place and only the typed text is
            ' cleared.
            cars2()
            TextBox1.Text = ""
            TextBox1.Focus()
        End If
        ' Returns focus to the answer box after any message box shown by cars, so the player can
        ' type the next answer straight away.
        TextBox1.Focus()

    End Sub




    ''' <summary>
    ''' Minimizes the window.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Passes the form's window handle to wMove. This fires only for presses on the form's own
    ''' surface, not on its child controls.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        wMove(Me.Handle)
    End Sub

    ''' <summary>
    ''' Shows the running time while a race runs, in the form cars writes at the finish.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblShowEndTime.Text = "Elapsed Seconds: " & Int(stpWatchInfo.Elapsed.TotalSeconds)
    End Sub

    ''' <summary>
    ''' Unchecking Sound stops a sound that is playing; either way the keyboard goes back to the
    ''' answer box.
    ''' </summary>
    Private Sub chkSound_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSound.CheckedChanged
        If chkSound.Checked = False Then
            My.Computer.Audio.Stop()
        End If
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' A click on the finish flag hands the keyboard back to the answer box.
    ''' </summary>
    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        TextBox1.Focus()
    End Sub


    ''' <summary>
    ''' Moves the visible picture one position along PictureBox1 to PictureBox9. Each call handles
    ''' one PlaceCounter value, so exactly one branch runs per correct answer. At position 8 it also
    ''' ends the race.
    ''' </summary>
    Public Sub cars()


        ' Each branch shows the next picture, hides the current one and advances PlaceCounter. For
        ' example, at 3 it shows PictureBox4, hides PictureBox3 and sets 4.
        If PlaceCounter = 1 Then
            If chkSound.Checked = True Then
                ' Background play returns at once; each new sound replaces the one already
                ' playing, so quick correct answers cut the engine sound short.
                My.Computer.Audio.Play(My.Resources.motorcycle2, AudioPlayMode.Background)
            End If
            PictureBox2.Visible = True
            PictureBox1.Visible = False
            PlaceCounter = 2
        ElseIf PlaceCounter = 2 Then
            If chkSound.Checked = True Then
                My.Computer.Audio.Play(My.Resources.motorcycle2, AudioPlayMode.Background)
            End If
            PictureBox3.Visible = True
            PictureBox2.Visible = False
            PlaceCounter = 3
        ElseIf PlaceCounter = 3 Then
            If chkSound.Checked = True Then
                My.Computer.Audio.Play(My.Resources.motorcycle2, AudioPlayMode.Background)
            End If
            PictureBox4.Visible = True
            PictureBox3.Visible = False
            PlaceCounter = 4
        ElseIf PlaceCounter = 4 Then
            If chkSound.Checked = True Then
                My.Computer.Audio.Play(My.Resources.motorcycle2, AudioPlayMode.Background)
            End If
            PictureBox5.Visible = True
            PictureBox4.Visible = False
            PlaceCounter = 5
        ElseIf PlaceCounter = 5 Then
            If chkSound.Checked = True Then
                My.Computer.Audio.Play(My.Resources.motorcycle2, AudioPlayMode.Background)
            End If
            PictureBox6.Visible = True
            PictureBox5.Visible = False
            PlaceCounter = 6
        ElseIf PlaceCounter = 6 Then
            If chkSound.Checked = True Then
                My.Computer.Audio.Play(My.Resources.motorcycle2, AudioPlayMode.Background)
            End If
            PictureBox7.Visible = True
            PictureBox6.Visible = False
            PlaceCounter = 7
        ElseIf PlaceCounter = 7 Then
            If chkSound.Checked = True Then
                My.Computer.Audio.Play(My.Resources.motorcycle2, AudioPlayMode.Background)
            End If
            PictureBox8.Visible = True
            PictureBox7.Visible = False
            PlaceCounter = 8
        ElseIf PlaceCounter = 8 Then
            If chkSound.Checked = True Then
                My.Computer.Audio.Play(My.Resources.motorcycle2, AudioPlayMode.Background)
            End If
            ' Eighth correct answer: the picture reaches PictureBox9 and the race-end steps below
            ' run before the track is cleared.
            PictureBox9.Visible = True
            PictureBox8.Visible = False


            '001 End race -----------------------------------------------------------------------------------
            PlaceCounter = 1
            ' Both counters return to 1 so the next race starts from the first position.
            PlaceCounter2 = 1

            ' The two branches record and reset the time in the same way; they differ only in the
            ' applause sound and the message text.
            If chkSound.Checked = True Then
                ' Timer1 is stopped before the time is read, and the stopwatch is still running at
                ' that point.
                Timer1.Enabled = False
                ' Int drops the fraction, so 42.7 elapsed seconds shows as "Elapsed Seconds: 42".
                lblShowEndTime.Text = "Elapsed Seconds: " & Int(stpWatchInfo.Elapsed.TotalSeconds)
                ' The label text is copied into the list box, which keeps every finish time of
                ' this session.
                ListBox1.Items.Add(lblShowEndTime.Text)
                My.Computer.Audio.Play(My.Resources.Applause, AudioPlayMode.Background)
                ' Reset stops the stopwatch and clears it to zero, so the next race's Start counts
                ' from zero.
                stpWatchInfo.Reset()
                ' The message box is modal, so the track is reset below only after the player
                ' dismisses it.
                MsgBox("You Won!")
                ' The next answer press starts a new timed race.
                holdStartNumber = 1
            Else
                Timer1.Enabled = False
                lblShowEndTime.Text = "Elapsed Seconds: " & Int(stpWatchInfo.Elapsed.TotalSeconds)
                ListBox1.Items.Add(lblShowEndTime.Text)
                stpWatchInfo.Reset()
                MsgBox("You did great now do it again!")
                holdStartNumber = 1
            End If


            ' Counts finished races; nothing else in this file reads it.
            WinCounter = WinCounter + 1


            ' Puts the picture back at the start: only PictureBox1 stays visible in the first row.
            PictureBox1.Visible = True
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            PictureBox4.Visible = False
            PictureBox5.Visible = False
            PictureBox6.Visible = False
            PictureBox7.Visible = False
            PictureBox7.Visible = False
            PictureBox8.Visible = False
            PictureBox9.Visible = False

            ' The second row is also reset so that only its first picture, PictureBox10, is
            ' visible.
            PictureBox10.Visible = True
            PictureBox11.Visible = False
            PictureBox12.Visible = False
            PictureBox13.Visible = False
            PictureBox14.Visible = False
            PictureBox15.Visible = False
            PictureBox16.Visible = False
            PictureBox17.Visible = False
            PictureBox18.Visible = False

            ' Called last, after both rows and both counters have been reset for the next race.
            addCars()

        End If
    End Sub

End Class
