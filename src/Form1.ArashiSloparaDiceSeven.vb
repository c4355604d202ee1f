' Four routines each drive the embedded WebBrowser1 through one site. When the current URL
' matches, a routine fills the login form from that site's text boxes and clicks its login
' control. On the site's top page, and only while a marker label is still blank, it pulls five
' counters out of the page text held in TextBox3 and shows them in paired labels. CheckBox1 is
' cleared at the start of each routine and set on the paths that count as collected; together with
' the shared flagck value it decides whether the routine loads tag_name, class_name and btn_name
' and starts tmrClock with a per-site interval. The TextChanged handlers react to those label
' updates: point labels turn blue above 100, and gold labels turn red above 1000 and feed a shared
' field whose nine-way sum is shown in Label180.
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Math


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "プライベートメソッド"


    ''' <summary>
    ''' Handles the site whose URL contains arasi.jp. Once Label40 holds a value the scrape is
    ''' skipped, but CheckBox1 is still set, so the timer step can run on later calls.
    ''' </summary>
    Function arashiyama() As String
        ' Under On Error Resume Next a failing statement, such as a missing element, a Nothing
        ' Document or a Mid call with a start below 1, is skipped and the routine carries on with
        ' the next statement.
        On Error Resume Next

        Dim url As String = WebBrowser1.Url.ToString

        Dim FC As Integer
        Dim pg As String
        Dim x As Integer
        Dim y As Integer
        Dim w As Integer
        Dim link As Integer
        Dim hdc As IntPtr
        Dim hwnd As IntPtr

        Dim cname As String = "DailyChance"
        ' Looks up a top-level window titled DailyChance and takes its device context; ReleaseDC
        ' at the end of the routine gives it back on every path.
        hwnd = FindWindowEx(0, 0, Nothing, cname)
        hdc = GetWindowDC(hwnd)

        '変数(HTML要素）を作成
        Dim htmlElem As HtmlElement = Nothing
        ' Cleared first, so a True value later can only come from this call's own scrape or from
        ' the already-collected branch.
        CheckBox1.Checked = False

        If (url.Contains("http://arasi.jp/")) Then

            'タグがinputである要素を列挙する
            For Each htmlElem In WebBrowser1.Document.GetElementsByTagName("input")

                '要素のname属性がのとき
                If htmlElem.GetAttribute("email") = "" Then
                    ' Item(1) is zero-based, so this fills the second element named email with the
                    ' address from TextBox6. The test above is true for each input whose email
                    ' attribute is empty or absent, so the field is rewritten on many passes of
                    ' the loop.
                    WebBrowser1.Document.All.GetElementsByName("email").Item(1).SetAttribute("value", TextBox6.Text)
                End If

                'パスワード入力
                If htmlElem.GetAttribute("pass") = "" Then
                    ' The indexer picks the input whose name or id is pass; the password comes
                    ' from TextBox7.
                    WebBrowser1.Document.GetElementsByTagName("input")("pass").SetAttribute("value", TextBox7.Text)
                End If

                If htmlElem.GetAttribute("id") = "" Then
                    ' Sets the Checked attribute on the input named cset, again for each input
                    ' without an id.
                    WebBrowser1.Document.GetElementsByTagName("input")("cset").SetAttribute("Checked", "True")
                End If

                ' Called once per input, before the login test, so the fields have been filled at
                ' least once before the click happens.
                WaitFor(1)

                ' The login control is recognised by its alt text ログイン (login). The loop ends
                ' after the click, so inputs after it are not visited.
                If htmlElem.GetAttribute("alt") = "ログイン" Then

                    'login click!! 
                    htmlElem.InvokeMember("Click")
                    Exit For

                End If

            Next
            ' Label40 doubles as this site's collected marker: it stays blank until a scrape on
            ' the top page stores the point count in it.
            If Label40.Text = "" Then
                pg = WebBrowser1.Document.Title()
                If pg.IndexOf("トップページ") >= 0 Then
                    '回収
                    x = InStr(1, TextBox3.Text, "</span>Pt", CompareMethod.Binary)
                    ' If the marker is absent, InStr returns 0, this branch is skipped and the
                    ' label later shows 0.
                    If x > 0 Then
                        x = GetNumber(Mid(TextBox3.Text, x - 6, 6))
                    End If

                    ' The first occurrence of the marker anywhere in TextBox3 wins, including one
                    ' that starts a longer text after "</span>G".
                    y = InStr(1, TextBox3.Text, "</span>G", CompareMethod.Binary)
                    If y > 0 Then
                        y = GetNumber(Mid(TextBox3.Text, y - 6, 6))
                    End If

                    '回収
                    w = InStr(1, TextBox3.Text, "</span>EXP", CompareMethod.Binary)
                    If w > 0 Then
                        w = GetNumber(Mid(TextBox3.Text, w - 6, 6))
                    End If

                    FC = InStr(1, TextBox3.Text, "</span>回", CompareMethod.Binary)
                    If FC > 0 Then
                        FC = GetNumber(Mid(TextBox3.Text, FC - 6, 6))
                    End If

                    '回収
                    link = InStr(1, TextBox3.Text, "</span>枚", CompareMethod.Binary)
                    If link > 0 Then
                        link = GetNumber(Mid(TextBox3.Text, link - 6, 6))
                    End If


                    '回収
                    'label画面に表示
                    Label14.Text = CStr(x) & "PT"
                    ' Each value goes into a display label with its unit and into a bare-number
                    ' label. Setting Label40 here is what makes later calls skip the scrape, and
                    ' setting Label14 fires Label14_TextChanged.
                    Label40.Text = CStr(x)

                    ' Setting Label15 fires Label15_TextChanged, which adds this gold value into
                    ' the shared total.
                    Label15.Text = CStr(y) & "G"
                    Label41.Text = CStr(y)

                    '回収
                    Label16.Text = CStr(w) & "EXP"
                    Label42.Text = CStr(w)

                    Label52.Text = CStr(FC) & "loto"
                    Label57.Text = CStr(FC)

                    Label67.Text = CStr(link) & "枚"
                    Label71.Text = CStr(link)
                    ' Marks the site as collected on this call so the timer block below may start.
                    CheckBox1.Checked = True
                End If
            Else
                ' Already collected: the scrape is skipped but the timer block is still allowed.
                CheckBox1.Checked = True
            End If
        End If

        ' The timer starts only when the scrape path succeeded and flagck is 3, so a call made
        ' with any other flagck value changes no timer state. The shared fields are set before
        ' tmrClock is enabled, with a 5000 ms interval.
        If CheckBox1.Checked And flagck = 3 Then
            '1'指定クリック
            tag_name = "a"
            class_name = "title"
            btn_name = "デイリーチャンス"
            tmrClock.Interval = 5000
            '5秒タイマー　start!!
            tmrClock.Enabled = True
        End If
        ' Runs on every path and pairs with GetWindowDC above.
        ReleaseDC(hwnd, hdc)
    End Function

    ''' <summary>
    ''' Same flow for the slot777.jp site. It takes credentials from TextBox9 and TextBox10, finds
    ''' the login control by its title, uses Label43 as the collected marker, and needs flagck 4 for
    ''' a 6000 ms timer.
    ''' </summary>
    Function slopara() As String
        On Error Resume Next


        '変数(HTML要素）を作成
        Dim htmlElem As HtmlElement = Nothing
        Dim pg As String
        Dim x As Integer
        Dim y As Integer
        Dim w As Integer
        Dim hdc As IntPtr
        Dim hwnd As IntPtr

        Dim link As Integer

        Dim FC As Integer

        Dim url As String = WebBrowser1.Url.ToString
        Dim cname As String = "DailyChance"
        hwnd = FindWindowEx(0, 0, Nothing, cname)
        hdc = GetWindowDC(hwnd)
        CheckBox1.Checked = False
        If (url.Contains("http://slot777.jp/")) Then


            'タグがinputである要素を列挙する
            For Each htmlElem In WebBrowser1.Document.GetElementsByTagName("input")

                '要素のname属性が（email）
                If htmlElem.GetAttribute("email") = "" Then
                    ' As in arashiyama, Item(1) targets the second element named email.
                    WebBrowser1.Document.All.GetElementsByName("email").Item(1).SetAttribute("value", TextBox9.Text)
                End If
                'パスワード入力
                If htmlElem.GetAttribute("pass") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("pass").SetAttribute("value", TextBox10.Text)
                End If
                If htmlElem.GetAttribute("id") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("cset").SetAttribute("Checked", "True")
                End If

                WaitFor(1)
                ' Here the login control is matched by its title attribute rather than alt.
                If htmlElem.GetAttribute("title") = "ログイン" Then

                    'login click!! 
                    htmlElem.InvokeMember("Click")
                    Exit For
                End If
            Next
        End If

        ' Only this site's page is read. There is no Else branch here, so when Label43 is already
        ' filled, CheckBox1 stays False and no timer is started.
        If Label43.Text = "" And url.Contains("http://slot777.jp/") Then
            pg = WebBrowser1.Document.Title()
            If pg.IndexOf("トップページ") >= 0 Then
                '回収
                x = InStr(1, TextBox3.Text, "</span>Pt", CompareMethod.Binary)
                If x > 0 Then
                    x = GetNumber(Mid(TextBox3.Text, x - 6, 6))
                End If

                y = InStr(1, TextBox3.Text, "</span>G", CompareMethod.Binary)
                If y > 0 Then
                    y = GetNumber(Mid(TextBox3.Text, y - 6, 6))
                End If

                '回収
                w = InStr(1, TextBox3.Text, "</span>EXP", CompareMethod.Binary)
                If w > 0 Then
                    w = GetNumber(Mid(TextBox3.Text, w - 6, 6))
                End If
                '回収
                FC = InStr(1, TextBox3.Text, "</span>回</dd>", CompareMethod.Binary)
                If FC > 0 Then
                    FC = GetNumber(Mid(TextBox3.Text, FC - 6, 6))
                End If
                '回収
                link = InStr(1, TextBox3.Text, "</span>枚", CompareMethod.Binary)
                If link > 0 Then
                    link = GetNumber(Mid(TextBox3.Text, link - 6, 6))
                End If

                '回収
                'label画面に表示
                Label18.Text = CStr(x) & "PT"
                Label43.Text = CStr(x)

                Label19.Text = CStr(y) & "G"
                Label44.Text = CStr(y)

                '回収
                Label20.Text = CStr(w) & "EXP"
                Label45.Text = CStr(w)

                Label53.Text = CStr(FC) & "loto"
                Label58.Text = CStr(FC)

                '回収
                Label68.Text = CStr(link) & "枚"
                Label72.Text = CStr(link)
                ' Set only after a scrape on the top page.
                CheckBox1.Checked = True
            End If
        End If

        If CheckBox1.Checked And flagck = 4 Then
            'timer
            tag_name = "a"
            class_name = "title"
            btn_name = "デイリーチャンス"
            ' The interval is 6000 ms for this site, against 5000 ms for arashiyama.
            tmrClock.Interval = 6000
            tmrClock.Enabled = True

        End If
        ' Released on every path, as in arashiyama.
        ReleaseDC(hwnd, hdc)
    End Function

    ''' <summary>
    ''' Version for dice-online.jp. It uses TextBox11 and TextBox12, a title-matched login and
    ''' Label60 as the marker, and needs flagck 5 for an 8000 ms timer with a different class and
    ''' button text.
    ''' </summary>
    Function dice() As String
        On Error Resume Next
        Dim FC As Integer
        Dim pg As String
        Dim x As Integer
        Dim y As Integer
        Dim w As Integer
        Dim link As Integer
        Dim hdc As IntPtr
        Dim hwnd As IntPtr

        Dim url As String = WebBrowser1.Url.ToString

        Dim cname As String = "DailyChance"
        hwnd = FindWindowEx(0, 0, Nothing, cname)
        hdc = GetWindowDC(hwnd)

        '変数(HTML要素）を作成
        Dim htmlElem As HtmlElement = Nothing

        ' Label63 is emptied on every call, whichever page is loaded.
        Label63.Text = ""
        CheckBox1.Checked = False

        If (url.Contains("http://dice-online.jp/")) Then


            'タグがinputである要素を列挙する
            For Each htmlElem In WebBrowser1.Document.GetElementsByTagName("input")

                '要素のname属性が（email）
                If htmlElem.GetAttribute("email") = "" Then
                    WebBrowser1.Document.All.GetElementsByName("email").Item(1).SetAttribute("value", TextBox11.Text)
                End If
                'パスワード入力
                If htmlElem.GetAttribute("pass") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("pass").SetAttribute("value", TextBox12.Text)
                End If
                If htmlElem.GetAttribute("id") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("cset").SetAttribute("Checked", "True")
                End If
                WaitFor(1)
                If htmlElem.GetAttribute("title") = "ログイン" Then

                    'login click!! 
                    htmlElem.InvokeMember("Click")
                    Exit For
                End If
            Next
            If Label60.Text = "" Then
                pg = WebBrowser1.Document.Title()
                If pg.IndexOf("トップページ") >= 0 Then
                    '回収
                    x = InStr(1, TextBox3.Text, "</span>Pt</dd>", CompareMethod.Binary)
                    If x > 0 Then
                        x = GetNumber(Mid(TextBox3.Text, x - 6, 6))
                    End If

                    y = InStr(1, TextBox3.Text, "</span>G</dd>", CompareMethod.Binary)
                    If y > 0 Then
                        y = GetNumber(Mid(TextBox3.Text, y - 6, 6))
                    End If

                    '回収
                    w = InStr(1, TextBox3.Text, "</span>EXP</dd>", CompareMethod.Binary)
                    If w > 0 Then
                        w = GetNumber(Mid(TextBox3.Text, w - 6, 6))
                    End If
                    '回収
                    FC = InStr(1, TextBox3.Text, "</span>回</dd>", CompareMethod.Binary)
                    If FC > 0 Then
                        FC = GetNumber(Mid(TextBox3.Text, FC - 6, 6))
                    End If

                    link = InStr(1, TextBox3.Text, "</span>枚</dd>", CompareMethod.Binary)
                    If link > 0 Then
                        link = GetNumber(Mid(TextBox3.Text, link - 6, 6))
                        ' CheckBox1 depends only on the 枚 marker here. If that marker is missing,
                        ' the other counters are still shown and Label60 is still filled. Later
                        ' calls then skip the scrape and do not set CheckBox1, so the timer block
                        ' does not run for this site.
                        CheckBox1.Checked = True
                    End If


                    '回収
                    'label画面に表示
                    Label21.Text = CStr(x) & "PT"
                    ' Label60 is filled even when x is 0, because CStr(0) is "0", not blank.
                    Label60.Text = CStr(x)

                    ' Setting Label23 feeds the gold total at half weight through
                    ' Label23_TextChanged.
                    Label23.Text = CStr(y) & "G"
                    Label61.Text = CStr(y)

                    '回収
                    Label24.Text = CStr(w) & "EXP"
                    Label62.Text = CStr(w)

                    Label54.Text = CStr(FC) & "loto"
                    Label59.Text = CStr(FC)
                    Label69.Text = CStr(link) & "枚"
                    Label73.Text = CStr(link)

                End If
            End If
        End If
        ' Needs flagck 5 and uses an 8000 ms interval.
        If CheckBox1.Checked And flagck = 5 Then
            '1'指定クリック
            tag_name = "a"
            class_name = "classname"
            btn_name = "vario chanse"
            tmrClock.Interval = 8000
            tmrClock.Enabled = True

        End If
        ReleaseDC(hwnd, hdc)
    End Function

    ''' <summary>
    ''' Version for 7flash.net/app. It uses TextBox20 and TextBox21, an alt-matched login like
    ''' arashiyama and Label168 as the marker, and needs flagck 8 for a 5000 ms timer.
    ''' </summary>
    Function seven() As String
        On Error Resume Next
        '変数(HTML要素）を作成
        Dim htmlElem As HtmlElement = Nothing
        Dim FC As Integer
        Dim pg As String
        Dim x As Integer
        Dim y As Integer
        Dim w As Integer
        Dim link As Integer
        Dim hdc As IntPtr
        Dim hwnd As IntPtr

        Dim url As String = WebBrowser1.Url.ToString

        Dim cname As String = "DailyChance"
        hwnd = FindWindowEx(0, 0, Nothing, cname)
        hdc = GetWindowDC(hwnd)

        ' Label63 is cleared here too, before the URL is checked.
        Label63.Text = ""
        CheckBox1.Checked = False

        If (url.Contains("http://7flash.net/app")) Then


            'タグがinputである要素を列挙する
            For Each htmlElem In WebBrowser1.Document.GetElementsByTagName("input")

                '要素のname属性がのとき
                If htmlElem.GetAttribute("email") = "" Then
                    WebBrowser1.Document.All.GetElementsByName("email").Item(1).SetAttribute("value", TextBox20.Text)
                End If

                'パスワード入力
                If htmlElem.GetAttribute("pass") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("pass").SetAttribute("value", TextBox21.Text)
                End If

                If htmlElem.GetAttribute("id") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("cset").SetAttribute("Checked", "True")
                End If
                WaitFor(1)

                If htmlElem.GetAttribute("alt") = "ログイン" Then

                    'login click!! 
                    htmlElem.InvokeMember("Click")
                    Exit For
                End If

            Next
            If Label168.Text = "" Then
                pg = WebBrowser1.Document.Title()
                If pg.IndexOf("トップページ") >= 0 Then
                    '回収
                    x = InStr(1, TextBox3.Text, "</span>Pt", CompareMethod.Binary)
                    If x > 0 Then
                        x = GetNumber(Mid(TextBox3.Text, x - 6, 6))
                    End If

                    ' The counters are read in a different order than on the other sites, but each
                    ' InStr searches from position 1, so the order does not change the results.
                    link = InStr(1, TextBox3.Text, "</span>枚", CompareMethod.Binary)
                    If link > 0 Then
                        link = GetNumber(Mid(TextBox3.Text, link - 6, 6))
                    End If


                    y = InStr(1, TextBox3.Text, "</span>G", CompareMethod.Binary)
                    If y > 0 Then
                        y = GetNumber(Mid(TextBox3.Text, y - 6, 6))
                    End If

                    '回収
                    w = InStr(1, TextBox3.Text, "</span>EXP", CompareMethod.Binary)
                    If w > 0 Then
                        w = GetNumber(Mid(TextBox3.Text, w - 6, 6))
                    End If
                    '回収
                    FC = InStr(1, TextBox3.Text, "</span>回", CompareMethod.Binary)
                    If FC > 0 Then
                        FC = GetNumber(Mid(TextBox3.Text, FC - 6, 6))
                        ' Here the 回 marker alone decides CheckBox1, so the timer block depends on
                        ' it.
                        CheckBox1.Checked = True
                    End If

                    Label163.Text = CStr(x) & "PT"
                    ' Label168 is the marker that makes later calls skip the scrape.
                    Label168.Text = CStr(x)

                    Label164.Text = CStr(link) & "枚"
                    Label169.Text = CStr(link)

                    '回収
                    'label画面に表示
                    Label165.Text = CStr(y) & "G"
                    Label170.Text = CStr(y)
                    '回収
                    Label166.Text = CStr(w) & "EXP"
                    Label171.Text = CStr(w)

                    Label167.Text = CStr(FC) & "loto"
                    Label172.Text = CStr(FC)
                End If
            End If
        End If


        If CheckBox1.Checked And flagck = 8 Then
            '1'指定クリック
            tag_name = "a"
            class_name = "title"
            ' btn_name holds the full text of the target link for this site.
            btn_name = "１日１回の運だめし！Pt、チケット、EXPの獲得や、pt購入時のpt増量券などが当たるかも!?毎日１回チャレンジできます♪"
            tmrClock.Interval = 5000
            '5秒タイマー　start!!
            tmrClock.Enabled = True
        End If
        ' Released on every path.
        ReleaseDC(hwnd, hdc)
    End Function
