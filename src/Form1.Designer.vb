Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.keiji = New System.Windows.Forms.CheckBox
        Me.yuda = New System.Windows.Forms.CheckBox
        Me.yohanedaisann = New System.Windows.Forms.CheckBox
        Me.yohanedaini = New System.Windows.Forms.CheckBox
        Me.yohanedaiiti = New System.Windows.Forms.CheckBox
        Me.peterodaini = New System.Windows.Forms.CheckBox
        Me.peterodaiiti = New System.Windows.Forms.CheckBox
        Me.yakobu = New System.Windows.Forms.CheckBox
        Me.heburai = New System.Windows.Forms.CheckBox
        Me.huliremonn = New System.Windows.Forms.CheckBox
        Me.tetosu = New System.Windows.Forms.CheckBox
        Me.temotedaini = New System.Windows.Forms.CheckBox
        Me.temotedaiiti = New System.Windows.Forms.CheckBox
        Me.tesaronikedaini = New System.Windows.Forms.CheckBox
        Me.tesaronikedaiiti = New System.Windows.Forms.CheckBox
        Me.korosai = New System.Windows.Forms.CheckBox
        Me.huliripi = New System.Windows.Forms.CheckBox
        Me.ehulesosu = New System.Windows.Forms.CheckBox
        Me.garatea = New System.Windows.Forms.CheckBox
        Me.korinntodaini = New System.Windows.Forms.CheckBox
        Me.korinntodaiiti = New System.Windows.Forms.CheckBox
        Me.rouma = New System.Windows.Forms.CheckBox
        Me.sito = New System.Windows.Forms.CheckBox
        Me.yohane = New System.Windows.Forms.CheckBox
        Me.ruka = New System.Windows.Forms.CheckBox
        Me.maruko = New System.Windows.Forms.CheckBox
        Me.matai = New System.Windows.Forms.CheckBox
        Me.marakisyo = New System.Windows.Forms.CheckBox
        Me.zekariyasyo = New System.Windows.Forms.CheckBox
        Me.hagaisyo = New System.Windows.Forms.CheckBox
        Me.zepaniyasyo = New System.Windows.Forms.CheckBox
        Me.habakukusyo = New System.Windows.Forms.CheckBox
        Me.nahomusyo = New System.Windows.Forms.CheckBox
        Me.mikasyo = New System.Windows.Forms.CheckBox
        Me.yonasyo = New System.Windows.Forms.CheckBox
        Me.obadeyasyo = New System.Windows.Forms.CheckBox
        Me.amosusyo = New System.Windows.Forms.CheckBox
        Me.yoerusyo = New System.Windows.Forms.CheckBox
        Me.hoseasyo = New System.Windows.Forms.CheckBox
        Me.danierusyo = New System.Windows.Forms.CheckBox
        Me.ezekierusyo = New System.Windows.Forms.CheckBox
        Me.aika = New System.Windows.Forms.CheckBox
        Me.eremiyasyo = New System.Windows.Forms.CheckBox
        Me.izayasyo = New System.Windows.Forms.CheckBox
        Me.soromonnnouta = New System.Windows.Forms.CheckBox
        Me.denndounosyo = New System.Windows.Forms.CheckBox
        Me.sinngenn = New System.Windows.Forms.CheckBox
        Me.sihenn = New System.Windows.Forms.CheckBox
        Me.yobuki = New System.Windows.Forms.CheckBox
        Me.esuteruki = New System.Windows.Forms.CheckBox
        Me.nehemiyaki = New System.Windows.Forms.CheckBox
        Me.ezuraki = New System.Windows.Forms.CheckBox
        Me.rekidaidaini = New System.Windows.Forms.CheckBox
        Me.rekidaidaiiti = New System.Windows.Forms.CheckBox
        Me.retuoukidaini = New System.Windows.Forms.CheckBox
        Me.retuoukidaiiti = New System.Windows.Forms.CheckBox
        Me.samuerukidaini = New System.Windows.Forms.CheckBox
        Me.samuerukidaiiti = New System.Windows.Forms.CheckBox
        Me.rutuki = New System.Windows.Forms.CheckBox
        Me.sabakibitonosyo = New System.Windows.Forms.CheckBox
        Me.yosyuaki = New System.Windows.Forms.CheckBox
        Me.sinnmeiki = New System.Windows.Forms.CheckBox
        Me.minnsuuki = New System.Windows.Forms.CheckBox
        Me.rebiki = New System.Windows.Forms.CheckBox
        Me.syutuejiputoki = New System.Windows.Forms.CheckBox
        Me.souseiki = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.d1 = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.d2 = New System.Windows.Forms.DateTimePicker
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Rkekka = New System.Windows.Forms.RichTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.c1 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.c2 = New System.Windows.Forms.ComboBox
        Me.c3 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.n1 = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.n2 = New System.Windows.Forms.NumericUpDown
        Me.n3 = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ロードToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.data1 = New System.Windows.Forms.ToolStripMenuItem
        Me.data2 = New System.Windows.Forms.ToolStripMenuItem
        Me.data3 = New System.Windows.Forms.ToolStripMenuItem
        Me.data4 = New System.Windows.Forms.ToolStripMenuItem
        Me.data5 = New System.Windows.Forms.ToolStripMenuItem
        Me.Lniti = New System.Windows.Forms.Label
        Me.Lsyou = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tpro = New System.Windows.Forms.ToolStripProgressBar
        Me.traberu1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Lpage = New System.Windows.Forms.Label
        Me.Rpage = New System.Windows.Forms.RichTextBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.n1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.keiji)
        Me.GroupBox1.Controls.Add(Me.yuda)
        Me.GroupBox1.Controls.Add(Me.yohanedaisann)
        Me.GroupBox1.Controls.Add(Me.yohanedaini)
        Me.GroupBox1.Controls.Add(Me.yohanedaiiti)
        Me.GroupBox1.Controls.Add(Me.peterodaini)
        Me.GroupBox1.Controls.Add(Me.peterodaiiti)
        Me.GroupBox1.Controls.Add(Me.yakobu)
        Me.GroupBox1.Controls.Add(Me.heburai)
        Me.GroupBox1.Controls.Add(Me.huliremonn)
        Me.GroupBox1.Controls.Add(Me.tetosu)
        Me.GroupBox1.Controls.Add(Me.temotedaini)
        Me.GroupBox1.Controls.Add(Me.temotedaiiti)
        Me.GroupBox1.Controls.Add(Me.tesaronikedaini)
        Me.GroupBox1.Controls.Add(Me.tesaronikedaiiti)
        Me.GroupBox1.Controls.Add(Me.korosai)
        Me.GroupBox1.Controls.Add(Me.huliripi)
        Me.GroupBox1.Controls.Add(Me.ehulesosu)
        Me.GroupBox1.Controls.Add(Me.garatea)
        Me.GroupBox1.Controls.Add(Me.korinntodaini)
        Me.GroupBox1.Controls.Add(Me.korinntodaiiti)
        Me.GroupBox1.Controls.Add(Me.rouma)
        Me.GroupBox1.Controls.Add(Me.sito)
        Me.GroupBox1.Controls.Add(Me.yohane)
        Me.GroupBox1.Controls.Add(Me.ruka)
        Me.GroupBox1.Controls.Add(Me.maruko)
        Me.GroupBox1.Controls.Add(Me.matai)
        Me.GroupBox1.Controls.Add(Me.marakisyo)
        Me.GroupBox1.Controls.Add(Me.zekariyasyo)
        Me.GroupBox1.Controls.Add(Me.hagaisyo)
        Me.GroupBox1.Controls.Add(Me.zepaniyasyo)
        Me.GroupBox1.Controls.Add(Me.habakukusyo)
        Me.GroupBox1.Controls.Add(Me.nahomusyo)
        Me.GroupBox1.Controls.Add(Me.mikasyo)
        Me.GroupBox1.Controls.Add(Me.yonasyo)
        Me.GroupBox1.Controls.Add(Me.obadeyasyo)
        Me.GroupBox1.Controls.Add(Me.amosusyo)
        Me.GroupBox1.Controls.Add(Me.yoerusyo)
        Me.GroupBox1.Controls.Add(Me.hoseasyo)
        Me.GroupBox1.Controls.Add(Me.danierusyo)
        Me.GroupBox1.Controls.Add(Me.ezekierusyo)
        Me.GroupBox1.Controls.Add(Me.aika)
        Me.GroupBox1.Controls.Add(Me.eremiyasyo)
        Me.GroupBox1.Controls.Add(Me.izayasyo)
        Me.GroupBox1.Controls.Add(Me.soromonnnouta)
        Me.GroupBox1.Controls.Add(Me.denndounosyo)
        Me.GroupBox1.Controls.Add(Me.sinngenn)
        Me.GroupBox1.Controls.Add(Me.sihenn)
        Me.GroupBox1.Controls.Add(Me.yobuki)
        Me.GroupBox1.Controls.Add(Me.esuteruki)
        Me.GroupBox1.Controls.Add(Me.nehemiyaki)
        Me.GroupBox1.Controls.Add(Me.ezuraki)
        Me.GroupBox1.Controls.Add(Me.rekidaidaini)
        Me.GroupBox1.Controls.Add(Me.rekidaidaiiti)
        Me.GroupBox1.Controls.Add(Me.retuoukidaini)
        Me.GroupBox1.Controls.Add(Me.retuoukidaiiti)
        Me.GroupBox1.Controls.Add(Me.samuerukidaini)
        Me.GroupBox1.Controls.Add(Me.samuerukidaiiti)
        Me.GroupBox1.Controls.Add(Me.rutuki)
        Me.GroupBox1.Controls.Add(Me.sabakibitonosyo)
        Me.GroupBox1.Controls.Add(Me.yosyuaki)
        Me.GroupBox1.Controls.Add(Me.sinnmeiki)
        Me.GroupBox1.Controls.Add(Me.minnsuuki)
        Me.GroupBox1.Controls.Add(Me.rebiki)
        Me.GroupBox1.Controls.Add(Me.syutuejiputoki)
        Me.GroupBox1.Controls.Add(Me.souseiki)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(420, 507)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "朗読状況"
        '
        'keiji
        '
        Me.keiji.AutoSize = True
        Me.keiji.Location = New System.Drawing.Point(325, 187)
        Me.keiji.Name = "keiji"
        Me.keiji.Size = New System.Drawing.Size(48, 16)
        Me.keiji.TabIndex = 66
        Me.keiji.Text = "啓示"
        Me.keiji.UseVisualStyleBackColor = True
        '
        'yuda
        '
        Me.yuda.AutoSize = True
        Me.yuda.Location = New System.Drawing.Point(325, 165)
        Me.yuda.Name = "yuda"
        Me.yuda.Size = New System.Drawing.Size(43, 16)
        Me.yuda.TabIndex = 65
        Me.yuda.Text = "ユダ"
        Me.yuda.UseVisualStyleBackColor = True
        '
        'yohanedaisann
        '
        Me.yohanedaisann.AutoSize = True
        Me.yohanedaisann.Location = New System.Drawing.Point(325, 143)
        Me.yohanedaisann.Name = "yohanedaisann"
        Me.yohanedaisann.Size = New System.Drawing.Size(76, 16)
        Me.yohanedaisann.TabIndex = 64
        Me.yohanedaisann.Text = "ヨハネ第三"
        Me.yohanedaisann.UseVisualStyleBackColor = True
        '
        'yohanedaini
        '
        Me.yohanedaini.AutoSize = True
        Me.yohanedaini.Location = New System.Drawing.Point(325, 121)
        Me.yohanedaini.Name = "yohanedaini"
        Me.yohanedaini.Size = New System.Drawing.Size(76, 16)
        Me.yohanedaini.TabIndex = 63
        Me.yohanedaini.Text = "ヨハネ第二"
        Me.yohanedaini.UseVisualStyleBackColor = True
        '
        'yohanedaiiti
        '
        Me.yohanedaiiti.AutoSize = True
        Me.yohanedaiiti.Location = New System.Drawing.Point(325, 99)
        Me.yohanedaiiti.Name = "yohanedaiiti"
        Me.yohanedaiiti.Size = New System.Drawing.Size(76, 16)
        Me.yohanedaiiti.TabIndex = 62
        Me.yohanedaiiti.Text = "ヨハネ第一"
        Me.yohanedaiiti.UseVisualStyleBackColor = True
        '
        'peterodaini
        '
        Me.peterodaini.AutoSize = True
        Me.peterodaini.Location = New System.Drawing.Point(325, 77)
        Me.peterodaini.Name = "peterodaini"
        Me.peterodaini.Size = New System.Drawing.Size(76, 16)
        Me.peterodaini.TabIndex = 61
        Me.peterodaini.Text = "ペテロ第二"
        Me.peterodaini.UseVisualStyleBackColor = True
        '
        'peterodaiiti
        '
        Me.peterodaiiti.AutoSize = True
        Me.peterodaiiti.Location = New System.Drawing.Point(325, 55)
        Me.peterodaiiti.Name = "peterodaiiti"
        Me.peterodaiiti.Size = New System.Drawing.Size(76, 16)
        Me.peterodaiiti.TabIndex = 60
        Me.peterodaiiti.Text = "ペテロ第一"
        Me.peterodaiiti.UseVisualStyleBackColor = True
        '
        'yakobu
        '
        Me.yakobu.AutoSize = True
        Me.yakobu.Location = New System.Drawing.Point(226, 473)
        Me.yakobu.Name = "yakobu"
        Me.yakobu.Size = New System.Drawing.Size(51, 16)
        Me.yakobu.TabIndex = 59
        Me.yakobu.Text = "ヤコブ"
        Me.yakobu.UseVisualStyleBackColor = True
        '
        'heburai
        '
        Me.heburai.AutoSize = True
        Me.heburai.Location = New System.Drawing.Point(226, 451)
        Me.heburai.Name = "heburai"
        Me.heburai.Size = New System.Drawing.Size(60, 16)
        Me.heburai.TabIndex = 58
        Me.heburai.Text = "ヘブライ"
        Me.heburai.UseVisualStyleBackColor = True
        '
        'huliremonn
        '
        Me.huliremonn.AutoSize = True
        Me.huliremonn.Location = New System.Drawing.Point(226, 429)
        Me.huliremonn.Name = "huliremonn"
        Me.huliremonn.Size = New System.Drawing.Size(66, 16)
        Me.huliremonn.TabIndex = 57
        Me.huliremonn.Text = "フィレモン"
        Me.huliremonn.UseVisualStyleBackColor = True
        '
        'tetosu
        '
        Me.tetosu.AutoSize = True
        Me.tetosu.Location = New System.Drawing.Point(226, 407)
        Me.tetosu.Name = "tetosu"
        Me.tetosu.Size = New System.Drawing.Size(50, 16)
        Me.tetosu.TabIndex = 56
        Me.tetosu.Text = "テトス"
        Me.tetosu.UseVisualStyleBackColor = True
        '
        'temotedaini
        '
        Me.temotedaini.AutoSize = True
        Me.temotedaini.Location = New System.Drawing.Point(226, 385)
        Me.temotedaini.Name = "temotedaini"
        Me.temotedaini.Size = New System.Drawing.Size(75, 16)
        Me.temotedaini.TabIndex = 55
        Me.temotedaini.Text = "テモテ第二"
        Me.temotedaini.UseVisualStyleBackColor = True
        '
        'temotedaiiti
        '
        Me.temotedaiiti.AutoSize = True
        Me.temotedaiiti.Location = New System.Drawing.Point(226, 363)
        Me.temotedaiiti.Name = "temotedaiiti"
        Me.temotedaiiti.Size = New System.Drawing.Size(75, 16)
        Me.temotedaiiti.TabIndex = 54
        Me.temotedaiiti.Text = "テモテ第一"
        Me.temotedaiiti.UseVisualStyleBackColor = True
        '
        'tesaronikedaini
        '
        Me.tesaronikedaini.AutoSize = True
        Me.tesaronikedaini.Location = New System.Drawing.Point(226, 341)
        Me.tesaronikedaini.Name = "tesaronikedaini"
        Me.tesaronikedaini.Size = New System.Drawing.Size(94, 16)
        Me.tesaronikedaini.TabIndex = 53
        Me.tesaronikedaini.Text = "テサロニケ第二"
        Me.tesaronikedaini.UseVisualStyleBackColor = True
        '
        'tesaronikedaiiti
        '
        Me.tesaronikedaiiti.AutoSize = True
        Me.tesaronikedaiiti.Location = New System.Drawing.Point(226, 319)
        Me.tesaronikedaiiti.Name = "tesaronikedaiiti"
        Me.tesaronikedaiiti.Size = New System.Drawing.Size(94, 16)
        Me.tesaronikedaiiti.TabIndex = 52
        Me.tesaronikedaiiti.Text = "テサロニケ第一"
        Me.tesaronikedaiiti.UseVisualStyleBackColor = True
        '
        'korosai
        '
        Me.korosai.AutoSize = True
        Me.korosai.Location = New System.Drawing.Point(226, 297)
        Me.korosai.Name = "korosai"
        Me.korosai.Size = New System.Drawing.Size(60, 16)
        Me.korosai.TabIndex = 51
        Me.korosai.Text = "コロサイ"
        Me.korosai.UseVisualStyleBackColor = True
        '
        'huliripi
        '
        Me.huliripi.AutoSize = True
        Me.huliripi.Location = New System.Drawing.Point(226, 275)
        Me.huliripi.Name = "huliripi"
        Me.huliripi.Size = New System.Drawing.Size(55, 16)
        Me.huliripi.TabIndex = 50
        Me.huliripi.Text = "フィリピ"
        Me.huliripi.UseVisualStyleBackColor = True
        '
        'ehulesosu
        '
        Me.ehulesosu.AutoSize = True
        Me.ehulesosu.Location = New System.Drawing.Point(226, 253)
        Me.ehulesosu.Name = "ehulesosu"
        Me.ehulesosu.Size = New System.Drawing.Size(66, 16)
        Me.ehulesosu.TabIndex = 49
        Me.ehulesosu.Text = "エフェソス"
        Me.ehulesosu.UseVisualStyleBackColor = True
        '
        'garatea
        '
        Me.garatea.AutoSize = True
        Me.garatea.Location = New System.Drawing.Point(226, 231)
        Me.garatea.Name = "garatea"
        Me.garatea.Size = New System.Drawing.Size(60, 16)
        Me.garatea.TabIndex = 48
        Me.garatea.Text = "ガラテア"
        Me.garatea.UseVisualStyleBackColor = True
        '
        'korinntodaini
        '
        Me.korinntodaini.AutoSize = True
        Me.korinntodaini.Location = New System.Drawing.Point(226, 209)
        Me.korinntodaini.Name = "korinntodaini"
        Me.korinntodaini.Size = New System.Drawing.Size(80, 16)
        Me.korinntodaini.TabIndex = 47
        Me.korinntodaini.Text = "コリント第二"
        Me.korinntodaini.UseVisualStyleBackColor = True
        '
        'korinntodaiiti
        '
        Me.korinntodaiiti.AutoSize = True
        Me.korinntodaiiti.Location = New System.Drawing.Point(226, 187)
        Me.korinntodaiiti.Name = "korinntodaiiti"
        Me.korinntodaiiti.Size = New System.Drawing.Size(80, 16)
        Me.korinntodaiiti.TabIndex = 46
        Me.korinntodaiiti.Text = "コリント第一"
        Me.korinntodaiiti.UseVisualStyleBackColor = True
        '
        'rouma
        '
        Me.rouma.AutoSize = True
        Me.rouma.Location = New System.Drawing.Point(226, 165)
        Me.rouma.Name = "rouma"
        Me.rouma.Size = New System.Drawing.Size(52, 16)
        Me.rouma.TabIndex = 45
        Me.rouma.Text = "ローマ"
        Me.rouma.UseVisualStyleBackColor = True
        '
        'sito
        '
        Me.sito.AutoSize = True
        Me.sito.Location = New System.Drawing.Point(226, 143)
        Me.sito.Name = "sito"
        Me.sito.Size = New System.Drawing.Size(48, 16)
        Me.sito.TabIndex = 44
        Me.sito.Text = "使徒"
        Me.sito.UseVisualStyleBackColor = True
        '
        'yohane
        '
        Me.yohane.AutoSize = True
        Me.yohane.Location = New System.Drawing.Point(226, 121)
        Me.yohane.Name = "yohane"
        Me.yohane.Size = New System.Drawing.Size(52, 16)
        Me.yohane.TabIndex = 43
        Me.yohane.Text = "ヨハネ"
        Me.yohane.UseVisualStyleBackColor = True
        '
        'ruka
        '
        Me.ruka.AutoSize = True
        Me.ruka.Location = New System.Drawing.Point(226, 99)
        Me.ruka.Name = "ruka"
        Me.ruka.Size = New System.Drawing.Size(43, 16)
        Me.ruka.TabIndex = 42
        Me.ruka.Text = "ルカ"
        Me.ruka.UseVisualStyleBackColor = True
        '
        'maruko
        '
        Me.maruko.AutoSize = True
        Me.maruko.Location = New System.Drawing.Point(226, 77)
        Me.maruko.Name = "maruko"
        Me.maruko.Size = New System.Drawing.Size(51, 16)
        Me.maruko.TabIndex = 41
        Me.maruko.Text = "マルコ"
        Me.maruko.UseVisualStyleBackColor = True
        '
        'matai
        '
        Me.matai.AutoSize = True
        Me.matai.Location = New System.Drawing.Point(226, 55)
        Me.matai.Name = "matai"
        Me.matai.Size = New System.Drawing.Size(50, 16)
        Me.matai.TabIndex = 40
        Me.matai.Text = "マタイ"
        Me.matai.UseVisualStyleBackColor = True
        '
        'marakisyo
        '
        Me.marakisyo.AutoSize = True
        Me.marakisyo.Location = New System.Drawing.Point(131, 451)
        Me.marakisyo.Name = "marakisyo"
        Me.marakisyo.Size = New System.Drawing.Size(63, 16)
        Me.marakisyo.TabIndex = 39
        Me.marakisyo.Text = "マラキ書"
        Me.marakisyo.UseVisualStyleBackColor = True
        '
        'zekariyasyo
        '
        Me.zekariyasyo.AutoSize = True
        Me.zekariyasyo.Location = New System.Drawing.Point(131, 429)
        Me.zekariyasyo.Name = "zekariyasyo"
        Me.zekariyasyo.Size = New System.Drawing.Size(72, 16)
        Me.zekariyasyo.TabIndex = 38
        Me.zekariyasyo.Text = "ゼカリヤ書"
        Me.zekariyasyo.UseVisualStyleBackColor = True
        '
        'hagaisyo
        '
        Me.hagaisyo.AutoSize = True
        Me.hagaisyo.Location = New System.Drawing.Point(131, 407)
        Me.hagaisyo.Name = "hagaisyo"
        Me.hagaisyo.Size = New System.Drawing.Size(65, 16)
        Me.hagaisyo.TabIndex = 37
        Me.hagaisyo.Text = "ハガイ書"
        Me.hagaisyo.UseVisualStyleBackColor = True
        '
        'zepaniyasyo
        '
        Me.zepaniyasyo.AutoSize = True
        Me.zepaniyasyo.Location = New System.Drawing.Point(131, 385)
        Me.zepaniyasyo.Name = "zepaniyasyo"
        Me.zepaniyasyo.Size = New System.Drawing.Size(75, 16)
        Me.zepaniyasyo.TabIndex = 36
        Me.zepaniyasyo.Text = "ゼパニヤ書"
        Me.zepaniyasyo.UseVisualStyleBackColor = True
        '
        'habakukusyo
        '
        Me.habakukusyo.AutoSize = True
        Me.habakukusyo.Location = New System.Drawing.Point(131, 363)
        Me.habakukusyo.Name = "habakukusyo"
        Me.habakukusyo.Size = New System.Drawing.Size(72, 16)
        Me.habakukusyo.TabIndex = 35
        Me.habakukusyo.Text = "ハバクク書"
        Me.habakukusyo.UseVisualStyleBackColor = True
        '
        'nahomusyo
        '
        Me.nahomusyo.AutoSize = True
        Me.nahomusyo.Location = New System.Drawing.Point(131, 341)
        Me.nahomusyo.Name = "nahomusyo"
        Me.nahomusyo.Size = New System.Drawing.Size(66, 16)
        Me.nahomusyo.TabIndex = 34
        Me.nahomusyo.Text = "ナホム書"
        Me.nahomusyo.UseVisualStyleBackColor = True
        '
        'mikasyo
        '
        Me.mikasyo.AutoSize = True
        Me.mikasyo.Location = New System.Drawing.Point(131, 319)
        Me.mikasyo.Name = "mikasyo"
        Me.mikasyo.Size = New System.Drawing.Size(52, 16)
        Me.mikasyo.TabIndex = 33
        Me.mikasyo.Text = "ミカ書"
        Me.mikasyo.UseVisualStyleBackColor = True
        '
        'yonasyo
        '
        Me.yonasyo.AutoSize = True
        Me.yonasyo.Location = New System.Drawing.Point(131, 297)
        Me.yonasyo.Name = "yonasyo"
        Me.yonasyo.Size = New System.Drawing.Size(54, 16)
        Me.yonasyo.TabIndex = 32
        Me.yonasyo.Text = "ヨナ書"
        Me.yonasyo.UseVisualStyleBackColor = True
        '
        'obadeyasyo
        '
        Me.obadeyasyo.AutoSize = True
        Me.obadeyasyo.Location = New System.Drawing.Point(131, 275)
        Me.obadeyasyo.Name = "obadeyasyo"
        Me.obadeyasyo.Size = New System.Drawing.Size(75, 16)
        Me.obadeyasyo.TabIndex = 31
        Me.obadeyasyo.Text = "オバデヤ書"
        Me.obadeyasyo.UseVisualStyleBackColor = True
        '
        'amosusyo
        '
        Me.amosusyo.AutoSize = True
        Me.amosusyo.Location = New System.Drawing.Point(131, 253)
        Me.amosusyo.Name = "amosusyo"
        Me.amosusyo.Size = New System.Drawing.Size(63, 16)
        Me.amosusyo.TabIndex = 30
        Me.amosusyo.Text = "アモス書"
        Me.amosusyo.UseVisualStyleBackColor = True
        '
        'yoerusyo
        '
        Me.yoerusyo.AutoSize = True
        Me.yoerusyo.Location = New System.Drawing.Point(131, 231)
        Me.yoerusyo.Name = "yoerusyo"
        Me.yoerusyo.Size = New System.Drawing.Size(63, 16)
        Me.yoerusyo.TabIndex = 29
        Me.yoerusyo.Text = "ヨエル書"
        Me.yoerusyo.UseVisualStyleBackColor = True
        '
        'hoseasyo
        '
        Me.hoseasyo.AutoSize = True
        Me.hoseasyo.Location = New System.Drawing.Point(131, 209)
        Me.hoseasyo.Name = "hoseasyo"
        Me.hoseasyo.Size = New System.Drawing.Size(65, 16)
        Me.hoseasyo.TabIndex = 28
        Me.hoseasyo.Text = "ホセア書"
        Me.hoseasyo.UseVisualStyleBackColor = True
        '
        'danierusyo
        '
        Me.danierusyo.AutoSize = True
        Me.danierusyo.Location = New System.Drawing.Point(131, 187)
        Me.danierusyo.Name = "danierusyo"
        Me.danierusyo.Size = New System.Drawing.Size(73, 16)
        Me.danierusyo.TabIndex = 27
        Me.danierusyo.Text = "ダニエル書"
        Me.danierusyo.UseVisualStyleBackColor = True
        '
        'ezekierusyo
        '
        Me.ezekierusyo.AutoSize = True
        Me.ezekierusyo.Location = New System.Drawing.Point(131, 165)
        Me.ezekierusyo.Name = "ezekierusyo"
        Me.ezekierusyo.Size = New System.Drawing.Size(84, 16)
        Me.ezekierusyo.TabIndex = 26
        Me.ezekierusyo.Text = "エゼキエル書"
        Me.ezekierusyo.UseVisualStyleBackColor = True
        '
        'aika
        '
        Me.aika.AutoSize = True
        Me.aika.Location = New System.Drawing.Point(131, 143)
        Me.aika.Name = "aika"
        Me.aika.Size = New System.Drawing.Size(48, 16)
        Me.aika.TabIndex = 25
        Me.aika.Text = "哀歌"
        Me.aika.UseVisualStyleBackColor = True
        '
        'eremiyasyo
        '
        Me.eremiyasyo.AutoSize = True
        Me.eremiyasyo.Location = New System.Drawing.Point(131, 121)
        Me.eremiyasyo.Name = "eremiyasyo"
        Me.eremiyasyo.Size = New System.Drawing.Size(71, 16)
        Me.eremiyasyo.TabIndex = 24
        Me.eremiyasyo.Text = "エレミヤ書"
        Me.eremiyasyo.UseVisualStyleBackColor = True
        '
        'izayasyo
        '
        Me.izayasyo.AutoSize = True
        Me.izayasyo.Location = New System.Drawing.Point(131, 99)
        Me.izayasyo.Name = "izayasyo"
        Me.izayasyo.Size = New System.Drawing.Size(65, 16)
        Me.izayasyo.TabIndex = 23
        Me.izayasyo.Text = "イザヤ書"
        Me.izayasyo.UseVisualStyleBackColor = True
        '
        'soromonnnouta
        '
        Me.soromonnnouta.AutoSize = True
        Me.soromonnnouta.Location = New System.Drawing.Point(131, 77)
        Me.soromonnnouta.Name = "soromonnnouta"
        Me.soromonnnouta.Size = New System.Drawing.Size(82, 16)
        Me.soromonnnouta.TabIndex = 22
        Me.soromonnnouta.Text = "ソロモンの歌"
        Me.soromonnnouta.UseVisualStyleBackColor = True
        '
        'denndounosyo
        '
        Me.denndounosyo.AutoSize = True
        Me.denndounosyo.Location = New System.Drawing.Point(131, 55)
        Me.denndounosyo.Name = "denndounosyo"
        Me.denndounosyo.Size = New System.Drawing.Size(70, 16)
        Me.denndounosyo.TabIndex = 21
        Me.denndounosyo.Text = "伝道の書"
        Me.denndounosyo.UseVisualStyleBackColor = True
        '
        'sinngenn
        '
        Me.sinngenn.AutoSize = True
        Me.sinngenn.Location = New System.Drawing.Point(20, 474)
        Me.sinngenn.Name = "sinngenn"
        Me.sinngenn.Size = New System.Drawing.Size(48, 16)
        Me.sinngenn.TabIndex = 20
        Me.sinngenn.Text = "箴言"
        Me.sinngenn.UseVisualStyleBackColor = True
        '
        'sihenn
        '
        Me.sihenn.AutoSize = True
        Me.sihenn.Location = New System.Drawing.Point(20, 451)
        Me.sihenn.Name = "sihenn"
        Me.sihenn.Size = New System.Drawing.Size(48, 16)
        Me.sihenn.TabIndex = 19
        Me.sihenn.Text = "詩編"
        Me.sihenn.UseVisualStyleBackColor = True
        '
        'yobuki
        '
        Me.yobuki.AutoSize = True
        Me.yobuki.Location = New System.Drawing.Point(20, 429)
        Me.yobuki.Name = "yobuki"
        Me.yobuki.Size = New System.Drawing.Size(53, 16)
        Me.yobuki.TabIndex = 18
        Me.yobuki.Text = "ヨブ記"
        Me.yobuki.UseVisualStyleBackColor = True
        '
        'esuteruki
        '
        Me.esuteruki.AutoSize = True
        Me.esuteruki.Location = New System.Drawing.Point(20, 407)
        Me.esuteruki.Name = "esuteruki"
        Me.esuteruki.Size = New System.Drawing.Size(73, 16)
        Me.esuteruki.TabIndex = 17
        Me.esuteruki.Text = "エステル記"
        Me.esuteruki.UseVisualStyleBackColor = True
        '
        'nehemiyaki
        '
        Me.nehemiyaki.AutoSize = True
        Me.nehemiyaki.Location = New System.Drawing.Point(20, 385)
        Me.nehemiyaki.Name = "nehemiyaki"
        Me.nehemiyaki.Size = New System.Drawing.Size(73, 16)
        Me.nehemiyaki.TabIndex = 16
        Me.nehemiyaki.Text = "ネヘミヤ記"
        Me.nehemiyaki.UseVisualStyleBackColor = True
        '
        'ezuraki
        '
        Me.ezuraki.AutoSize = True
        Me.ezuraki.Location = New System.Drawing.Point(20, 363)
        Me.ezuraki.Name = "ezuraki"
        Me.ezuraki.Size = New System.Drawing.Size(63, 16)
        Me.ezuraki.TabIndex = 15
        Me.ezuraki.Text = "エズラ記"
        Me.ezuraki.UseVisualStyleBackColor = True
        '
        'rekidaidaini
        '
        Me.rekidaidaini.AutoSize = True
        Me.rekidaidaini.Location = New System.Drawing.Point(20, 341)
        Me.rekidaidaini.Name = "rekidaidaini"
        Me.rekidaidaini.Size = New System.Drawing.Size(84, 16)
        Me.rekidaidaini.TabIndex = 14
        Me.rekidaidaini.Text = "歴代誌第二"
        Me.rekidaidaini.UseVisualStyleBackColor = True
        '
        'rekidaidaiiti
        '
        Me.rekidaidaiiti.AutoSize = True
        Me.rekidaidaiiti.Location = New System.Drawing.Point(20, 319)
        Me.rekidaidaiiti.Name = "rekidaidaiiti"
        Me.rekidaidaiiti.Size = New System.Drawing.Size(84, 16)
        Me.rekidaidaiiti.TabIndex = 13
        Me.rekidaidaiiti.Text = "歴代誌第一"
        Me.rekidaidaiiti.UseVisualStyleBackColor = True
        '
        'retuoukidaini
        '
        Me.retuoukidaini.AutoSize = True
        Me.retuoukidaini.Location = New System.Drawing.Point(20, 297)
        Me.retuoukidaini.Name = "retuoukidaini"
        Me.retuoukidaini.Size = New System.Drawing.Size(84, 16)
        Me.retuoukidaini.TabIndex = 12
        Me.retuoukidaini.Text = "列王記第二"
        Me.retuoukidaini.UseVisualStyleBackColor = True
        '
        'retuoukidaiiti
        '
        Me.retuoukidaiiti.AutoSize = True
        Me.retuoukidaiiti.Location = New System.Drawing.Point(20, 275)
        Me.retuoukidaiiti.Name = "retuoukidaiiti"
        Me.retuoukidaiiti.Size = New System.Drawing.Size(84, 16)
        Me.retuoukidaiiti.TabIndex = 11
        Me.retuoukidaiiti.Text = "列王記第一"
        Me.retuoukidaiiti.UseVisualStyleBackColor = True
        '
        'samuerukidaini
        '
        Me.samuerukidaini.AutoSize = True
        Me.samuerukidaini.Location = New System.Drawing.Point(20, 253)
        Me.samuerukidaini.Name = "samuerukidaini"
        Me.samuerukidaini.Size = New System.Drawing.Size(99, 16)
        Me.samuerukidaini.TabIndex = 10
        Me.samuerukidaini.Text = "サムエル記第二"
        Me.samuerukidaini.UseVisualStyleBackColor = True
        '
        'samuerukidaiiti
        '
        Me.samuerukidaiiti.AutoSize = True
        Me.samuerukidaiiti.Location = New System.Drawing.Point(20, 231)
        Me.samuerukidaiiti.Name = "samuerukidaiiti"
        Me.samuerukidaiiti.Size = New System.Drawing.Size(99, 16)
        Me.samuerukidaiiti.TabIndex = 9
        Me.samuerukidaiiti.Text = "サムエル記第一"
        Me.samuerukidaiiti.UseVisualStyleBackColor = True
        '
        'rutuki
        '
        Me.rutuki.AutoSize = True
        Me.rutuki.Location = New System.Drawing.Point(20, 209)
        Me.rutuki.Name = "rutuki"
        Me.rutuki.Size = New System.Drawing.Size(55, 16)
        Me.rutuki.TabIndex = 8
        Me.rutuki.Text = "ルツ記"
        Me.rutuki.UseVisualStyleBackColor = True
        '
        'sabakibitonosyo
        '
        Me.sabakibitonosyo.AutoSize = True
        Me.sabakibitonosyo.Location = New System.Drawing.Point(20, 187)
        Me.sabakibitonosyo.Name = "sabakibitonosyo"
        Me.sabakibitonosyo.Size = New System.Drawing.Size(79, 16)
        Me.sabakibitonosyo.TabIndex = 7
        Me.sabakibitonosyo.Text = "裁き人の書"
        Me.sabakibitonosyo.UseVisualStyleBackColor = True
        '
        'yosyuaki
        '
        Me.yosyuaki.AutoSize = True
        Me.yosyuaki.Location = New System.Drawing.Point(20, 165)
        Me.yosyuaki.Name = "yosyuaki"
        Me.yosyuaki.Size = New System.Drawing.Size(71, 16)
        Me.yosyuaki.TabIndex = 6
        Me.yosyuaki.Text = "ヨシュア記"
        Me.yosyuaki.UseVisualStyleBackColor = True
        '
        'sinnmeiki
        '
        Me.sinnmeiki.AutoSize = True
        Me.sinnmeiki.Location = New System.Drawing.Point(20, 143)
        Me.sinnmeiki.Name = "sinnmeiki"
        Me.sinnmeiki.Size = New System.Drawing.Size(60, 16)
        Me.sinnmeiki.TabIndex = 5
        Me.sinnmeiki.Text = "申命記"
        Me.sinnmeiki.UseVisualStyleBackColor = True
        '
        'minnsuuki
        '
        Me.minnsuuki.AutoSize = True
        Me.minnsuuki.Location = New System.Drawing.Point(20, 121)
        Me.minnsuuki.Name = "minnsuuki"
        Me.minnsuuki.Size = New System.Drawing.Size(60, 16)
        Me.minnsuuki.TabIndex = 4
        Me.minnsuuki.Text = "民数記"
        Me.minnsuuki.UseVisualStyleBackColor = True
        '
        'rebiki
        '
        Me.rebiki.AutoSize = True
        Me.rebiki.Location = New System.Drawing.Point(20, 99)
        Me.rebiki.Name = "rebiki"
        Me.rebiki.Size = New System.Drawing.Size(53, 16)
        Me.rebiki.TabIndex = 3
        Me.rebiki.Text = "レビ記"
        Me.rebiki.UseVisualStyleBackColor = True
        '
        'syutuejiputoki
        '
        Me.syutuejiputoki.AutoSize = True
        Me.syutuejiputoki.Location = New System.Drawing.Point(20, 77)
        Me.syutuejiputoki.Name = "syutuejiputoki"
        Me.syutuejiputoki.Size = New System.Drawing.Size(84, 16)
        Me.syutuejiputoki.TabIndex = 2
        Me.syutuejiputoki.Text = "出エジプト記"
        Me.syutuejiputoki.UseVisualStyleBackColor = True
        '
        'souseiki
        '
        Me.souseiki.AutoSize = True
        Me.souseiki.Location = New System.Drawing.Point(20, 55)
        Me.souseiki.Name = "souseiki"
        Me.souseiki.Size = New System.Drawing.Size(60, 16)
        Me.souseiki.TabIndex = 1
        Me.souseiki.Text = "創世記"
        Me.souseiki.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(104, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(197, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "朗読完了した書にチェックを入れてください"
        '
        'd1
        '
        Me.d1.Location = New System.Drawing.Point(575, 132)
        Me.d1.Name = "d1"
        Me.d1.Size = New System.Drawing.Size(164, 19)
        Me.d1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(438, 133)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "現在の日付"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(438, 165)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "通読終了目標日"
        '
        'd2
        '
        Me.d2.Location = New System.Drawing.Point(575, 162)
        Me.d2.Name = "d2"
        Me.d2.Size = New System.Drawing.Size(164, 19)
        Me.d2.TabIndex = 4
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(497, 196)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(174, 80)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "計算"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(451, 279)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 21)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "残り"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(451, 319)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 21)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "残り"
        '
        'Rkekka
        '
        Me.Rkekka.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Rkekka.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rkekka.Location = New System.Drawing.Point(455, 378)
        Me.Rkekka.Name = "Rkekka"
        Me.Rkekka.Size = New System.Drawing.Size(260, 74)
        Me.Rkekka.TabIndex = 8
        Me.Rkekka.Text = "一日○○章読むと目標の日までに通読することができます"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(438, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(131, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "現在読んでいる書1"
        '
        'c1
        '
        Me.c1.FormattingEnabled = True
        Me.c1.Items.AddRange(New Object() {"なし", "創世記", "出エジプト記", "レビ記", "民数記", "申命記", "ヨシュア記", "裁き人の書", "ルツ記", "サムエル記第一", "サムエル記第二", "列王記第一", "列王記第二", "歴代誌第一", "歴代誌第二", "エズラ記", "ネヘミヤ記", "エステル記", "ヨブ記", "詩編", "箴言", "伝道の書", "ソロモンの歌", "イザヤ書", "エレミヤ書", "哀歌", "エゼキエル書", "ダニエル書", "ホセア書", "ヨエル書", "アモス書", "オバデヤ書", "ヨナ書", "ミカ書", "ナホム書", "ハバクク書", "ゼパニヤ書", "ハガイ書", "ゼカリヤ書", "マラキ書", "マタイ", "マルコ", "ルカ", "ヨハネ", "使徒", "ローマ", "コリント第一", "コリント第二", "ガラテア", "エフェソス", "フィリピ", "コロサイ", "テサロニケ第一", "テサロニケ第二", "テモテ第一", "テモテ第二", "テトス", "フィレモン", "ヘブライ", "ヤコブ", "ペテロ第一", "ペテロ第二", "ヨハネ第一", "ヨハネ第二", "ヨハネ第三", "ユダ", "啓示"})
        Me.c1.Location = New System.Drawing.Point(575, 33)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(116, 20)
        Me.c1.TabIndex = 10
        Me.c1.Text = "なし"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(438, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(131, 16)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "現在読んでいる書2"
        '
        'c2
        '
        Me.c2.FormattingEnabled = True
        Me.c2.Items.AddRange(New Object() {"なし", "創世記", "出エジプト記", "レビ記", "民数記", "申命記", "ヨシュア記", "裁き人の書", "ルツ記", "サムエル記第一", "サムエル記第二", "列王記第一", "列王記第二", "歴代誌第一", "歴代誌第二", "エズラ記", "ネヘミヤ記", "エステル記", "ヨブ記", "詩編", "箴言", "伝道の書", "ソロモンの歌", "イザヤ書", "エレミヤ書", "哀歌", "エゼキエル書", "ダニエル書", "ホセア書", "ヨエル書", "アモス書", "オバデヤ書", "ヨナ書", "ミカ書", "ナホム書", "ハバクク書", "ゼパニヤ書", "ハガイ書", "ゼカリヤ書", "マラキ書", "マタイ", "マルコ", "ルカ", "ヨハネ", "使徒", "ローマ", "コリント第一", "コリント第二", "ガラテア", "エフェソス", "フィリピ", "コロサイ", "テサロニケ第一", "テサロニケ第二", "テモテ第一", "テモテ第二", "テトス", "フィレモン", "ヘブライ", "ヤコブ", "ペテロ第一", "ペテロ第二", "ヨハネ第一", "ヨハネ第二", "ヨハネ第三", "ユダ", "啓示"})
        Me.c2.Location = New System.Drawing.Point(575, 63)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(116, 20)
        Me.c2.TabIndex = 12
        Me.c2.Text = "なし"
        '
        'c3
        '
        Me.c3.FormattingEnabled = True
        Me.c3.Items.AddRange(New Object() {"なし", "創世記", "出エジプト記", "レビ記", "民数記", "申命記", "ヨシュア記", "裁き人の書", "ルツ記", "サムエル記第一", "サムエル記第二", "列王記第一", "列王記第二", "歴代誌第一", "歴代誌第二", "エズラ記", "ネヘミヤ記", "エステル記", "ヨブ記", "詩編", "箴言", "伝道の書", "ソロモンの歌", "イザヤ書", "エレミヤ書", "哀歌", "エゼキエル書", "ダニエル書", "ホセア書", "ヨエル書", "アモス書", "オバデヤ書", "ヨナ書", "ミカ書", "ナホム書", "ハバクク書", "ゼパニヤ書", "ハガイ書", "ゼカリヤ書", "マラキ書", "マタイ", "マルコ", "ルカ", "ヨハネ", "使徒", "ローマ", "コリント第一", "コリント第二", "ガラテア", "エフェソス", "フィリピ", "コロサイ", "テサロニケ第一", "テサロニケ第二", "テモテ第一", "テモテ第二", "テトス", "フィレモン", "ヘブライ", "ヤコブ", "ペテロ第一", "ペテロ第二", "ヨハネ第一", "ヨハネ第二", "ヨハネ第三", "ユダ", "啓示"})
        Me.c3.Location = New System.Drawing.Point(575, 94)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(116, 20)
        Me.c3.TabIndex = 13
        Me.c3.Text = "なし"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(438, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(131, 16)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "現在読んでいる書3"
        '
        'n1
        '
        Me.n1.Location = New System.Drawing.Point(697, 34)
        Me.n1.Name = "n1"
        Me.n1.Size = New System.Drawing.Size(42, 19)
        Me.n1.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(745, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 21)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "章"
        '
        'n2
        '
        Me.n2.Location = New System.Drawing.Point(697, 63)
        Me.n2.Name = "n2"
        Me.n2.Size = New System.Drawing.Size(42, 19)
        Me.n2.TabIndex = 17
        '
        'n3
        '
        Me.n3.Location = New System.Drawing.Point(697, 95)
        Me.n3.Name = "n3"
        Me.n3.Size = New System.Drawing.Size(42, 19)
        Me.n3.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(745, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 21)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "章"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(745, 95)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 21)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "章"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ロードToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(786, 26)
        Me.MenuStrip1.TabIndex = 21
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ロードToolStripMenuItem
        '
        Me.ロードToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.data1, Me.data2, Me.data3, Me.data4, Me.data5})
        Me.ロードToolStripMenuItem.Name = "ロードToolStripMenuItem"
        Me.ロードToolStripMenuItem.Size = New System.Drawing.Size(56, 22)
        Me.ロードToolStripMenuItem.Text = "ロード"
        '
        'data1
        '
        Me.data1.Checked = True
        Me.data1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.data1.Name = "data1"
        Me.data1.Size = New System.Drawing.Size(124, 22)
        Me.data1.Text = "データ１"
        '
        'data2
        '
        Me.data2.Name = "data2"
        Me.data2.Size = New System.Drawing.Size(124, 22)
        Me.data2.Text = "データ２"
        '
        'data3
        '
        Me.data3.Name = "data3"
        Me.data3.Size = New System.Drawing.Size(124, 22)
        Me.data3.Text = "データ３"
        '
        'data4
        '
        Me.data4.Name = "data4"
        Me.data4.Size = New System.Drawing.Size(124, 22)
        Me.data4.Text = "データ４"
        '
        'data5
        '
        Me.data5.Name = "data5"
        Me.data5.Size = New System.Drawing.Size(124, 22)
        Me.data5.Text = "データ５"
        '
        'Lniti
        '
        Me.Lniti.AutoSize = True
        Me.Lniti.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lniti.Location = New System.Drawing.Point(514, 279)
        Me.Lniti.Name = "Lniti"
        Me.Lniti.Size = New System.Drawing.Size(31, 21)
        Me.Lniti.TabIndex = 22
        Me.Lniti.Text = "日"
        '
        'Lsyou
        '
        Me.Lsyou.AutoSize = True
        Me.Lsyou.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lsyou.Location = New System.Drawing.Point(514, 319)
        Me.Lsyou.Name = "Lsyou"
        Me.Lsyou.Size = New System.Drawing.Size(31, 21)
        Me.Lsyou.TabIndex = 23
        Me.Lsyou.Text = "章"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tpro, Me.traberu1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 548)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(786, 23)
        Me.StatusStrip1.TabIndex = 24
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(56, 18)
        Me.ToolStripStatusLabel1.Text = "進行状況"
        '
        'tpro
        '
        Me.tpro.Maximum = 1912
        Me.tpro.Name = "tpro"
        Me.tpro.Size = New System.Drawing.Size(100, 17)
        Me.tpro.Step = 1
        '
        'traberu1
        '
        Me.traberu1.Name = "traberu1"
        Me.traberu1.Size = New System.Drawing.Size(27, 18)
        Me.traberu1.Text = "0%"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(451, 341)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 21)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "残り"
        '
        'Lpage
        '
        Me.Lpage.AutoSize = True
        Me.Lpage.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lpage.Location = New System.Drawing.Point(514, 341)
        Me.Lpage.Name = "Lpage"
        Me.Lpage.Size = New System.Drawing.Size(61, 21)
        Me.Lpage.TabIndex = 26
        Me.Lpage.Text = "ページ"
        '
        'Rpage
        '
        Me.Rpage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Rpage.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rpage.Location = New System.Drawing.Point(455, 462)
        Me.Rpage.Name = "Rpage"
        Me.Rpage.Size = New System.Drawing.Size(260, 74)
        Me.Rpage.TabIndex = 27
        Me.Rpage.Text = "一日○○ページ読むと目標の日までに通読することができます"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(786, 571)
        Me.Controls.Add(Me.Rpage)
        Me.Controls.Add(Me.Lpage)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Lsyou)
        Me.Controls.Add(Me.Lniti)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.n3)
        Me.Controls.Add(Me.n2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.n1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.c3)
        Me.Controls.Add(Me.c2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.c1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Rkekka)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.d2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.d1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "聖書ろうどくん　Ver3.0"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.n1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
