Option Strict On
Option Explicit On 

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Each constant is a separate bit, so several can be combined with Or in a single PlaySound
    ''' call.
    ''' </summary>
    Public Const SND_ASYNC As Integer = &H1            ' play asynchronously 
    Public Const SND_FILENAME As Integer = &H20000     ' name is a file name
    Public Const SND_LOOP As Integer = &H8             ' loop the sound until next sndPlaySound 
    Public Const SND_PURGE As Integer = &H40          ' stop the sound

    Private flag As Integer

    ''' <summary>
    ''' PlaySound takes a sound name, a module handle (0 here, since the names are file paths), and
    ''' a bitwise Or of the SND_ flags; Auto lets the runtime choose the ANSI or Unicode entry
    ''' point.
    ''' </summary>
    Public Declare Auto Function PlaySound Lib "winmm.dll" _
            (ByVal name$, ByVal hmod As Integer, ByVal flags As Integer) As Integer


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        flag = 0
    End Sub

    Private Sub UpdateDisplays()
        ' Each field is padded to two digits: at 9:05:07, Hour gives "9", which is under 10, so it
        ' shows as "09".
        Hours.Text = CStr(Hour(Now()))
        If (CDbl(Hours.Text) < 10) Then
            Hours.Text = "0" & Hours.Text
        End If

        Minutes.Text = CStr(Minute(Now()))
        If (CDbl(Minutes.Text) < 10) Then
            Minutes.Text = "0" & Minutes.Text
        End If

        Seconds.Text = CStr(Second(Now()))
        If (CDbl(Seconds.Text) < 10) Then
            Seconds.Text = "0" & Seconds.Text
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Redraws the clock each time Timer1 fires.
        UpdateDisplays()
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Dim s As String

        s = Application.StartupPath & "\\ring.wav"
        ' With SND_ASYNC and SND_LOOP together, the call returns at once and the ring repeats
        ' until a later PlaySound call replaces or stops it.
        PlaySound(s, 0, SND_ASYNC Or SND_FILENAME Or SND_LOOP)

    End Sub

    Private Sub StopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopButton.Click
        Dim s As String

        s = Application.StartupPath & "\\none.wav"

        ' Passing SND_PURGE is meant to end the looping ring that StartButton_Click started.
        PlaySound(s, 0, SND_PURGE)

    End Sub
End Class
