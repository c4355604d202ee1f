''' <summary>
''' Counts down before closing: on load it shows a 10-second count in Label2, waiting one second per
''' step with WaitFor so the Cancel button can still be clicked, and stops early once StopFlag is
''' set. If the count reached 1 without a cancel, it calls Form1.close_save, drops the shared form
''' references and ends the program; Cancel sets StopFlag, clears cancel_bt, closes this dialog and
''' shows Form1.
''' </summary>
Public Class autoclose
    Dim StopFlag As Boolean
    Dim i As Integer

    Private Sub autoclose_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

    End Sub

    Public Sub autoclose_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Activate()
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = Not Me.MaximizeBox
        Me.MinimizeBox = Not Me.MinimizeBox
        ' １秒ごとに画面更新
        For i As Integer = 0 To 9
            Label2.Text = (10 - i) & "秒"
            Call WaitFor(1)
            If StopFlag = True Then
                Exit For
            End If
        Next
        ' The tool exits only when the countdown reached 1秒 and Cancel was never clicked, not even
        ' in the final second.
        If Label2.Text = 1 & "秒" And StopFlag = False Then

            Form1.close_save()
            Form1 = Nothing
            Form2 = Nothing
            Application.Exit()
            ' プログラム終了
            End
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        StopFlag = True
        cancel_bt = False

        Me.Close()
        Form1.Show()

    End Sub
End Class
