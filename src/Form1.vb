' Drives an embedded browser through a fixed list of sites, one for each value of the shared
' counter flagck, logging into each with an ID and password from a pair of text boxes and then
' reading point totals back from the page. flagck_check picks the site for the current counter
' value and skips ahead by calling itself whenever that site's credentials are blank or its result
' label is already filled. Navigation raises WebBrowser1_DocumentCompleted, which copies the raw
' page into TextBox3 and hands off to the per-site handler, such as reno. Counter value 10 loads a
' closing page and re-enables Button1, and 11 waits and may open the autoclose form. Closing the
' form asks for confirmation unless AutoStart is set, then stops the timers and saves state.
Imports System.Text
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.Threading


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents WebBrowser5 As System.Windows.Forms.WebBrowser
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    ''' <summary>
    ''' Disabled and disposed together with Timer1 when the form closes.
    ''' </summary>
    Private WithEvents t As New System.Windows.Forms.Timer()


    ''' <summary>
    ''' Runs on the worker thread and calls rakut only while aflag is True; otherwise the worker
    ''' finishes at once.
    ''' </summary>
    Private Sub bgWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgWorker.DoWork
        If aflag = True Then
            rakut()
        End If


    End Sub

    ''' <summary>
    ''' Starts the step named by flagck by pointing WebBrowser1 at that step's address; parsing
    ''' happens later in DocumentCompleted. Each site case follows the same pattern, with its own
    ''' text-box pair and result label.
    ''' </summary>
    Private Sub flagck_check()

        ' Any exception in the steps below is skipped and execution continues with the next
        ' statement, so a failed navigation leaves the counter unchanged without any error shown.
        On Error Resume Next
        Label9.Text = flagck
        Select Case flagck
            Case 1 'reno
                ' A site is skipped when either credential box is empty or its result label
                ' already holds text. The counter moves to the next value, and the method calls
                ' itself for that value. For example, with empty boxes for steps 1 to 3, a call
                ' with flagck = 1 recurses through 2 and 3 and navigates for 4.
                If TextBox1.Text = "" Or TextBox2.Text = "" Or Label25.Text <> String.Empty Then
                    flagck = 2
                    Label9.Text = flagck
                    flagck_check()
                    Exit Sub
                End If
                ' Stored in the form-level myUrl so DocumentCompleted can compare e.Url against
                ' it; only the page whose URL equals this value gets parsed.
                myUrl = New Uri("http://reno777.net/")
                WebBrowser1.ScrollBarsEnabled = False
                WebBrowser1.AllowNavigation = True
                WebBrowser1.ScriptErrorsSuppressed = True
                WebBrowser1.Navigate(myUrl)

                ' Set for every site step; the closing steps 10 and 11 leave it unchanged.
                click_flag = True

            Case 2 'hunter
                If TextBox4.Text = "" Or TextBox5.Text = "" Or Label26.Text <> String.Empty Then
                    flagck = 3
                    Label9.Text = flagck
                    flagck_check()
                    Exit Sub
                End If
                myUrl = New Uri("http://pxh.jp/")
                WebBrowser1.ScrollBarsEnabled = False
                WebBrowser1.Navigate(myUrl)
                WebBrowser1.AllowNavigation = True
                WebBrowser1.ScriptErrorsSuppressed = True

                click_flag = True

            Case 3 'arashiyama
                If TextBox6.Text = "" Or TextBox7.Text = "" Or Label27.Text <> String.Empty Then
                    flagck = 4
                    Label9.Text = flagck
                    flagck_check()
                    Exit Sub
                End If
                myUrl = New Uri("http://arasi.jp/")
                WebBrowser1.ScrollBarsEnabled = False
                WebBrowser1.Navigate("http://arasi.jp/")
                WebBrowser1.AllowNavigation = True
                WebBrowser1.ScriptErrorsSuppressed = True

                click_flag = True

            Case 4 'slopara
                If TextBox9.Text = "" Or TextBox10.Text = "" Or Label28.Text <> String.Empty Then
                    flagck = 5
                    Label9.Text = flagck
                    flagck_check()
                    Exit Sub
                End If
                myUrl = New Uri("http://slot777.jp/")
                WebBrowser1.ScrollBarsEnabled = False
                WebBrowser1.Navigate("http://slot777.jp/")
                WebBrowser1.AllowNavigation = True
                WebBrowser1.ScriptErrorsSuppressed = True

                click_flag = True

            Case 5 'dice-online
                If TextBox11.Text = "" Or TextBox12.Text = "" Or Label29.Text <> String.Empty Then
                    flagck = 6
                    Label9.Text = flagck
                    flagck_check()
                    Exit Sub
                End If
                myUrl = New Uri("http://dice-online.jp/")
                WebBrowser1.ScrollBarsEnabled = False
                WebBrowser1.Navigate("http://dice-online.jp/")
                WebBrowser1.AllowNavigation = True
                WebBrowser1.ScriptErrorsSuppressed = True

                click_flag = True
            Case 6
                If TextBox14.Text = "" Or TextBox17.Text = "" Or Label127.Text <> String.Empty Then
                    flagck = 7
                    Label9.Text = flagck
                    flagck_check()
                    Exit Sub
                End If
                myUrl = New Uri("http://mgdx.jp/")
                WebBrowser1.ScrollBarsEnabled = False
                WebBrowser1.Navigate("http://mgdx.jp/")
                WebBrowser1.AllowNavigation = True
                WebBrowser1.ScriptErrorsSuppressed = True

                click_flag = True

            Case 7
                If TextBox15.Text = "" Or TextBox18.Text = "" Or Label128.Text <> String.Empty Then
                    flagck = 8
                    Label9.Text = flagck
                    flagck_check()
                    Exit Sub
                End If
                myUrl = New Uri("http://mkd777.net/")
                WebBrowser1.ScrollBarsEnabled = False
                WebBrowser1.Navigate("http://mkd777.net/")
                WebBrowser1.AllowNavigation = True
                WebBrowser1.ScriptErrorsSuppressed = True

                click_flag = True
            Case 8
                If TextBox20.Text = "" Or TextBox21.Text = "" Or Label178.Text <> String.Empty Then
                    flagck = 9
                    Label9.Text = flagck
                    flagck_check()
                    Exit Sub
                End If
                myUrl = New Uri("http://7flash.net/app")
                WebBrowser1.ScrollBarsEnabled = False
                WebBrowser1.Navigate("http://7flash.net/app")
                WebBrowser1.AllowNavigation = True
                WebBrowser1.ScriptErrorsSuppressed = True

                click_flag = True
            Case 9
                If TextBox22.Text = "" Or TextBox23.Text = "" Or Label187.Text <> String.Empty Then
                    flagck = 10
                    Label9.Text = flagck
                    flagck_check()
                    Exit Sub
                End If
                myUrl = New Uri("http://alice-town.com/")
                WebBrowser1.ScrollBarsEnabled = False
                WebBrowser1.Navigate("http://alice-town.com/")
                WebBrowser1.AllowNavigation = True
                WebBrowser1.ScriptErrorsSuppressed = True

                click_flag = True
            Case 10
                ' Step 10 has no credential test, so the chain of recursive skips stops here at
                ' the latest.
                myUrl = New Uri("http://daily-tool.example/toolend.html/")
                WebBrowser1.ScrollBarsEnabled = False
                WebBrowser1.Navigate("http://daily-tool.example/toolend.html/")
                WebBrowser1.AllowNavigation = True
                WebBrowser1.ScriptErrorsSuppressed = True
                flagck = 10
                ' Button1 is enabled again only once the run reaches this closing page.
                Button1.Enabled = True
            Case 11
                ' Step 11 does not navigate; it waits ten units through WaitFor, then opens
                ' autoclose only when CheckBox3 is checked and cancel_bt is True.
                WaitFor(10)
                If CheckBox3.Checked And cancel_bt = True Then
                    autoclose.Show()
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Fires once for every completed document, including frames. The page is parsed only after the
    ''' URL and readiness checks below pass.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

        ' For steps 1 to 9, bw is started if it is idle. For any other counter value, a running bw
        ' is asked to cancel, so background work runs only while a site step is active.
        If flagck > 0 And flagck < 10 Then
            If bw.IsBusy = False Then
                bw.RunWorkerAsync()
            End If
        ElseIf bw.IsBusy = True Then
            bw.CancelAsync()

        End If

        ' Discards completions for frames or redirects: only the load whose URL equals the myUrl
        ' set by flagck_check continues. `Or` evaluates both tests.
        If Not TypeName(sender) = "WebBrowser" Or Not e.Url = myUrl Then Exit Sub
        ' Waits until the whole browser is idle, so the page text read below is complete.
        If WebBrowser1.IsBusy Or Not WebBrowser1.ReadyState = WebBrowserReadyState.Complete Then Exit Sub

        Label9.Text = flagck

        On Error Resume Next

        ' The buffer is sized to the document stream and filled in one read. The bytes are decoded
        ' with the page's own declared encoding, so TextBox3 holds the raw HTML rather than the
        ' rendered DOM.
        Dim bytes(WebBrowser1.DocumentStream.Length - 1) As Byte
        WebBrowser1.DocumentStream.Read(bytes, 0, CInt(WebBrowser1.DocumentStream.Length))
        TextBox3.Text = System.Text.Encoding.GetEncoding(WebBrowser1.Document.Encoding).GetString(bytes)
        ' Pages of 1000 characters or fewer are ignored, so near-empty responses never reach a
        ' site handler.
        If TextBox3.Text.Length > 1000 Then
            Select Case flagck
                Case 1
                    Call reno()
                Case 2
                    Call hunter()
                Case 3
                    Call arashiyama()
                Case 4
                    Call slopara()
                Case 5
                    Call dice()
                Case 6
                    Call milliondx()
                Case 7
                    Call millionkd()
                Case 8
                    Call seven()
                Case 9
                    Call alice()
                ' Moves to 11 and calls flagck_check, which runs the wait and auto-close branch
                ' directly without another navigation.
                Case 10
                    flagck = 11
                    flagck_check()

                ' Reached only if a page finishes loading while the counter is already 11.
                Case 11
                    Call WaitFor(10)
                    If CheckBox3.Checked And cancel_bt = True Then
                        autoclose.Show()
                    End If
                Case Else
                    Exit Sub
            End Select

        End If
    End Sub

    ''' <summary>
    ''' Handles step 1: logs in, reads the totals once, and follows the daily-chance link. Nothing
    ''' is assigned to the return value, so it returns Nothing. The local myUrl shadows the
    ''' form-level field used by DocumentCompleted.
    ''' </summary>
    Function reno() As String
        On Error Resume Next
        Dim myUrl As String = WebBrowser1.Url.ToString()
        Dim target As String
        Dim target_star As Integer

        Dim now_pt As Integer
        Dim now_g As Integer
        Dim now_exp As Integer
        Dim now_loto As Integer
        Dim now_tic As Integer

        ' With a null class name and zero parent and child handles, FindWindowEx searches
        ' top-level windows for one titled "DailyChance". The device context taken from it is
        ' released by ReleaseDC at the end of the method.
        Dim lpClassName As String = Nothing
        Dim lpWindowName As String = "DailyChance"
        Dim pWnd As Integer = 0
        Dim cWnd As Integer = 0
        Dim ptrWnd As IntPtr
        Dim lDC As IntPtr
        ptrWnd = FindWindowEx(pWnd, cWnd, lpClassName, lpWindowName)
        lDC = GetWindowDC(ptrWnd)
        Dim targetElement As HtmlElement = Nothing
        ' Cleared first, so only finding the ticket marker below can set it, and that in turn
        ' gates the timer at the end.
        CheckBox1.Checked = False

        If myUrl.Contains("http://reno777.net/") Then
            ' The email and password fills address the fields by name rather than through
            ' targetElement, so they are repeated for every input that comes before the login
            ' element. GetElementsByName("email")(1) takes the second matching element, because
            ' the index starts at zero.
            For Each targetElement In WebBrowser1.Document.GetElementsByTagName("input")
                If targetElement.GetAttribute("email") = "" Then
                    WebBrowser1.Document.All.GetElementsByName("email")(1).SetAttribute("value", TextBox1.Text)
                End If
                If targetElement.GetAttribute("pass") = "" Then
                    WebBrowser1.Document.GetElementsByTagName("input")("pass").SetAttribute("value", TextBox2.Text)
                End If
                If targetElement.GetAttribute("id") = "" Then

                    WebBrowser1.Document.GetElementsByTagName("input")("cset").SetAttribute("Checked", "True")

                End If

                ' Pauses one unit per input element before testing for the login control.
                Call WaitFor(1)
                ' Clicking the element titled ログイン (login) ends the loop. TextBox3 is cleared so
                ' the login page's HTML is not parsed as the top page.
                If targetElement.GetAttribute("title") = "ログイン" Then
                    targetElement.InvokeMember("Click")
                    TextBox3.Text = ""
                    Exit For
                End If

            Next

            ' The totals are parsed only once per run: a non-empty Label34 means they have already
            ' been read.
            If Label34.Text = "" Then
                '現在のTITLE
                target = WebBrowser1.Document.Title
                ' Parses only when the current document title contains トップページ (top page).
                If (target.IndexOf("トップページ") >= 0) Then

                    ' Each value is the six characters just before its marker. For
                    ' "…12,345</span>Pt", InStr returns the position p of "<", and Mid(text, p-6,
                    ' 6) gives "12,345", which is passed to GetNumber. A longer figure is cut to
                    ' its last six characters. A marker within the first six characters gives a
                    ' start below 1, which raises an error that is skipped.
                    target_star = InStr(1, TextBox3.Text, "</span>Pt", CompareMethod.Binary)
                    If target_star > 0 Then
                        now_pt = GetNumber(Mid(TextBox3.Text, target_star - 6, 6))
                    End If

                    target_star = InStr(1, TextBox3.Text, "</span>G", CompareMethod.Binary)
                    If target_star > 0 Then
                        now_g = GetNumber(Mid(TextBox3.Text, target_star - 6, 6))
                    End If

                    target_star = InStr(1, TextBox3.Text, "</span>EXP", CompareMethod.Binary)
                    If target_star > 0 Then
                        now_exp = GetNumber(Mid(TextBox3.Text, target_star - 6, 6))
                    End If

                    ' 回 marks a count, stored as the loto value; 枚 marks a sheet count, stored as
                    ' tickets.
                    target_star = InStr(1, TextBox3.Text, "</span>回", CompareMethod.Binary)
                    If target_star > 0 Then
                        now_loto = GetNumber(Mid(TextBox3.Text, target_star - 6, 6))
                    End If

                    target_star = InStr(1, TextBox3.Text, "</span>枚", CompareMethod.Binary)
                    If target_star > 0 Then
                        now_tic = GetNumber(Mid(TextBox3.Text, target_star - 6, 6))
                        ' Only finding the ticket marker checks CheckBox1, which arms the timer
                        ' below.
                        CheckBox1.Checked = True
                    End If

                    ' Each value goes to two labels: one with a unit suffix for display, and a
                    ' bare copy. The bare Label34 is what stops re-parsing.
                    Label4.Text = now_pt & "PT"
                    Label34.Text = now_pt
                    Label6.Text = now_g & "G"
                    Label35.Text = now_g
                    Label10.Text = now_exp & "EXP"
                    Label36.Text = now_exp
                    Label49.Text = now_loto & "loto"
                    Label50.Text = now_loto
                    Label64.Text = now_tic & "枚"
                    Label65.Text = now_tic
                End If
            End If


            ' Clicks the first link titled デイリーチャンス (daily chance), waits two units, then runs
            ' pt_check. DoEvents keeps the form responsive while the remaining links are scanned.
            For Each targetElement In WebBrowser1.Document.GetElementsByTagName("a")
                If targetElement.GetAttribute("title") = "デイリーチャンス" Then
                    targetElement.InvokeMember("Click")
                    Call WaitFor(2)
                    Call pt_check()
                    Exit For
                End If
                Application.DoEvents()
            Next

        End If


        ' Only when tickets were found and step 1 is still current, this records the tag,
        ' attribute and title of the link and starts tmrClock with an 8000 ms interval.
        If CheckBox1.Checked = True And flagck = 1 Then
            tag_name = "a"
            class_name = "title"
            btn_name = "デイリーチャンス"
            tmrClock.Interval = 8000
            tmrClock.Enabled = True
        End If
        ' Pairs with the GetWindowDC call above.
        ReleaseDC(ptrWnd, lDC)

    End Function

    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' If AutoStart (CheckBox2) is not set, the user is asked to confirm. Answering No cancels
        ' the close and keeps the timers.
        If CheckBox2.Checked = False Then
            Dim msgr = MsgBox("AutoStartが設定されていません。終了しますか？", MsgBoxStyle.YesNo, "確認")
            If msgr = MsgBoxResult.No Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        ' Reached only for confirmed closes. Timer1 is disposed, and t is stopped before it is
        ' disposed.
        Timer1.Dispose()
        t.Enabled = False
        t.Dispose()

        ' Forces an immediate garbage collection after the timers are released.
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Raised only when Closing was not cancelled, so close_save runs only after the user confirms
    ''' or AutoStart is set.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        close_save()
    End Sub

End Class
