Imports WindowsApplication1

''' <summary>
''' START, LogOut and Get!クリア, which walk or reset the step counter flagck shown in Label9.
''' </summary>
Public Class ChainTests

    <Fact>
    Public Sub StartWithNoIdsSkipsEverySiteAndComesBackEnabled()
        Using form As New Form1()
            ' With every id box empty, each site is skipped and the counter runs on to 10, which
            ' Label9 mirrors while Button1 stays enabled.
            Click(form.Button1)
            Assert.Equal(10, form.flagck)
            Assert.Equal("10", form.Label9.Text)
            Assert.True(form.Button1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub StartStopsAtTheFirstSiteWithAnIdAndPassword()
        Using form As New Form1()
            ' TextBox9 and TextBox10 are the fourth id and password pair, so the walk stops at
            ' step 4 and Button1 is left disabled.
            form.TextBox9.Text = "slopara-id"
            form.TextBox10.Text = "slopara-pass"
            Click(form.Button1)
            Assert.Equal(4, form.flagck)
            Assert.Equal("4", form.Label9.Text)
            Assert.False(form.Button1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub StartSkipsASiteWithoutItsPasswordOrAlreadyMarkedGet()
        Using form As New Form1()
            ' TextBox1 has no password in TextBox2, and the TextBox4 and TextBox5 pair is already
            ' marked Get! in Label26, so both are skipped and the walk still reaches 10.
            form.TextBox1.Text = "reno-id"
            form.TextBox4.Text = "hunter-id"
            form.TextBox5.Text = "hunter-pass"
            form.Label26.Text = "Get!"
            Click(form.Button1)
            Assert.Equal(10, form.flagck)
            Assert.True(form.Button1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LogOutStartsAtTheSiteWithAnIdInTheLogoutBrowser()
        SaveSettings()
        Using form = Started(New Form1())
            ' TextBox14 and TextBox17 send the logout walk to step 6, which shows WebBrowser3 in
            ' place of WebBrowser1 and leaves Button1 disabled.
            form.TextBox14.Text = "dx-id"
            form.TextBox17.Text = "dx-pass"
            Click(form.Button5)
            Assert.Equal(6, form.flagck)
            Assert.Equal("6", form.Label9.Text)
            Assert.True(form.WebBrowser3.Visible)
            Assert.False(form.WebBrowser1.Visible)
            Assert.False(form.Button1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub GetClearBlanksTheMarksAndTheGainsAndResetsTheStep()
        Using form As New Form1()
            ' Label25 to Label29, Label126 to Label128, Label178 and Label187 are the labels
            ' Form1_Shown clears at the 04:00 reset; Get!クリア also blanks Label100 to Label104.
            Dim names = {"Label25", "Label26", "Label27", "Label28", "Label29", "Label126", "Label127", "Label128",
                         "Label178", "Label100", "Label101", "Label102", "Label103", "Label104", "Label187"}
            For Each name In names
                form.Controls.Find(name, True)(0).Text = "Get!"
            Next
            ' Starting from step 5 shows the counter is reset to 0 wherever the walk stands.
            form.flagck = 5
            Click(form.Button3)
            For Each name In names
                Assert.Equal("", form.Controls.Find(name, True)(0).Text)
            Next
            Assert.Equal(0, form.flagck)
            Assert.Equal("0", form.Label9.Text)
        End Using
    End Sub

End Class
