' Stores the form's text boxes, labels and two check boxes in My.Settings and restores them, using
' each setting key as the control's name. load_setting reads the stored values back and then
' builds a total gold figure from nine of them. close_save writes the same keys plus the
' last-access time, then saves. When the form is shown, the stored last-access time decides
' whether a 04:00 daily boundary has passed; if it has, a set of labels is blanked before the
' autostart path runs. A BackgroundWorker set up in the constructor counts through twelve
' two-second steps and calls flagck_check when it finishes without cancellation or error.
Imports System.ComponentModel
Imports System.Threading



Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub load_setting()
        ' Reload drops any unsaved in-memory changes and rereads the stored values, so the
        ' controls get what close_save last persisted. Key strings must match the setting names
        ' exactly, because My.Settings throws for an unknown key. Every key read here is also
        ' written in close_save.
        My.Settings.Reload()
        TextBox1.Text = My.Settings("textbox1")
        TextBox2.Text = My.Settings("textbox2")
        '隠しTAverage1
        Label4.Text = My.Settings("Label4")
        '隠しSAverage1
        Label6.Text = My.Settings("Label6")
        '隠しAverage1
        Label10.Text = My.Settings("Label10")
        TextBox4.Text = My.Settings("textbox4")
        TextBox5.Text = My.Settings("textbox5")
        '隠しTAverage2
        Label7.Text = My.Settings("Label7")
        '隠しSAverage2
        Label8.Text = My.Settings("Label8")
        '隠しAverage2
        Label11.Text = My.Settings("Label11")
        TextBox6.Text = My.Settings("textbox6")
        TextBox7.Text = My.Settings("textbox7")
        '隠しTAverage3
        Label14.Text = My.Settings("Label14")
        '隠しSAverage3
        Label15.Text = My.Settings("Label15")
        '隠しAverage3
        Label16.Text = My.Settings("Label16")
        TextBox9.Text = My.Settings("textbox9")
        TextBox10.Text = My.Settings("textbox10")
        '隠しTAverage4
        Label18.Text = My.Settings("Label18")
        '隠しSAverage4
        Label19.Text = My.Settings("Label19")
        '隠しAverage4
        Label20.Text = My.Settings("Label20")
        TextBox11.Text = My.Settings("textbox11")
        TextBox12.Text = My.Settings("textbox12")
        '隠しTAverage5
        TextBox22.Text = My.Settings("textbox22")
        TextBox23.Text = My.Settings("textbox23")
        '隠しTAverage6
        Label21.Text = My.Settings("Label21")
        '隠しSAverage5
        Label23.Text = My.Settings("Label23")
        '隠しSAverage6
        Label24.Text = My.Settings("Label24")
        '隠しTMAverage
        Label25.Text = My.Settings("Label25")
        Label26.Text = My.Settings("Label26")
        Label27.Text = My.Settings("Label27")
        Label28.Text = My.Settings("Label28")
        Label29.Text = My.Settings("Label29")
        ' These two Boolean settings are the autostart flag tested in Form1_Shown and the
        ' autoclose flag.
        CheckBox2.Checked = My.Settings("autostart")
        CheckBox3.Checked = My.Settings("autoclose")
        Label49.Text = My.Settings("Label49")
        Label51.Text = My.Settings("Label51")
        Label52.Text = My.Settings("Label52")
        Label53.Text = My.Settings("Label53")
        Label54.Text = My.Settings("Label54")
        Label64.Text = My.Settings("Label64")
        Label66.Text = My.Settings("Label66")
        Label67.Text = My.Settings("Label67")
        Label68.Text = My.Settings("Label68")
        Label69.Text = My.Settings("Label69")
        TextBox13.Text = My.Settings("textbox13")
        TextBox14.Text = My.Settings("textbox14")
        TextBox15.Text = My.Settings("textbox15")
        TextBox16.Text = My.Settings("textbox16")
        TextBox17.Text = My.Settings("textbox17")
        TextBox18.Text = My.Settings("textbox18")
        Label111.Text = My.Settings("Label111")
        Label112.Text = My.Settings("Label112")
        Label113.Text = My.Settings("Label113")
        Label114.Text = My.Settings("Label114")
        Label115.Text = My.Settings("Label115")
        Label116.Text = My.Settings("Label116")
        Label117.Text = My.Settings("Label117")
        Label118.Text = My.Settings("Label118")
        Label119.Text = My.Settings("Label119")
        Label120.Text = My.Settings("Label120")
        Label121.Text = My.Settings("Label121")
        Label122.Text = My.Settings("Label122")
        Label123.Text = My.Settings("Label123")
        Label124.Text = My.Settings("Label124")
        Label125.Text = My.Settings("Label125")
        Label126.Text = My.Settings("Label126")
        Label127.Text = My.Settings("Label127")
        Label128.Text = My.Settings("Label128")
        TextBox20.Text = My.Settings("textbox20")
        TextBox21.Text = My.Settings("textbox21")
        Label163.Text = My.Settings("Label163")
        Label164.Text = My.Settings("Label164")
        Label165.Text = My.Settings("Label165")
        Label166.Text = My.Settings("Label166")
        Label167.Text = My.Settings("Label167")
        Label178.Text = My.Settings("Label178")
        Label184.Text = My.Settings("Label184")
        Label185.Text = My.Settings("Label185")
        Label186.Text = My.Settings("Label186")
        Label183.Text = My.Settings("Label183")
        Label182.Text = My.Settings("Label182")
        Label187.Text = My.Settings("Label187")

        ' The gold total is rebuilt from the raw stored strings rather than from the labels, with
        ' GetNumber pulling a numeric part out of each one. An empty or Nothing result counts as
        ' 0, so a blank label adds nothing.
        Dim test61, test62, test63, test64, test65, test66, test67 As Integer
        If Not String.IsNullOrEmpty(GetNumber(My.Settings("Label6"))) Then
            test61 = Integer.Parse(GetNumber(My.Settings("Label6")))
        Else
            test61 = 0
        End If

        Dim test82, test83 As Integer
        If Not String.IsNullOrEmpty(GetNumber(My.Settings("Label8"))) Then
            test82 = Integer.Parse(GetNumber(My.Settings("Label8")))
        Else
            test82 = 0
        End If

        If Not String.IsNullOrEmpty(GetNumber(My.Settings("Label15"))) Then
            test63 = Integer.Parse(GetNumber(My.Settings("Label15")))
        Else
            test63 = 0
        End If

        If Not String.IsNullOrEmpty(GetNumber(My.Settings("Label19"))) Then
            test83 = Integer.Parse(GetNumber(My.Settings("Label19")))
        Else
            test83 = 0
        End If


        If Not String.IsNullOrEmpty(GetNumber(My.Settings("Label23"))) Then
            ' Label23's amount is halved. Integer / Integer gives a Double in VB, and CInt rounds
            ' halves to the nearest even number: 5 becomes 2.5, then 2, while 7 becomes 3.5, then
            ' 4.
            test65 = CInt(Integer.Parse(GetNumber(My.Settings("Label23"))) / 2)
        Else
            test65 = 0
        End If

        If Not String.IsNullOrEmpty(GetNumber(My.Settings("Label184"))) Then
            test67 = Integer.Parse(GetNumber(My.Settings("Label184")))
        Else
            test67 = 0
        End If

        If Not String.IsNullOrEmpty(GetNumber(My.Settings("Label118"))) Then
            test64 = Integer.Parse(GetNumber(My.Settings("Label118")))
        Else
            test64 = 0
        End If

        If Not String.IsNullOrEmpty(GetNumber(My.Settings("Label123"))) Then
            test66 = Integer.Parse(GetNumber(My.Settings("Label123")))
        Else
            test66 = 0
        End If


        If Not String.IsNullOrEmpty(GetNumber(My.Settings("Label165"))) Then
            ' Label165's amount counts as one third: 10 / 3 is 3.33, which CInt turns into 3, and
            ' 11 / 3 is 3.67, which becomes 4.
            test62 = CInt(Integer.Parse(GetNumber(My.Settings("Label165"))) / 3)
        Else
            test62 = 0
        End If

        ' secgol is a form-level field, so the total stays available after this method returns.
        ' Label181 states the one-half and one-third rules used above, so changing either divisor
        ' means changing that text as well.
        secgol = test61 + test82 + test63 + test83 + test65 + test64 + test66 + test62 + test67
        Label180.Text = "潜伏GOLD:" & secgol & "G"

        Label181.Text = "(Diceは1/2・７FLASHは1/3計算になります)"
    End Sub
    ''' <summary>
    ''' Each control is written back under the key load_setting reads it from, and nothing is
    ''' persisted until Save at the end. A control added to one method needs the same key in the
    ''' other.
    ''' </summary>
    Public Sub close_save()

        My.Settings("textbox1") = TextBox1.Text
        My.Settings("textbox2") = TextBox2.Text
        My.Settings("Label4") = Label4.Text
        My.Settings("Label6") = Label6.Text
        My.Settings("Label10") = Label10.Text
        My.Settings("textbox4") = TextBox4.Text
        My.Settings("textbox5") = TextBox5.Text
        My.Settings("Label7") = Label7.Text
        My.Settings("Label8") = Label8.Text
        My.Settings("Label11") = Label11.Text
        My.Settings("textbox6") = TextBox6.Text
        My.Settings("textbox7") = TextBox7.Text
        My.Settings("Label14") = Label14.Text
        My.Settings("Label15") = Label15.Text
        My.Settings("Label16") = Label16.Text
        My.Settings("textbox9") = TextBox9.Text
        My.Settings("textbox10") = TextBox10.Text
        My.Settings("Label18") = Label18.Text
        My.Settings("Label19") = Label19.Text
        My.Settings("Label20") = Label20.Text
        My.Settings("textbox11") = TextBox11.Text
        My.Settings("textbox12") = TextBox12.Text
        My.Settings("Label21") = Label21.Text
        My.Settings("Label23") = Label23.Text
        My.Settings("Label24") = Label24.Text
        My.Settings("Label25") = Label25.Text
        My.Settings("Label26") = Label26.Text
        My.Settings("Label27") = Label27.Text
        My.Settings("Label28") = Label28.Text
        My.Settings("Label29") = Label29.Text
        ' dtNow holds the time the form was created, not the time of closing. On the next start,
        ' Form1_Shown works out the 04:00 boundary from this value.
        My.Settings("lastaccess") = dtNow
        My.Settings("autostart") = CheckBox2.Checked
        My.Settings("autoclose") = CheckBox3.Checked
        My.Settings("Label49") = Label49.Text
        My.Settings("Label51") = Label51.Text
        My.Settings("Label52") = Label52.Text
        My.Settings("Label53") = Label53.Text
        My.Settings("Label54") = Label54.Text
        My.Settings("Label64") = Label64.Text
        My.Settings("Label66") = Label66.Text
        My.Settings("Label67") = Label67.Text
        My.Settings("Label68") = Label68.Text
        My.Settings("Label69") = Label69.Text
        My.Settings("textbox13") = TextBox13.Text
        My.Settings("textbox14") = TextBox14.Text
        My.Settings("textbox15") = TextBox15.Text
        My.Settings("textbox16") = TextBox16.Text
        My.Settings("textbox17") = TextBox17.Text
        My.Settings("textbox18") = TextBox18.Text
        My.Settings("Label111") = Label111.Text
        My.Settings("Label112") = Label112.Text
        My.Settings("Label113") = Label113.Text
        My.Settings("Label114") = Label114.Text
        My.Settings("Label115") = Label115.Text
        My.Settings("Label116") = Label116.Text
        My.Settings("Label117") = Label117.Text
        My.Settings("Label118") = Label118.Text
        My.Settings("Label119") = Label119.Text
        My.Settings("Label120") = Label120.Text
        My.Settings("Label121") = Label121.Text
        My.Settings("Label122") = Label122.Text
        My.Settings("Label123") = Label123.Text
        My.Settings("Label124") = Label124.Text
        My.Settings("Label125") = Label125.Text
        My.Settings("Label126") = Label126.Text
        My.Settings("Label127") = Label127.Text
        My.Settings("Label128") = Label128.Text
        My.Settings("textbox20") = TextBox20.Text
        My.Settings("textbox21") = TextBox21.Text
        My.Settings("Label163") = Label163.Text
        My.Settings("Label164") = Label164.Text
        My.Settings("Label165") = Label165.Text
        My.Settings("Label166") = Label166.Text
        My.Settings("Label167") = Label167.Text
        My.Settings("Label178") = Label178.Text
        My.Settings("textbox22") = TextBox22.Text
        My.Settings("textbox23") = TextBox23.Text
        My.Settings("Label182") = Label182.Text
        My.Settings("Label183") = Label183.Text
        My.Settings("Label184") = Label184.Text
        My.Settings("Label185") = Label185.Text
        My.Settings("Label186") = Label186.Text
        My.Settings("Label187") = Label187.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Finds the first 04:00 after the last saved access and clears the daily labels if that moment
    ''' came before dtNow.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        Dim resultdtNow As DateTime
        Dim hh As Integer = My.Settings("lastaccess").Hour
        Label30.Text = My.Settings("lastaccess")
        ' An access at 04:00 or later (hour above 3) rolls to 04:00 the next day, while one before
        ' 04:00 uses 04:00 the same day. So 22:30 gives 04:00 the following morning, and 02:15
        ' gives 04:00 less than two hours later.
        If hh > 3 Then
            Dim temp_time As DateTime = DateTime.Parse(My.Settings("lastaccess"))

            temp_time = temp_time.AddDays(1)
            ' Only the date survives the format string, with the time fixed at 04:00. The string
            ' is turned back into a DateTime by implicit conversion when it is assigned.
            resultdtNow = temp_time.ToString("yyyy/MM/dd 04:00:00")
        Else
            Dim temp_time2 As DateTime = DateTime.Parse(My.Settings("lastaccess"))
            temp_time2 = temp_time2.AddDays(0)
            resultdtNow = temp_time2.ToString("yyyy/MM/dd 04:00:00")
        End If
        Label31.Text = resultdtNow
        ' Labels are found by their built name, and Controls.Find with True searches nested
        ' containers, so a label inside a panel is still found. A name with no match is skipped.
        ' The cleared sets are Label25–29, Label126–128, Label178 and Label187, and close_save
        ' will then store them as empty strings.
        If resultdtNow < dtNow Then
            For i = 25 To (25 + 4)
                Dim foundControls() As Control = _
              Me.Controls.Find("Label" & i, True)
                If foundControls.Length > 0 Then
                    ' DirectCast needs the match to be a Label; a different control type with that
                    ' name would throw InvalidCastException.
                    DirectCast(foundControls(0), Label).Text = ""
                End If
            Next
            For i = 126 To (126 + 2)
                Dim foundControls() As Control = _
              Me.Controls.Find("Label" & i, True)
                If foundControls.Length > 0 Then
                    DirectCast(foundControls(0), Label).Text = ""
                End If
            Next

            For i = 178 To (178)
                Dim foundControls() As Control = _
              Me.Controls.Find("Label" & i, True)
                If foundControls.Length > 0 Then
                    DirectCast(foundControls(0), Label).Text = ""
                End If
            Next

            For i = 187 To (187 + 0)
                Dim foundControls() As Control = _
              Me.Controls.Find("Label" & i, True)
                If foundControls.Length > 0 Then
                    DirectCast(foundControls(0), Label).Text = ""
                End If
            Next
        End If

        ' The reset above runs first, so autostart begins from the already-cleared labels.
        ' flagck_check is called as soon as RunWorkerAsync returns, without waiting for bgWorker,
        ' which is a separate worker from bw and gets 100 as its argument.
        If CheckBox2.Checked = True Then
            flagck = 1
            WaitFor(7)
            bgWorker.RunWorkerAsync(100)
            flagck_check()


        End If
        ' The four browser controls are refreshed on every show, whether autostart ran or not.
        WebBrowser1.Refresh()
        WebBrowser2.Refresh()
        WebBrowser4.Refresh()
        WebBrowser5.Refresh()
    End Sub

    ''' <summary>
    ''' Field initializers run when the form is constructed, so this time is fixed then. It serves
    ''' both the reset check and the saved last-access value.
    ''' </summary>
    Dim dtNow As DateTime = System.DateTime.Now  '現時刻を取得
    ''' <summary>
    ''' bw is configured in New, and its handlers are attached with AddHandler rather than Handles.
    ''' </summary>
    Dim bw As New System.ComponentModel.BackgroundWorker
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' Both flags must be set before the worker starts, because ReportProgress and CancelAsync
        ' throw InvalidOperationException when the matching flag is False.
        bw.WorkerReportsProgress = True
        bw.WorkerSupportsCancellation = True
        AddHandler bw.DoWork, AddressOf bw_DoWork
        AddHandler bw.ProgressChanged, AddressOf bw_ProgressChanged
        AddHandler bw.RunWorkerCompleted, AddressOf bw_RunWorkerCompleted
        ' InitializeComponent() の呼び出しの後で初期化等の処理を追加します。
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread and touches no controls. Each of the twelve passes checks for
    ''' cancellation first, sleeps two seconds, then reports i * 12, giving 12, 24 and so on up to
    ''' 144 over about 24 seconds. A cancel request is only seen at the start of the next pass, so
    ''' stopping can take up to two seconds.
    ''' </summary>
    Private Sub bw_DoWork(ByVal sender As Object,
                    ByVal e As System.ComponentModel.DoWorkEventArgs)

        '処理時間をかけるため２秒スリープ
        For i As Integer = 1 To 12
            If Me.bw.CancellationPending Then
                'キャンセルされたら終了
                e.Cancel = True
                Exit For
            End If
            System.Threading.Thread.Sleep(2000)

            '進捗報告
            Me.bw.ReportProgress(i * 12)
        Next
    End Sub

    ''' <summary>
    ''' Raised after DoWork ends. A cancellation clears tbProgress and an uncaught DoWork exception
    ''' shows its message there; only a normal finish goes on to call flagck_check.
    ''' </summary>
    Private Sub bw_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' バックグラウンド処理が終わったら取り消されたかを調べます
        If e.Cancelled Then
            'もし キャンセルされたとしたら
            tbProgress.Text = ""
        ElseIf Not (e.Error Is Nothing) Then
            ' ワーカーによりキャッチされなかった例外が投げられたかを調べます
            tbProgress.Text = "Error: " & e.Error.Message
        Else
            tbProgress.Text = ""
            ' The worker has already finished at this point, so CancelAsync only sets the
            ' cancellation request. It is allowed because WorkerSupportsCancellation is True.
            bw.CancelAsync()
            flagck_check()

        End If
    End Sub
End Class