#End Region

#Region "コントロールイベント"
    ''' <summary>
    ''' Point-label rule: the text goes through GetNumber and Integer.TryParse. A value above 100
    ''' shows blue and anything up to 100 shows black (100 stays black, 101 turns blue). If parsing
    ''' fails, the colour is left as it was.
    ''' </summary>
    Private Sub Label18_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label18.TextChanged
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label18.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 100 Then
                Label18.ForeColor = Color.Blue
            Else
                Label18.ForeColor = Color.Black
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same rule as Label18_TextChanged, applied to Label4.
    ''' </summary>
    Private Sub Label4_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label4.TextChanged
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label4.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 100 Then
                Label4.ForeColor = Color.Blue
            Else
                Label4.ForeColor = Color.Black
            End If

        End If
    End Sub
    ''' <summary>
    ''' Same 100 threshold, applied to Label7.
    ''' </summary>
    Private Sub Label7_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label7.TextChanged
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label7.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 100 Then
                Label7.ForeColor = Color.Blue
            Else
                Label7.ForeColor = Color.Black
            End If

        End If
    End Sub

    ''' <summary>
    ''' Fires when arashiyama writes the point count to Label14.
    ''' </summary>
    Private Sub Label14_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label14.TextChanged
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label14.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 100 Then
                Label14.ForeColor = Color.Blue

            Else
                Label14.ForeColor = Color.Black

            End If

        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached with AddHandler.
    ''' </summary>
    Private Sub Label111_TextChanged(sender As System.Object, e As System.EventArgs)
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label111.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 100 Then
                Label111.ForeColor = Color.Blue
            Else
                Label111.ForeColor = Color.Black
            End If

        End If
    End Sub
    ''' <summary>
    ''' Same 100 threshold, applied to Label116.
    ''' </summary>
    Private Sub Label116_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label116.TextChanged
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label116.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 100 Then
                Label116.ForeColor = Color.Blue

            Else
                Label116.ForeColor = Color.Black
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same 100 threshold, applied to Label121.
    ''' </summary>
    Private Sub Label121_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label121.TextChanged
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label121.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 100 Then
                Label121.ForeColor = Color.Blue

            Else
                Label121.ForeColor = Color.Black
            End If

        End If

    End Sub
    ''' <summary>
    ''' Fires when dice writes its point count to Label21.
    ''' </summary>
    Private Sub Label21_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label21.TextChanged
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label21.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 100 Then
                Label21.ForeColor = Color.Blue

            Else
                Label21.ForeColor = Color.Black
            End If

        End If
    End Sub
    ''' <summary>
    ''' Fires when seven writes its point count to Label163.
    ''' </summary>
    Private Sub Label163_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label163.TextChanged
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label163.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 100 Then
                Label163.ForeColor = Color.Blue

            Else
                Label163.ForeColor = Color.Black
            End If

        End If
    End Sub
    ''' <summary>
    ''' Same 100 threshold, applied to Label182.
    ''' </summary>
    Private Sub Label182_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label182.TextChanged
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label182.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 100 Then
                Label182.ForeColor = Color.Blue

            Else
                Label182.ForeColor = Color.Black
            End If

        End If
    End Sub
    '潜伏収集
    Private Sub Label6_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label6.TextChanged
        ' Gold-label rule: a parsed value above 1000 shows red. The value then replaces greno, and
        ' the total is rebuilt. When TryParse fails it sets maxValue to 0, so the field is reset
        ' to 0 rather than kept.
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label6.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 1000 Then
                Label6.ForeColor = Color.Red

            Else
                Label6.ForeColor = Color.Black
            End If
        End If
        greno = maxValue

        ' Each gold handler rebuilds the sum from all nine fields, so the total is right whichever
        ' label changed last. Example: greno 1200 and huntg 300 with the rest 0 gives
        ' 潜伏GOLD:1500G.
        secgol = greno + huntg + arasig + gslo + gdice + gdx + gking + gseven + galice

        Label180.Text = "潜伏GOLD:" & secgol & "G"
        Label181.Text = "(Diceは1/2・７FLASHは1/3計算になります)"
    End Sub

    ''' <summary>
    ''' Same as the Label6 handler, but the value is stored into huntg.
    ''' </summary>
    Private Sub Label8_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label8.TextChanged
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label8.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 1000 Then
                Label8.ForeColor = Color.Red

            Else
                Label8.ForeColor = Color.Black
            End If
        End If
        huntg = maxValue
        secgol = greno + huntg + arasig + gslo + gdice + gdx + gking + gseven + galice

        Label180.Text = "潜伏GOLD:" & secgol & "G"
        Label181.Text = "(Diceは1/2・７FLASHは1/3計算になります)"
    End Sub

    ''' <summary>
    ''' Fires when arashiyama writes the gold count to Label15; the value is stored into arasig.
    ''' </summary>
    Private Sub Label15_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label15.TextChanged
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label15.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 1000 Then
                Label15.ForeColor = Color.Red

            Else
                Label15.ForeColor = Color.Black
            End If
        End If
        arasig = maxValue
        secgol = greno + huntg + arasig + gslo + gdice + gdx + gking + gseven + galice

        Label180.Text = "潜伏GOLD:" & secgol & "G"
        Label181.Text = "(Diceは1/2・７FLASHは1/3計算になります)"
    End Sub

    ''' <summary>
    ''' Fires when slopara writes the gold count to Label19; the value is stored into gslo.
    ''' </summary>
    Private Sub Label19_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label19.TextChanged
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label19.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 1000 Then
                Label19.ForeColor = Color.Red

            Else
                Label19.ForeColor = Color.Black
            End If
        End If
        gslo = maxValue
        secgol = greno + huntg + arasig + gslo + gdice + gdx + gking + gseven + galice

        Label180.Text = "潜伏GOLD:" & secgol & "G"
        Label181.Text = "(Diceは1/2・７FLASHは1/3計算になります)"
    End Sub

    ''' <summary>
    ''' Fires when dice writes the gold count to Label23. The red threshold uses the full value, but
    ''' the total gets only half of it.
    ''' </summary>
    Private Sub Label23_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label23.TextChanged
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label23.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 1000 Then
                Label23.ForeColor = Color.Red

            Else
                Label23.ForeColor = Color.Black
            End If
        End If
        ' CInt rounds half to even: 2500 gives 1250, 5 gives 2 (2.5 rounds down), and 7 gives 4
        ' (3.5 rounds up).
        gdice = CInt(maxValue / 2)
        secgol = greno + huntg + arasig + gslo + gdice + gdx + gking + gseven + galice

        Label180.Text = "潜伏GOLD:" & secgol & "G"
        Label181.Text = "(Diceは1/2・７FLASHは1/3計算になります)"
    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached with AddHandler; the value is stored into
    ''' gpirates.
    ''' </summary>
    Private Sub Label113_TextChanged(sender As System.Object, e As System.EventArgs)
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label113.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 1000 Then
                Label113.ForeColor = Color.Red

            Else
                Label113.ForeColor = Color.Black
            End If
        End If
        gpirates = maxValue
        secgol = greno + huntg + arasig + gslo + gdice + gdx + gking + gseven + galice

        Label180.Text = "潜伏GOLD:" & secgol & "G"
        Label181.Text = "(Diceは1/2・７FLASHは1/3計算になります)"
    End Sub
    ''' <summary>
    ''' Same rule as the Label6 handler, but the value is stored into gdx.
    ''' </summary>
    Private Sub Label118_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label118.TextChanged
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label118.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 1000 Then
                Label118.ForeColor = Color.Red

            Else
                Label118.ForeColor = Color.Black
            End If
        End If
        gdx = maxValue
        secgol = greno + huntg + arasig + gslo + gdice + gdx + gking + gseven + galice

        Label180.Text = "潜伏GOLD:" & secgol & "G"
        Label181.Text = "(Diceは1/2・７FLASHは1/3計算になります)"
    End Sub
    ''' <summary>
    ''' Same rule as the Label6 handler, but the value is stored into gking.
    ''' </summary>
    Private Sub Label123_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label123.TextChanged
        Dim ss As String
        Dim maxValue As Integer

        ss = GetNumber(Label123.Text)
        If Integer.TryParse(ss, maxValue) Then
            If maxValue > 1000 Then
                Label123.ForeColor = Color.Red

            Else
                Label123.ForeColor = Color.Black
            End If
        End If
        gking = maxValue
        secgol = greno + huntg + arasig + gslo + gdice + gdx + gking + gseven + galice

        Label180.Text = "潜伏GOLD:" & secgol & "G"
        Label181.Text = "(Diceは1/2・７FLASHは1/3計算になります)"
    End Sub

#End Region

End Class
