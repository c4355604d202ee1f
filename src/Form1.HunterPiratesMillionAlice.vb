' Five routines each drive one site in the embedded WebBrowser1 through the same sequence. When
' the current URL matches their site, they fill the login inputs from their own pair of text boxes
' and click the login input. Once the page title shows the top page, they pull counts out of the
' text in TextBox3 into pairs of labels. Each routine first unchecks CheckBox1 and checks it again
' only when its last counter marker is found, so CheckBox1 carries that result to the final step
' of the same call. That step, also gated by the shared flagck value, stores a tag, a class and a
' link text in form-level fields and starts tmrClock; a clear button blanks a set of labels and
' resets flagck to 0.
Partial Public Class Form1
    Inherits Form

    Public Function hunter() As String
        ' Any runtime error, such as a missing form element or an index past the end of a
        ' collection, is skipped and execution goes on with the next statement, so a page lacking
        ' one field still gets the remaining steps.
        On Error Resume Next
        Dim name As String
        Dim element As HtmlElement
        Dim y, pos, point, vip, tic1, tic2, tic3 As Integer
        ' The URL is read once, and the site check below is a substring test, so any page under
        ' that address prefix passes, including pages reached after login.
        Dim url As String = WebBrowser1.Url.ToString()
        ' Looks up a top-level window by its title, passing Nothing as the class name, and takes
        ' its device context; ReleaseDC hands the context back at the end of the routine.
        Dim hwnd As IntPtr = FindWindowEx(0, 0, Nothing, "DailyChance")
        Dim dc As IntPtr = GetWindowDC(hwnd)


        'ログイン処理
        element = Nothing
        ' CheckBox1 is reset here and set again only when the last counter marker is found below,
        ' so the arming step at the end sees only this call's result; a URL from another site
        ' leaves it unchecked and nothing is armed.
        Label63.Text = ""
        CheckBox1.Checked = False
        If url.Contains("http://pxh.jp/") Then
            ' Walks every input element. GetAttribute returns an empty string for an attribute the
            ' element lacks, so the fill steps run for inputs without those attributes. Each step
            ' writes to fixed elements found by name: here the second element named email (index
            ' 1), the input keyed pass, and the cset checkbox.
            For Each element In WebBrowser1.Document.GetElementsByTagName("input")
                If element.GetAttribute("email") = "" Then
                    WebBrowser1.Document.All.GetElementsByName("email").Item(1).SetAttribute("value", TextBox4.Text)
                End If
                If element.GetAttribute("pass") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("pass").SetAttribute("value", TextBox5.Text)
                End If
                If element.GetAttribute("id") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("cset").SetAttribute("Checked", "True")
                End If
                ' Pauses through WaitFor(1) once per input before testing whether this input is
                ' the login control; the loop ends right after the click, so later inputs are not
                ' touched.
                WaitFor(1)
                If element.GetAttribute("title") = "ログイン" Then
                    element.InvokeMember("Click")
                    Exit For
                End If
            Next
            'ボタンがでるまでの処理
            If Label37.Text = "" Then
                ' The title test decides whether the top page is loaded. On any other page, such
                ' as the login form, no labels are written and the guard label stays empty for the
                ' next call.
                name = WebBrowser1.Document.Title
                If name.IndexOf("トップページ") >= 0 Then
                    ' Each counter is located by a closing span plus its unit marker. InStr is
                    ' 1-based and returns 0 when the marker is absent, which leaves the value at 0
                    ' and the label showing 0PT. Otherwise the six characters just before the
                    ' marker go to GetNumber: with the marker at position 50, Mid reads positions
                    ' 44 to 49.
                    point = InStr(1, TextBox3.Text, "</span>Pt</dd>")
                    If point > 0 Then
                        point = GetNumber(Mid(TextBox3.Text, point - 6, 6))
                    End If
                    vip = InStr(1, TextBox3.Text, "</span>G</dd>")
                    If vip > 0 Then
                        vip = GetNumber(Mid(TextBox3.Text, vip - 6, 6))
                    End If
                    tic1 = InStr(1, TextBox3.Text, "</span>EXP</dd>")
                    If tic1 > 0 Then
                        tic1 = GetNumber(Mid(TextBox3.Text, tic1 - 6, 6))
                    End If
                    tic3 = InStr(1, TextBox3.Text, "</span>枚</dd>")
                    If tic3 > 0 Then
                        tic3 = GetNumber(Mid(TextBox3.Text, tic3 - 6, 6))
                    End If
                    ' Finds the second occurrence of the marker. If the first sits at 120 and
                    ' another at 340, the search restarts at 121 and finds 340, so positions 334
                    ' to 339 are read. With one or no occurrence, pos is 0, tic2 stays 0 and
                    ' CheckBox1 stays unchecked.
                    y = InStr(1, TextBox3.Text, "</span>枚")
                    pos = InStr(y + 1, TextBox3.Text, "</span>枚")
                    If pos > 0 Then
                        tic2 = GetNumber(Mid(TextBox3.Text, pos - 6, 6))
                        CheckBox1.Checked = True
                    End If
                    ' Each count goes to two labels: one with its unit for display and one bare.
                    ' The bare point label doubles as the guard tested above.
                    Label7.Text = (point) & "PT"
                    Label37.Text = point
                    Label8.Text = vip & "G"
                    Label38.Text = vip
                    Label11.Text = (tic1) & "EXP"
                    Label39.Text = tic1
                    Label51.Text = tic2 & "loto"
                    Label56.Text = tic2
                    Label66.Text = tic3 & "枚"
                    Label70.Text = tic3
                End If
            End If
            'ライブラリ連動処理
        End If
        'ライブラリのエリア
        If CheckBox1.Checked = True And flagck = 2 Then
            tag_name = "a"
            class_name = "title"
            btn_name = "１日１回の運だめし！Pt、チケット、EXPの獲得や、pt購入時のpt増量券などが当たるかも!?毎日１回チャレンジできます♪"
            tmrClock.Interval = 5000
            tmrClock.Enabled = True
        End If
        ReleaseDC(hwnd, dc)
    End Function

    Public Function pirates() As String
        On Error Resume Next
        Dim name As String
        Dim element As HtmlElement
        Dim point, vip, tic1, tic2, tic3 As Integer
        Dim url As String = WebBrowser1.Url.ToString()
        Dim hwnd As IntPtr = FindWindowEx(0, 0, Nothing, "DailyChance")
        Dim dc As IntPtr = GetWindowDC(hwnd)

        'ログイン処理
        element = Nothing
        Label63.Text = ""
        CheckBox1.Checked = False
        ' Same flow as hunter for another site, with credentials from TextBox13 and TextBox16.
        ' Here the password goes to the first element named pass (index 0) and the email to the
        ' second element named email.
        If url.Contains("http://gl-lasvegas.net/") Then

            For Each element In WebBrowser1.Document.GetElementsByTagName("input")
                If element.GetAttribute("email") = "" Then
                    WebBrowser1.Document.All.GetElementsByName("email").Item(1).SetAttribute("value", TextBox13.Text)
                End If
                If element.GetAttribute("pass") = "" Then
                    WebBrowser1.Document.All.GetElementsByName("pass").Item(0).SetAttribute("value", TextBox16.Text)
                End If
                If element.GetAttribute("id") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("cset").SetAttribute("Checked", "True")
                End If
                WaitFor(1)
                If element.GetAttribute("title") = "ログイン" Then
                    element.InvokeMember("Click")
                    Exit For
                End If
            Next
            'ボタンがでるまでの処理
            If Label129.Text = "" Then
                name = WebBrowser1.Document.Title
                If name.IndexOf("トップページ") >= 0 Then
                    point = InStr(1, TextBox3.Text, "</span>Pt</dd>")
                    If point > 0 Then
                        point = GetNumber(Mid(TextBox3.Text, point - 6, 6))
                    End If
                    tic2 = InStr(1, TextBox3.Text, "</span>枚</dd>")
                    If tic2 > 0 Then
                        tic2 = GetNumber(Mid(TextBox3.Text, tic2 - 6, 6))
                    End If
                    vip = InStr(1, TextBox3.Text, "</span>G</dd>")
                    If vip > 0 Then
                        vip = GetNumber(Mid(TextBox3.Text, vip - 6, 6))
                    End If

                    tic1 = InStr(1, TextBox3.Text, "</span>EXP</dd>")
                    If tic1 > 0 Then
                        tic1 = GetNumber(Mid(TextBox3.Text, tic1 - 6, 6))
                    End If

                    ' Here CheckBox1 is checked when the marker for counts in 回 is present, rather
                    ' than a second 枚 marker.
                    tic3 = InStr(1, TextBox3.Text, "</span>回</dd>")
                    If tic3 > 0 Then
                        tic3 = GetNumber(Mid(TextBox3.Text, tic3 - 6, 6))
                        CheckBox1.Checked = True
                    End If

                    Label111.Text = (point) & "PT"
                    Label129.Text = point
                    Label112.Text = tic2 & "枚"
                    Label130.Text = tic2
                    Label113.Text = vip & "G"
                    Label131.Text = vip
                    Label114.Text = tic1 & "EXP"
                    Label132.Text = tic1
                    Label115.Text = tic3 & "loto"
                    Label133.Text = tic3
                End If
            End If
            'ライブラリ連動処理
        End If
        'ライブラリのエリア
        If CheckBox1.Checked = True And flagck = 6 Then
            tag_name = "a"
            class_name = "title"
            btn_name = "デイリーチャンス"
            tmrClock.Interval = 5000
            tmrClock.Enabled = True

        End If

        ReleaseDC(hwnd, dc)
    End Function

    Public Function milliondx() As String
        On Error Resume Next
        Dim name As String
        Dim element As HtmlElement
        Dim point, opal, tic1, tic2, tic3 As Integer
        Dim url As String = WebBrowser1.Url.ToString()
        Dim hwnd As IntPtr = FindWindowEx(0, 0, Nothing, "DailyChance")
        Dim dc As IntPtr = GetWindowDC(hwnd)

        'ログイン処理
        element = Nothing
        Label63.Text = ""
        CheckBox1.Checked = False
        ' Credentials come from TextBox14 and TextBox17, and the email goes to the first element
        ' named email. The login control is matched by a different title text than in the other
        ' routines.
        If url.Contains("http://mgdx.jp/") Then
            For Each element In WebBrowser1.Document.GetElementsByTagName("input")
                If element.GetAttribute("email") = "" Then
                    WebBrowser1.Document.All.GetElementsByName("email").Item(0).SetAttribute("value", TextBox14.Text)
                End If
                If element.GetAttribute("pass") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("pass").SetAttribute("value", TextBox17.Text)
                End If
                If element.GetAttribute("id") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("cset").SetAttribute("Checked", "True")
                End If
                WaitFor(1)
                If element.GetAttribute("title") = "ログインする" Then
                    element.InvokeMember("Click")
                    Exit For
                End If
            Next
            'ボタンがでるまでの処理
            If Label140.Text = "" Then
                name = WebBrowser1.Document.Title
                If name.IndexOf("トップページ") >= 0 Then
                    ' These markers end at the unit without the closing dd tag, so the first span
                    ' followed by that unit text anywhere in TextBox3 is taken. The value is still
                    ' the six characters before that first hit.
                    point = InStr(1, TextBox3.Text, "</span>Pt")
                    If point > 0 Then
                        point = GetNumber(Mid(TextBox3.Text, point - 6, 6))
                    End If
                    tic2 = InStr(1, TextBox3.Text, "</span>枚")
                    If tic2 > 0 Then
                        tic2 = GetNumber(Mid(TextBox3.Text, tic2 - 6, 6))
                    End If
                    opal = InStr(1, TextBox3.Text, "</span>G")
                    If opal > 0 Then
                        opal = GetNumber(Mid(TextBox3.Text, opal - 6, 6))
                    End If

                    tic1 = InStr(1, TextBox3.Text, "</span>EXP")
                    If tic1 > 0 Then
                        tic1 = GetNumber(Mid(TextBox3.Text, tic1 - 6, 6))
                    End If

                    tic3 = InStr(1, TextBox3.Text, "</span>回")
                    If tic3 > 0 Then
                        tic3 = GetNumber(Mid(TextBox3.Text, tic3 - 6, 6))
                        CheckBox1.Checked = True
                    End If

                    Label116.Text = (point) & "PT"
                    Label140.Text = point
                    Label117.Text = tic2 & "枚"
                    Label141.Text = tic2
                    Label118.Text = opal & "G"
                    Label142.Text = opal
                    Label119.Text = tic1 & "EXP"
                    Label143.Text = tic1
                    Label120.Text = tic3 & "loto"
                    Label144.Text = tic3
                End If
            End If
            'ライブラリ連動処理
        End If
        'ライブラリのエリア
        If CheckBox1.Checked = True And flagck = 6 Then
            tag_name = "a"
            class_name = "title"
            btn_name = "デイリーチャンス"
            tmrClock.Interval = 5000
            tmrClock.Enabled = True
        End If

        ReleaseDC(hwnd, dc)
    End Function

    Public Function millionkd() As String
        On Error Resume Next
        Dim name As String
        Dim element As HtmlElement
        Dim y, pos, opal, tic1, tic2, tic5 As Integer
        Dim url As String = WebBrowser1.Url.ToString()
        Dim hwnd As IntPtr = FindWindowEx(0, 0, Nothing, "DailyChance")
        Dim dc As IntPtr = GetWindowDC(hwnd)

        'ログイン処理
        element = Nothing
        Label63.Text = ""
        CheckBox1.Checked = False
        ' Both the email and password inputs are fetched by key from the input collection and
        ' filled from TextBox15 and TextBox18.
        If url.Contains("http://mkd777.net/") Then
            For Each element In WebBrowser1.Document.GetElementsByTagName("input")
                If element.GetAttribute("email") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("email").SetAttribute("value", TextBox15.Text)
                End If
                If element.GetAttribute("pass") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("pass").SetAttribute("value", TextBox18.Text)
                End If
                If element.GetAttribute("id") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("cset").SetAttribute("Checked", "True")
                End If
                WaitFor(1)
                If element.GetAttribute("title") = "ログイン" Then
                    element.InvokeMember("Click")
                    Exit For
                End If
            Next
            'ボタンがでるまでの処理
            If Label151.Text = "" Then
                name = WebBrowser1.Document.Title
                If name.IndexOf("トップページ") >= 0 Then
                    ' pos is reused to hold the parsed point value itself. opal and tic1 are found
                    ' by the owl and clap markers but are displayed with the G and EXP units.
                    pos = InStr(1, TextBox3.Text, "</span>Pt")
                    If pos > 0 Then
                        pos = GetNumber(Mid(TextBox3.Text, pos - 6, 6))
                    End If
                    tic2 = InStr(1, TextBox3.Text, "</span>枚")
                    If tic2 > 0 Then
                        tic2 = GetNumber(Mid(TextBox3.Text, tic2 - 6, 6))
                    End If
                    opal = InStr(1, TextBox3.Text, "</span>owl")
                    If opal > 0 Then
                        opal = GetNumber(Mid(TextBox3.Text, opal - 6, 6))
                    End If

                    tic1 = InStr(1, TextBox3.Text, "</span>clap")
                    If tic1 > 0 Then
                        tic1 = GetNumber(Mid(TextBox3.Text, tic1 - 6, 6))
                    End If

                    ' tic5 is the position of the first 枚 marker, the same text tic2 was read
                    ' from, and y finds the second occurrence, which becomes the lottery count.
                    ' For example, markers at 80 and 210 read positions 204 to 209.
                    tic5 = InStr(1, TextBox3.Text, "</span>枚")
                    y = InStr(tic5 + 1, TextBox3.Text, "</span>枚")
                    If y > 0 Then
                        y = GetNumber(Mid(TextBox3.Text, y - 6, 6))
                        CheckBox1.Checked = True
                    End If

                    Label121.Text = (pos) & "PT"
                    Label151.Text = pos
                    Label122.Text = tic2 & "枚"
                    Label152.Text = tic2
                    Label123.Text = opal & "G"
                    Label153.Text = opal
                    Label124.Text = tic1 & "EXP"
                    Label154.Text = tic1
                    Label125.Text = y & "loto"
                    Label155.Text = y
                End If
            End If
            'ライブラリ連動処理
        End If
        'ライブラリのエリア
        If CheckBox1.Checked = True And flagck = 7 Then
            tag_name = "a"
            class_name = "classname"
            btn_name = "tTip"
            tmrClock.Interval = 6000
            tmrClock.Enabled = True
        End If
        ReleaseDC(hwnd, dc)
    End Function

    Public Function alice() As String
        On Error Resume Next
        Dim name As String
        Dim element As HtmlElement
        Dim point, vip, tic1, tic2, tic3 As Integer
        Dim url As String = WebBrowser1.Url.ToString()
        Dim hwnd As IntPtr = FindWindowEx(0, 0, Nothing, "DailyChance")
        Dim dc As IntPtr = GetWindowDC(hwnd)

        'ログイン処理
        element = Nothing
        CheckBox1.Checked = False
        ' Unlike the other four routines, this one does not clear Label63; credentials come from
        ' TextBox22 and TextBox23.
        If url.Contains("http://alice-town.com/") Then
            For Each element In WebBrowser1.Document.GetElementsByTagName("input")
                If element.GetAttribute("email") = "" Then
                    WebBrowser1.Document.All.GetElementsByName("email").Item(1).SetAttribute("value", TextBox22.Text)
                End If
                If element.GetAttribute("pass") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("pass").SetAttribute("value", TextBox23.Text)
                End If
                If element.GetAttribute("id") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("cset").SetAttribute("Checked", "True")
                End If
                WaitFor(1)
                If element.GetAttribute("title") = "ログイン" Then
                    element.InvokeMember("Click")
                    ' TextBox3 is emptied right after the login click, so the parse below in the
                    ' same call finds no markers. If the title already shows the top page, the
                    ' counts are all written as 0 and Label194 becomes non-empty, which skips
                    ' parsing on later calls.
                    TextBox3.Text = ""
                    Exit For
                End If
            Next
            'ボタンがでるまでの処理
            If Label194.Text = "" Then
                name = WebBrowser1.Document.Title
                If name.IndexOf("トップページ") >= 0 Then
                    point = InStr(1, TextBox3.Text, "</span>Pt")
                    If point > 0 Then
                        point = GetNumber(Mid(TextBox3.Text, point - 6, 6))
                    End If
                    tic2 = InStr(1, TextBox3.Text, "</span>枚")
                    If tic2 > 0 Then
                        tic2 = GetNumber(Mid(TextBox3.Text, tic2 - 6, 6))
                    End If
                    vip = InStr(1, TextBox3.Text, "</span>G")
                    If vip > 0 Then
                        vip = GetNumber(Mid(TextBox3.Text, vip - 6, 6))
                    End If

                    tic1 = InStr(1, TextBox3.Text, "</span>EXP")
                    If tic1 > 0 Then
                        tic1 = GetNumber(Mid(TextBox3.Text, tic1 - 6, 6))
                    End If

                    tic3 = InStr(1, TextBox3.Text, "</span>回")
                    If tic3 > 0 Then
                        tic3 = GetNumber(Mid(TextBox3.Text, tic3 - 6, 6))
                        CheckBox1.Checked = True
                    End If

                    Label182.Text = (point) & "PT"
                    Label194.Text = point
                    Label183.Text = tic2 & "枚"
                    Label195.Text = tic2
                    Label184.Text = vip & "G"
                    Label196.Text = vip
                    Label185.Text = tic1 & "EXP"
                    Label197.Text = tic1
                    Label186.Text = tic3 & "loto"
                    Label198.Text = tic3
                End If
            End If
            'ライブラリ連動処理
        End If
        'ライブラリのエリア
        If CheckBox1.Checked = True And flagck = 9 Then
            tag_name = "a"
            class_name = "title"
            btn_name = "デイリーチャンス"
            tmrClock.Interval = 5000
            tmrClock.Enabled = True
        End If

        ReleaseDC(hwnd, dc)
    End Function
    'クリア
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Controls.Find with True also searches nested containers, so labels inside panels or tabs
        ' are found. Only the first match is cleared, and a name that finds nothing is skipped.
        For i = 25 To 29
            Dim ctrls() As Control = Me.Controls.Find("Label" & i, True)
            If ctrls.Length > 0 Then
                DirectCast(ctrls(0), Label).Text = ""
            End If
        Next
        For i = 126 To 128
            Dim ctrls() As Control = Me.Controls.Find("Label" & i, True)
            If ctrls.Length > 0 Then
                DirectCast(ctrls(0), Label).Text = ""
            End If
        Next
        For i = 178 To 178
            Dim ctrls() As Control = Me.Controls.Find("Label" & i, True)
            If ctrls.Length > 0 Then
                DirectCast(ctrls(0), Label).Text = ""
            End If
        Next
        For i = 100 To 104
            Dim ctrls() As Control = Me.Controls.Find("Label" & i, True)
            If ctrls.Length > 0 Then
                DirectCast(ctrls(0), Label).Text = ""
            End If
        Next
        For i = 187 To 187
            Dim ctrls() As Control = Me.Controls.Find("Label" & i, True)
            If ctrls.Length > 0 Then
                DirectCast(ctrls(0), Label).Text = ""
            End If
        Next
        ' flagck returns to 0, a value none of the five routines tests, so none of them arms
        ' tmrClock until flagck changes; Label9 shows the new value.
        flagck = 0
        Label9.Text = flagck
    End Sub
End Class
