Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Polls the page in WebBrowser1. When a known site's daily chance is finished, it reads the
    ''' five totals, records today's gain and stops tmrClock. It returns timer_flag only when
    ''' TextBox3 holds more than 500 characters; otherwise nothing is assigned and the function
    ''' returns False, the Boolean default.
    ''' </summary>
    Private Function pt_check() As Boolean

        ' This is cleared on every call, whether or not a site matches.
        CheckBox1.Checked = False

        ' URLinfo is read before the length guard below, so WebBrowser1.Url must be set even on
        ' calls where TextBox3 is too short and no site is checked at all.
        Dim URLinfo As String
        ' WebBrowser1 must already have a URL. The site is chosen by matching a prefix of this
        ' string.
        URLinfo = WebBrowser1.Url.ToString()

        ' No site is checked unless TextBox3 holds more than 500 characters. A finished branch
        ' clears TextBox3, so later calls do nothing until it is filled again.
        If TextBox3.Text.Length > 500 Then

            ' Select Case True runs only the first Case whose Contains test is True, so one site
            ' is handled per call. A URL matching two prefixes goes to the earlier one.
            Select Case True

                ' Each Case tests the URL that was captured before Navigate is called, so the
                ' branch follows the page showing when the call began, not myUrl. If no prefix
                ' matches, no Case runs and the function returns timer_flag unchanged.
                Case URLinfo.Contains("http://reno777.net/") = True

                    ' Every branch navigates to the same form-level myUrl, which this function
                    ' never assigns. The loop below then inspects WebBrowser1.Document as it
                    ' stands when the loop begins.
                    WebBrowser1.Navigate(myUrl)

                    ' element is declared as Object, so GetAttribute is a late-bound call resolved
                    ' at run time. Together with the string subtraction further down, this needs
                    ' Option Strict Off to compile.
                    Dim element As Object
                    ' A page counts as finished only if some div has the class dailychance_fin.
                    ' The class is read through GetAttribute("classname").
                    For Each element In WebBrowser1.Document.GetElementsByTagName("div")
                        ' GetAttribute("classname") returns the element's whole class string and
                        ' the test uses plain equality, so a div whose class list holds
                        ' dailychance_fin together with other classes does not match.
                        If element.GetAttribute("classname") = "dailychance_fin" Then

                            ' The buffer is sized to the stream's length, so the single Read call
                            ' asks for the whole document.
                            Dim buf3 As Byte() = _
                                New Byte(CInt(WebBrowser1.DocumentStream.Length - 1)) {}
                            ' The page source is read as raw bytes rather than walked through the
                            ' DOM. The marker searches below work on this decoded markup, looking
                            ' for literal tag sequences such as "</span>Pt</dd>".
                            WebBrowser1.DocumentStream.Read(buf3, 0,
                                CInt(WebBrowser1.DocumentStream.Length))
                            ' Decoding with the document's own encoding lets the Japanese markers
                            ' such as 枚 and 回 match the literals below.
                            TextBox8.Text = System.Text.Encoding.GetEncoding(
                                WebBrowser1.Document.Encoding).GetString(buf3)

                            ' Exit For stops at the first matching div, so DocumentStream is read
                            ' and decoded at most once per call, however many divs carry the
                            ' class.
                            Exit For
                        End If
                    Next

                    ' TextBox8 keeps its text from earlier calls until a finish clears it, so this
                    ' test also passes on text read during an earlier call.
                    If TextBox8.Text.IndexOf("dailychance_fin") >= 0 Then

                        ' The pos variables hold 1-based character positions returned by InStr.
                        ' The diff variables hold each total's change against its stored label,
                        ' and they are declared fresh inside this block on every pass.
                        Dim posExp As Integer
                        Dim posG As Integer
                        Dim posLoto As Integer
                        Dim posPt As Integer
                        Dim posCoin As Integer
                        Dim diffPt As Integer
                        Dim diffCoin As Integer
                        Dim diffG As Integer
                        Dim diffExp As Integer
                        Dim diffLoto As Integer

                        ' InStr is 1-based and returns 0 when the marker is absent. In that case
                        ' the label keeps its previous value, and the gain below is worked from
                        ' that old value.
                        posPt = InStr(1, TextBox8.Text, "</span>Pt</dd>")
                        If posPt > 0 Then
                            ' Mid takes the 6 characters right before "</span>", so the number
                            ' must fit in them: for "<span>1234</span>Pt" the slice is "n>1234". A
                            ' longer number loses its leading digits. The marker must start at
                            ' position 7 or later, because Mid rejects a start below 1.
                            Label85.Text = GetNumber(Mid(TextBox8.Text, posPt - 6, 6))
                        End If

                        ' The coin total is taken the same way, from the 6 characters before its
                        ' own marker. Each search here starts at position 1, so only the first
                        ' occurrence of a marker counts.
                        posCoin = InStr(1, TextBox8.Text, "</span>枚</dd>")
                        If posCoin > 0 Then
                            Label86.Text = GetNumber(Mid(TextBox8.Text, posCoin - 6, 6))
                        End If

                        ' This G marker keeps the closing "</dd>", so it matches only a span that
                        ' is followed directly by G and the end of the dd. A unit that merely
                        ' starts with G does not match.
                        posG = InStr(1, TextBox8.Text, "</span>G</dd>")
                        If posG > 0 Then
                            Label87.Text = GetNumber(Mid(TextBox8.Text, posG - 6, 6))
                        End If

                        ' The EXP total is read from 6 characters here, so on this site an EXP
                        ' value wider than the slice loses its leading digits.
                        posExp = InStr(1, TextBox8.Text, "</span>EXP</dd>")
                        If posExp > 0 Then
                            Label88.Text = GetNumber(Mid(TextBox8.Text, posExp - 6, 6))
                        End If

                        ' The lottery total uses the 回 marker with "</dd>". It is the only one of
                        ' the five whose parsed value passes through an Integer variable before it
                        ' is shown.
                        posLoto = InStr(1, TextBox8.Text, "</span>回</dd>")
                        If posLoto > 0 Then
                            ' posLoto is reused to hold the parsed count, so after this line it is
                            ' no longer a position.
                            posLoto = GetNumber(Mid(TextBox8.Text, posLoto - 6, 6))
                            ' GetNumber's result is first converted into the Integer posLoto, and
                            ' CStr then turns it back into text. The other four labels receive
                            ' GetNumber's result directly.
                            Label89.Text = CStr(posLoto)
                        End If

                        ' Subtracting one label text from another converts both strings to numbers
                        ' at run time. Both must hold numeric text or the conversion throws. For
                        ' example, "1250" - "1200" gives 50. Label34 holds the stored total this
                        ' one is compared with.
                        diffPt = Label85.Text - Label34.Text
                        ' Each line pairs a current total with its stored total for the same unit:
                        ' Label86 with Label65 for 枚, Label87 with Label35 for G, Label88 with
                        ' Label36 for EXP, and Label89 with Label50 for loto.
                        diffCoin = Label86.Text - Label65.Text
                        diffG = Label87.Text - Label35.Text
                        diffExp = Label88.Text - Label36.Text
                        diffLoto = Label89.Text - Label50.Text

                        ' Only the first positive gain in this order is reported: Pt, 枚, G, EXP,
                        ' loto. EXP must be more than 5, so an EXP gain of 1 to 5 is passed over.
                        If diffPt > 0 Then
                            ' reno_today is not reset in this function. If no gain is positive, it
                            ' keeps whatever it held before, and that is what gets shown.
                            reno_today = (diffPt) & "PT"
                        ElseIf diffCoin > 0 Then
                            ' This line is reached only when the Pt gain is 0 or less. For
                            ' example, Pt 1200 to 1200 and 枚 30 to 33 give diffPt 0 and diffCoin
                            ' 3, so reno_today becomes "3枚".
                            reno_today = (diffCoin) & "枚"
                        ElseIf diffG > 0 Then
                            reno_today = (diffG) & "G"
                        ElseIf diffExp > 5 Then
                            reno_today = (diffExp) & "EXP"
                        ElseIf diffLoto > 0 Then
                            ' For example, an EXP gain of 3 with a loto gain of 1 ends here:
                            ' diffExp 3 fails the test for more than 5, so reno_today becomes
                            ' "1loto".
                            reno_today = (diffLoto) & "loto"
                        End If

                        ' Both operands are strings, so + joins them: "1250" becomes "1250PT".
                        Label4.Text = Label85.Text + "PT"
                        ' These display labels are filled from the parsed totals whether or not
                        ' any gain was found. A total that was not found in this page is shown
                        ' with its older value.
                        Label64.Text = Label86.Text + "枚"
                        Label6.Text = Label87.Text + "G"
                        Label10.Text = Label88.Text + "EXP"
                        Label49.Text = Label89.Text + "loto"

                        ' Label100 is shown only when reno_today holds a gain string. Otherwise it
                        ' is hidden but still receives the placeholder "Get".
                        If String.IsNullOrEmpty(reno_today) = False Then
                            Label100.Visible = True
                            Label100.Text = reno_today
                        Else
                            Label100.Visible = False
                            Label100.Text = "Get"
                        End If

                        ' Both branches above leave Label100 with non-empty text, so this block
                        ' runs whenever the finished page was parsed.
                        If Label100.Text <> "" Then

                            ' Label25 is this site's status label. The other sites write the same
                            ' "Get!" to Label26, Label27, Label28, Label29, Label126, Label127,
                            ' Label128, Label178 and Label187.
                            Label25.Text = "Get!"
                            ' timer_flag is set False here, before flagck_check runs and before
                            ' the function returns it.
                            timer_flag = False
                            ' Disabling tmrClock stops its Tick events until other code enables it
                            ' again. Label12 shows that state as the text "false".
                            tmrClock.Enabled = False
                            Label12.Text = "false"
                            ' flagck records which site finished. Each site uses its own value
                            ' from 2 to 10, except gl-lasvegas.net and mgdx.jp, which both use 7.
                            flagck = 2
                            ' Assigning the Integer flagck to Text relies on implicit conversion,
                            ' so Label9 reads "2".
                            Label9.Text = flagck
                            ' Clearing TextBox3 makes the length guard fail on the next call, so
                            ' this page is not parsed a second time.
                            TextBox8.Text = ""
                            TextBox3.Text = ""
                            ' This is called last, after the labels, the timer and flagck have all
                            ' been set.
                            flagck_check()

                        End If
                    End If

                ' pxh.jp uses the same finish test and full-source read as reno777.net, but
                ' different labels. Totals go to Label75 to Label79 and are compared with Label37,
                ' Label38, Label39, Label56 and Label70.
                Case URLinfo.Contains("http://pxh.jp/") = True

                    WebBrowser1.Navigate(myUrl)

                    Dim element As Object
                    For Each element In WebBrowser1.Document.GetElementsByTagName("div")
                        ' As in the first branch, the class must match exactly, and only the first
                        ' matching div triggers the one read of DocumentStream into TextBox8.
                        If element.GetAttribute("classname") = "dailychance_fin" Then

                            Dim buf3 As Byte() = _
                                New Byte(CInt(WebBrowser1.DocumentStream.Length - 1)) {}
                            WebBrowser1.DocumentStream.Read(buf3, 0,
                                CInt(WebBrowser1.DocumentStream.Length))
                            TextBox8.Text = System.Text.Encoding.GetEncoding(
                                WebBrowser1.Document.Encoding).GetString(buf3)

                            Exit For
                        End If
                    Next

                    ' When this call found no finished div and TextBox8 holds no older finished
                    ' page, the branch ends here. tmrClock stays enabled and TextBox3 keeps its
                    ' text for the next call.
                    If TextBox8.Text.IndexOf("dailychance_fin") >= 0 Then

                        Dim diffG As Integer
                        Dim diffExp As Integer
                        Dim diffLoto As Integer
                        Dim posExp As Integer
                        Dim posG As Integer
                        Dim posLoto As Integer
                        Dim posPt As Integer
                        Dim posCoin As Integer
                        Dim diffPt As Integer
                        Dim diffCoin As Integer

                        ' The Pt total is read from the 6 characters before "</span>Pt</dd>", the
                        ' same slice width reno777.net uses.
                        posPt = InStr(1, TextBox8.Text, "</span>Pt</dd>")
                        If posPt > 0 Then
                            Label75.Text = GetNumber(Mid(TextBox8.Text, posPt - 6, 6))
                        End If

                        ' posCoin is still needed after this block, because the lottery search
                        ' below starts from posCoin + 1. Moving that search ahead of this one
                        ' would change which 枚 marker supplies the count.
                        posCoin = InStr(1, TextBox8.Text, "</span>枚</dd>")
                        If posCoin > 0 Then
                            Label76.Text = GetNumber(Mid(TextBox8.Text, posCoin - 6, 6))
                        End If

                        posG = InStr(1, TextBox8.Text, "</span>G</dd>")
                        If posG > 0 Then
                            Label77.Text = GetNumber(Mid(TextBox8.Text, posG - 6, 6))
                        End If

                        posExp = InStr(1, TextBox8.Text, "</span>EXP</dd>")
                        If posExp > 0 Then
                            ' EXP is read from 8 characters here, not 6, so an EXP total up to 8
                            ' characters wide fits.
                            Label78.Text = GetNumber(Mid(TextBox8.Text, posExp - 8, 8))
                        End If

                        ' The lottery count is the second "</span>枚</dd>" on this page, searched
                        ' from just after the coin marker. If the page has only one such marker,
                        ' posLoto is 0 and Label79 keeps its previous value.
                        posLoto = InStr(posCoin + 1, TextBox8.Text, "</span>枚</dd>")
                        ' For example, with the first coin marker at 500 and a second at 900, the
                        ' search from 501 finds 900, and the count is read from characters 894 to
                        ' 899.
                        If posLoto > 0 Then
                            Label79.Text = GetNumber(Mid(TextBox8.Text, posLoto - 6, 6))
                        End If

                        ' Each line takes the current total minus the stored one. For example,
                        ' Label75 "850" minus Label37 "800" gives diffPt 50, and the result is
                        ' converted to Integer on assignment.
                        diffPt = Label75.Text - Label37.Text
                        diffG = Label77.Text - Label38.Text
                        diffExp = Label78.Text - Label39.Text
                        diffLoto = Label79.Text - Label56.Text
                        diffCoin = Label76.Text - Label70.Text

                        ' This site reports gains in a different order from reno777.net: Pt, G,
                        ' EXP, loto, then 枚.
                        If diffPt > 0 Then
                            ' The & operator turns the Integer into text, so a gain of 50 gives
                            ' "50PT".
                            hunter_today = diffPt & "PT"
                        ElseIf diffG > 0 Then
                            hunter_today = diffG & "G"
                        ElseIf diffExp > 5 Then
                            hunter_today = diffExp & "EXP"
                        ElseIf diffLoto > 0 Then
                            hunter_today = diffLoto & "loto"
                        ElseIf diffCoin > 0 Then
                            ' Here 枚 is checked last. With diffG 10 and diffCoin 3, this site
                            ' reports "10G", where reno777.net would report "3枚".
                            hunter_today = diffCoin & "枚"
                        End If

                        Label7.Text = Label75.Text + "PT"
                        Label66.Text = Label76.Text + "枚"
                        Label8.Text = Label77.Text + "G"
                        Label11.Text = Label78.Text + "EXP"
                        Label51.Text = Label79.Text + "loto"

                        ' hunter_today holds its value between calls just as reno_today does.
                        ' Label101 either shows it or is hidden with the placeholder "Get".
                        If String.IsNullOrEmpty(hunter_today) = False Then
                            Label101.Visible = True
                            Label101.Text = hunter_today
                        Else
                            Label101.Visible = False
                            Label101.Text = "Get"
                        End If

                        ' Label101 cannot be left empty by the block above, so this completion
                        ' block runs on every parse of a finished page for this site.
                        If Label101.Text <> "" Then
                            ' CheckBox1 was already cleared at the top of the function. In this
                            ' branch it is cleared again before the status label, in others after
                            ' it, and it ends up False either way.
                            CheckBox1.Checked = False
                            Label26.Text = "Get!"
                            ' Here the timer is stopped before timer_flag is set. Both happen
                            ' before flagck_check, so this call returns False whatever their
                            ' order.
                            tmrClock.Enabled = False
                            Label12.Text = "false"
                            timer_flag = False
                            ' flagck 3 marks pxh.jp.
                            flagck = 3
                            Label9.Text = flagck
                            TextBox8.Text = ""
                            TextBox3.Text = ""
                            ' flagck_check runs once TextBox3 is already empty, so any pt_check
                            ' call made before TextBox3 is refilled fails the length guard.
                            flagck_check()

                        End If
                    End If

                ' arasi.jp differs from the div-based sites in how a finished page is detected.
                ' Its totals go to Label80 to Label84.
                Case URLinfo.Contains("http://arasi.jp/") = True

                    WebBrowser1.Navigate(myUrl)

                    Dim element As Object
                    ' This site marks a finished page with an img whose alt is "See you tomorrow!"
                    ' instead of a dailychance_fin div.
                    For Each element In WebBrowser1.Document.GetElementsByTagName("img")
                        ' Only img elements are scanned here. GetAttribute("alt") returns the alt
                        ' text, which must equal the phrase exactly, including its capital letters
                        ' and punctuation.
                        If element.GetAttribute("alt") = "See you tomorrow!" Then

                            Dim buf3 As Byte() = _
                                New Byte(CInt(WebBrowser1.DocumentStream.Length - 1)) {}
                            WebBrowser1.DocumentStream.Read(buf3, 0,
                                CInt(WebBrowser1.DocumentStream.Length))
                            TextBox8.Text = System.Text.Encoding.GetEncoding(
                                WebBrowser1.Document.Encoding).GetString(buf3)
                            ' The first matching image ends the scan, so the page source is read
                            ' once per call.
                            Exit For
                        End If
                    Next

                    ' The finish test looks for the alt phrase itself in the decoded markup, so
                    ' that text passes the test wherever it appears in the page source.
                    If TextBox8.Text.IndexOf("See you tomorrow!") >= 0 Then

                        Dim diffG As Integer
                        Dim diffExp As Integer
                        Dim diffLoto As Integer
                        Dim posExp As Integer
                        Dim posG As Integer
                        Dim posLoto As Integer
                        Dim posPt As Integer
                        Dim posCoin As Integer
                        Dim diffPt As Integer
                        Dim diffCoin As Integer

                        ' These markers lack the closing "</dd>", so the first "</span>" followed
                        ' by the unit text is taken. For example, "</span>G" also matches any unit
                        ' that starts with G.
                        posPt = InStr(1, TextBox8.Text, "</span>Pt")
                        If posPt > 0 Then
                            Label80.Text = GetNumber(Mid(TextBox8.Text, posPt - 6, 6))
                        End If

                        posCoin = InStr(1, TextBox8.Text, "</span>枚")
                        If posCoin > 0 Then
                            Label81.Text = GetNumber(Mid(TextBox8.Text, posCoin - 6, 6))
                        End If

                        posG = InStr(1, TextBox8.Text, "</span>G")
                        If posG > 0 Then
                            Label82.Text = GetNumber(Mid(TextBox8.Text, posG - 6, 6))
                        End If

                        posExp = InStr(1, TextBox8.Text, "</span>EXP")
                        If posExp > 0 Then
                            Label83.Text = GetNumber(Mid(TextBox8.Text, posExp - 6, 6))
                        End If

                        ' The lottery count uses the same short form of marker as the other four,
                        ' and its value goes to Label84.
                        posLoto = InStr(1, TextBox8.Text, "</span>回")
                        If posLoto > 0 Then
                            Label84.Text = GetNumber(Mid(TextBox8.Text, posLoto - 6, 6))
                        End If

                        ' Stored totals for this site are Label40 for Pt, Label41 for G, Label42
                        ' for EXP, Label57 for loto and Label71 for 枚.
                        diffPt = Label80.Text - Label40.Text
                        diffG = Label82.Text - Label41.Text
                        diffExp = Label83.Text - Label42.Text
                        diffLoto = Label84.Text - Label57.Text
                        diffCoin = Label81.Text - Label71.Text

                        ' The order here is Pt, G, EXP, loto, then 枚, the same as pxh.jp.
                        If diffPt > 0 Then
                            arashi_today = diffPt & "PT"
                        ElseIf diffG > 0 Then
                            arashi_today = diffG & "G"
                        ElseIf diffExp > 5 Then
                            arashi_today = diffExp & "EXP"
                        ElseIf diffLoto > 0 Then
                            arashi_today = diffLoto & "loto"
                        ElseIf diffCoin > 0 Then
                            arashi_today = diffCoin & "枚"
                        End If

                        ' The display labels here are Label14 for PT, Label67 for 枚, Label15 for
                        ' G, Label16 for EXP and Label52 for loto.
                        Label14.Text = Label80.Text + "PT"
                        Label67.Text = Label81.Text + "枚"
                        Label15.Text = Label82.Text + "G"
                        Label16.Text = Label83.Text + "EXP"
                        Label52.Text = Label84.Text + "loto"

                        ' arashi_today decides whether Label102 is shown, in the same way as the
                        ' other sites' gain strings.
                        If String.IsNullOrEmpty(arashi_today) = False Then
                            Label102.Visible = True
                            Label102.Text = arashi_today
                        Else
                            Label102.Visible = False
                            Label102.Text = "Get"
                        End If

                        If Label102.Text <> "" Then
                            CheckBox1.Checked = False
                            Label27.Text = "Get!"
                            tmrClock.Enabled = False
                            Label12.Text = "false"
                            timer_flag = False
                            ' flagck 4 marks arasi.jp.
                            flagck = 4
                            Label9.Text = flagck
                            TextBox8.Text = ""
                            TextBox3.Text = ""
                            flagck_check()

                        End If
                    End If

                ' slot777.jp uses the div finish test, but uses the short markers seen on arasi.jp
                ' for four of its five totals. The totals go to Label90 to Label94.
                Case URLinfo.Contains("http://slot777.jp/") = True

                    WebBrowser1.Navigate(myUrl)

                    Dim element As Object
                    For Each element In WebBrowser1.Document.GetElementsByTagName("div")
                        If element.GetAttribute("classname") = "dailychance_fin" Then

                            Dim buf3 As Byte() = _
                                New Byte(CInt(WebBrowser1.DocumentStream.Length - 1)) {}
                            WebBrowser1.DocumentStream.Read(buf3, 0,
                                CInt(WebBrowser1.DocumentStream.Length))
                            TextBox8.Text = System.Text.Encoding.GetEncoding(
                                WebBrowser1.Document.Encoding).GetString(buf3)
                            Exit For
                        End If
                    Next

                    If TextBox8.Text.IndexOf("dailychance_fin") >= 0 Then

                        Dim posPt As Integer
                        Dim posCoin As Integer
                        Dim posG As Integer
                        Dim posExp As Integer
                        Dim posLoto As Integer
                        Dim diffPt As Integer
                        Dim diffG As Integer
                        Dim diffExp As Integer
                        Dim diffLoto As Integer
                        Dim diffCoin As Integer

                        ' Like arasi.jp, "</span>Pt" matches without the closing tag, so the first
                        ' span followed by Pt anywhere in the source is used.
                        posPt = InStr(1, TextBox8.Text, "</span>Pt")
                        If posPt > 0 Then
                            Label90.Text = GetNumber(Mid(TextBox8.Text, posPt - 6, 6))
                        End If

                        posCoin = InStr(1, TextBox8.Text, "</span>枚")
                        If posCoin > 0 Then
                            Label91.Text = GetNumber(Mid(TextBox8.Text, posCoin - 6, 6))
                        End If

                        posG = InStr(1, TextBox8.Text, "</span>G")
                        If posG > 0 Then
                            Label92.Text = GetNumber(Mid(TextBox8.Text, posG - 6, 6))
                        End If

                        posExp = InStr(1, TextBox8.Text, "</span>EXP")
                        If posExp > 0 Then
                            Label93.Text = GetNumber(Mid(TextBox8.Text, posExp - 6, 6))
                        End If

                        ' Only the lottery marker here keeps the closing "</dd>"; the other four
                        ' use the shorter form.
                        posLoto = InStr(1, TextBox8.Text, "</span>回</dd>")
                        If posLoto > 0 Then
                            Label94.Text = GetNumber(Mid(TextBox8.Text, posLoto - 6, 6))
                        End If

                        ' Stored totals here are Label43, Label44 and Label45 for Pt, G and EXP,
                        ' Label58 for loto and Label72 for 枚. Each subtraction reads only labels,
                        ' so their order does not change the results.
                        diffPt = Label90.Text - Label43.Text
                        diffG = Label92.Text - Label44.Text
                        diffExp = Label93.Text - Label45.Text
                        diffLoto = Label94.Text - Label58.Text
                        diffCoin = Label91.Text - Label72.Text

                        ' The order here is Pt, G, EXP, loto, then 枚, as on pxh.jp. For example,
                        ' diffPt -2 from a drop together with diffG 15 reports "15G", because a
                        ' negative gain is never reported.
                        If diffPt > 0 Then
                            slopara_today = diffPt & "PT"
                        ElseIf diffG > 0 Then
                            slopara_today = diffG & "G"
                        ElseIf diffExp > 5 Then
                            slopara_today = diffExp & "EXP"
                        ElseIf diffLoto > 0 Then
                            slopara_today = diffLoto & "loto"
                        ElseIf diffCoin > 0 Then
                            slopara_today = diffCoin & "枚"
                        End If

                        ' The display labels are Label18, Label68, Label19, Label20 and Label53,
                        ' each given its total plus a unit suffix.
                        Label18.Text = Label90.Text + "PT"
                        Label68.Text = Label91.Text + "枚"
                        Label19.Text = Label92.Text + "G"
                        Label20.Text = Label93.Text + "EXP"
                        Label53.Text = Label94.Text + "loto"

                        ' slopara_today decides Label103 in the same way, falling back to the
                        ' hidden placeholder "Get".
                        If String.IsNullOrEmpty(slopara_today) = False Then
                            Label103.Visible = True
                            Label103.Text = slopara_today
                        Else
                            Label103.Visible = False
                            Label103.Text = "Get"
                        End If

                        ' In this branch, Label28 and the timer are handled before CheckBox1 is
                        ' cleared. Because flagck_check runs last, the order of these assignments
                        ' does not affect what it sees.
                        If Label103.Text <> "" Then
                            Label28.Text = "Get!"
                            tmrClock.Enabled = False
                            Label12.Text = "false"
                            timer_flag = False
                            ' flagck 5 marks slot777.jp.
                            flagck = 5
                            Label9.Text = flagck
                            CheckBox1.Checked = False
                            TextBox8.Text = ""
                            TextBox3.Text = ""
                            flagck_check()
                        End If
                    End If

                ' dice-online.jp reads its div the same way as the other div sites, but its parse
                ' gate differs, as noted below. Totals go to Label95 to Label99.
                Case URLinfo.Contains("http://dice-online.jp/") = True

                    WebBrowser1.Navigate(myUrl)
                    Dim element As Object
                    For Each element In WebBrowser1.Document.GetElementsByTagName("div")
                        If element.GetAttribute("classname") = "dailychance_fin" Then

                            Dim buf3 As Byte() = _
                                New Byte(CInt(WebBrowser1.DocumentStream.Length - 1)) {}
                            WebBrowser1.DocumentStream.Read(buf3, 0,
                                CInt(WebBrowser1.DocumentStream.Length))
                            TextBox8.Text = System.Text.Encoding.GetEncoding(
                                WebBrowser1.Document.Encoding).GetString(buf3)
                            Exit For
                        End If
                    Next

                    ' Parsing here requires "parameter" in the text, not the class name that the
                    ' loop above searches for.
                    If TextBox8.Text.IndexOf("parameter") >= 0 Then

                        Dim diffExp As Integer
                        Dim diffG As Integer
                        Dim diffLoto As Integer
                        Dim posExp As Integer
                        Dim posG As Integer
                        Dim posLoto As Integer
                        Dim posPt As Integer
                        Dim posCoin As Integer
                        Dim diffPt As Integer
                        Dim diffCoin As Integer

                        ' All five markers on this site keep "</dd>", as on reno777.net, so each
                        ' must be followed directly by the end of its dd element.
                        posPt = InStr(1, TextBox8.Text, "</span>Pt</dd>")
                        If posPt > 0 Then
                            Label95.Text = GetNumber(Mid(TextBox8.Text, posPt - 6, 6))
                        End If

                        posCoin = InStr(1, TextBox8.Text, "</span>枚</dd>")
                        If posCoin > 0 Then
                            Label96.Text = GetNumber(Mid(TextBox8.Text, posCoin - 6, 6))
                        End If

                        posG = InStr(1, TextBox8.Text, "</span>G</dd>")
                        If posG > 0 Then
                            Label97.Text = GetNumber(Mid(TextBox8.Text, posG - 6, 6))
                        End If

                        posExp = InStr(1, TextBox8.Text, "</span>EXP</dd>")
                        If posExp > 0 Then
                            Label98.Text = GetNumber(Mid(TextBox8.Text, posExp - 6, 6))
                        End If

                        posLoto = InStr(1, TextBox8.Text, "</span>回</dd>")
                        If posLoto > 0 Then
                            Label99.Text = GetNumber(Mid(TextBox8.Text, posLoto - 6, 6))
                        End If

                        ' Stored totals here are Label60 for Pt, Label61 for G, Label62 for EXP,
                        ' Label59 for loto and Label73 for 枚.
                        diffPt = Label95.Text - Label60.Text
                        diffG = Label97.Text - Label61.Text
                        diffExp = Label98.Text - Label62.Text
                        diffLoto = Label99.Text - Label59.Text
                        diffCoin = Label96.Text - Label73.Text

                        ' The order is Pt, G, EXP, loto, then 枚. For example, diffPt 0, diffG 0,
                        ' diffExp 4 and diffLoto 2 report "2loto".
                        If diffPt > 0 Then
                            dice_today = diffPt & "PT"
                        ElseIf diffG > 0 Then
                            dice_today = diffG & "G"
                        ElseIf diffExp > 5 Then
                            dice_today = diffExp & "EXP"
                        ElseIf diffLoto > 0 Then
                            dice_today = diffLoto & "loto"
                        ElseIf diffCoin > 0 Then
                            dice_today = diffCoin & "枚"
                        End If

                        ' These labels are filled in a different sequence than in other branches,
                        ' but each one still gets its own total.
                        Label21.Text = Label95.Text + "PT"
                        Label23.Text = Label97.Text + "G"
                        Label24.Text = Label98.Text + "EXP"
                        Label54.Text = Label99.Text + "loto"
                        Label69.Text = Label96.Text + "枚"

                        If String.IsNullOrEmpty(dice_today) = False Then
                            Label104.Visible = True
                            Label104.Text = dice_today
                        Else
                            Label104.Visible = False
                            Label104.Text = "Get"
                        End If
                        ' Here TextBox8 and TextBox3 are cleared before Label9 is set.
                        ' flagck_check is still called after all of them.
                        If Label104.Text <> "" Then
                            Label29.Text = "Get!"
                            tmrClock.Enabled = False
                            Label12.Text = "false"
                            timer_flag = False
                            ' flagck 6 marks dice-online.jp.
                            flagck = 6
                            TextBox8.Text = ""
                            TextBox3.Text = ""
                            Label9.Text = flagck
                            CheckBox1.Checked = False
                            flagck_check()
                        End If

                    End If

                ' gl-lasvegas.net keeps its totals in Label134 to Label138 and its stored totals
                ' in Label129 to Label133. Both sets are paired in the order Pt, 枚, G, EXP, loto.
                Case URLinfo.Contains("http://gl-lasvegas.net/") = True

                    WebBrowser1.Navigate(myUrl)
                    Dim element As Object
                    For Each element In WebBrowser1.Document.GetElementsByTagName("div")
                        If element.GetAttribute("classname") = "dailychance_fin" Then

                            Dim buf3 As Byte() = _
                                New Byte(CInt(WebBrowser1.DocumentStream.Length - 1)) {}
                            WebBrowser1.DocumentStream.Read(buf3, 0,
                                CInt(WebBrowser1.DocumentStream.Length))
                            TextBox8.Text = System.Text.Encoding.GetEncoding(
                                WebBrowser1.Document.Encoding).GetString(buf3)
                            Exit For
                        End If
                    Next

                    If TextBox8.Text.IndexOf("dailychance_fin") >= 0 Then

                        Dim diffExp As Integer
                        Dim diffG As Integer
                        Dim diffLoto As Integer
                        Dim posExp As Integer
                        Dim posG As Integer
                        Dim posLoto As Integer
                        Dim posPt As Integer
                        Dim posCoin As Integer
                        Dim diffPt As Integer
                        Dim diffCoin As Integer

                        ' These are the short markers, as on arasi.jp. Each search starts at 1 and
                        ' takes the first match in the source.
                        posPt = InStr(1, TextBox8.Text, "</span>Pt")
                        If posPt > 0 Then
                            Label134.Text = GetNumber(Mid(TextBox8.Text, posPt - 6, 6))
                        End If

                        posCoin = InStr(1, TextBox8.Text, "</span>枚")
                        If posCoin > 0 Then
                            Label135.Text = GetNumber(Mid(TextBox8.Text, posCoin - 6, 6))
                        End If

                        posG = InStr(1, TextBox8.Text, "</span>G")
                        If posG > 0 Then
                            Label136.Text = GetNumber(Mid(TextBox8.Text, posG - 6, 6))
                        End If

                        posExp = InStr(1, TextBox8.Text, "</span>EXP")
                        If posExp > 0 Then
                            Label137.Text = GetNumber(Mid(TextBox8.Text, posExp - 6, 6))
                        End If

                        ' The 回 search starts at 1 here, unlike 7flash.net and alice-town.com,
                        ' which start it just after the coin marker.
                        posLoto = InStr(1, TextBox8.Text, "</span>回")
                        If posLoto > 0 Then
                            Label138.Text = GetNumber(Mid(TextBox8.Text, posLoto - 6, 6))
                        End If

                        diffPt = Label134.Text - Label129.Text
                        diffCoin = Label135.Text - Label130.Text
                        diffG = Label136.Text - Label131.Text
                        diffExp = Label137.Text - Label132.Text
                        diffLoto = Label138.Text - Label133.Text

                        ' The order here is Pt, 枚, G, EXP, loto, the same as reno777.net.
                        If diffPt > 0 Then
                            ' For example, diffPt 0 with diffCoin 5 gives "5枚", and G is not
                            ' looked at.
                            pirates_today = diffPt & "PT"
                        ElseIf diffCoin > 0 Then
                            pirates_today = diffCoin & "枚"
                        ElseIf diffG > 0 Then
                            pirates_today = diffG & "G"
                        ElseIf diffExp > 5 Then
                            pirates_today = diffExp & "EXP"
                        ElseIf diffLoto > 0 Then
                            pirates_today = diffLoto & "loto"
                        End If

                        ' The display labels Label111 to Label115 follow the same order: Pt, 枚, G,
                        ' EXP, loto.
                        Label111.Text = Label134.Text + "PT"
                        Label112.Text = Label135.Text + "枚"
                        Label113.Text = Label136.Text + "G"
                        Label114.Text = Label137.Text + "EXP"
                        Label115.Text = Label138.Text + "loto"

                        If String.IsNullOrEmpty(pirates_today) = False Then
                            Label139.Visible = True
                            Label139.Text = pirates_today
                        Else
                            Label139.Visible = False
                            ' "Get!" is used here, not "Get". Either way the label text is
                            ' non-empty, so the check below still holds.
                            Label139.Text = "Get!"
                        End If
                        ' Label139 is non-empty after either path above, so the completion block
                        ' runs.
                        If Label139.Text <> "" Then
                            Label126.Text = "Get!"
                            ' These are the same completion steps as the other sites: stop the
                            ' timer, set timer_flag to False, record flagck, clear the text boxes,
                            ' then call flagck_check.
                            tmrClock.Enabled = False
                            Label12.Text = "false"
                            timer_flag = False
                            ' This uses the same flagck value as the mgdx.jp branch, so flagck
                            ' alone does not tell these two sites apart.
                            flagck = 7
                            TextBox8.Text = ""
                            TextBox3.Text = ""
                            Label9.Text = flagck
                            CheckBox1.Checked = False
                            flagck_check()
                        End If

                    End If

                ' mgdx.jp follows gl-lasvegas.net step for step. Its totals are in Label145 to
                ' Label149, its stored totals in Label140 to Label144, and its displays in
                ' Label116 to Label120.
                Case URLinfo.Contains("http://mgdx.jp/") = True

                    WebBrowser1.Navigate(myUrl)

                    Dim element As Object
                    For Each element In WebBrowser1.Document.GetElementsByTagName("div")

                        If element.GetAttribute("classname") = "dailychance_fin" Then

                            Dim buf3 As Byte() = _
                                New Byte(CInt(WebBrowser1.DocumentStream.Length - 1)) {}
                            WebBrowser1.DocumentStream.Read(buf3, 0,
                                CInt(WebBrowser1.DocumentStream.Length))
                            TextBox8.Text = System.Text.Encoding.GetEncoding(
                                WebBrowser1.Document.Encoding).GetString(buf3)
                            Exit For
                        End If
                    Next

                    If TextBox8.Text.IndexOf("dailychance_fin") >= 0 Then
                        Dim posPt As Integer
                        Dim posCoin As Integer
                        Dim posG As Integer
                        Dim posExp As Integer
                        Dim posLoto As Integer
                        Dim diffPt As Integer
                        Dim diffCoin As Integer
                        Dim diffG As Integer
                        Dim diffExp As Integer
                        Dim diffLoto As Integer

                        ' Each of the five short markers is searched from position 1, so the first
                        ' span followed by the unit text supplies each total.
                        posPt = InStr(1, TextBox8.Text, "</span>Pt")
                        If posPt > 0 Then
                            Label145.Text = GetNumber(Mid(TextBox8.Text, posPt - 6, 6))
                        End If
                        posCoin = InStr(1, TextBox8.Text, "</span>枚")
                        If posCoin > 0 Then
                            Label146.Text = GetNumber(Mid(TextBox8.Text, posCoin - 6, 6))
                        End If
                        posG = InStr(1, TextBox8.Text, "</span>G")
                        If posG > 0 Then
                            Label147.Text = GetNumber(Mid(TextBox8.Text, posG - 6, 6))
                        End If
                        posExp = InStr(1, TextBox8.Text, "</span>EXP")
                        If posExp > 0 Then
                            Label148.Text = GetNumber(Mid(TextBox8.Text, posExp - 6, 6))
                        End If
                        ' Here 回 is searched from the start of the source, so a 回 marker that
                        ' comes before the coin marker is the one used.
                        posLoto = InStr(1, TextBox8.Text, "</span>回")
                        If posLoto > 0 Then
                            Label149.Text = GetNumber(Mid(TextBox8.Text, posLoto - 6, 6))
                        End If

                        diffPt = Label145.Text - Label140.Text
                        diffCoin = Label146.Text - Label141.Text
                        diffG = Label147.Text - Label142.Text
                        diffExp = Label148.Text - Label143.Text
                        diffLoto = Label149.Text - Label144.Text

                        ' The order here is Pt, 枚, G, EXP, loto, as on reno777.net and
                        ' gl-lasvegas.net.
                        If diffPt > 0 Then
                            milliondx_today = diffPt & "PT"
                        ElseIf diffCoin > 0 Then
                            milliondx_today = diffCoin & "枚"
                        ElseIf diffG > 0 Then
                            milliondx_today = diffG & "G"
                        ElseIf diffExp > 5 Then
                            milliondx_today = diffExp & "EXP"
                        ElseIf diffLoto > 0 Then
                            milliondx_today = diffLoto & "loto"
                        End If

                        Label116.Text = Label145.Text + "PT"
                        Label117.Text = Label146.Text + "枚"
                        Label118.Text = Label147.Text + "G"
                        Label119.Text = Label148.Text + "EXP"
                        Label120.Text = Label149.Text + "loto"

                        If String.IsNullOrEmpty(milliondx_today) = False Then
                            Label150.Visible = True
                            Label150.Text = milliondx_today
                        Else
                            Label150.Visible = False
                            ' As on gl-lasvegas.net, the placeholder is "Get!" when
                            ' milliondx_today is empty.
                            Label150.Text = "Get!"
                        End If
                        If Label150.Text <> "" Then
                            Label127.Text = "Get!"
                            tmrClock.Enabled = False
                            Label12.Text = "false"
                            timer_flag = False
                            ' This uses the same flagck value as the gl-lasvegas.net branch.
                            flagck = 7
                            TextBox8.Text = ""
                            TextBox3.Text = ""
                            Label9.Text = flagck
                            CheckBox1.Checked = False
                            flagck_check()
                        End If

                    End If


                ' mkd777.net reads its totals into Label156 to Label160, compares them with
                ' Label151 to Label155, and shows them in Label121 to Label125.
                Case URLinfo.Contains("http://mkd777.net/") = True

                    WebBrowser1.Navigate(myUrl)
                    Dim element As Object
                    For Each element In WebBrowser1.Document.GetElementsByTagName("div")
                        If element.GetAttribute("classname") = "dailychance_fin" Then

                            Dim buf3 As Byte() = _
                                New Byte(CInt(WebBrowser1.DocumentStream.Length - 1)) {}
                            WebBrowser1.DocumentStream.Read(buf3, 0,
                                CInt(WebBrowser1.DocumentStream.Length))
                            TextBox8.Text = System.Text.Encoding.GetEncoding(
                                WebBrowser1.Document.Encoding).GetString(buf3)
                            Exit For
                        End If
                    Next

                    If TextBox8.Text.IndexOf("dailychance_fin") >= 0 Then
                        Dim diffExp As Integer
                        Dim diffG As Integer
                        Dim diffLoto As Integer
                        Dim posExp As Integer
                        Dim posG As Integer
                        Dim posLoto As Integer
                        Dim posPt As Integer
                        Dim posCoin As Integer
                        Dim diffPt As Integer
                        Dim diffCoin As Integer

                        posPt = InStr(1, TextBox8.Text, "</span>Pt")
                        If posPt > 0 Then
                            Label156.Text = GetNumber(Mid(TextBox8.Text, posPt - 6, 6))
                        End If
                        posCoin = InStr(1, TextBox8.Text, "</span>枚")
                        If posCoin > 0 Then
                            Label157.Text = GetNumber(Mid(TextBox8.Text, posCoin - 6, 6))
                        End If
                        ' This site's third and fourth totals are read from the "owl" and "clap"
                        ' markers but are stored and shown in the G and EXP labels.
                        posG = InStr(1, TextBox8.Text, "</span>owl")
                        ' For example, in "<span>42</span>owl" the 6 characters before the marker
                        ' are "pan>42", and the value taken from that slice goes to Label158.
                        If posG > 0 Then
                            Label158.Text = GetNumber(Mid(TextBox8.Text, posG - 6, 6))
                        End If
                        posExp = InStr(1, TextBox8.Text, "</span>clap")
                        If posExp > 0 Then
                            Label159.Text = GetNumber(Mid(TextBox8.Text, posExp - 6, 6))
                        End If
                        ' The lottery count is the second "</span>枚" on this page, searched from
                        ' just after the coin marker. With only one such marker, Label160 keeps
                        ' its previous value.
                        posLoto = InStr(posCoin + 1, TextBox8.Text, "</span>枚")
                        If posLoto > 0 Then
                            ' The value before the second "</span>枚" is what Label125 later shows
                            ' with the unit "loto".
                            Label160.Text = GetNumber(Mid(TextBox8.Text, posLoto - 6, 6))
                        End If

                        diffPt = Label156.Text - Label151.Text
                        diffCoin = Label157.Text - Label152.Text
                        diffG = Label158.Text - Label153.Text
                        diffExp = Label159.Text - Label154.Text
                        diffLoto = Label160.Text - Label155.Text

                        ' The order is Pt, 枚, G, EXP, loto. Here diffG and diffExp are the owl and
                        ' clap gains, so an owl gain is reported with the unit "G".
                        If diffPt > 0 Then
                            millionkd_today = diffPt & "PT"
                        ElseIf diffCoin > 0 Then
                            millionkd_today = diffCoin & "枚"
                        ElseIf diffG > 0 Then
                            millionkd_today = diffG & "G"
                        ElseIf diffExp > 5 Then
                            millionkd_today = diffExp & "EXP"
                        ElseIf diffLoto > 0 Then
                            millionkd_today = diffLoto & "loto"
                        End If

                        Label121.Text = Label156.Text + "PT"
                        Label122.Text = Label157.Text + "枚"
                        Label123.Text = Label158.Text + "G"
                        Label124.Text = Label159.Text + "EXP"
                        Label125.Text = Label160.Text + "loto"

                        If String.IsNullOrEmpty(millionkd_today) = False Then
                            Label161.Visible = True
                            Label161.Text = millionkd_today
                        Else
                            Label161.Visible = False
                            Label161.Text = "Get!"
                        End If
                        If Label161.Text <> "" Then
                            Label128.Text = "Get!"
                            tmrClock.Enabled = False
                            Label12.Text = "false"
                            timer_flag = False
                            ' flagck 8 marks mkd777.net.
                            flagck = 8
                            TextBox8.Text = ""
                            TextBox3.Text = ""
                            Label9.Text = flagck
                            CheckBox1.Checked = False
                            flagck_check()
                        End If

                    End If

                ' The prefix includes "/app", so only URLs under that path on 7flash.net are
                ' handled here. Other paths on that host match no Case.
                Case URLinfo.Contains("http://7flash.net/app") = True

                    WebBrowser1.Navigate(myUrl)
                    Dim element As Object
                    For Each element In WebBrowser1.Document.GetElementsByTagName("div")
                        If element.GetAttribute("classname") = "dailychance_fin" Then

                            Dim buf3 As Byte() = _
                                New Byte(CInt(WebBrowser1.DocumentStream.Length - 1)) {}
                            WebBrowser1.DocumentStream.Read(buf3, 0,
                                CInt(WebBrowser1.DocumentStream.Length))
                            TextBox8.Text = System.Text.Encoding.GetEncoding(
                                WebBrowser1.Document.Encoding).GetString(buf3)
                            Exit For
                        End If
                    Next

                    If TextBox8.Text.IndexOf("dailychance_fin") >= 0 Then
                        Dim diffLoto As Integer
                        Dim posExp As Integer
                        Dim diffG As Integer
                        Dim diffExp As Integer
                        Dim posG As Integer
                        Dim posLoto As Integer
                        Dim posPt As Integer
                        Dim posCoin As Integer
                        Dim diffPt As Integer
                        Dim diffCoin As Integer

                        ' Totals go to Label173 to Label177. They are compared with Label168 to
                        ' Label172 and shown in Label163 to Label167.
                        posPt = InStr(1, TextBox8.Text, "</span>Pt")
                        If posPt > 0 Then
                            Label173.Text = GetNumber(Mid(TextBox8.Text, posPt - 6, 6))
                        End If
                        posCoin = InStr(1, TextBox8.Text, "</span>枚")
                        If posCoin > 0 Then
                            Label174.Text = GetNumber(Mid(TextBox8.Text, posCoin - 6, 6))
                        End If
                        posG = InStr(1, TextBox8.Text, "</span>G")
                        If posG > 0 Then
                            Label175.Text = GetNumber(Mid(TextBox8.Text, posG - 6, 6))
                        End If
                        posExp = InStr(1, TextBox8.Text, "</span>EXP")
                        If posExp > 0 Then
                            Label176.Text = GetNumber(Mid(TextBox8.Text, posExp - 6, 6))
                        End If
                        ' The 回 marker is searched from just after the first 枚, so a 回 that
                        ' appears earlier is skipped. When posCoin is 0, the search starts at 1.
                        posLoto = InStr(posCoin + 1, TextBox8.Text, "</span>回")
                        If posLoto > 0 Then
                            Label177.Text = GetNumber(Mid(TextBox8.Text, posLoto - 6, 6))
                        End If

                        diffPt = Label173.Text - Label168.Text
                        diffCoin = Label174.Text - Label169.Text
                        diffG = Label175.Text - Label170.Text
                        diffExp = Label176.Text - Label171.Text
                        diffLoto = Label177.Text - Label172.Text

                        ' The order is Pt, 枚, G, EXP, loto. For example, diffCoin 2 and diffG 40
                        ' report "2枚".
                        If diffPt > 0 Then
                            seven_today = diffPt & "PT"
                        ElseIf diffCoin > 0 Then
                            seven_today = diffCoin & "枚"
                        ElseIf diffG > 0 Then
                            seven_today = diffG & "G"
                        ElseIf diffExp > 5 Then
                            seven_today = diffExp & "EXP"
                        ElseIf diffLoto > 0 Then
                            seven_today = diffLoto & "loto"
                        End If

                        Label163.Text = Label173.Text + "PT"
                        Label164.Text = Label174.Text + "枚"
                        Label165.Text = Label175.Text + "G"
                        Label166.Text = Label176.Text + "EXP"
                        Label167.Text = Label177.Text + "loto"

                        ' When seven_today is empty, Label179 is hidden and given the placeholder
                        ' "Get!".
                        If String.IsNullOrEmpty(seven_today) = False Then
                            Label179.Visible = True
                            Label179.Text = seven_today
                        Else
                            Label179.Visible = False
                            Label179.Text = "Get!"
                        End If
                        If Label179.Text <> "" Then
                            Label178.Text = "Get!"
                            tmrClock.Enabled = False
                            Label12.Text = "false"
                            timer_flag = False
                            ' flagck 9 marks 7flash.net.
                            flagck = 9
                            TextBox8.Text = ""
                            TextBox3.Text = ""
                            Label9.Text = flagck
                            CheckBox1.Checked = False
                            flagck_check()
                        End If

                    End If

                ' alice-town.com stores its totals in Label188 to Label192 and its stored totals
                ' in Label194 to Label198. It shows them in Label182 to Label186 and its status in
                ' Label187.
                Case URLinfo.Contains("http://alice-town.com/") = True

                    ' TextBox3 is cleared before parsing in this branch only. The length guard
                    ' therefore fails on later calls even if this page is not finished yet.
                    TextBox3.Text = ""
                    WebBrowser1.Navigate(myUrl)
                    Dim element As Object
                    For Each element In WebBrowser1.Document.GetElementsByTagName("div")
                        If element.GetAttribute("classname") = "dailychance_fin" Then

                            Dim buf3 As Byte() = _
                                New Byte(CInt(WebBrowser1.DocumentStream.Length - 1)) {}
                            WebBrowser1.DocumentStream.Read(buf3, 0,
                                CInt(WebBrowser1.DocumentStream.Length))
                            TextBox8.Text = System.Text.Encoding.GetEncoding(
                                WebBrowser1.Document.Encoding).GetString(buf3)
                            Exit For
                        End If
                    Next

                    ' If the page is not finished, the branch ends with TextBox3 already empty and
                    ' tmrClock still enabled. pt_check then returns timer_flag as it stands.
                    If TextBox8.Text.IndexOf("dailychance_fin") >= 0 Then
                        Dim posPt As Integer
                        Dim posCoin As Integer
                        Dim posG As Integer
                        Dim posExp As Integer
                        Dim posLoto As Integer
                        Dim diffPt As Integer
                        Dim diffCoin As Integer
                        Dim diffG As Integer
                        Dim diffExp As Integer
                        Dim diffLoto As Integer

                        posPt = InStr(1, TextBox8.Text, "</span>Pt")
                        If posPt > 0 Then
                            Label188.Text = GetNumber(Mid(TextBox8.Text, posPt - 6, 6))
                        End If
                        posCoin = InStr(1, TextBox8.Text, "</span>枚")
                        If posCoin > 0 Then
                            Label189.Text = GetNumber(Mid(TextBox8.Text, posCoin - 6, 6))
                        End If
                        posG = InStr(1, TextBox8.Text, "</span>G")
                        If posG > 0 Then
                            Label190.Text = GetNumber(Mid(TextBox8.Text, posG - 6, 6))
                        End If
                        posExp = InStr(1, TextBox8.Text, "</span>EXP")
                        If posExp > 0 Then
                            Label191.Text = GetNumber(Mid(TextBox8.Text, posExp - 6, 6))
                        End If
                        ' The 回 marker is searched from just after the first 枚, as on 7flash.net.
                        posLoto = InStr(posCoin + 1, TextBox8.Text, "</span>回")
                        If posLoto > 0 Then
                            Label192.Text = GetNumber(Mid(TextBox8.Text, posLoto - 6, 6))
                        End If

                        ' Here the stored labels carry higher numbers than the current ones:
                        ' Label188 minus Label194, through Label192 minus Label198.
                        diffPt = Label188.Text - Label194.Text
                        diffCoin = Label189.Text - Label195.Text
                        diffG = Label190.Text - Label196.Text
                        diffExp = Label191.Text - Label197.Text
                        diffLoto = Label192.Text - Label198.Text

                        ' The order is Pt, 枚, G, EXP, loto. A Pt gain of 1 is reported as "1PT"
                        ' even if every other total grew.
                        If diffPt > 0 Then
                            alice_today = diffPt & "PT"
                        ElseIf diffCoin > 0 Then
                            alice_today = diffCoin & "枚"
                        ElseIf diffG > 0 Then
                            alice_today = diffG & "G"
                        ElseIf diffExp > 5 Then
                            alice_today = diffExp & "EXP"
                        ElseIf diffLoto > 0 Then
                            alice_today = diffLoto & "loto"
                        End If

                        Label182.Text = Label188.Text + "PT"
                        Label183.Text = Label189.Text + "枚"
                        Label184.Text = Label190.Text + "G"
                        Label185.Text = Label191.Text + "EXP"
                        Label186.Text = Label192.Text + "loto"

                        If String.IsNullOrEmpty(alice_today) = False Then
                            Label193.Visible = True
                            Label193.Text = alice_today
                        Else
                            Label193.Visible = False
                            ' This site uses the placeholder "Get", as reno777.net and pxh.jp do.
                            Label193.Text = "Get"
                        End If
                        If Label193.Text <> "" Then

                            Label187.Text = "Get!"
                            tmrClock.Enabled = False
                            Label12.Text = "false"
                            timer_flag = False
                            ' flagck 10 marks alice-town.com and is the highest value set in this
                            ' function.
                            flagck = 10
                            ' TextBox3 was already cleared at the top of this branch, so only
                            ' TextBox8 is cleared here.
                            TextBox8.Text = ""
                            Label9.Text = flagck
                            CheckBox1.Checked = False
                            ' flagck_check is called last here too, after Label9 and CheckBox1 are
                            ' set.
                            flagck_check()

                        End If
                    End If

            End Select

            ' This is reached after any branch, finished or not. A finished branch has already set
            ' timer_flag to False.
            pt_check = timer_flag

        End If

    End Function


End Class
