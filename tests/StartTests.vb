Imports System.Reflection
Imports WindowsApplication1
Imports WindowsApplication1.My

''' <summary>
''' Starts Form1 from defaults and from saved autostart settings and checks what the form shows
''' after loading, without any clicks.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub FirstStartOpensDailyChanceWithBlankLogoNineRowsAndNoGold()
        SaveSettings()
        Dim app As New MyApplication()
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' Invokes the protected startup hook as the application would, so the MainForm property
        ' then holds the Form1 that the program itself builds.
        GetType(MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form As Form1 = GetType(MyApplication).GetProperty("MainForm", flags).GetValue(app)
        Try
            Started(form)
            Assert.Equal("DailyChance", form.Text)
            Assert.NotNull(form.PictureBox1.Image)
            For Each id In {form.TextBox1, form.TextBox4, form.TextBox6, form.TextBox9, form.TextBox11,
                            form.TextBox14, form.TextBox15, form.TextBox20, form.TextBox22}
                Assert.True(id.Visible)
                Assert.Equal("", id.Text)
            Next
            Assert.Equal("潜伏GOLD:0G", form.Label180.Text)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AutoStartRunsTheChainToTheSiteWithAnIdWithNothingClicked()
        SaveSettings("autostart", True, "textbox15", "kd-id", "textbox18", "kd-pass")
        Using form = Started(New Form1())
            ' Only autostart plus the textbox15 and textbox18 pairs were saved, so flagck reaching
            ' 7, mirrored in Label9, comes from the start alone.
            Assert.Equal(7, form.flagck)
            Assert.Equal("7", form.Label9.Text)
        End Using
    End Sub

End Class
