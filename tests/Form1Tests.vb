Imports System.IO
Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests
    <Fact>
    Public Sub ClockShowsTheCurrentTimeAsTwoDigitFields()
        Using form As New hw3b_VB.NET.Form1()
            form.Show()
            ' Both readings are zero-padded HH:mm:ss strings, so the shown time must fall between
            ' this one and the one taken after the loop.
            Dim before = Date.Now.ToString("HH:mm:ss")
            Dim stopAt = Date.Now.AddMilliseconds(300)
            ' Processing messages for about 300 ms lets the shown form update its fields before
            ' they are read.
            Do While Date.Now < stopAt
                Application.DoEvents()
            Loop
            Dim c = form.Controls
            Dim shown = c("Hours").Text & ":" & c("Minutes").Text & ":" & c("Seconds").Text
            Assert.InRange(shown, before, Date.Now.ToString("HH:mm:ss"))
            ' Eight characters means each field holds exactly two digits, as in "09:05:07".
            Assert.Equal(8, shown.Length)
        End Using
    End Sub

    ' Clicks the named buttons on a shown Form1 and returns what the winmm stand-in reported.
    Private Shared Function Click(ParamArray buttons As String()) As String()
        ' Each call gets a fresh temp file through WINMM_LOG, so tests don't read each other's log
        ' lines.
        Dim log = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("WINMM_LOG", log)
        Using form As New hw3b_VB.NET.Form1()
            form.Show()
            For Each name In buttons
                CType(form.Controls(name), Button).PerformClick()
            Next
        End Using
        ' The log is read only after the form has been disposed.
        Return File.ReadAllLines(log)
    End Function

    <Fact>
    Public Sub StartWavLoopsRingWavFromTheProgramFolder()
        Assert.Equal("looping " & Application.StartupPath & "/ring.wav", Click("StartButton").Last())
    End Sub

    <Fact>
    Public Sub StopWavEndsTheLoop()
        ' Last() checks only the line logged by the final click, Stop.
        Assert.Equal("stopped " & Application.StartupPath & "/ring.wav", Click("StartButton", "StopButton").Last())
    End Sub
End Class
