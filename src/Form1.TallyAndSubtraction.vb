' Drives the race's red bike, the win tally and the celebration screen, and loads the subtraction
' deck into the shared question arrays. cars2 steps the red bike along PictureBox10 to
' PictureBox18 using PlaceCounter2. On its eighth step it puts both bikes back at the start and
' resets PlaceCounter too. addCars reads WinCounter to size picAddmom for wins 1 to 10 and
' picAddDad for wins 11 to 20; on the twentieth it resets the count and runs FireWorks, which
' hides the play controls behind a blocking message and then restores them with an empty finish
' list. The subtraction handler fills SideA and SideB from index 1, sets NumberCards to match, and
' shows a randomly drawn SideA entry in lblQuestion.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the red bike one place per call. PlaceCounter2 names the picture now showing, from 1
    ''' for PictureBox10 up to 8 for PictureBox17, so step n hides PictureBox(9+n) and shows
    ''' PictureBox(10+n). With PlaceCounter2 = 3, PictureBox12 hides, PictureBox13 shows and the
    ''' counter becomes 4. A value outside 1 to 8 fails every test and changes nothing. RaceTests
    ''' sees this as the red bike moving one place on each wrong answer.
    ''' </summary>
    Sub cars2()
        If PlaceCounter2 = 1 Then
            PictureBox10.Visible = False
            PictureBox11.Visible = True
            PlaceCounter2 = 2
            ' Each step returns at once. Without the Return, the next If would match the counter
            ' just raised, and one call would run the red bike through every place to the reset.
            Return
        End If
        If PlaceCounter2 = 2 Then
            PictureBox11.Visible = False
            PictureBox12.Visible = True
            PlaceCounter2 = 3
            Return
        End If
        If PlaceCounter2 = 3 Then
            PictureBox12.Visible = False
            PictureBox13.Visible = True
            PlaceCounter2 = 4
            Return
        End If
        If PlaceCounter2 = 4 Then
            PictureBox13.Visible = False
            PictureBox14.Visible = True
            PlaceCounter2 = 5
            Return
        End If
        If PlaceCounter2 = 5 Then
            PictureBox14.Visible = False
            PictureBox15.Visible = True
            PlaceCounter2 = 6
            Return
        End If
        If PlaceCounter2 = 6 Then
            PictureBox15.Visible = False
            PictureBox16.Visible = True
            PlaceCounter2 = 7
            Return
        End If
        If PlaceCounter2 = 7 Then
            PictureBox16.Visible = False
            PictureBox17.Visible = True
            PlaceCounter2 = 8
            Return
        End If
        ' The eighth step ends the red bike's race: PictureBox18 is made visible before the modal
        ' message box opens, and only after the box is closed does everything go back to the
        ' start.
        If PlaceCounter2 = 8 Then
            PictureBox17.Visible = False
            PictureBox18.Visible = True
            ' PlaceCounter is reset along with PlaceCounter2; RaceTests shows the next right
            ' answer after this bringing up PictureBox2 from PictureBox1, and the next wrong
            ' answer starts again from PictureBox10.
            PlaceCounter2 = 1
            PlaceCounter = 1
            MsgBox("You are getting better, try again.")
            ' Only PictureBox1 and PictureBox10, the two starting places, are left visible; every
            ' other track picture from 2 to 18 is hidden, whichever of them had been showing.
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
            PictureBox10.Visible = True
            PictureBox11.Visible = False
            PictureBox12.Visible = False
            PictureBox13.Visible = False
            PictureBox14.Visible = False
            PictureBox15.Visible = False
            PictureBox16.Visible = False
            PictureBox17.Visible = False
            PictureBox18.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Opens a subtractracer window without blocking this one. That form is a separate Form1
    ''' instance whose Load checks RadioButton3, so it starts on the subtraction deck with its own
    ''' SideA and SideB.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)
        subtractracer.Show()
    End Sub

    ''' <summary>
    ''' Shows the win tally for the current WinCounter, which it reads but changes only when
    ''' resetting at 20. Wins 1 to 10 grow picAddmom and wins 11 to 20 grow picAddDad through the
    ''' same ten heights, so WinCounter 13 sets picAddDad to 52. picAddmom keeps its 202 while
    ''' picAddDad grows, and a value outside 1 to 20 leaves both pictures as they were.
    ''' </summary>
    Sub addCars()


        If WinCounter = 1 Then
            ' The first win of a round also makes the picture visible; later steps change only its
            ' height.
            picAddmom.Visible = True
            picAddmom.Height = 21
        ElseIf WinCounter = 2 Then
            picAddmom.Height = 36
        ElseIf WinCounter = 3 Then
            picAddmom.Height = 52
        ElseIf WinCounter = 4 Then
            picAddmom.Height = 66
        ElseIf WinCounter = 5 Then
            picAddmom.Height = 87
        ElseIf WinCounter = 6 Then
            picAddmom.Height = 103
        ElseIf WinCounter = 7 Then
            picAddmom.Height = 116
        ElseIf WinCounter = 8 Then
            picAddmom.Height = 140
        ElseIf WinCounter = 9 Then
            picAddmom.Height = 159
        ElseIf WinCounter = 10 Then
            ' Ten wins fill picAddmom at 202. The heights are fixed steps, not a formula, so
            ' changing one means editing its branch and the matching list in RaceTests.
            picAddmom.Height = 202
        ElseIf WinCounter = 11 Then
            ' The eleventh win starts the second tally, picAddDad, from the same first height of
            ' 21.
            picAddDad.Visible = True
            picAddDad.Height = 21
        ElseIf WinCounter = 12 Then
            picAddDad.Height = 36
        ElseIf WinCounter = 13 Then
            picAddDad.Height = 52
        ElseIf WinCounter = 14 Then
            picAddDad.Height = 66
        ElseIf WinCounter = 15 Then
            picAddDad.Height = 87
        ElseIf WinCounter = 16 Then
            picAddDad.Height = 103
        ElseIf WinCounter = 17 Then
            picAddDad.Height = 116
        ElseIf WinCounter = 18 Then
            picAddDad.Height = 140
        ElseIf WinCounter = 19 Then
            picAddDad.Height = 159
        ElseIf WinCounter = 20 Then
            ' WinCounter goes back to 1 before FireWorks runs, so nothing after the message sees a
            ' count of 20. FireWorks hides picAddDad before its message, so the 202 height set
            ' here is not left on show.
            picAddDad.Height = 202
            WinCounter = 1
            FireWorks()

        End If

        ' Runs after the chain above on every call. After the reset at 20, WinCounter is 1, so
        ' this shows picAddmom again at height 21 after FireWorks hid it, and the next win
        ' continues at step 2. For an ordinary 1 or 11 it repeats the settings the chain just
        ' made. After the reset, picAddDad stays hidden until WinCounter reaches 11.
        If WinCounter = 1 Then
            picAddmom.Visible = True
            picAddmom.Height = 21
        ElseIf WinCounter = 11 Then
            picAddDad.Visible = True
            picAddDad.Height = 21
        End If

    End Sub

    ''' <summary>
    ''' Shows the celebration. It hides the play area and shows PictureBox20, PictureBox21 and the
    ''' two firework pictures, waits on a modal message box, then undoes the hiding. The order
    ''' matters because MsgBox blocks until dismissed, so the fireworks stay up for as long as the
    ''' message does. Neither tally picture is shown again here; restoring the tally is left to the
    ''' caller, as addCars does after this returns.
    ''' </summary>
    Sub FireWorks()

        ' The background image is cleared for the celebration and replaced on restore by
        ' My.Resources.winner, whatever image the form had before.
        Me.BackgroundImage = Nothing
        ListBox1.Visible = False
        PictureBox10.Visible = False
        PictureBox19.Visible = False
        PictureBox1.Visible = False
        PictureBox21.Visible = True
        PictureBox20.Visible = True
        ' The five picSL pictures, the question, answer box, buttons, sound box and radio buttons
        ' are hidden, so nothing can be answered or switched during the celebration; each is shown
        ' again after the message.
        picSL1.Visible = False
        picSL3.Visible = False
        picSL2.Visible = False
        picSL4.Visible = False
        picSL5.Visible = False
        lblQuestion.Visible = False
        TextBox1.Visible = False
        butAnswer.Visible = False
        Button2.Visible = False
        Button1.Visible = False
        chkSound.Visible = False
        RadioButton3.Visible = False
        RadioButton4.Visible = False
        RadioButton1.Visible = False
        RadioButton2.Visible = False
        picAddDad.Visible = False
        picAddmom.Visible = False
        Picfirework1.Visible = True
        Picfirework2.Visible = True

        ' Execution stops here until the user closes the box; RaceTests reads this text as the
        ' second message of the twentieth race.
        MsgBox("You really are good! Let's do it again from the start.")

        Picfirework1.Visible = False
        Picfirework2.Visible = False
        PictureBox21.Visible = False
        PictureBox20.Visible = False
        Me.BackgroundImage = My.Resources.winner
        PictureBox19.Visible = True
        ' Only the start pictures PictureBox1 and PictureBox10 are shown again; RaceTests finds
        ' the bikes back at those places at the end of each race.
        PictureBox10.Visible = True
        PictureBox1.Visible = True
        picSL1.Visible = True
        picSL3.Visible = True
        picSL2.Visible = True
        picSL4.Visible = True
        picSL5.Visible = True
        lblQuestion.Visible = True
        TextBox1.Visible = True
        butAnswer.Visible = True
        Button2.Visible = True
        Button1.Visible = True
        chkSound.Visible = True
        ' TextBox1 is visible again by now, and a hidden control cannot take focus, so this call
        ' has to follow the line that shows it.
        TextBox1.Focus()
        RadioButton3.Visible = True
        RadioButton4.Visible = True
        RadioButton1.Visible = True

        RadioButton1.Visible = True
        RadioButton2.Visible = True
        ' Clearing ListBox1 empties the finish times logged during the round just won; RaceTests
        ' checks the list is empty after the twentieth race.
        ListBox1.Items.Clear()
        ListBox1.Visible = True

    End Sub

    ''' <summary>
    ''' Loads the subtraction deck: SideA(n) holds the question shown in lblQuestion and SideB(n)
    ''' its answer, for n from 1 to 231, with index 0 left unused. CheckedChanged fires when the
    ''' button loses its check as well as when it gains one, so this also runs when another option
    ''' is chosen. Every card's first number is at least its second, so no answer is negative.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' NumberCards must equal the highest index filled below, because the draw at the end picks
        ' from 1 to NumberCards; adding or removing cards means changing it too.
        NumberCards = 231
        TextBox1.Focus()
        ' Leading spaces pad each entry for display and shrink as the numbers widen: 10 spaces up
        ' to 3 - 2, 9 from 3 - 3, and 8 from 13 - 8. IsQuestion in the tests accepts any leading
        ' whitespace, and CInt ignores the spaces in SideB.
        SideA(1) = "          0 - 0 = ?"
        SideB(1) = "            0"
        SideA(2) = "          1 - 0 = ?"
        SideB(2) = "            1"
        SideA(3) = "          1 - 1 = ?"
        SideB(3) = "            0"
        SideA(4) = "          2 - 0 = ?"
        SideB(4) = "            2"
        SideA(5) = "          2 - 1 = ?"
        SideB(5) = "            1"
        SideA(6) = "          2 - 2 = ?"
        SideB(6) = "            0"
        SideA(7) = "          3 - 0 = ?"
        SideB(7) = "            3"
        SideA(8) = "          3 - 1 = ?"
        SideB(8) = "            2"
        SideA(9) = "          3 - 2 = ?"
        SideB(9) = "            1"
        SideA(10) = "         3 - 3 = ?"
        SideB(10) = "           0"
        SideA(11) = "         4 - 0 = ?"
        SideB(11) = "           4"
        SideA(12) = "         4 - 1 = ?"
        SideB(12) = "           3"
        SideA(13) = "         4 - 2 = ?"
        SideB(13) = "           2"
        SideA(14) = "         4 - 3 = ?"
        SideB(14) = "           1"
        SideA(15) = "         4 - 4 = ?"
        SideB(15) = "           0"
        SideA(16) = "         5 - 0 = ?"
        SideB(16) = "           5"
        SideA(17) = "         5 - 1 = ?"
        SideB(17) = "           4"
        SideA(18) = "         5 - 2 = ?"
        SideB(18) = "           3"
        SideA(19) = "         5 - 3 = ?"
        SideB(19) = "           2"
        SideA(20) = "         5 - 4 = ?"
        SideB(20) = "           1"
        SideA(21) = "         5 - 5 = ?"
        SideB(21) = "           0"
        SideA(22) = "         6 - 0 = ?"
        SideB(22) = "           6"
        SideA(23) = "         6 - 1 = ?"
        SideB(23) = "           5"
        SideA(24) = "         6 - 2 = ?"
        SideB(24) = "           4"
        SideA(25) = "         6 - 3 = ?"
        SideB(25) = "           3"
        SideA(26) = "         6 - 4 = ?"
        SideB(26) = "           2"
        SideA(27) = "         6 - 5 = ?"
        SideB(27) = "           1"
        SideA(28) = "         6 - 6 = ?"
        SideB(28) = "           0"
        SideA(29) = "         7 - 0 = ?"
        SideB(29) = "           7"
        SideA(30) = "         7 - 1 = ?"
        SideB(30) = "           6"
        SideA(31) = "         7 - 2 = ?"
        SideB(31) = "           5"
        SideA(32) = "         7 - 3 = ?"
        SideB(32) = "           4"
        SideA(33) = "         7 - 4 = ?"
        SideB(33) = "           3"
        SideA(34) = "         7 - 5 = ?"
        SideB(34) = "           2"
        SideA(35) = "         7 - 6 = ?"
        SideB(35) = "           1"
        SideA(36) = "         7 - 7 = ?"
        SideB(36) = "           0"
        SideA(37) = "         8 - 0 = ?"
        SideB(37) = "           8"
        SideA(38) = "         8 - 1 = ?"
        SideB(38) = "           7"
        SideA(39) = "         8 - 2 = ?"
        SideB(39) = "           6"
        SideA(40) = "         8 - 3 = ?"
        SideB(40) = "           5"
        SideA(41) = "         8 - 4 = ?"
        SideB(41) = "           4"
        SideA(42) = "         8 - 5 = ?"
        SideB(42) = "           3"
        SideA(43) = "         8 - 6 = ?"
        SideB(43) = "           2"
        SideA(44) = "         8 - 7 = ?"
        SideB(44) = "           1"
        SideA(45) = "         8 - 8 = ?"
        SideB(45) = "           0"
        SideA(46) = "         9 - 0 = ?"
        SideB(46) = "           9"
        SideA(47) = "         9 - 1 = ?"
        SideB(47) = "           8"
        SideA(48) = "         9 - 2 = ?"
        SideB(48) = "           7"
        SideA(49) = "         9 - 3 = ?"
        SideB(49) = "           6"
        SideA(50) = "         9 - 4 = ?"
        SideB(50) = "           5"
        SideA(51) = "         9 - 5 = ?"
        SideB(51) = "           4"
        SideA(52) = "         9 - 6 = ?"
        SideB(52) = "           3"
        SideA(53) = "         9 - 7 = ?"
        SideB(53) = "           2"
        SideA(54) = "         9 - 8 = ?"
        SideB(54) = "           1"
        SideA(55) = "         9 - 9 = ?"
        SideB(55) = "           0"
        SideA(56) = "         10 - 0 = ?"
        SideB(56) = "           10"
        SideA(57) = "         10 - 1 = ?"
        SideB(57) = "            9"
        SideA(58) = "         10 - 2 = ?"
        SideB(58) = "            8"
        SideA(59) = "         10 - 3 = ?"
        SideB(59) = "            7"
        SideA(60) = "         10 - 4 = ?"
        SideB(60) = "            6"
        SideA(61) = "         10 - 5 = ?"
        SideB(61) = "            5"
        SideA(62) = "         10 - 6 = ?"
        SideB(62) = "            4"
        SideA(63) = "         10 - 7 = ?"
        SideB(63) = "            3"
        SideA(64) = "         10 - 8 = ?"
        SideB(64) = "            2"
        SideA(65) = "         10 - 9 = ?"
        SideB(65) = "            1"
        SideA(66) = "         10 - 10 = ?"
        SideB(66) = "            0"
        SideA(67) = "         11 - 0 = ?"
        SideB(67) = "            11"
        SideA(68) = "         11 - 1 = ?"
        SideB(68) = "            10"
        SideA(69) = "         11 - 2 = ?"
        SideB(69) = "            9"
        SideA(70) = "         11 - 3 = ?"
        SideB(70) = "            8"
        SideA(71) = "         11 - 4 = ?"
        SideB(71) = "            7"
        SideA(72) = "         11 - 5 = ?"
        SideB(72) = "            6"
        SideA(73) = "         11 - 6 = ?"
        SideB(73) = "            5"
        SideA(74) = "         11 - 7 = ?"
        SideB(74) = "            4"
        SideA(75) = "         11 - 8 = ?"
        SideB(75) = "            3"
        SideA(76) = "         11 - 9 = ?"
        SideB(76) = "            2"
        SideA(77) = "         11 - 10 = ?"
        SideB(77) = "            1"
        SideA(78) = "         11 - 11 = ?"
        SideB(78) = "            0"
        SideA(79) = "         12 - 0 = ?"
        SideB(79) = "            12"
        SideA(80) = "         12 - 1 = ?"
        SideB(80) = "            11"
        SideA(81) = "         12 - 2 = ?"
        SideB(81) = "            10"
        SideA(82) = "         12 - 3 = ?"
        SideB(82) = "            9"
        SideA(83) = "         12 - 4 = ?"
        SideB(83) = "            8"
        SideA(84) = "         12 - 5 = ?"
        SideB(84) = "            7"
        SideA(85) = "         12 - 6 = ?"
        SideB(85) = "            6"
        SideA(86) = "         12 - 7 = ?"
        SideB(86) = "            5"
        SideA(87) = "         12 - 8 = ?"
        SideB(87) = "            4"
        SideA(88) = "         12 - 9 = ?"
        SideB(88) = "            3"
        SideA(89) = "         12 - 10 = ?"
        SideB(89) = "            2"
        SideA(90) = "         12 - 11 = ?"
        SideB(90) = "            1"
        SideA(91) = "         12 - 12 = ?"
        SideB(91) = "            0"
        SideA(92) = "         13 - 0 = ?"
        SideB(92) = "            13"
        SideA(93) = "         13 - 1 = ?"
        SideB(93) = "            12"
        SideA(94) = "         13 - 2 = ?"
        SideB(94) = "            11"
        SideA(95) = "         13 - 3 = ?"
        SideB(95) = "            10"
        SideA(96) = "         13 - 4 = ?"
        SideB(96) = "            9"
        SideA(97) = "         13 - 5 = ?"
        SideB(97) = "            8"
        SideA(98) = "         13 - 6 = ?"
        SideB(98) = "            7"
        SideA(99) = "         13 - 7 = ?"
        SideB(99) = "            6"
        SideA(100) = "        13 - 8 = ?"
        SideB(100) = "           5"
        SideA(101) = "        13 - 9 = ?"
        SideB(101) = "           4"
        SideA(102) = "        13 - 10 = ?"
        SideB(102) = "           3"
        SideA(103) = "        13 - 11 = ?"
        SideB(103) = "           2"
        SideA(104) = "        13 - 12 = ?"
        SideB(104) = "           1"
        SideA(105) = "        13 - 13 = ?"
        SideB(105) = "           0"
        SideA(106) = "        14 - 0 = ?"
        SideB(106) = "           14"
        SideA(107) = "        14 - 1 = ?"
        SideB(107) = "           13"
        SideA(108) = "        14 - 2 = ?"
        SideB(108) = "           12"
        SideA(109) = "        14 - 3 = ?"
        SideB(109) = "           11"
        SideA(110) = "        14 - 4 = ?"
        SideB(110) = "           10"
        SideA(111) = "        14 - 5 = ?"
        SideB(111) = "           9"
        SideA(112) = "        14 - 6 = ?"
        SideB(112) = "           8"
        SideA(113) = "        14 - 7 = ?"
        SideB(113) = "           7"
        SideA(114) = "        14 - 8 = ?"
        SideB(114) = "           6"
        SideA(115) = "        14 - 9 = ?"
        SideB(115) = "           5"
        SideA(116) = "        14 - 10 = ?"
        SideB(116) = "           4"
        SideA(117) = "        14 - 11 = ?"
        SideB(117) = "           3"
        SideA(118) = "        14 - 12 = ?"
        SideB(118) = "           2"
        SideA(119) = "        14 - 13 = ?"
        SideB(119) = "           1"
        SideA(120) = "        14 - 14 = ?"
        SideB(120) = "           0"
        ' From 15 on, each group runs its second number downward, from 15 - 15 to 15 - 0. The
        ' cards still sit at consecutive indices, so the draw treats them like the rest.
        SideA(121) = "        15 - 15 = ?"
        SideB(121) = "           0"
        SideA(122) = "        15 - 14 = ?"
        SideB(122) = "           1"
        SideA(123) = "        15 - 13 = ?"
        SideB(123) = "           2"
        SideA(124) = "        15 - 12 = ?"
        SideB(124) = "           3"
        SideA(125) = "        15 - 11 = ?"
        SideB(125) = "           4"
        SideA(126) = "        15 - 10 = ?"
        SideB(126) = "           5"
        SideA(127) = "        15 - 9 = ?"
        SideB(127) = "           6"
        SideA(128) = "        15 - 8 = ?"
        SideB(128) = "           7"
        SideA(129) = "        15 - 7 = ?"
        SideB(129) = "           8"
        SideA(130) = "        15 - 6 = ?"
        SideB(130) = "           9"
        SideA(131) = "        15 - 5 = ?"
        SideB(131) = "           10"
        SideA(132) = "        15 - 4 = ?"
        SideB(132) = "           11"
        SideA(133) = "        15 - 3 = ?"
        SideB(133) = "           12"
        SideA(134) = "        15 - 2 = ?"
        SideB(134) = "           13"
        SideA(135) = "        15 - 1 = ?"
        SideB(135) = "           14"
        SideA(136) = "        15 - 0 = ?"
        SideB(136) = "           15"
        SideA(137) = "        16 - 16 = ?"
        SideB(137) = "           0"
        SideA(138) = "        16 - 15 = ?"
        SideB(138) = "           1"
        SideA(139) = "        16 - 14 = ?"
        SideB(139) = "           2"
        SideA(140) = "        16 - 13 = ?"
        SideB(140) = "           3"
        SideA(141) = "        16 - 12 = ?"
        SideB(141) = "           4"
        SideA(142) = "        16 - 11 = ?"
        SideB(142) = "           5"
        SideA(143) = "        16 - 10 = ?"
        SideB(143) = "           6"
        SideA(144) = "        16 - 9 = ?"
        SideB(144) = "           7"
        SideA(145) = "        16 - 8 = ?"
        SideB(145) = "           8"
        SideA(146) = "        16 - 7 = ?"
        SideB(146) = "           9"
        SideA(147) = "        16 - 6 = ?"
        SideB(147) = "           10"
        SideA(148) = "        16 - 5 = ?"
        SideB(148) = "           11"
        SideA(149) = "        16 - 4 = ?"
        SideB(149) = "           12"
        SideA(150) = "        16 - 3 = ?"
        SideB(150) = "           13"
        SideA(151) = "        16 - 2 = ?"
        SideB(151) = "           14"
        SideA(152) = "        16 - 1 = ?"
        SideB(152) = "           15"
        SideA(153) = "        16 - 0 = ?"
        SideB(153) = "           16"
        ' The 17 group starts at 17 - 16, so it holds 17 cards, at indices 154 to 170, with no 17
        ' - 17.
        SideA(154) = "        17 - 16 = ?"
        SideB(154) = "           1"
        SideA(155) = "        17 - 15 = ?"
        SideB(155) = "           2"
        SideA(156) = "        17 - 14 = ?"
        SideB(156) = "           3"
        SideA(157) = "        17 - 13 = ?"
        SideB(157) = "           4"
        SideA(158) = "        17 - 12 = ?"
        SideB(158) = "           5"
        SideA(159) = "        17 - 11 = ?"
        SideB(159) = "           6"
        SideA(160) = "        17 - 10 = ?"
        SideB(160) = "           7"
        SideA(161) = "        17 - 9 = ?"
        SideB(161) = "           8"
        SideA(162) = "        17 - 8 = ?"
        SideB(162) = "           9"
        SideA(163) = "        17 - 7 = ?"
        SideB(163) = "           10"
        SideA(164) = "        17 - 6 = ?"
        SideB(164) = "           11"
        SideA(165) = "        17 - 5 = ?"
        SideB(165) = "           12"
        SideA(166) = "        17 - 4 = ?"
        SideB(166) = "           13"
        SideA(167) = "        17 - 3 = ?"
        SideB(167) = "           14"
        SideA(168) = "        17 - 2 = ?"
        SideB(168) = "           15"
        SideA(169) = "        17 - 1 = ?"
        SideB(169) = "           16"
        SideA(170) = "        17 - 0 = ?"
        SideB(170) = "           17"
        SideA(171) = "        18 - 18 = ?"
        SideB(171) = "           0"
        SideA(172) = "        18 - 17 = ?"
        SideB(172) = "           1"
        SideA(173) = "        18 - 16 = ?"
        SideB(173) = "           2"
        SideA(174) = "        18 - 15 = ?"
        SideB(174) = "           3"
        SideA(175) = "        18 - 14 = ?"
        SideB(175) = "           4"
        SideA(176) = "        18 - 13 = ?"
        SideB(176) = "           5"
        SideA(177) = "        18 - 12 = ?"
        SideB(177) = "           6"
        SideA(178) = "        18 - 11 = ?"
        SideB(178) = "           7"
        SideA(179) = "        18 - 10 = ?"
        SideB(179) = "           8"
        SideA(180) = "        18 - 9 = ?"
        SideB(180) = "           9"
        SideA(181) = "        18 - 8 = ?"
        SideB(181) = "           10"
        SideA(182) = "        18 - 7 = ?"
        SideB(182) = "           11"
        SideA(183) = "        18 - 6 = ?"
        SideB(183) = "           12"
        SideA(184) = "        18 - 5 = ?"
        SideB(184) = "           13"
        SideA(185) = "        18 - 4 = ?"
        SideB(185) = "           14"
        SideA(186) = "        18 - 3 = ?"
        SideB(186) = "           15"
        SideA(187) = "        18 - 2 = ?"
        SideB(187) = "           16"
        SideA(188) = "        18 - 1 = ?"
        SideB(188) = "           17"
        SideA(189) = "        18 - 0 = ?"
        SideB(189) = "           18"
        ' The deck jumps from 18 to 21; 19 and 20 have no cards.
        SideA(190) = "        21 - 0 = ?"
        SideB(190) = "           21"
        SideA(191) = "        21 - 1 = ?"
        SideB(191) = "           20"
        SideA(192) = "        21 - 2 = ?"
        SideB(192) = "           19"
        SideA(193) = "        21 - 3 = ?"
        SideB(193) = "           18"
        SideA(194) = "        21 - 4 = ?"
        SideB(194) = "           17"
        SideA(195) = "        21 - 5 = ?"
        SideB(195) = "           16"
        SideA(196) = "        21 - 6 = ?"
        SideB(196) = "           15"
        SideA(197) = "        21 - 7 = ?"
        SideB(197) = "           14"
        SideA(198) = "        21 - 8 = ?"
        SideB(198) = "           13"
        SideA(199) = "        21 - 9 = ?"
        SideB(199) = "           12"
        SideA(200) = "        21 - 10 = ?"
        SideB(200) = "           11"
        SideA(201) = "        21 - 11 = ?"
        SideB(201) = "           10"
        SideA(202) = "        21 - 12 = ?"
        SideB(202) = "           9"
        SideA(203) = "        21 - 13 = ?"
        SideB(203) = "           8"
        SideA(204) = "        21 - 14 = ?"
        SideB(204) = "           7"
        SideA(205) = "        21 - 15 = ?"
        SideB(205) = "           6"
        SideA(206) = "        21 - 16 = ?"
        SideB(206) = "           5"
        SideA(207) = "        21 - 17 = ?"
        SideB(207) = "           4"
        SideA(208) = "        21 - 18 = ?"
        SideB(208) = "           3"
        SideA(209) = "        21 - 19 = ?"
        SideB(209) = "           2"
        SideA(210) = "        21 - 20 = ?"
        SideB(210) = "           1"
        SideA(211) = "        21 - 21 = ?"
        SideB(211) = "           0"
        ' The 30 group stops at 30 - 17, giving 14 cards at indices 212 to 225.
        SideA(212) = "        30 - 30 = ?"
        SideB(212) = "           0"
        SideA(213) = "        30 - 29 = ?"
        SideB(213) = "           1"
        SideA(214) = "        30 - 28 = ?"
        SideB(214) = "           2"
        SideA(215) = "        30 - 27 = ?"
        SideB(215) = "           3"
        SideA(216) = "        30 - 26 = ?"
        SideB(216) = "           4"
        SideA(217) = "        30 - 25 = ?"
        SideB(217) = "           5"
        SideA(218) = "        30 - 24 = ?"
        SideB(218) = "           6"
        SideA(219) = "        30 - 23 = ?"
        SideB(219) = "           7"
        SideA(220) = "        30 - 22 = ?"
        SideB(220) = "           8"
        SideA(221) = "        30 - 21 = ?"
        SideB(221) = "           9"
        SideA(222) = "        30 - 20 = ?"
        SideB(222) = "           10"
        SideA(223) = "        30 - 19 = ?"
        SideB(223) = "           11"
        SideA(224) = "        30 - 18 = ?"
        SideB(224) = "           12"
        SideA(225) = "        30 - 17 = ?"
        SideB(225) = "           13"
        ' The last six cards, 226 to 231, are single facts with first numbers in the 40s rather
        ' than a full group.
        SideA(226) = "        48 - 46 = ?"
        SideB(226) = "           2"
        SideA(227) = "        46 - 8 = ?"
        SideB(227) = "           38"
        SideA(228) = "        47 - 46 = ?"
        SideB(228) = "           1"
        SideA(229) = "        46 - 12 = ?"
        SideB(229) = "           34"
        SideA(230) = "        46 - 13 = ?"
        SideB(230) = "           33"
        SideA(231) = "        47 - 47 = ?"
        SideB(231) = "           0"
        TextBox1.Focus()
        Subscript = 1
        ' Randomize reseeds Rnd from the system timer on every draw.
        Randomize()
        ' Rnd returns a value from 0 up to but not including 1, so this gives 1 to NumberCards.
        ' With Rnd at 0.5, Fix(115.5) + 1 = 116, which shows "14 - 10 = ?"; near 1 it gives 231,
        ' and at 0 it gives 1. Every card is equally likely, so a first number with more cards,
        ' such as 21 with 22, comes up more often than 30 with 14.
        Subscript = Fix(NumberCards * Rnd()) + 1
        ' Subscript keeps the drawn index, so it also points at the matching SideB entry.
        lblQuestion.Text = SideA(Subscript)
    End Sub

End Class
