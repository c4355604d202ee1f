' Tracks per-game gains on the main form. TextChanged handlers recolour numeric labels, and two of
' them also update per-game gold counts that are summed into a hidden-gold total. Button4
' downloads a web page's HTML into TextBox8, and hunterLabel_TextChanged scans that text for fixed
' markup markers to fill Labels 75 to 79. The four parameterless *Label_TextChanged subs subtract
' a baseline label from a current-value label in each category, then show the first qualifying
' difference in Labels 100 to 103. A timer handler blinks a "Get Now!" label and refreshes
' WebBrowser1 after its fifth tick.
Imports System.Net
Imports System.Threading
Imports System.Windows.Forms.Application

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared blink counter for t_tick. Its parity picks the label state, and reaching exactly 15
    ''' stops the timer. Nothing in this file resets it.
    ''' </summary>
    Dim counter As Integer
    ''' <summary>
    ''' Each *_today field holds the gain text its method last built. A method assigns it only when
    ''' some difference qualifies, so an earlier value survives a later run in which none does.
    ''' </summary>
    Dim reno_today As String
    Dim hunter_today As String
    Dim arashi_today As String
    Dim slopara_today As String
    Dim dice_today As String
    Dim pirates_today As String
    Dim milliondx_today As String
    Dim millionkd_today As String
    Dim seven_today As String
    Dim alice_today As String
    Dim timer_flag As Boolean
    ''' <summary>
    ''' The g* fields are per-game gold counts summed into secgol. In this file only gseven and
    ''' galice are written, by the Label165 and Label184 handlers.
    ''' </summary>
    Dim greno As Integer
    Dim gpirates As Integer
    Dim huntg As Integer
    Dim arasig As Integer
    Dim gslo As Integer
    Dim gdice As Integer
    Dim gdx As Integer
    Dim gking As Integer
    Dim gseven As Integer
    Dim galice As Integer
    ''' <summary>
    ''' Both gold handlers recompute this total from all nine fields instead of adding to it, so
    ''' running one handler again gives the same total.
    ''' </summary>
    Dim secgol As Integer

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below bind to these labels' TextChanged events.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label


    Private Sub Label165_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label165.TextChanged
        'ローラゲームのtextboxの色の変化
        Dim k As Integer
        Dim lastgame As String
        ' Integer.TryParse sets k to 0 when parsing fails. The colour then stays as it was, but
        ' gseven below still becomes 0 and the total drops.
        lastgame = GetNumber(Label165.Text)
        If Integer.TryParse(lastgame, k) Then
            ' Only values strictly above 1000 turn red, so exactly 1000 stays black.
            If k > 1000 Then
                Label165.ForeColor = Color.Red
            Else
                Label165.ForeColor = Color.Black
            End If
        End If
        ' k / 3 is a Double and CInt rounds to the nearest integer. For example, 1000 gives 333
        ' and 1001 gives 334.
        gseven = CInt(k / 3)
        ' All nine game fields are summed, including ones this file never sets, so their current
        ' values come from elsewhere on the form.
        secgol = greno + huntg + arasig + gslo + gdice + gdx + gking + gseven + galice
        Label180.Text = "潜伏GOLD:" & secgol & "G"
        Label181.Text = "(Diceは1/2・７FLASHは1/3計算になります)"

    End Sub
    Private Sub Label184_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label184.TextChanged
        'ドラクエのtextboxの色の変化
        Dim k As Integer
        Dim lastgame As String
        ' As in the Label165 handler, a failed parse leaves k at 0 and galice is still overwritten
        ' with it.
        lastgame = GetNumber(Label184.Text)
        If Integer.TryParse(lastgame, k) Then
            If k > 1000 Then
                Label184.ForeColor = Color.Red
            Else
                Label184.ForeColor = Color.Black
            End If
        End If
        ' Unlike gseven, this count goes into the total undivided.
        galice = k
        secgol = greno + huntg + arasig + gslo + gdice + gdx + gking + gseven + galice
        Label180.Text = "潜伏GOLD:" & secgol & "G"
        Label181.Text = "(Diceは1/2・７FLASHは1/3計算になります)"
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The downloaded HTML ends up in TextBox8, which is the only input hunterLabel_TextChanged
        ' scans for its markers.
        Dim c As System.Net.WebClient = New System.Net.WebClient
        Dim myStream As System.IO.Stream
        Dim myEncoding As System.Text.Encoding
        Dim mySr As System.IO.StreamReader
        Dim myString As String
        ' A network error skips to the next statement, so the reader and stream are still closed.
        On Error Resume Next

        ' This blocks the UI thread until the page arrives.
        myStream = c.OpenRead("http://dice-online.jp/")

        '取得する文字コードを指定する
        myEncoding = System.Text.Encoding.GetEncoding("UTF-8")

        'データを読み込む
        mySr = New System.IO.StreamReader(myStream, myEncoding)

        'すべての文を読み込む
        myString = mySr.ReadToEnd()

        mySr.Close()
        myStream.Close()

        ' If OpenRead failed, each later step is skipped and myString stays Nothing, so this
        ' assignment clears TextBox8.
        TextBox8.Text = myString

    End Sub
    ''' <summary>
    ''' The parameter is not read. The call shows an error popup and then ends the application.
    ''' </summary>
    Private Sub WebWait(ByRef x As Object)

        ' WScript.Shell is a late-bound COM object. Its Popup call returns on its own after the
        ' 5-second timeout if the user does not respond.
        Dim wscript = CreateObject("WScript.Shell")
        wscript.Popup("予期せぬエラーが発生しました。ツールを終了します", 5, "エラー", vbInformation)
        wscript = Nothing
        ' Application.Exit runs after the popup closes, whether the user dismissed it or it timed
        ' out.
        Application.Exit()
    End Sub

    Private Sub t_tick(sender As Object, e As System.EventArgs) Handles t.Tick

        ' Each tick runs up to three passes. Only the last assignment is visible once the handler
        ' returns, so the label alternates per tick: "Get Now!", blank, "Get Now!", blank, then
        ' "Get Now!" on the fifth tick.
        Dim i As Integer = 0

        Do While i <= 2
            If counter Mod 2 = 0 Then
                Label74.Text = "Get Now!"
            Else
                Label74.Text = ""
            End If
            counter += 1
            ' counter reaches 15 on the third pass of the fifth tick. That pass adds 1 here and 1
            ' below, so the loop ends.
            If counter = 15 Then
                i += 1

                ' The timer stops before the browser refresh, so the refresh happens once per run
                ' of the counter.
                t.Stop()
                WebBrowser1.Refresh()
            End If
            i += 1
        Loop

        ' This increments on every tick, including the one that stops the timer.
        flagck += 1
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The wait happens before the flag check, on the UI thread, so the form does not respond
        ' to input during it.
        WaitFor(10)
        flagck_check()

    End Sub


    Private Sub Label64_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label64.TextChanged
        'DICEのlostのlabelの色の変化
        Dim k As Integer
        Dim renodi As String
        ' Green marks a positive remaining count and black marks zero or below. Text that does not
        ' parse leaves the current colour in place. This label is also the current value in
        ' renoLabel's final category.
        renodi = GetNumber(Label64.Text)
        If Integer.TryParse(renodi, k) Then
            If k > 0 Then
                Label64.ForeColor = Color.Green
            Else
                Label64.ForeColor = Color.Black
            End If
        End If

    End Sub
    ''' <summary>
    ''' The same colour rule is applied to the value hunterLabel subtracts Label70 from.
    ''' </summary>
    Private Sub Label66_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label66.TextChanged
        Dim k As Integer
        Dim renodi As String
        renodi = GetNumber(Label66.Text)
        If Integer.TryParse(renodi, k) Then
            If k > 0 Then
                Label66.ForeColor = Color.Green
            Else
                Label66.ForeColor = Color.Black
            End If
        End If


    End Sub
    ''' <summary>
    ''' The same colour rule is applied to arashiLabel's final-category value.
    ''' </summary>
    Private Sub Label67_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label67.TextChanged
        Dim k As Integer
        Dim renodi As String
        renodi = GetNumber(Label67.Text)
        If Integer.TryParse(renodi, k) Then
            If k > 0 Then
                Label67.ForeColor = Color.Green
            Else
                Label67.ForeColor = Color.Black
            End If
        End If

    End Sub

    ''' <summary>
    ''' The same colour rule is applied to sloparaLabel's final-category value.
    ''' </summary>
    Private Sub Label68_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label68.TextChanged
        Dim k As Integer
        Dim renodi As String
        renodi = GetNumber(Label68.Text)
        If Integer.TryParse(renodi, k) Then
            If k > 0 Then
                Label68.ForeColor = Color.Green
            Else
                Label68.ForeColor = Color.Black
            End If
        End If


    End Sub
    Private Sub Label69_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label69.TextChanged
        Dim k As Integer
        Dim renodi As String
        renodi = GetNumber(Label69.Text)
        If Integer.TryParse(renodi, k) Then
            If k > 0 Then
                Label69.ForeColor = Color.Green
            Else
                Label69.ForeColor = Color.Black
            End If
        End If


    End Sub
    Private Sub Label112_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim k As Integer
        Dim renodi As String
        renodi = GetNumber(Label112.Text)
        If Integer.TryParse(renodi, k) Then
            If k > 0 Then
                Label112.ForeColor = Color.Green
            Else
                Label112.ForeColor = Color.Black
            End If
        End If

    End Sub
    Private Sub Label117_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label117.TextChanged
        Dim k As Integer
        Dim renodi As String
        renodi = GetNumber(Label117.Text)
        If Integer.TryParse(renodi, k) Then
            If k > 0 Then
                Label117.ForeColor = Color.Green
            Else
                Label117.ForeColor = Color.Black
            End If
        End If

    End Sub
    Private Sub Label122_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label122.TextChanged
        Dim k As Integer
        Dim renodi As String
        renodi = GetNumber(Label122.Text)
        If Integer.TryParse(renodi, k) Then
            If k > 0 Then
                Label122.ForeColor = Color.Green
            Else
                Label122.ForeColor = Color.Black
            End If
        End If


    End Sub
    Private Sub Label183_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label183.TextChanged
        Dim k As Integer
        Dim renodi As String
        renodi = GetNumber(Label183.Text)
        If Integer.TryParse(renodi, k) Then
            If k > 0 Then
                Label183.ForeColor = Color.Green
            Else
                Label183.ForeColor = Color.Black
            End If
        End If


    End Sub

    ''' <summary>
    ''' Same rule: green only for a parsed value above zero.
    ''' </summary>
    Private Sub Label164_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label164.TextChanged
        Dim k As Integer
        Dim re As String
        re = GetNumber(Label164.Text)
        If Integer.TryParse(re, k) Then
            If k > 0 Then
                Label164.ForeColor = Color.Green
            Else
                Label164.ForeColor = Color.Black
            End If

        End If

    End Sub
    ''' <summary>
    ''' Despite its name, this takes no event arguments and has no Handles clause, so it runs only
    ''' when called directly.
    ''' </summary>
    Private Sub renoLabel_TextChanged()
        'リノトピックの計算
        Dim ptrenosa As Integer
        Dim gorenosa As Integer
        Dim exprenosa As Integer
        Dim lotorenosa As Integer
        Dim totalrenosa As Integer

        ' Each right operand goes to CDbl without GetNumber, so a non-numeric or empty
        ' Label34-style value throws InvalidCastException. CInt rounds half to even, so a
        ' difference of 10.5 becomes 10.
        ptrenosa = CInt(CDbl(GetNumber(Label4.Text)) - CDbl(Label34.Text))
        gorenosa = CInt(CDbl(GetNumber(Label6.Text)) - CDbl(Label35.Text))
        exprenosa = CInt(CDbl(GetNumber(Label10.Text)) - CDbl(Label36.Text))
        lotorenosa = CInt(CDbl(GetNumber(Label49.Text)) - CDbl(Label50.Text))
        totalrenosa = CInt(CDbl(GetNumber(Label64.Text)) - CDbl(Label65.Text))

        ' Only the first qualifying category is shown, in the order PT, G, EXP, loto, 枚. For
        ' example, PT 0 and G 30 gives "30G" even if the loto difference is larger. EXP must
        ' exceed 5, so an EXP difference of 5 falls through to loto.
        If ptrenosa > 0 Then
            reno_today = ptrenosa & "PT"
        ElseIf gorenosa > 0 Then
            reno_today = gorenosa & "G"
        ElseIf exprenosa > 5 Then
            reno_today = exprenosa & "EXP"
        ElseIf lotorenosa > 0 Then
            reno_today = lotorenosa & "loto"
        ElseIf totalrenosa > 0 Then
            reno_today = totalrenosa & "枚"
        End If

        ' reno_today is never cleared here, so "Get" appears only while no run has ever produced a
        ' gain.
        If Not String.IsNullOrEmpty(reno_today) Then
            Label100.Text = reno_today
        Else
            Label100.Text = "Get"
        End If

    End Sub

    Private Sub hunterLabel_TextChanged()
        'ハンタームーンのtxtboxの変化
        Dim pthunsa As Integer
        Dim gohunsa As Integer
        Dim exphunsa As Integer
        Dim lotohunsa As Integer
        Dim totalhunsa As Integer
        Dim huntotal, exp, g, k As Integer
        ' InStr is 1-based and returns 0 when the marker is missing, and in that case the label
        ' keeps its old text. The six characters just before the marker are taken. A shorter
        ' number brings tag characters into the slice, and a longer one keeps only its last six
        ' characters. A marker starting before the seventh character gives Mid a start below 1.
        k = InStr(1, TextBox8.Text, "</span>Pt</dd>")
        If k > 0 Then
            Label75.Text = GetNumber(Mid(TextBox8.Text, k - 6, 6))
        End If

        ' Each search begins at the first character, so only the first occurrence of each marker
        ' is used.
        Dim f As Integer = InStr(1, TextBox8.Text, "</span>枚</dd>")
        If f > 0 Then
            Label76.Text = GetNumber(Mid(TextBox8.Text, f - 6, 6))
        End If
        g = InStr(1, TextBox8.Text, "</span>G</dd>")
        If g > 0 Then
            Label77.Text = GetNumber(Mid(TextBox8.Text, g - 6, 6))
        End If
        exp = InStr(1, TextBox8.Text, "</span>EXP</dd>")
        If exp > 0 Then
            Label78.Text = GetNumber(Mid(TextBox8.Text, exp - 6, 6))
        End If
        huntotal = InStr(1, TextBox8.Text, "</span>回</dd>")
        If huntotal > 0 Then
            Label79.Text = GetNumber(Mid(TextBox8.Text, huntotal - 6, 6))
        End If
        ' The GetNumber side, the balance after the chance, is the minuend, as in the reno, arashi
        ' and slopara methods. Keep this order when editing.
        pthunsa = CInt(CDbl(GetNumber(Label7.Text)) - CDbl(Label37.Text))
        gohunsa = CInt(CDbl(GetNumber(Label8.Text)) - CDbl(Label38.Text))
        exphunsa = CInt(CDbl(GetNumber(Label11.Text)) - CDbl(Label39.Text))
        lotohunsa = CInt(CDbl(GetNumber(Label51.Text)) - CDbl(Label56.Text))
        totalhunsa = CInt(CDbl(GetNumber(Label66.Text)) - CDbl(Label70.Text))

        If pthunsa > 0 Then
            hunter_today = pthunsa & "PT"
        ElseIf gohunsa > 0 Then
            hunter_today = gohunsa & "G"
        ElseIf exphunsa > 5 Then
            hunter_today = exphunsa & "EXP"
        ElseIf lotohunsa > 0 Then
            hunter_today = lotohunsa & "loto"
        ElseIf totalhunsa > 0 Then
            hunter_today = totalhunsa & "枚"
        End If

        ' Unlike the other three games, this result also controls visibility: Label101 is hidden,
        ' not shown as "Get", while no gain has been recorded.
        If Not String.IsNullOrEmpty(hunter_today) Then
            Label101.Visible = True
            Label101.Text = hunter_today
        Else
            Label101.Visible = False
            Label101.Text = "Get"
        End If


    End Sub
    Private Sub arashiLabel_TextChanged()
        'アラシのtextboxの変化

        Dim ptarashisa As Integer
        Dim goarashisa As Integer
        Dim exparashisa As Integer
        Dim lotoarashisa As Integer
        Dim totalashisa As Integer
        ' These are the same subtraction and priority rules as renoLabel_TextChanged, using
        ' Label14 to Label16, Label52 and Label67 against Label40 to Label42, Label57 and Label71.
        ptarashisa = CInt(CDbl(GetNumber(Label14.Text)) - CDbl(Label40.Text))
        goarashisa = CInt(CDbl(GetNumber(Label15.Text)) - CDbl(Label41.Text))
        exparashisa = CInt(CDbl(GetNumber(Label16.Text)) - CDbl(Label42.Text))
        lotoarashisa = CInt(CDbl(GetNumber(Label52.Text)) - CDbl(Label57.Text))
        totalashisa = CInt(CDbl(GetNumber(Label67.Text)) - CDbl(Label71.Text))
        If ptarashisa > 0 Then
            arashi_today = ptarashisa & "PT"
        ElseIf goarashisa > 0 Then
            arashi_today = goarashisa & "G"
        ElseIf exparashisa > 5 Then
            arashi_today = exparashisa & "EXP"
        ElseIf lotoarashisa > 0 Then
            arashi_today = lotoarashisa & "loto"
        ElseIf totalashisa > 0 Then
            arashi_today = totalashisa & "枚"
        End If
        ' As with reno, a value from an earlier run stays on Label102 when no category qualifies
        ' this time.
        If Not String.IsNullOrEmpty(arashi_today) Then
            Label102.Text = arashi_today
        Else
            Label102.Text = "Get"
        End If




    End Sub
    Private Sub sloparaLabel_TextChanged()
        'スロパラのtextboxの変化
        Dim ptsloparasa As Integer
        Dim gosloparasa As Integer
        Dim expsloparasa As Integer
        Dim lotosloparasa As Integer
        Dim totalslosa As Integer
        ' Here Label18 to Label20, Label53 and Label68 are compared against Label43 to Label45,
        ' Label58 and Label72, again as current minus baseline.
        ptsloparasa = CInt(CDbl(GetNumber(Label18.Text)) - CDbl(Label43.Text))
        gosloparasa = CInt(CDbl(GetNumber(Label19.Text)) - CDbl(Label44.Text))
        expsloparasa = CInt(CDbl(GetNumber(Label20.Text)) - CDbl(Label45.Text))
        lotosloparasa = CInt(CDbl(GetNumber(Label53.Text)) - CDbl(Label58.Text))
        totalslosa = CInt(CDbl(GetNumber(Label68.Text)) - CDbl(Label72.Text))
        If ptsloparasa > 0 Then
            slopara_today = ptsloparasa & "PT"
        ElseIf gosloparasa > 0 Then
            slopara_today = gosloparasa & "G"
        ElseIf expsloparasa > 5 Then
            slopara_today = expsloparasa & "EXP"
        ElseIf lotosloparasa > 0 Then
            slopara_today = lotosloparasa & "loto"
        ElseIf totalslosa > 0 Then
            slopara_today = totalslosa & "枚"
        End If

        ' The result goes to Label103, with "Get" shown only while slopara_today has never been
        ' set.
        If Not String.IsNullOrEmpty(slopara_today) Then
            Label103.Text = slopara_today
        Else
            Label103.Text = "Get"
        End If
    End Sub




End Class
