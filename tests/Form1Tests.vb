Imports System.IO
Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests
    <Fact>
    Public Sub ClockShowsTheCurrentTimeAsTwoDigitFields()
        Using form As New hw3b_VB.NET.Form1()
            form.Show()
            Dim before = Date.Now.ToString("HH:mm:ss")
            Dim stopAt = Date.Now.AddMilliseconds(300)
            Do While Date.Now < stopAt
                Application.DoEvents()
            Loop
            Dim c = form.Controls
            Dim shown = c("Hours").Text & ":" & c("Minutes").Text & ":" & c("Seconds").Text
            Assert.InRange(shown, before, Date.Now.ToString("HH:mm:ss"))
            Assert.Equal(8, shown.Length)
        End Using
    End Sub
End Class
