' Signs out of a fixed list of web sites in WebBrowser3, one site for each flagck value from 1 to
' 9, then loads a closing page at 10. log_out picks the step, skips sites whose two text boxes are
' empty, and navigates. WebBrowser3_DocumentCompleted inspects the loaded page, clicks a logout
' link on a top page, advances flagck and calls log_out again, so control moves back and forth
' between the two until step 10. Button5 starts this pass; Button1 resets flagck to 1 and starts
' the background worker. They share flagck, myUrl and which browser is visible.
Imports System.Runtime.InteropServices
Imports System
Imports System.Text
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices.Marshal
Imports System.Security.Cryptography
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to True each time log_out starts a navigation to a site.
    ''' </summary>
    Public click_flag As Boolean

    ''' <summary>
    ''' Address that the current step navigated to; the completion handler ignores any load whose
    ''' URL differs, so a redirected page or the closing page at step 10 does not drive the
    ''' sequence.
    ''' </summary>
    Dim myUrl As System.Uri

    ''' <summary>
    ''' Set to True by rakut, which runs on the worker thread.
    ''' </summary>
    Dim raku As Boolean

    ''' <summary>
    ''' Called by bgWorker_DoWork on the worker thread while aflag is set, so it only sets raku and
    ''' touches no control.
    ''' </summary>
    Private Sub rakut()
        raku = True
    End Sub

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents bgWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents tbProgress As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser4 As System.Windows.Forms.WebBrowser
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' ProgressPercentage is turned into a string and converted back to a number for Mod, so a
    ''' report of 40 gives 40 Mod 20 = 0 and clears the label, while 35 gives 15 and shows the text.
    ''' </summary>
    Private Sub bw_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
        If e.ProgressPercentage.ToString Mod 20 = 0 Then
            Me.tbProgress.Text = ""
        Else
            Me.tbProgress.Text = "GetNow!"
        End If

    End Sub

    '************************************************************************************************************************************************************************
    '***** ▽ログアウト始動ボタン▽ ***** 

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Swap the browsers so the user watches the sign-out pages, and keep Button1 disabled
        ' until step 10 turns it back on.
        Me.WebBrowser1.Visible = False
        Me.WebBrowser3.Visible = True
        Button1.Enabled = False
        ' Step 1 is the first site; log_out runs it and each completed page load moves the
        ' sequence to the next step.
        flagck = 1
        Call log_out()
    End Sub

    '***** △ログアウトボタン△ ***** 

    '************************************************************************************************************************************************************************
    '***** ▽ログアウト処理▽ ***** 

    Sub log_out()

        ' Any statement that fails, such as a navigation call, is skipped and execution continues
        ' with the next line instead of raising.
        On Error Resume Next

        ' Cleared so the page source shown for the previous site does not remain until the next
        ' load writes it.
        TextBox3.Text = ""

        Label9.Text = CStr(flagck)
        ' flagck selects the step: 1 to 9 each map to one site and a pair of text boxes, and 10 is
        ' the closing page; any other value matches no case, so the call does nothing.
        Select Case flagck
            Case 1
                ' An empty box in the pair means this site is skipped: the step advances and
                ' log_out recurses, so with every pair empty a call at step 1 reaches step 10
                ' through nine nested calls.
                If TextBox1.Text = "" Or TextBox2.Text = "" Then
                    flagck = 2
                    Label9.Text = CStr(flagck)
                    Call log_out()
                    Exit Select
                End If
                '********* ▽ReNo777▽ ******************************************************************
                '************ TOPサイト指定 ***************
                myUrl = New System.Uri("http://reno777.net/") 'WebBrowserコントロールに表示させる場所
                '******** ▽ウェブブラウザ設定▽ ***********
                WebBrowser3.ScrollBarsEnabled = False 'ブラウザwebの中の右外にスクロールバー表示
                WebBrowser3.AllowNavigation = True  'ブラウザでの画面遷移を許可する(ブラウザ内で移動できる)
                WebBrowser3.ScriptErrorsSuppressed = True 'スクリプトエラーを表示しない
                '**********************************************************************************
                '********** ▽サイトへGOGO▽ ********************************
                WebBrowser3.Navigate(myUrl)
                ' Navigate returns at once; the next move happens only in
                ' WebBrowser3_DocumentCompleted, after this page finishes loading.
                click_flag = True
                '********* △ReNo777▽ ******************************************************************
            Case 2
                ' Steps 2 to 9 follow step 1's pattern, each with its own text-box pair and site.
                If TextBox4.Text = "" Or TextBox5.Text = "" Then
                    flagck = 3
                    Label9.Text = CStr(flagck)
                    Call log_out()
                    Exit Select
                End If
                '********* ▽PXHオンライン▽ ******************************************************************
                '************ TOPサイト指定 ***************
                myUrl = New System.Uri("http://pxh.jp/") 'WebBrowserコントロールに表示させる場所
                '******** ▽ウェブブラウザ設定▽ ***********
                WebBrowser3.ScrollBarsEnabled = False 'ブラウザwebの中の右外にスクロールバー表示
                '********** ▽サイトへGOGO▽ ********************************
                WebBrowser3.Navigate(myUrl)
                WebBrowser3.AllowNavigation = True  'ブラウザでの画面遷移を許可する(ブラウザ内で移動できる)
                WebBrowser3.ScriptErrorsSuppressed = True 'スクリプトエラーを表示しない
                click_flag = True

                '********* △PXHオンライン△ ******************************************************************
            Case 3
                If TextBox6.Text = "" Or TextBox7.Text = "" Then
                    flagck = 4
                    Label9.Text = CStr(flagck)
                    Call log_out()
                    Exit Select
                End If
                '********* ▽誘惑▽ ******************************************************************
                '************ TOPサイト指定 ***************
                '誘惑トップに直リンク
                myUrl = New System.Uri("http://arasi.jp/") 'WebBrowserコントロールに表示させる場所
                '******** ▽ウェブブラウザ設定▽ ***********
                WebBrowser3.ScrollBarsEnabled = False 'ブラウザwebの中の右外にスクロールバー表示
                '********** ▽サイトへGOGO▽ ********************************
                WebBrowser3.Navigate("http://arasi.jp/")
                ' myUrl holds a Uri while Navigate receives the string; the handler compares the
                ' loaded Uri with myUrl, so both must name exactly the same address.
                WebBrowser3.AllowNavigation = True
                WebBrowser3.ScriptErrorsSuppressed = True 'スクリプトエラーを表示しない
                click_flag = True
                '********* △誘惑△ ******************************************************************
            Case 4
                If TextBox9.Text = "" Or TextBox10.Text = "" Then
                    flagck = 5
                    Label9.Text = CStr(flagck)
                    Call log_out()
                    Exit Select
                End If
                '********* ▽スロスロ▽ ******************************************************************
                '************ TOPサイト指定 ***************
                myUrl = New System.Uri("http://slot777.jp/")
                '******** ▽ウェブブラウザ設定▽ ***********
                WebBrowser3.ScrollBarsEnabled = False 'ブラウザwebの中の右外にスクロールバー表示
                '********** ▽サイトへGOGO▽ ********************************
                WebBrowser3.Navigate("http://slot777.jp/")
                WebBrowser3.AllowNavigation = True
                WebBrowser3.ScriptErrorsSuppressed = True 'スクリプトエラーを表示しない
                click_flag = True
                '********* △スロスロ△ ******************************************************************
            Case 5
                If TextBox11.Text = "" Or TextBox12.Text = "" Then
                    flagck = 6
                    Label9.Text = CStr(flagck)
                    Call log_out()
                    Exit Select
                End If
                '********* ▽サイコロ▽ ******************************************************************
                myUrl = New System.Uri("http://dice-online.jp/")
                '******** ▽ウェブブラウザ設定▽ ***********
                WebBrowser3.ScrollBarsEnabled = False 'ブラウザwebの中の右外にスクロールバー表示
                '********** ▽サイトへGOGO▽ ********************************
                WebBrowser3.Navigate("http://dice-online.jp/")
                WebBrowser3.AllowNavigation = True
                WebBrowser3.ScriptErrorsSuppressed = True 'スクリプトエラーを表示しない
                click_flag = True
                '********* △サイコロ△ ******************************************************************

            Case 6
                ' This step's pair is TextBox14 and TextBox17, not the adjacent numbers used by
                ' earlier steps.
                If TextBox14.Text = "" Or TextBox17.Text = "" Then
                    flagck = 7
                    Label9.Text = CStr(flagck)
                    Call log_out()
                    Exit Select
                End If
                '********* ▽マグドラ▽ ******************************************************************
                myUrl = New System.Uri("http://mgdx.jp/")
                '******** ▽ウェブブラウザ設定▽ ***********
                WebBrowser3.ScrollBarsEnabled = False 'ブラウザwebの中の右外にスクロールバー表示
                '********** ▽サイトへGOGO▽ ********************************
                WebBrowser3.Navigate("http://mgdx.jp/")
                WebBrowser3.AllowNavigation = True
                WebBrowser3.ScriptErrorsSuppressed = True 'スクリプトエラーを表示しない
                click_flag = True
                '********* △マグドラ△ ******************************************************************
            Case 7
                ' This step's pair is TextBox15 and TextBox18.
                If TextBox15.Text = "" Or TextBox18.Text = "" Then
                    flagck = 8
                    Label9.Text = CStr(flagck)
                    Call log_out()
                    Exit Select
                End If
                '********* ▽メキド777▽ ******************************************************************
                myUrl = New System.Uri("http://mkd777.net/")
                '******** ▽ウェブブラウザ設定▽ ***********
                WebBrowser3.ScrollBarsEnabled = False 'ブラウザwebの中の右外にスクロールバー表示
                '********** ▽サイトへGOGO▽ ********************************
                WebBrowser3.Navigate("http://mkd777.net/")
                WebBrowser3.AllowNavigation = True
                WebBrowser3.ScriptErrorsSuppressed = True 'スクリプトエラーを表示しない
                click_flag = True
                '********* △メキド777△ ******************************************************************

            Case 8
                If TextBox20.Text = "" Or TextBox21.Text = "" Then
                    flagck = 9
                    Label9.Text = CStr(flagck)
                    Call log_out()
                    Exit Select
                End If
                '********* ▽7flash▽ ******************************************************************
                myUrl = New System.Uri("http://7flash.net/app")
                '******** ▽ウェブブラウザ設定▽ ***********
                WebBrowser3.ScrollBarsEnabled = False 'ブラウザwebの中の右外にスクロールバー表示
                '********** ▽サイトへGOGO▽ ********************************
                WebBrowser3.Navigate("http://7flash.net/app")
                WebBrowser3.AllowNavigation = True
                WebBrowser3.ScriptErrorsSuppressed = True 'スクリプトエラーを表示しない
                click_flag = True

            Case 9
                If TextBox22.Text = "" Or TextBox23.Text = "" Then
                    flagck = 10
                    Label9.Text = CStr(flagck)
                    Call log_out()
                    Exit Select
                End If

                myUrl = New System.Uri("http://alice-town.com/")
                '******** ▽ウェブブラウザ設定▽ ***********
                WebBrowser3.ScrollBarsEnabled = False 'ブラウザwebの中の右外にスクロールバー表示
                '********** ▽サイトへGOGO▽ ********************************
                WebBrowser3.Navigate("http://alice-town.com/")
                WebBrowser3.AllowNavigation = True
                WebBrowser3.ScriptErrorsSuppressed = True 'スクリプトエラーを表示しない
                click_flag = True
            ' Closing step: there is no text-box check and myUrl still holds the last site's
            ' address, so the handler ignores this page's load and the chain stops here.
            Case 10

                '********* ▽全部終わり▽ *******************************
                WebBrowser3.Navigate("http://maker.example/tooltop.html/")
                WebBrowser3.AllowNavigation = True
                WebBrowser3.ScriptErrorsSuppressed = True 'スクリプトエラーを表示しない

                If flagck = 10 Then
                    Dim ans As Integer
                    ' MsgBox with OkOnly returns 1 (OK) when it is dismissed, which restores the
                    ' login view.
                    ans = MsgBox("ログアウト処理が完了しました", MsgBoxStyle.OkOnly, "終了メッセージ")
                    If ans = 1 Then
                        Me.WebBrowser1.Visible = True
                        Me.WebBrowser3.Visible = False
                        Button1.Enabled = True
                        ' flagck becomes 11, a value no case handles, so further calls to log_out
                        ' do nothing until a button resets it.
                        flagck += 1
                    End If
                End If
                Exit Select
        End Select  '****** ▲ログオフ終わり▲ ***********************
    End Sub
    '************************************************************************************************************************************************************************
    '***** ▽ログアウトサブルーチン▽ ***** 
    Private Sub WebBrowser3_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser3.DocumentCompleted
        ' Only WebBrowser senders, only loads of the current step's address, and only when the
        ' browser is idle and fully complete get past these checks, because pages with frames
        ' raise this event more than once.
        If TypeName(sender) <> "WebBrowser" Then Exit Sub
        If e.Url <> myUrl Then Exit Sub
        If (WebBrowser3.IsBusy = True) Then Exit Sub
        If WebBrowser3.ReadyState <> WebBrowserReadyState.Complete Then Exit Sub
        Dim firstPath As String, title As String
        Dim elem As HtmlElement



        ' Show the step being handled.
        Label9.Text = CStr(flagck)

        ' From here on, a failing statement, for example reading the document stream, is skipped
        ' so the step logic below still runs.
        On Error Resume Next

        firstPath = WebBrowser3.Url.ToString
        Dim hParent As System.Int32 = 0
        Dim hChildAfter As System.Int32 = 0
        ' With parent and child-after both 0, FindWindowEx searches the top-level windows for one
        ' titled DailyChance and returns 0 when none exists.
        Dim hWnd As IntPtr = FindWindowEx(hParent, hChildAfter, vbNullString, "DailyChance")

        ' Device context for that window, handed back by ReleaseDC at the end of the method.
        Dim myDC As IntPtr = GetWindowDC(hWnd)

        elem = Nothing

        Dim byteData As Byte()
        ' The buffer is sized to the whole stream, filled in one Read and decoded with the page's
        ' own encoding so its source appears in TextBox3.
        byteData = New Byte(WebBrowser3.DocumentStream.Length - 1) {}

        WebBrowser3.DocumentStream.Read(byteData, 0, WebBrowser3.DocumentStream.Length)
        TextBox3.Text = System.Text.Encoding.GetEncoding(WebBrowser3.Document.Encoding).GetString(byteData)

        title = WebBrowser3.Document.Title

        ' IndexOf returns -1 when the title lacks the marker, so Case Is >= 0 means a site's top
        ' page, where a logout link is searched for.
        Select Case title.IndexOf("トップページ")
            Case Is >= 0
                Dim clicked As Boolean = False
                ' The first anchor whose text, or failing that whose title attribute, is the
                ' logout word gets clicked; the loop stops at that match.
                For Each elem In WebBrowser3.Document.GetElementsByTagName("a")



                    If elem.InnerText = "ログアウト" Then
                        elem.InvokeMember("Click")
                        clicked = True
                        ' WaitFor pumps messages for 3 seconds so the click's request can go ahead
                        ' before the page is reloaded.
                        WaitFor(3)
                        WebBrowser3.Refresh()
                        Exit For

                    ElseIf elem.GetAttribute("title") = "ログアウト" Then
                        elem.InvokeMember("Click")
                        clicked = True
                        WaitFor(3)
                        WebBrowser3.Refresh()
                        Exit For

                    End If
                Next
                ' After a click flagck is not advanced. log_out reloads the same site, and the step
                ' only moves on when a later load's title lacks the marker. A page with no logout
                ' link is already signed out, so the step moves on at once.
                If clicked = False Then flagck += 1
                ' Calling log_out from inside this handler starts the next navigation; after it
                ' returns, this handler finishes with ReleaseDC.
                log_out()
            Case Else
                ' A title without the marker counts as signed out: wait, advance to the next site
                ' and start it.
                WaitFor(3)
                flagck += 1
                WebBrowser3.Refresh()
                log_out()
        End Select
        ' Matches GetWindowDC above and runs on both branches once log_out has returned.
        ReleaseDC(hWnd, myDC)

    End Sub

    ''' <summary>
    ''' Reloads two other browser panes; it plays no part in the sign-out sequence.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        WebBrowser4.Refresh()
        WebBrowser5.Refresh()
    End Sub

    '***** △ログアウト処理△ ***** 

    '************************************************************************************************************************************************************************
    '***** ログインボタン処理 *****

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' Show the main browser and keep Button1 locked until a sequence turns it back on.
        Me.WebBrowser1.Visible = True
        Me.WebBrowser3.Visible = False
        Button1.Enabled = False
        ' flagck ends at 1 either way, so login starts from the first site.
        flagck = 0

        If flagck = 0 Then
            flagck = 1
        End If
        ' The worker receives 100 as its argument and runs while flagck_check executes here on the
        ' UI thread; RunWorkerAsync throws if the worker is still busy, and the disabled Button1
        ' keeps a second click from reaching this call.
        bgWorker.RunWorkerAsync(100)
        Call flagck_check()




    End Sub
End Class '***** ログインボタン処理 *****
