Imports System.Net.Mail
Imports System.Net.Mime
Imports Microsoft.VisualBasic.ControlChars


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The control fields below stay Nothing until InitializeComponent runs, so any code that
    ''' touches them has to come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Form release its own resources even if disposing the
        ' component container throws.
        Try
            ' disposing is False when this runs from the finalizer, where other managed objects
            ' must not be touched, and components is Nothing when the form holds no
            ' container-managed components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these controls, and assigning a new
    ''' control to one of these fields moves its handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents butAnswer As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lblQuestion As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents picSL1 As System.Windows.Forms.PictureBox
    Friend WithEvents picSL2 As System.Windows.Forms.PictureBox
    Friend WithEvents picSL3 As System.Windows.Forms.PictureBox
    Friend WithEvents picSL4 As System.Windows.Forms.PictureBox
    Friend WithEvents picSL5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents picAddDad As System.Windows.Forms.PictureBox
    Friend WithEvents picAddmom As System.Windows.Forms.PictureBox
    Friend WithEvents chkSound As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Picfirework1 As System.Windows.Forms.PictureBox
    Friend WithEvents Picfirework2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Radio buttons that share a container are mutually exclusive, so checking one of them clears
    ''' the others.
    ''' </summary>
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can update controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblShowEndTime As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox

    'Needed Global Variables
    Dim SideA(349) As String
    ''' <summary>
    ''' In VB the bound 349 is the last index, so SideA and SideB each hold 350 strings at indices 0
    ''' through 349, and any larger index throws IndexOutOfRangeException.
    ''' </summary>
    Dim SideB(349) As String
    Dim NumberCards As Integer
    Dim Subscript As Integer
    ''' <summary>
    ''' Fields declared without As are Object fields that start as Nothing and are used through late
    ''' binding, which compiles only with Option Strict Off.
    ''' </summary>
    Dim WinCounter
    Dim Democount
    Dim PlaceCounter
    Dim PlaceCounter2
    ''' <summary>
    ''' A new Stopwatch is stopped with zero elapsed time, and it only counts after Start; Reset or
    ''' Restart is needed to clear a previous run.
    ''' </summary>
    Dim stpWatchInfo As New Stopwatch
    Dim holdStartNumber


End Class
