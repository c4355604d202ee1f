Imports WindowsApplication1
Imports WindowsApplication1.My

Public Class SettingsTests

    <Fact>
    Public Sub ValuesSavedOnClosingComeBackAtTheNextStart()
        SaveSettings()
        Dim closing As New Form1()
        closing.TextBox1.Text = "reno-id"
        closing.TextBox2.Text = "reno-pass"
        closing.TextBox22.Text = "alice-id"
        closing.TextBox23.Text = "alice-pass"
        closing.CheckBox3.Checked = True
        closing.Label6.Text = "1500G"
        closing.Label23.Text = "7G"
        closing.Label165.Text = "11Ｇ"
        closing.Label64.Text = "3枚"
        closing.close_save()
        closing.Dispose()
        ' A change that was never saved is dropped: the start reads what close_save stored.
        MySettings.Default("Label6") = "0G"

        Dim form = Started(New Form1())
        Try
            Assert.Equal("reno-id", form.TextBox1.Text)
            Assert.Equal("reno-pass", form.TextBox2.Text)
            Assert.Equal("alice-id", form.TextBox22.Text)
            Assert.Equal("alice-pass", form.TextBox23.Text)
            Assert.True(form.CheckBox3.Checked)
            Assert.Equal("1500G", form.Label6.Text)
            Assert.Equal("3枚", form.Label64.Text)
            Assert.Equal(CStr(MySettings.Default.lastaccess), form.Label30.Text)
            ' 1500 + 7 / 2 (rounded to 4) + 11 / 3 (rounded to 4).
            Assert.Equal("潜伏GOLD:1508G", form.Label180.Text)
        Finally
            form.Dispose()
        End Try
    End Sub

End Class
