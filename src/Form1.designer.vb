Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.tbProgress = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.WebBrowser5 = New System.Windows.Forms.WebBrowser()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.bgWorker = New System.ComponentModel.BackgroundWorker()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.WebBrowser4 = New System.Windows.Forms.WebBrowser()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(77, 87)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(141, 19)
        Me.TextBox1.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(221, 87)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(74, 19)
        Me.TextBox2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Reno"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(75, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = ":LoginID"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(219, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = ":Pass"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(247, 42)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 49)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "START"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(12, 12)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(657, 517)
        Me.WebBrowser1.TabIndex = 7
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(18, 526)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(275, 34)
        Me.TextBox3.TabIndex = 14
        Me.TextBox3.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(85, 562)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 20)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(74, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 12)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "PT"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(155, 109)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 12)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "G"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(200, 109)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 12)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "EXP"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label193)
        Me.Panel1.Controls.Add(Me.Label187)
        Me.Panel1.Controls.Add(Me.Label186)
        Me.Panel1.Controls.Add(Me.Label185)
        Me.Panel1.Controls.Add(Me.Label184)
        Me.Panel1.Controls.Add(Me.Label183)
        Me.Panel1.Controls.Add(Me.Label182)
        Me.Panel1.Controls.Add(Me.TextBox23)
        Me.Panel1.Controls.Add(Me.TextBox22)
        Me.Panel1.Controls.Add(Me.Label108)
        Me.Panel1.Controls.Add(Me.Label114)
        Me.Panel1.Controls.Add(Me.Label111)
        Me.Panel1.Controls.Add(Me.TextBox13)
        Me.Panel1.Controls.Add(Me.TextBox16)
        Me.Panel1.Controls.Add(Me.Label181)
        Me.Panel1.Controls.Add(Me.Label180)
        Me.Panel1.Controls.Add(Me.Label179)
        Me.Panel1.Controls.Add(Me.Label178)
        Me.Panel1.Controls.Add(Me.Label168)
        Me.Panel1.Controls.Add(Me.Label167)
        Me.Panel1.Controls.Add(Me.Label166)
        Me.Panel1.Controls.Add(Me.Label165)
        Me.Panel1.Controls.Add(Me.Label164)
        Me.Panel1.Controls.Add(Me.Label163)
        Me.Panel1.Controls.Add(Me.Label162)
        Me.Panel1.Controls.Add(Me.TextBox21)
        Me.Panel1.Controls.Add(Me.TextBox20)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Label161)
        Me.Panel1.Controls.Add(Me.Label151)
        Me.Panel1.Controls.Add(Me.Label150)
        Me.Panel1.Controls.Add(Me.Label144)
        Me.Panel1.Controls.Add(Me.Label143)
        Me.Panel1.Controls.Add(Me.Label142)
        Me.Panel1.Controls.Add(Me.Label141)
        Me.Panel1.Controls.Add(Me.Label140)
        Me.Panel1.Controls.Add(Me.Label139)
        Me.Panel1.Controls.Add(Me.Label133)
        Me.Panel1.Controls.Add(Me.Label132)
        Me.Panel1.Controls.Add(Me.Label131)
        Me.Panel1.Controls.Add(Me.Label130)
        Me.Panel1.Controls.Add(Me.Label129)
        Me.Panel1.Controls.Add(Me.Label128)
        Me.Panel1.Controls.Add(Me.Label127)
        Me.Panel1.Controls.Add(Me.Label126)
        Me.Panel1.Controls.Add(Me.Label125)
        Me.Panel1.Controls.Add(Me.Label124)
        Me.Panel1.Controls.Add(Me.Label123)
        Me.Panel1.Controls.Add(Me.Label122)
        Me.Panel1.Controls.Add(Me.Label121)
        Me.Panel1.Controls.Add(Me.TextBox18)
        Me.Panel1.Controls.Add(Me.TextBox17)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label120)
        Me.Panel1.Controls.Add(Me.Label119)
        Me.Panel1.Controls.Add(Me.Label118)
        Me.Panel1.Controls.Add(Me.Label117)
        Me.Panel1.Controls.Add(Me.Label116)
        Me.Panel1.Controls.Add(Me.TextBox15)
        Me.Panel1.Controls.Add(Me.TextBox14)
        Me.Panel1.Controls.Add(Me.Label110)
        Me.Panel1.Controls.Add(Me.Label109)
        Me.Panel1.Controls.Add(Me.tbProgress)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.Label106)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.Label68)
        Me.Panel1.Controls.Add(Me.Label67)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.Label65)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.Label62)
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Controls.Add(Me.Label60)
        Me.Panel1.Controls.Add(Me.Label59)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label104)
        Me.Panel1.Controls.Add(Me.Label103)
        Me.Panel1.Controls.Add(Me.Label102)
        Me.Panel1.Controls.Add(Me.Label101)
        Me.Panel1.Controls.Add(Me.Label100)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.TextBox12)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.TextBox11)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.TextBox10)
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Location = New System.Drawing.Point(680, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(300, 641)
        Me.Panel1.TabIndex = 22
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.ForeColor = System.Drawing.Color.Red
        Me.Label193.Location = New System.Drawing.Point(13, 516)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(0, 12)
        Me.Label193.TabIndex = 220
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label187.Location = New System.Drawing.Point(18, 500)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(0, 12)
        Me.Label187.TabIndex = 214
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label186.Location = New System.Drawing.Point(258, 504)
        Me.Label186.Name = "Label186"
        Me.Label186.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label186.Size = New System.Drawing.Size(24, 12)
        Me.Label186.TabIndex = 213
        Me.Label186.Text = "loto"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label185.Location = New System.Drawing.Point(200, 505)
        Me.Label185.Name = "Label185"
        Me.Label185.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label185.Size = New System.Drawing.Size(26, 12)
        Me.Label185.TabIndex = 212
        Me.Label185.Text = "EXP"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label184.Location = New System.Drawing.Point(155, 504)
        Me.Label184.Name = "Label184"
        Me.Label184.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label184.Size = New System.Drawing.Size(14, 12)
        Me.Label184.TabIndex = 211
        Me.Label184.Text = "Ｇ"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label183.Location = New System.Drawing.Point(118, 505)
        Me.Label183.Name = "Label183"
        Me.Label183.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label183.Size = New System.Drawing.Size(17, 12)
        Me.Label183.TabIndex = 210
        Me.Label183.Text = "枚"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label182.Location = New System.Drawing.Point(74, 505)
        Me.Label182.Name = "Label182"
        Me.Label182.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label182.Size = New System.Drawing.Size(19, 12)
        Me.Label182.TabIndex = 209
        Me.Label182.Text = "PT"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(221, 483)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(74, 19)
        Me.TextBox23.TabIndex = 208
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(75, 483)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(141, 19)
        Me.TextBox22.TabIndex = 207
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(2, 486)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(56, 12)
        Me.Label108.TabIndex = 202
        Me.Label108.Text = "アリスタウン"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Enabled = False
        Me.Label115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label115.Location = New System.Drawing.Point(150, 631)
        Me.Label115.Name = "Label115"
        Me.Label115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label115.Size = New System.Drawing.Size(23, 12)
        Me.Label115.TabIndex = 206
        Me.Label115.Text = "115"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label115.Visible = False
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Enabled = False
        Me.Label114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label114.Location = New System.Drawing.Point(19, 583)
        Me.Label114.Name = "Label114"
        Me.Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label114.Size = New System.Drawing.Size(23, 12)
        Me.Label114.TabIndex = 205
        Me.Label114.Text = "114"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label114.Visible = False
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Enabled = False
        Me.Label113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label113.Location = New System.Drawing.Point(92, 574)
        Me.Label113.Name = "Label113"
        Me.Label113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label113.Size = New System.Drawing.Size(23, 12)
        Me.Label113.TabIndex = 204
        Me.Label113.Text = "113"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label113.Visible = False
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Enabled = False
        Me.Label112.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label112.Location = New System.Drawing.Point(92, 593)
        Me.Label112.Name = "Label112"
        Me.Label112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label112.Size = New System.Drawing.Size(23, 12)
        Me.Label112.TabIndex = 203
        Me.Label112.Text = "112"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label112.Visible = False
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Enabled = False
        Me.Label111.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label111.Location = New System.Drawing.Point(19, 573)
        Me.Label111.Name = "Label111"
        Me.Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label111.Size = New System.Drawing.Size(23, 12)
        Me.Label111.TabIndex = 202
        Me.Label111.Text = "111"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label111.Visible = False
        '
        'TextBox13
        '
        Me.TextBox13.Enabled = False
        Me.TextBox13.Location = New System.Drawing.Point(12, 570)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(74, 19)
        Me.TextBox13.TabIndex = 201
        Me.TextBox13.TabStop = False
        Me.TextBox13.Visible = False
        '
        'TextBox16
        '
        Me.TextBox16.Enabled = False
        Me.TextBox16.Location = New System.Drawing.Point(154, 578)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(141, 19)
        Me.TextBox16.TabIndex = 200
        Me.TextBox16.TabStop = False
        Me.TextBox16.Visible = False
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(74, 580)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(0, 12)
        Me.Label181.TabIndex = 199
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Red
        Me.Label180.Location = New System.Drawing.Point(130, 554)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(0, 15)
        Me.Label180.TabIndex = 198
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.ForeColor = System.Drawing.Color.Red
        Me.Label179.Location = New System.Drawing.Point(16, 470)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(0, 12)
        Me.Label179.TabIndex = 197
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label178.Location = New System.Drawing.Point(13, 454)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(0, 12)
        Me.Label178.TabIndex = 196
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(211, 577)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(50, 12)
        Me.Label172.TabIndex = 195
        Me.Label172.Text = "Label172"
        Me.Label172.Visible = False
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(201, 631)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(50, 12)
        Me.Label171.TabIndex = 194
        Me.Label171.Text = "Label171"
        Me.Label171.Visible = False
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(148, 595)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(50, 12)
        Me.Label170.TabIndex = 193
        Me.Label170.Text = "Label170"
        Me.Label170.Visible = False
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(169, 574)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(50, 12)
        Me.Label169.TabIndex = 192
        Me.Label169.Text = "Label169"
        Me.Label169.Visible = False
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(70, 534)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(0, 12)
        Me.Label168.TabIndex = 191
        Me.Label168.Visible = False
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label167.Location = New System.Drawing.Point(258, 456)
        Me.Label167.Name = "Label167"
        Me.Label167.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label167.Size = New System.Drawing.Size(24, 12)
        Me.Label167.TabIndex = 190
        Me.Label167.Text = "loto"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label166.Location = New System.Drawing.Point(200, 456)
        Me.Label166.Name = "Label166"
        Me.Label166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label166.Size = New System.Drawing.Size(26, 12)
        Me.Label166.TabIndex = 189
        Me.Label166.Text = "EXP"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label165.Location = New System.Drawing.Point(155, 456)
        Me.Label165.Name = "Label165"
        Me.Label165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label165.Size = New System.Drawing.Size(14, 12)
        Me.Label165.TabIndex = 188
        Me.Label165.Text = "Ｇ"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label164.Location = New System.Drawing.Point(118, 456)
        Me.Label164.Name = "Label164"
        Me.Label164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label164.Size = New System.Drawing.Size(17, 12)
        Me.Label164.TabIndex = 187
        Me.Label164.Text = "枚"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label163.Location = New System.Drawing.Point(74, 456)
        Me.Label163.Name = "Label163"
        Me.Label163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label163.Size = New System.Drawing.Size(19, 12)
        Me.Label163.TabIndex = 186
        Me.Label163.Text = "PT"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label162
        '
        Me.Label162.AutoEllipsis = True
        Me.Label162.Location = New System.Drawing.Point(2, 439)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(69, 17)
        Me.Label162.TabIndex = 185
        Me.Label162.Text = "SEVENFLASH"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(221, 434)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(74, 19)
        Me.TextBox21.TabIndex = 184
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(75, 434)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(141, 19)
        Me.TextBox20.TabIndex = 183
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(21, 600)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(82, 33)
        Me.Button6.TabIndex = 182
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.ForeColor = System.Drawing.Color.Red
        Me.Label161.Location = New System.Drawing.Point(16, 419)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(0, 12)
        Me.Label161.TabIndex = 181
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(204, 597)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(50, 12)
        Me.Label155.TabIndex = 180
        Me.Label155.Text = "Label155"
        Me.Label155.Visible = False
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(150, 596)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(50, 12)
        Me.Label154.TabIndex = 179
        Me.Label154.Text = "Label154"
        Me.Label154.Visible = False
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(182, 616)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(50, 12)
        Me.Label153.TabIndex = 178
        Me.Label153.Text = "Label153"
        Me.Label153.Visible = False
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(92, 619)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(50, 12)
        Me.Label152.TabIndex = 177
        Me.Label152.Text = "Label152"
        Me.Label152.Visible = False
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(74, 490)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(0, 12)
        Me.Label151.TabIndex = 176
        Me.Label151.Visible = False
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.ForeColor = System.Drawing.Color.Red
        Me.Label150.Location = New System.Drawing.Point(16, 373)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(0, 12)
        Me.Label150.TabIndex = 175
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(237, 430)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(0, 12)
        Me.Label144.TabIndex = 174
        Me.Label144.Visible = False
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(188, 430)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(0, 12)
        Me.Label143.TabIndex = 173
        Me.Label143.Visible = False
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(150, 430)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(0, 12)
        Me.Label142.TabIndex = 172
        Me.Label142.Visible = False
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(110, 430)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(0, 12)
        Me.Label141.TabIndex = 171
        Me.Label141.Visible = False
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(78, 430)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(0, 12)
        Me.Label140.TabIndex = 170
        Me.Label140.Visible = False
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.ForeColor = System.Drawing.Color.Red
        Me.Label139.Location = New System.Drawing.Point(16, 375)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(0, 12)
        Me.Label139.TabIndex = 144
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(249, 375)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(0, 12)
        Me.Label133.TabIndex = 169
        Me.Label133.Visible = False
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(202, 377)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(0, 12)
        Me.Label132.TabIndex = 168
        Me.Label132.Visible = False
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(155, 377)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(0, 12)
        Me.Label131.TabIndex = 167
        Me.Label131.Visible = False
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(120, 372)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(0, 12)
        Me.Label130.TabIndex = 166
        Me.Label130.Visible = False
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(78, 372)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(0, 12)
        Me.Label129.TabIndex = 165
        Me.Label129.Visible = False
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label128.Location = New System.Drawing.Point(13, 407)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(0, 12)
        Me.Label128.TabIndex = 164
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label127.Location = New System.Drawing.Point(13, 355)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(0, 12)
        Me.Label127.TabIndex = 163
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label126.Location = New System.Drawing.Point(13, 361)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(0, 12)
        Me.Label126.TabIndex = 162
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label125.Location = New System.Drawing.Point(258, 409)
        Me.Label125.Name = "Label125"
        Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label125.Size = New System.Drawing.Size(24, 12)
        Me.Label125.TabIndex = 161
        Me.Label125.Text = "loto"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label124.Location = New System.Drawing.Point(200, 409)
        Me.Label124.Name = "Label124"
        Me.Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label124.Size = New System.Drawing.Size(26, 12)
        Me.Label124.TabIndex = 160
        Me.Label124.Text = "EXP"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label123.Location = New System.Drawing.Point(155, 409)
        Me.Label123.Name = "Label123"
        Me.Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label123.Size = New System.Drawing.Size(14, 12)
        Me.Label123.TabIndex = 159
        Me.Label123.Text = "Ｇ"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label122.Location = New System.Drawing.Point(118, 409)
        Me.Label122.Name = "Label122"
        Me.Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label122.Size = New System.Drawing.Size(17, 12)
        Me.Label122.TabIndex = 158
        Me.Label122.Text = "枚"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label121.Location = New System.Drawing.Point(74, 409)
        Me.Label121.Name = "Label121"
        Me.Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label121.Size = New System.Drawing.Size(19, 12)
        Me.Label121.TabIndex = 157
        Me.Label121.Text = "PT"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(222, 387)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(74, 19)
        Me.TextBox18.TabIndex = 156
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(221, 337)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(74, 19)
        Me.TextBox17.TabIndex = 155
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(110, 580)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(45, 12)
        Me.Label33.TabIndex = 52
        Me.Label33.Text = "00:00:00"
        Me.Label33.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(119, 618)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(45, 12)
        Me.Label30.TabIndex = 53
        Me.Label30.Text = "00:00:00"
        Me.Label30.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(201, 631)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 12)
        Me.Label31.TabIndex = 54
        Me.Label31.Text = "00:00:00"
        Me.Label31.Visible = False
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label120.Location = New System.Drawing.Point(258, 359)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(24, 12)
        Me.Label120.TabIndex = 153
        Me.Label120.Text = "loto"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label119.Location = New System.Drawing.Point(200, 359)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(26, 12)
        Me.Label119.TabIndex = 152
        Me.Label119.Text = "EXP"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label118.Location = New System.Drawing.Point(155, 361)
        Me.Label118.Name = "Label118"
        Me.Label118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label118.Size = New System.Drawing.Size(14, 12)
        Me.Label118.TabIndex = 151
        Me.Label118.Text = "Ｇ"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label117.Location = New System.Drawing.Point(118, 361)
        Me.Label117.Name = "Label117"
        Me.Label117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label117.Size = New System.Drawing.Size(17, 12)
        Me.Label117.TabIndex = 150
        Me.Label117.Text = "枚"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label116.Location = New System.Drawing.Point(74, 361)
        Me.Label116.Name = "Label116"
        Me.Label116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label116.Size = New System.Drawing.Size(19, 12)
        Me.Label116.TabIndex = 149
        Me.Label116.Text = "PT"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(77, 387)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(141, 19)
        Me.TextBox15.TabIndex = 143
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(77, 337)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(141, 19)
        Me.TextBox14.TabIndex = 142
        '
        'Label110
        '
        Me.Label110.AutoEllipsis = True
        Me.Label110.Location = New System.Drawing.Point(4, 390)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(69, 27)
        Me.Label110.TabIndex = 141
        Me.Label110.Text = "キングダム"
        '
        'Label109
        '
        Me.Label109.AutoEllipsis = True
        Me.Label109.Location = New System.Drawing.Point(2, 334)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(70, 27)
        Me.Label109.TabIndex = 140
        Me.Label109.Text = "ミリオンゲームＤＸ"
        '
        'tbProgress
        '
        Me.tbProgress.AutoSize = True
        Me.tbProgress.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbProgress.ForeColor = System.Drawing.Color.Red
        Me.tbProgress.Location = New System.Drawing.Point(3, 72)
        Me.tbProgress.Name = "tbProgress"
        Me.tbProgress.Size = New System.Drawing.Size(0, 13)
        Me.tbProgress.TabIndex = 128
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Red
        Me.Label74.Location = New System.Drawing.Point(2, 70)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(0, 13)
        Me.Label74.TabIndex = 108
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(237, 617)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(57, 12)
        Me.Label106.TabIndex = 137
        Me.Label106.Text = "Ver 3.0.0.1"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.ForeColor = System.Drawing.Color.Red
        Me.Label73.Location = New System.Drawing.Point(120, 322)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(0, 12)
        Me.Label73.TabIndex = 107
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label73.Visible = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.Color.Red
        Me.Label72.Location = New System.Drawing.Point(120, 272)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(0, 12)
        Me.Label72.TabIndex = 106
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label72.Visible = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.ForeColor = System.Drawing.Color.Red
        Me.Label71.Location = New System.Drawing.Point(120, 223)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(0, 12)
        Me.Label71.TabIndex = 105
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label71.Visible = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.Color.Red
        Me.Label70.Location = New System.Drawing.Point(120, 172)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(0, 12)
        Me.Label70.TabIndex = 104
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label70.Visible = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(118, 310)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(17, 12)
        Me.Label69.TabIndex = 103
        Me.Label69.Text = "枚"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label68.Location = New System.Drawing.Point(118, 260)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(17, 12)
        Me.Label68.TabIndex = 102
        Me.Label68.Text = "枚"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(118, 209)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(17, 12)
        Me.Label67.TabIndex = 101
        Me.Label67.Text = "枚"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label66.Location = New System.Drawing.Point(118, 159)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(17, 12)
        Me.Label66.TabIndex = 100
        Me.Label66.Text = "枚"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.Red
        Me.Label65.Location = New System.Drawing.Point(120, 122)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(0, 12)
        Me.Label65.TabIndex = 99
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label65.Visible = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label64.Location = New System.Drawing.Point(118, 109)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(17, 12)
        Me.Label64.TabIndex = 98
        Me.Label64.Text = "枚"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Red
        Me.Label62.Location = New System.Drawing.Point(202, 322)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(0, 12)
        Me.Label62.TabIndex = 96
        Me.Label62.Visible = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.Color.Red
        Me.Label61.Location = New System.Drawing.Point(153, 322)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(0, 12)
        Me.Label61.TabIndex = 95
        Me.Label61.Visible = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.Red
        Me.Label60.Location = New System.Drawing.Point(78, 322)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(0, 12)
        Me.Label60.TabIndex = 94
        Me.Label60.Visible = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.Color.Red
        Me.Label59.Location = New System.Drawing.Point(266, 322)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(0, 12)
        Me.Label59.TabIndex = 93
        Me.Label59.Visible = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.Red
        Me.Label58.Location = New System.Drawing.Point(264, 273)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(0, 12)
        Me.Label58.TabIndex = 92
        Me.Label58.Visible = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.Color.Red
        Me.Label57.Location = New System.Drawing.Point(264, 223)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(0, 12)
        Me.Label57.TabIndex = 91
        Me.Label57.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.Color.Red
        Me.Label56.Location = New System.Drawing.Point(266, 172)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(0, 12)
        Me.Label56.TabIndex = 90
        Me.Label56.Visible = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.Color.Red
        Me.Label55.Location = New System.Drawing.Point(276, 172)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(0, 12)
        Me.Label55.TabIndex = 89
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(258, 310)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(24, 12)
        Me.Label54.TabIndex = 88
        Me.Label54.Text = "loto"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(258, 260)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(24, 12)
        Me.Label53.TabIndex = 87
        Me.Label53.Text = "loto"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(258, 209)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(24, 12)
        Me.Label52.TabIndex = 86
        Me.Label52.Text = "loto"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(258, 159)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(24, 12)
        Me.Label51.TabIndex = 85
        Me.Label51.Text = "loto"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.ForeColor = System.Drawing.Color.Red
        Me.Label104.Location = New System.Drawing.Point(19, 322)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(0, 12)
        Me.Label104.TabIndex = 84
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.ForeColor = System.Drawing.Color.Red
        Me.Label103.Location = New System.Drawing.Point(19, 272)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(0, 12)
        Me.Label103.TabIndex = 83
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.ForeColor = System.Drawing.Color.Red
        Me.Label102.Location = New System.Drawing.Point(19, 217)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(0, 12)
        Me.Label102.TabIndex = 82
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.ForeColor = System.Drawing.Color.Red
        Me.Label101.Location = New System.Drawing.Point(19, 172)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(0, 12)
        Me.Label101.TabIndex = 81
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.ForeColor = System.Drawing.Color.Red
        Me.Label100.Location = New System.Drawing.Point(16, 116)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(0, 12)
        Me.Label100.TabIndex = 80
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.Red
        Me.Label50.Location = New System.Drawing.Point(264, 122)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(0, 12)
        Me.Label50.TabIndex = 79
        Me.Label50.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(258, 109)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(24, 12)
        Me.Label49.TabIndex = 78
        Me.Label49.Text = "loto"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.Red
        Me.Label48.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label48.Location = New System.Drawing.Point(217, 322)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(0, 12)
        Me.Label48.TabIndex = 77
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label48.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(3, 612)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(39, 17)
        Me.Button4.TabIndex = 58
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Red
        Me.Label47.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label47.Location = New System.Drawing.Point(153, 322)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(0, 12)
        Me.Label47.TabIndex = 76
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label47.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label46.Location = New System.Drawing.Point(98, 322)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(0, 12)
        Me.Label46.TabIndex = 75
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label46.Visible = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label45.Location = New System.Drawing.Point(200, 273)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(0, 12)
        Me.Label45.TabIndex = 74
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label45.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.Red
        Me.Label44.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label44.Location = New System.Drawing.Point(155, 272)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(0, 12)
        Me.Label44.TabIndex = 73
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label44.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.Red
        Me.Label43.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label43.Location = New System.Drawing.Point(79, 272)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(0, 12)
        Me.Label43.TabIndex = 72
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label43.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.Red
        Me.Label42.Location = New System.Drawing.Point(207, 223)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(0, 12)
        Me.Label42.TabIndex = 71
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label42.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.Location = New System.Drawing.Point(153, 223)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(0, 12)
        Me.Label41.TabIndex = 70
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label41.Visible = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Red
        Me.Label40.Location = New System.Drawing.Point(78, 221)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(0, 12)
        Me.Label40.TabIndex = 69
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label40.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Location = New System.Drawing.Point(207, 172)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(0, 12)
        Me.Label39.TabIndex = 68
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label39.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Red
        Me.Label38.Location = New System.Drawing.Point(153, 172)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(0, 12)
        Me.Label38.TabIndex = 67
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label38.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(78, 172)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(0, 12)
        Me.Label37.TabIndex = 66
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label37.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Red
        Me.Label36.Location = New System.Drawing.Point(200, 121)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(0, 12)
        Me.Label36.TabIndex = 65
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label36.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.Red
        Me.Label35.Location = New System.Drawing.Point(153, 121)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(0, 12)
        Me.Label35.TabIndex = 64
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label35.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Red
        Me.Label34.Location = New System.Drawing.Point(74, 122)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(0, 12)
        Me.Label34.TabIndex = 63
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label34.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(20, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(260, 53)
        Me.PictureBox1.TabIndex = 60
        Me.PictureBox1.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label29.Location = New System.Drawing.Point(13, 310)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(0, 12)
        Me.Label29.TabIndex = 56
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label32.Location = New System.Drawing.Point(13, 260)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(0, 12)
        Me.Label32.TabIndex = 55
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label28.Location = New System.Drawing.Point(13, 256)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(0, 12)
        Me.Label28.TabIndex = 51
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label27.Location = New System.Drawing.Point(13, 202)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(0, 12)
        Me.Label27.TabIndex = 50
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label26.Location = New System.Drawing.Point(13, 159)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(0, 12)
        Me.Label26.TabIndex = 49
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label25.Location = New System.Drawing.Point(13, 102)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(0, 12)
        Me.Label25.TabIndex = 48
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(200, 310)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(26, 12)
        Me.Label24.TabIndex = 47
        Me.Label24.Text = "EXP"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(155, 310)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label23.Size = New System.Drawing.Size(13, 12)
        Me.Label23.TabIndex = 46
        Me.Label23.Text = "G"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(220, 288)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(74, 19)
        Me.TextBox12.TabIndex = 45
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Location = New System.Drawing.Point(3, 295)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 27)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "Dice"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(74, 310)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(19, 12)
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "PT"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(76, 288)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(141, 19)
        Me.TextBox11.TabIndex = 42
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(200, 260)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 12)
        Me.Label20.TabIndex = 41
        Me.Label20.Text = "EXP"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(155, 260)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 12)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "G"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(74, 260)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label18.Size = New System.Drawing.Size(19, 12)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "PT"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Location = New System.Drawing.Point(3, 241)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(68, 27)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "キングガルフ"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(220, 238)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(74, 19)
        Me.TextBox10.TabIndex = 37
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(77, 238)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(141, 19)
        Me.TextBox9.TabIndex = 36
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(200, 209)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(26, 12)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "EXP"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(155, 209)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 12)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "G"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(74, 209)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 12)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "PT"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 190)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 27)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Arashiyama"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(220, 187)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(74, 19)
        Me.TextBox7.TabIndex = 31
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(76, 187)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(141, 19)
        Me.TextBox6.TabIndex = 30
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(200, 159)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 12)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "EXP"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(155, 159)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 12)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "G"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(74, 159)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 12)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "PT"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Location = New System.Drawing.Point(5, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 27)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Premium 　      Hunter"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(220, 137)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(74, 19)
        Me.TextBox5.TabIndex = 23
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(77, 137)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(141, 19)
        Me.TextBox4.TabIndex = 23
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(600, 422)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(50, 12)
        Me.Label192.TabIndex = 219
        Me.Label192.Text = "Label192"
        Me.Label192.Visible = False
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(538, 422)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(50, 12)
        Me.Label191.TabIndex = 218
        Me.Label191.Text = "Label191"
        Me.Label191.Visible = False
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(462, 422)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(50, 12)
        Me.Label190.TabIndex = 217
        Me.Label190.Text = "Label190"
        Me.Label190.Visible = False
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(394, 422)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(50, 12)
        Me.Label189.TabIndex = 216
        Me.Label189.Text = "Label189"
        Me.Label189.Visible = False
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(324, 422)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(50, 12)
        Me.Label188.TabIndex = 215
        Me.Label188.Text = "Label188"
        Me.Label188.Visible = False
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(324, 454)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(0, 12)
        Me.Label194.TabIndex = 221
        Me.Label194.Visible = False
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(387, 457)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(50, 12)
        Me.Label195.TabIndex = 222
        Me.Label195.Text = "Label195"
        Me.Label195.Visible = False
        '
        'WebBrowser5
        '
        Me.WebBrowser5.Location = New System.Drawing.Point(389, 317)
        Me.WebBrowser5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser5.Name = "WebBrowser5"
        Me.WebBrowser5.ScrollBarsEnabled = False
        Me.WebBrowser5.Size = New System.Drawing.Size(229, 142)
        Me.WebBrowser5.TabIndex = 201
        Me.WebBrowser5.Visible = False
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label105.Location = New System.Drawing.Point(26, 546)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(242, 15)
        Me.Label105.TabIndex = 127
        Me.Label105.Text = " お勧めランキング  　                     Ranking"
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(26, 546)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScrollBarsEnabled = False
        Me.WebBrowser2.Size = New System.Drawing.Size(241, 108)
        Me.WebBrowser2.TabIndex = 97
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(25, 67)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(58, 30)
        Me.Button5.TabIndex = 126
        Me.Button5.Text = "LogOut"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(25, 31)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(58, 30)
        Me.Button3.TabIndex = 28
        Me.Button3.Text = "Get!クリア"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.CheckBox3)
        Me.Panel2.Controls.Add(Me.CheckBox2)
        Me.Panel2.Location = New System.Drawing.Point(119, 42)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(100, 46)
        Me.Panel2.TabIndex = 62
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(10, 26)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(77, 16)
        Me.CheckBox3.TabIndex = 61
        Me.CheckBox3.Text = "AutoClose"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(10, 4)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(73, 16)
        Me.CheckBox2.TabIndex = 59
        Me.CheckBox2.Text = "AutoStart"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(510, 149)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(44, 12)
        Me.Label79.TabIndex = 113
        Me.Label79.Text = "Label79"
        Me.Label79.Visible = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(460, 149)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(44, 12)
        Me.Label78.TabIndex = 112
        Me.Label78.Text = "Label78"
        Me.Label78.Visible = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(410, 149)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(44, 12)
        Me.Label77.TabIndex = 111
        Me.Label77.Text = "Label77"
        Me.Label77.Visible = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(360, 149)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(44, 12)
        Me.Label76.TabIndex = 110
        Me.Label76.Text = "Label76"
        Me.Label76.Visible = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(310, 149)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(44, 12)
        Me.Label75.TabIndex = 109
        Me.Label75.Text = "Label75"
        Me.Label75.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(119, 16)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(82, 16)
        Me.CheckBox1.TabIndex = 57
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(281, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 12)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Label12"
        Me.Label12.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(223, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 12)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Label5"
        Me.Label9.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(213, 273)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(428, 267)
        Me.TextBox8.TabIndex = 36
        Me.TextBox8.Visible = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(261, 562)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(44, 12)
        Me.Label63.TabIndex = 59
        Me.Label63.Text = "Label63"
        Me.Label63.Visible = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(310, 200)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(44, 12)
        Me.Label80.TabIndex = 114
        Me.Label80.Text = "Label80"
        Me.Label80.Visible = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(360, 200)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(44, 12)
        Me.Label81.TabIndex = 115
        Me.Label81.Text = "Label81"
        Me.Label81.Visible = False
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(410, 200)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(44, 12)
        Me.Label82.TabIndex = 116
        Me.Label82.Text = "Label82"
        Me.Label82.Visible = False
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(460, 200)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(44, 12)
        Me.Label83.TabIndex = 117
        Me.Label83.Text = "Label83"
        Me.Label83.Visible = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(510, 200)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(44, 12)
        Me.Label84.TabIndex = 118
        Me.Label84.Text = "Label84"
        Me.Label84.Visible = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(310, 100)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(0, 12)
        Me.Label85.TabIndex = 119
        Me.Label85.Visible = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(360, 100)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(0, 12)
        Me.Label86.TabIndex = 120
        Me.Label86.Visible = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(410, 100)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(0, 12)
        Me.Label87.TabIndex = 121
        Me.Label87.Visible = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(460, 100)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(0, 12)
        Me.Label88.TabIndex = 122
        Me.Label88.Visible = False
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(510, 100)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(0, 12)
        Me.Label89.TabIndex = 123
        Me.Label89.Visible = False
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(310, 251)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(44, 12)
        Me.Label90.TabIndex = 125
        Me.Label90.Text = "Label90"
        Me.Label90.Visible = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(360, 251)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(44, 12)
        Me.Label91.TabIndex = 126
        Me.Label91.Text = "Label91"
        Me.Label91.Visible = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(410, 251)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(44, 12)
        Me.Label92.TabIndex = 127
        Me.Label92.Text = "Label92"
        Me.Label92.Visible = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(460, 251)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(44, 12)
        Me.Label93.TabIndex = 128
        Me.Label93.Text = "Label93"
        Me.Label93.Visible = False
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(510, 251)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(44, 12)
        Me.Label94.TabIndex = 129
        Me.Label94.Text = "Label94"
        Me.Label94.Visible = False
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(310, 308)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(44, 12)
        Me.Label95.TabIndex = 130
        Me.Label95.Text = "Label95"
        Me.Label95.Visible = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(360, 308)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(44, 12)
        Me.Label96.TabIndex = 131
        Me.Label96.Text = "Label96"
        Me.Label96.Visible = False
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(410, 308)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(44, 12)
        Me.Label97.TabIndex = 132
        Me.Label97.Text = "Label97"
        Me.Label97.Visible = False
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(460, 308)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(44, 12)
        Me.Label98.TabIndex = 133
        Me.Label98.Text = "Label98"
        Me.Label98.Visible = False
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(510, 308)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(44, 12)
        Me.Label99.TabIndex = 134
        Me.Label99.Text = "Label99"
        Me.Label99.Visible = False
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Location = New System.Drawing.Point(12, 11)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.Size = New System.Drawing.Size(657, 521)
        Me.WebBrowser3.TabIndex = 135
        Me.WebBrowser3.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(540, 660)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(78, 8)
        Me.ProgressBar1.TabIndex = 136
        Me.ProgressBar1.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label107)
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Controls.Add(Me.CheckBox1)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Location = New System.Drawing.Point(292, 545)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(358, 109)
        Me.Panel3.TabIndex = 138
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label107.Location = New System.Drawing.Point(-1, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(361, 15)
        Me.Label107.TabIndex = 139
        Me.Label107.Text = "コントロールパネル 　　 　　　  　　　　　                   ControlPanel "
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(324, 347)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(50, 12)
        Me.Label134.TabIndex = 139
        Me.Label134.Text = "Label134"
        Me.Label134.Visible = False
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(394, 347)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(50, 12)
        Me.Label135.TabIndex = 140
        Me.Label135.Text = "Label135"
        Me.Label135.Visible = False
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(448, 347)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(50, 12)
        Me.Label136.TabIndex = 141
        Me.Label136.Text = "Label136"
        Me.Label136.Visible = False
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(504, 347)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(50, 12)
        Me.Label137.TabIndex = 142
        Me.Label137.Text = "Label137"
        Me.Label137.Visible = False
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(560, 347)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(50, 12)
        Me.Label138.TabIndex = 143
        Me.Label138.Text = "Label138"
        Me.Label138.Visible = False
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(324, 421)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(0, 12)
        Me.Label145.TabIndex = 175
        Me.Label145.Visible = False
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(394, 421)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(50, 12)
        Me.Label146.TabIndex = 176
        Me.Label146.Text = "Label146"
        Me.Label146.Visible = False
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(450, 421)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(50, 12)
        Me.Label147.TabIndex = 177
        Me.Label147.Text = "Label147"
        Me.Label147.Visible = False
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(506, 421)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(50, 12)
        Me.Label148.TabIndex = 178
        Me.Label148.Text = "Label148"
        Me.Label148.Visible = False
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(562, 421)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(50, 12)
        Me.Label149.TabIndex = 179
        Me.Label149.Text = "Label149"
        Me.Label149.Visible = False
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(324, 478)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(50, 12)
        Me.Label156.TabIndex = 181
        Me.Label156.Text = "Label156"
        Me.Label156.Visible = False
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(394, 478)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(50, 12)
        Me.Label157.TabIndex = 182
        Me.Label157.Text = "Label157"
        Me.Label157.Visible = False
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(450, 478)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(50, 12)
        Me.Label158.TabIndex = 183
        Me.Label158.Text = "Label158"
        Me.Label158.Visible = False
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(506, 478)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(50, 12)
        Me.Label159.TabIndex = 184
        Me.Label159.Text = "Label159"
        Me.Label159.Visible = False
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(562, 478)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(50, 12)
        Me.Label160.TabIndex = 185
        Me.Label160.Text = "Label160"
        Me.Label160.Visible = False
        '
        'WebBrowser4
        '
        Me.WebBrowser4.Location = New System.Drawing.Point(368, 35)
        Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.Size = New System.Drawing.Size(250, 250)
        Me.WebBrowser4.TabIndex = 186
        Me.WebBrowser4.TabStop = False
        Me.WebBrowser4.Visible = False
        '
        'TextBox19
        '
        Me.TextBox19.Enabled = False
        Me.TextBox19.Location = New System.Drawing.Point(360, 182)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(189, 19)
        Me.TextBox19.TabIndex = 187
        Me.TextBox19.TabStop = False
        Me.TextBox19.Visible = False
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(326, 510)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(50, 12)
        Me.Label173.TabIndex = 196
        Me.Label173.Text = "Label173"
        Me.Label173.Visible = False
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(392, 510)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(50, 12)
        Me.Label174.TabIndex = 197
        Me.Label174.Text = "Label174"
        Me.Label174.Visible = False
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(448, 510)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(50, 12)
        Me.Label175.TabIndex = 198
        Me.Label175.Text = "Label175"
        Me.Label175.Visible = False
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(510, 510)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(50, 12)
        Me.Label176.TabIndex = 199
        Me.Label176.Text = "Label176"
        Me.Label176.Visible = False
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(562, 510)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(50, 12)
        Me.Label177.TabIndex = 200
        Me.Label177.Text = "Label177"
        Me.Label177.Visible = False
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(462, 462)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(50, 12)
        Me.Label196.TabIndex = 202
        Me.Label196.Text = "Label196"
        Me.Label196.Visible = False
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(538, 466)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(50, 12)
        Me.Label197.TabIndex = 203
        Me.Label197.Text = "Label197"
        Me.Label197.Visible = False
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(603, 457)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(50, 12)
        Me.Label198.TabIndex = 204
        Me.Label198.Text = "Label198"
        Me.Label198.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(992, 670)
        Me.Controls.Add(Me.Label194)
        Me.Controls.Add(Me.Label192)
        Me.Controls.Add(Me.Label195)
        Me.Controls.Add(Me.Label191)
        Me.Controls.Add(Me.Label198)
        Me.Controls.Add(Me.Label190)
        Me.Controls.Add(Me.Label197)
        Me.Controls.Add(Me.Label189)
        Me.Controls.Add(Me.Label196)
        Me.Controls.Add(Me.Label188)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.WebBrowser5)
        Me.Controls.Add(Me.Label173)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label174)
        Me.Controls.Add(Me.WebBrowser3)
        Me.Controls.Add(Me.Label175)
        Me.Controls.Add(Me.Label171)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.Label176)
        Me.Controls.Add(Me.Label177)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.WebBrowser4)
        Me.Controls.Add(Me.Label160)
        Me.Controls.Add(Me.Label159)
        Me.Controls.Add(Me.Label158)
        Me.Controls.Add(Me.Label157)
        Me.Controls.Add(Me.Label169)
        Me.Controls.Add(Me.Label154)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.Label170)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.Label149)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.Label146)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DailyChance"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
End Class
