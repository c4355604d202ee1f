Imports WindowsApplication1
Imports WindowsApplication1.My

''' <summary>
''' Checks that values written on closing come back at the next start, that the Get! marks clear
''' only after the 04:00 following lastaccess, and what closing with CheckBox2 ticked saves. Each
''' test first rewrites every setting through SaveSettings and then starts a fresh Form1 with
''' Started. That way no result depends on values an earlier test saved, and Finally blocks dispose
''' each form even when an assertion fails.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub ValuesSavedOnClosingComeBackAtTheNextStart()
        ' With no pairs, every setting goes back to its default and is saved, so close_save below
        ' is the only source of the values checked later.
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
        ' Writes the control texts into the settings that the next Form1 will read on start.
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
            ' lastaccess is read after Started returns, so the expected text follows whatever
            ' value the start left stored.
            Assert.Equal(CStr(MySettings.Default.lastaccess), form.Label30.Text)
            ' 1500 + 7 / 2 (rounded to 4) + 11 / 3 (rounded to 4).
            Assert.Equal("潜伏GOLD:1508G", form.Label180.Text)
        Finally
            form.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' These are ten control names. Controls.Find with searchAll True also finds controls nested in
    ''' containers, and indexing (0) throws if a name matches nothing.
    ''' </summary>
    Private Shared ReadOnly GetMarks As String() =
        {"Label25", "Label26", "Label27", "Label28", "Label29", "Label126", "Label127", "Label128", "Label178", "Label187"}

    Private Shared Function StartedAfter(lastaccess As Date) As Form1
        Dim pairs As New List(Of Object) From {"lastaccess", lastaccess}
        For Each mark In GetMarks
            pairs.AddRange({mark, "Get!"})
        Next
        ' Every other setting is reset to its default, so only lastaccess and the ten marks differ
        ' from a first start.
        SaveSettings(pairs.ToArray())
        Return Started(New Form1())
    End Function

    <Fact>
    Public Sub GetMarksClearOnlyOnceTheFourOClockAfterTheLastAccessHasPassed()
        ' From 04:00 on, the next reset is the following day's 04:00; before it, the same day's.
        For Each access In {Date.Today.AddDays(-2).AddHours(10), Date.Today.AddDays(-2).AddHours(2)}
            ' For a 10:00 access two days ago, Hour 10 is above 3, so the reset is yesterday at
            ' 04:00. For a 02:00 access it is that same day's 04:00. Both times are already past,
            ' so every mark must be blank and Label31 must show that reset.
            Dim reset = access.Date.AddDays(If(access.Hour > 3, 1, 0)).AddHours(4)
            Dim form = StartedAfter(access)
            Try
                For Each mark In GetMarks
                    Assert.Equal("", form.Controls.Find(mark, True)(0).Text)
                Next
                Assert.Equal(CStr(reset), form.Label31.Text)
            Finally
                form.Dispose()
            End Try
        Next

        ' With Date.Now the reset is today's or tomorrow's 04:00, which is still ahead, so the
        ' saved marks must survive the start.
        Dim kept = StartedAfter(Date.Now)
        Try
            For Each mark In GetMarks
                Assert.Equal("Get!", kept.Controls.Find(mark, True)(0).Text)
            Next
        Finally
            kept.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ClosingWithAutoStartTickedAsksNothingAndSavesTheBoxes()
        SaveSettings()
        Dim form = Started(New Form1())
        form.CheckBox2.Checked = True
        form.TextBox4.Text = "hunter-id"
        form.TextBox5.Text = "hunter-pass"
        form.Label8.Text = "250G"
        form.Close()

        Assert.True(form.IsDisposed)
        ' Reload rereads stored values and drops those held only in memory, so these asserts pass
        ' only if closing really saved the boxes.
        MySettings.Default.Reload()
        Assert.True(MySettings.Default.autostart)
        Assert.Equal("hunter-id", MySettings.Default.textbox4)
        Assert.Equal("hunter-pass", MySettings.Default.textbox5)
        Assert.Equal("250G", MySettings.Default.Label8)
    End Sub

End Class
