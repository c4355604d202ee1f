Imports WindowsApplication1

''' <summary>
''' AutoClose's countdown window, autoclose, whose キャンセル keeps the program running.
''' </summary>
Public Class AutoCloseTests

    <Fact>
    Public Sub CancelInTheLastSecondKeepsTheProgramRunning()
        SaveSettings()
        Dim countdown As New autoclose()
        ' The timer polls every 100 ms so it catches the countdown while Label2 reads 1秒, and it
        ' stops itself before clicking so Button1 is clicked only once.
        Dim clicker As New Timer() With {.Interval = 100}
        AddHandler clicker.Tick, Sub()
                                     If countdown.Label2.Text = "1秒" Then
                                         clicker.Stop()
                                         Click(countdown.Button1)
                                     End If
                                 End Sub
        clicker.Start()
        Try
            countdown.Show()
            Assert.False(cancel_bt)
            Assert.True(Application.OpenForms.OfType(Of Form1)().Single().Visible)
        Finally
            ' This cleanup runs even when an assertion fails: every open Form1 and the countdown
            ' are disposed and cancel_bt goes back to True for later tests.
            For Each form In Application.OpenForms.OfType(Of Form1)().ToList()
                form.Dispose()
            Next
            countdown.Dispose()
            cancel_bt = True
        End Try
    End Sub

End Class
