Partial Class frmRemoCon
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRemoCon))
        Me.picリモコン上 = New System.Windows.Forms.PictureBox()
        Me.cmd最小化 = New System.Windows.Forms.Button()
        Me.cmd終了 = New System.Windows.Forms.Button()
        Me.cmd0空中走行 = New System.Windows.Forms.Button()
        Me.cmd1レール走行 = New System.Windows.Forms.Button()
        Me.cmd3全景走行 = New System.Windows.Forms.Button()
        Me.cmd車両編成 = New System.Windows.Forms.Button()
        Me.cmd01速 = New System.Windows.Forms.Button()
        Me.cmd03速 = New System.Windows.Forms.Button()
        Me.cmd04速 = New System.Windows.Forms.Button()
        Me.cmd05速 = New System.Windows.Forms.Button()
        Me.cmd06速 = New System.Windows.Forms.Button()
        Me.cmd07速 = New System.Windows.Forms.Button()
        Me.cmd08速 = New System.Windows.Forms.Button()
        Me.cmd09速 = New System.Windows.Forms.Button()
        Me.cmd10速 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmd青信号 = New System.Windows.Forms.Button()
        Me.cmd黄信号 = New System.Windows.Forms.Button()
        Me.cmd赤信号 = New System.Windows.Forms.Button()
        Me.cmd汽笛 = New System.Windows.Forms.Button()
        Me.cmd効果音 = New System.Windows.Forms.Button()
        Me.cmd最前面 = New System.Windows.Forms.Button()
        Me.cmdOpen = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmd自動車通行量000pc = New System.Windows.Forms.Button()
        Me.cmd自動車通行量025pc = New System.Windows.Forms.Button()
        Me.cmd自動車通行量050pc = New System.Windows.Forms.Button()
        Me.cmd自動車通行量100pc = New System.Windows.Forms.Button()
        Me.cmd自動車通行量075pc = New System.Windows.Forms.Button()
        Me.cmd1富士山近景 = New System.Windows.Forms.Button()
        Me.cmd2富士山中景 = New System.Windows.Forms.Button()
        Me.cmd3富士山遠景 = New System.Windows.Forms.Button()
        Me.cmd0富士山無景 = New System.Windows.Forms.Button()
        Me.cmd2バラスト走行 = New System.Windows.Forms.Button()
        Me.cmd0自動 = New System.Windows.Forms.Button()
        Me.cmd1停車 = New System.Windows.Forms.Button()
        Me.cmd2通過 = New System.Windows.Forms.Button()
        Me.cmdＢＧＭ = New System.Windows.Forms.Button()
        Me.cmbBgm = New System.Windows.Forms.ComboBox()
        Me.cmd０速 = New System.Windows.Forms.Button()
        Me.cmd競艇 = New System.Windows.Forms.Button()
        Me.cmd負荷_開放 = New System.Windows.Forms.Button()
        Me.chkRestart = New System.Windows.Forms.CheckBox()
        Me.chkNewStart = New System.Windows.Forms.CheckBox()
        Me.cmd02速 = New System.Windows.Forms.Button()
        Me.pic効果音量レバー = New System.Windows.Forms.PictureBox()
        Me.pic効果音量ガイド = New System.Windows.Forms.PictureBox()
        Me.panバードアイ = New System.Windows.Forms.Panel()
        Me.pic駅舎通路 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎裏 = New System.Windows.Forms.PictureBox()
        Me.pic隧道山 = New System.Windows.Forms.PictureBox()
        Me.pic裏斜行右口 = New System.Windows.Forms.PictureBox()
        Me.pic表斜行右口 = New System.Windows.Forms.PictureBox()
        Me.pic裏斜行左口 = New System.Windows.Forms.PictureBox()
        Me.pic表斜行左口 = New System.Windows.Forms.PictureBox()
        Me.pic裏道路線路交差右 = New System.Windows.Forms.PictureBox()
        Me.pic裏地下道右口 = New System.Windows.Forms.PictureBox()
        Me.pic裏地下道左口 = New System.Windows.Forms.PictureBox()
        Me.pic表地下道右口 = New System.Windows.Forms.PictureBox()
        Me.pic表地下道左口 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎表 = New System.Windows.Forms.PictureBox()
        Me.pic列車 = New System.Windows.Forms.PictureBox()
        Me.pic分岐レールa = New System.Windows.Forms.PictureBox()
        Me.pic分岐レールb = New System.Windows.Forms.PictureBox()
        Me.pic待機列車 = New System.Windows.Forms.PictureBox()
        Me.pic待機線路 = New System.Windows.Forms.PictureBox()
        Me.pic表通り = New System.Windows.Forms.PictureBox()
        Me.picホーム１ = New System.Windows.Forms.PictureBox()
        Me.pic裏通り = New System.Windows.Forms.PictureBox()
        Me.pic線路 = New System.Windows.Forms.PictureBox()
        Me.picホーム２ = New System.Windows.Forms.PictureBox()
        Me.pic盛土 = New System.Windows.Forms.PictureBox()
        Me.nud全景場面指定テスト = New System.Windows.Forms.NumericUpDown()
        Me.lbl番目 = New System.Windows.Forms.Label()
        Me.lbl子番 = New System.Windows.Forms.Label()
        Me.lbl車輛編成 = New System.Windows.Forms.Label()
        Me.lbl列車走行方法 = New System.Windows.Forms.Label()
        Me.lbl列車速度 = New System.Windows.Forms.Label()
        Me.lbl列車信号 = New System.Windows.Forms.Label()
        Me.lbl道路交通量 = New System.Windows.Forms.Label()
        Me.lbl富士山 = New System.Windows.Forms.Label()
        Me.lbl制限_列車信号 = New System.Windows.Forms.Label()
        Me.lbl制限_列車走行方法 = New System.Windows.Forms.Label()
        Me.lbl制限_列車速度 = New System.Windows.Forms.Label()
        Me.lbl制限_富士山 = New System.Windows.Forms.Label()
        Me.tim減速処理 = New System.Windows.Forms.Timer(Me.components)
        Me.tim加速処理 = New System.Windows.Forms.Timer(Me.components)
        Me.tim走行効果音 = New System.Windows.Forms.Timer(Me.components)
        Me.tim踏切効果音 = New System.Windows.Forms.Timer(Me.components)
        Me.tim鉄橋効果音 = New System.Windows.Forms.Timer(Me.components)
        Me.pic最前面 = New System.Windows.Forms.PictureBox()
        Me.pic効果音 = New System.Windows.Forms.PictureBox()
        Me.rad汽笛_長音 = New System.Windows.Forms.RadioButton()
        Me.rad汽笛_短音 = New System.Windows.Forms.RadioButton()
        Me.timBgm再生 = New System.Windows.Forms.Timer(Me.components)
        Me.timBgm監視 = New System.Windows.Forms.Timer(Me.components)
        Me.lblBGM = New System.Windows.Forms.Label()
        Me.picリモコン中背面 = New System.Windows.Forms.PictureBox()
        Me.timリモコン開閉 = New System.Windows.Forms.Timer(Me.components)
        Me.tim速度計 = New System.Windows.Forms.Timer(Me.components)
        Me.timMsg一行処理 = New System.Windows.Forms.Timer(Me.components)
        Me.timMsg一字処理 = New System.Windows.Forms.Timer(Me.components)
        Me.pic速度計120 = New System.Windows.Forms.PictureBox()
        Me.pic速度計180 = New System.Windows.Forms.PictureBox()
        Me.pic速度計300 = New System.Windows.Forms.PictureBox()
        Me.pic速度計600 = New System.Windows.Forms.PictureBox()
        Me.lblタイトル加速時間 = New System.Windows.Forms.Label()
        Me.lblタイトル減速時間 = New System.Windows.Forms.Label()
        Me.lbl加速時間 = New System.Windows.Forms.Label()
        Me.lbl減速時間 = New System.Windows.Forms.Label()
        Me.grp全景場面指定テスト = New System.Windows.Forms.GroupBox()
        Me.lbl設定 = New System.Windows.Forms.Label()
        Me.lbl全景 = New System.Windows.Forms.Label()
        Me.cmd効率テスト開始 = New System.Windows.Forms.Button()
        Me.cmd効率テスト終了 = New System.Windows.Forms.Button()
        Me.timパフォーマンス = New System.Windows.Forms.Timer(Me.components)
        Me.picリモコン中右白 = New System.Windows.Forms.PictureBox()
        Me.picコメント = New System.Windows.Forms.PictureBox()
        Me.pic速度計 = New System.Windows.Forms.PictureBox()
        Me.lbl両 = New System.Windows.Forms.Label()
        Me.lbl車両編成数 = New System.Windows.Forms.Label()
        Me.picリモコン中左白 = New System.Windows.Forms.PictureBox()
        Me.lbl車両編成 = New System.Windows.Forms.Label()
        Me.lbl運行モニター = New System.Windows.Forms.Label()
        Me.lbl列車速度計 = New System.Windows.Forms.Label()
        Me.pic使用中メモリ = New System.Windows.Forms.PictureBox()
        Me.lblMSG = New System.Windows.Forms.Label()
        Me.lblMsg0 = New System.Windows.Forms.Label()
        Me.lblMsg1 = New System.Windows.Forms.Label()
        Me.lblMsg2 = New System.Windows.Forms.Label()
        Me.lblMsg3 = New System.Windows.Forms.Label()
        Me.lblMsg4 = New System.Windows.Forms.Label()
        Me.picリモコン中左エッジ = New System.Windows.Forms.PictureBox()
        Me.picリモコン中右エッジ = New System.Windows.Forms.PictureBox()
        Me.picリモコン下 = New System.Windows.Forms.PictureBox()
        Me.pic利用可メモリ = New System.Windows.Forms.PictureBox()
        Me.lbl走行情報 = New System.Windows.Forms.Label()
        Me.lbl制限情報 = New System.Windows.Forms.Label()
        Me.lbl解除情報 = New System.Windows.Forms.Label()
        Me.lbl注意情報 = New System.Windows.Forms.Label()
        Me.lbl指差喚呼 = New System.Windows.Forms.Label()
        Me.panリモコン中中 = New System.Windows.Forms.Panel()
        Me.lbl利用可メモリ = New System.Windows.Forms.Label()
        Me.lbl使用中メモリ = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblメモリ = New System.Windows.Forms.Label()
        Me.lbl制限_駅運行 = New System.Windows.Forms.Label()
        Me.lbl駅運行 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.picＢＧＭ = New System.Windows.Forms.PictureBox()
        Me.Test_W540a = New System.Windows.Forms.Button()
        Me.Test_W540b = New System.Windows.Forms.Button()
        Me.Test_P140b = New System.Windows.Forms.Button()
        Me.Test_T140a = New System.Windows.Forms.Button()
        Me.Test_W720b = New System.Windows.Forms.Button()
        Me.Test_W720a = New System.Windows.Forms.Button()
        Me.lbl競艇 = New System.Windows.Forms.Label()
        Me.lbl制限_競艇 = New System.Windows.Forms.Label()
        Me.tim負荷_開放 = New System.Windows.Forms.Timer(Me.components)
        Me.panTestButton = New System.Windows.Forms.Panel()
        Me.picスピーカー = New System.Windows.Forms.PictureBox()
        CType(Me.picリモコン上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic効果音量レバー, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic効果音量ガイド, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panバードアイ.SuspendLayout()
        CType(Me.pic駅舎通路, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎裏, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic隧道山, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic裏斜行右口, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic表斜行右口, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic裏斜行左口, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic表斜行左口, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic裏道路線路交差右, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic裏地下道右口, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic裏地下道左口, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic表地下道右口, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic表地下道左口, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎表, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic列車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic分岐レールa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic分岐レールb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic待機列車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic待機線路, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic表通り, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picホーム１, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic裏通り, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic線路, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picホーム２, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic盛土, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud全景場面指定テスト, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic最前面, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic効果音, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picリモコン中背面, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic速度計120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic速度計180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic速度計300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic速度計600, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp全景場面指定テスト.SuspendLayout()
        CType(Me.picリモコン中右白, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picコメント, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic速度計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picリモコン中左白, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic使用中メモリ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picリモコン中左エッジ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picリモコン中右エッジ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picリモコン下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic利用可メモリ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panリモコン中中.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picＢＧＭ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panTestButton.SuspendLayout()
        CType(Me.picスピーカー, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picリモコン上
        '
        Me.picリモコン上.BackColor = System.Drawing.Color.White
        Me.picリモコン上.Image = CType(resources.GetObject("picリモコン上.Image"), System.Drawing.Image)
        Me.picリモコン上.Location = New System.Drawing.Point(0, 0)
        Me.picリモコン上.Name = "picリモコン上"
        Me.picリモコン上.Size = New System.Drawing.Size(620, 210)
        Me.picリモコン上.TabIndex = 0
        Me.picリモコン上.TabStop = False
        '
        'cmd最小化
        '
        Me.cmd最小化.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd最小化.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd最小化.FlatAppearance.BorderSize = 2
        Me.cmd最小化.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd最小化.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd最小化.Image = CType(resources.GetObject("cmd最小化.Image"), System.Drawing.Image)
        Me.cmd最小化.Location = New System.Drawing.Point(572, 46)
        Me.cmd最小化.Name = "cmd最小化"
        Me.cmd最小化.Size = New System.Drawing.Size(32, 32)
        Me.cmd最小化.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cmd最小化, "列車運行指令パネルを最小化します")
        Me.cmd最小化.UseVisualStyleBackColor = True
        '
        'cmd終了
        '
        Me.cmd終了.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd終了.Image = CType(resources.GetObject("cmd終了.Image"), System.Drawing.Image)
        Me.cmd終了.Location = New System.Drawing.Point(572, 15)
        Me.cmd終了.Name = "cmd終了"
        Me.cmd終了.Size = New System.Drawing.Size(32, 32)
        Me.cmd終了.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cmd終了, "Locomo70を終了します")
        Me.cmd終了.UseVisualStyleBackColor = True
        '
        'cmd0空中走行
        '
        Me.cmd0空中走行.BackColor = System.Drawing.Color.Khaki
        Me.cmd0空中走行.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd0空中走行.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmd0空中走行.FlatAppearance.BorderSize = 0
        Me.cmd0空中走行.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd0空中走行.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd0空中走行.Location = New System.Drawing.Point(203, 77)
        Me.cmd0空中走行.Name = "cmd0空中走行"
        Me.cmd0空中走行.Size = New System.Drawing.Size(65, 30)
        Me.cmd0空中走行.TabIndex = 3
        Me.cmd0空中走行.Text = "空　中"
        Me.ToolTip1.SetToolTip(Me.cmd0空中走行, "空中走行を行います")
        Me.cmd0空中走行.UseVisualStyleBackColor = False
        '
        'cmd1レール走行
        '
        Me.cmd1レール走行.BackColor = System.Drawing.Color.Khaki
        Me.cmd1レール走行.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd1レール走行.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd1レール走行.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd1レール走行.Location = New System.Drawing.Point(139, 77)
        Me.cmd1レール走行.Name = "cmd1レール走行"
        Me.cmd1レール走行.Size = New System.Drawing.Size(65, 30)
        Me.cmd1レール走行.TabIndex = 4
        Me.cmd1レール走行.Text = "レール"
        Me.ToolTip1.SetToolTip(Me.cmd1レール走行, "レール走行を行います")
        Me.cmd1レール走行.UseVisualStyleBackColor = False
        '
        'cmd3全景走行
        '
        Me.cmd3全景走行.BackColor = System.Drawing.Color.Khaki
        Me.cmd3全景走行.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd3全景走行.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd3全景走行.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd3全景走行.Location = New System.Drawing.Point(13, 77)
        Me.cmd3全景走行.Name = "cmd3全景走行"
        Me.cmd3全景走行.Size = New System.Drawing.Size(65, 30)
        Me.cmd3全景走行.TabIndex = 6
        Me.cmd3全景走行.Text = "全　景"
        Me.ToolTip1.SetToolTip(Me.cmd3全景走行, "全景走行を行います")
        Me.cmd3全景走行.UseVisualStyleBackColor = False
        '
        'cmd車両編成
        '
        Me.cmd車両編成.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmd車両編成.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd車両編成.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd車両編成.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd車両編成.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmd車両編成.Location = New System.Drawing.Point(432, 77)
        Me.cmd車両編成.Name = "cmd車両編成"
        Me.cmd車両編成.Size = New System.Drawing.Size(116, 30)
        Me.cmd車両編成.TabIndex = 7
        Me.cmd車両編成.Text = "車両編成画面"
        Me.ToolTip1.SetToolTip(Me.cmd車両編成, "車両編成画面を開きます")
        Me.cmd車両編成.UseVisualStyleBackColor = False
        '
        'cmd01速
        '
        Me.cmd01速.BackColor = System.Drawing.Color.Khaki
        Me.cmd01速.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd01速.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd01速.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd01速.Location = New System.Drawing.Point(13, 124)
        Me.cmd01速.Name = "cmd01速"
        Me.cmd01速.Size = New System.Drawing.Size(39, 30)
        Me.cmd01速.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.cmd01速, "列車の速度を設定します")
        Me.cmd01速.UseVisualStyleBackColor = False
        '
        'cmd03速
        '
        Me.cmd03速.BackColor = System.Drawing.Color.Khaki
        Me.cmd03速.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd03速.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd03速.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd03速.Location = New System.Drawing.Point(87, 124)
        Me.cmd03速.Name = "cmd03速"
        Me.cmd03速.Size = New System.Drawing.Size(39, 30)
        Me.cmd03速.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.cmd03速, "列車の速度を設定します")
        Me.cmd03速.UseVisualStyleBackColor = False
        '
        'cmd04速
        '
        Me.cmd04速.BackColor = System.Drawing.Color.Khaki
        Me.cmd04速.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd04速.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd04速.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd04速.Location = New System.Drawing.Point(124, 124)
        Me.cmd04速.Name = "cmd04速"
        Me.cmd04速.Size = New System.Drawing.Size(39, 30)
        Me.cmd04速.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.cmd04速, "列車の速度を設定します")
        Me.cmd04速.UseVisualStyleBackColor = False
        '
        'cmd05速
        '
        Me.cmd05速.BackColor = System.Drawing.Color.Khaki
        Me.cmd05速.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd05速.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd05速.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd05速.Location = New System.Drawing.Point(161, 124)
        Me.cmd05速.Name = "cmd05速"
        Me.cmd05速.Size = New System.Drawing.Size(39, 30)
        Me.cmd05速.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.cmd05速, "列車の速度を設定します")
        Me.cmd05速.UseVisualStyleBackColor = False
        '
        'cmd06速
        '
        Me.cmd06速.BackColor = System.Drawing.Color.Khaki
        Me.cmd06速.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd06速.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd06速.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd06速.Location = New System.Drawing.Point(198, 124)
        Me.cmd06速.Name = "cmd06速"
        Me.cmd06速.Size = New System.Drawing.Size(39, 30)
        Me.cmd06速.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.cmd06速, "列車の速度を設定します")
        Me.cmd06速.UseVisualStyleBackColor = False
        '
        'cmd07速
        '
        Me.cmd07速.BackColor = System.Drawing.Color.Khaki
        Me.cmd07速.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd07速.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd07速.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd07速.Location = New System.Drawing.Point(235, 124)
        Me.cmd07速.Name = "cmd07速"
        Me.cmd07速.Size = New System.Drawing.Size(39, 30)
        Me.cmd07速.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.cmd07速, "列車の速度を設定します")
        Me.cmd07速.UseVisualStyleBackColor = False
        '
        'cmd08速
        '
        Me.cmd08速.BackColor = System.Drawing.Color.Khaki
        Me.cmd08速.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd08速.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd08速.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd08速.Location = New System.Drawing.Point(272, 124)
        Me.cmd08速.Name = "cmd08速"
        Me.cmd08速.Size = New System.Drawing.Size(39, 30)
        Me.cmd08速.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.cmd08速, "列車の速度を設定します")
        Me.cmd08速.UseVisualStyleBackColor = False
        '
        'cmd09速
        '
        Me.cmd09速.BackColor = System.Drawing.Color.Khaki
        Me.cmd09速.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd09速.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd09速.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd09速.Location = New System.Drawing.Point(309, 124)
        Me.cmd09速.Name = "cmd09速"
        Me.cmd09速.Size = New System.Drawing.Size(39, 30)
        Me.cmd09速.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.cmd09速, "列車の速度を設定します")
        Me.cmd09速.UseVisualStyleBackColor = False
        '
        'cmd10速
        '
        Me.cmd10速.BackColor = System.Drawing.Color.Khaki
        Me.cmd10速.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd10速.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd10速.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd10速.Location = New System.Drawing.Point(346, 124)
        Me.cmd10速.Name = "cmd10速"
        Me.cmd10速.Size = New System.Drawing.Size(39, 30)
        Me.cmd10速.TabIndex = 18
        Me.cmd10速.Text = "500"
        Me.ToolTip1.SetToolTip(Me.cmd10速, "列車の速度を設定します")
        Me.cmd10速.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.ShowAlways = True
        '
        'cmd青信号
        '
        Me.cmd青信号.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.cmd青信号.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd青信号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd青信号.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.cmd青信号.Location = New System.Drawing.Point(13, 171)
        Me.cmd青信号.Name = "cmd青信号"
        Me.cmd青信号.Size = New System.Drawing.Size(45, 30)
        Me.cmd青信号.TabIndex = 19
        Me.cmd青信号.Text = "Ｘ"
        Me.ToolTip1.SetToolTip(Me.cmd青信号, "列車信号を青にします")
        Me.cmd青信号.UseVisualStyleBackColor = False
        '
        'cmd黄信号
        '
        Me.cmd黄信号.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmd黄信号.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd黄信号.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd黄信号.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmd黄信号.Location = New System.Drawing.Point(55, 171)
        Me.cmd黄信号.Name = "cmd黄信号"
        Me.cmd黄信号.Size = New System.Drawing.Size(45, 30)
        Me.cmd黄信号.TabIndex = 20
        Me.cmd黄信号.Text = "Ｘ"
        Me.ToolTip1.SetToolTip(Me.cmd黄信号, "列車信号を黄にします")
        Me.cmd黄信号.UseVisualStyleBackColor = False
        '
        'cmd赤信号
        '
        Me.cmd赤信号.BackColor = System.Drawing.Color.Red
        Me.cmd赤信号.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd赤信号.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd赤信号.ForeColor = System.Drawing.Color.Red
        Me.cmd赤信号.Location = New System.Drawing.Point(99, 171)
        Me.cmd赤信号.Name = "cmd赤信号"
        Me.cmd赤信号.Size = New System.Drawing.Size(45, 30)
        Me.cmd赤信号.TabIndex = 21
        Me.cmd赤信号.Text = "Ｘ"
        Me.ToolTip1.SetToolTip(Me.cmd赤信号, "列車信号を赤にします")
        Me.cmd赤信号.UseVisualStyleBackColor = False
        '
        'cmd汽笛
        '
        Me.cmd汽笛.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd汽笛.Image = CType(resources.GetObject("cmd汽笛.Image"), System.Drawing.Image)
        Me.cmd汽笛.Location = New System.Drawing.Point(145, 171)
        Me.cmd汽笛.Name = "cmd汽笛"
        Me.cmd汽笛.Size = New System.Drawing.Size(32, 30)
        Me.cmd汽笛.TabIndex = 175
        Me.ToolTip1.SetToolTip(Me.cmd汽笛, "警笛を鳴らします（短音、長音）")
        Me.cmd汽笛.UseVisualStyleBackColor = True
        '
        'cmd効果音
        '
        Me.cmd効果音.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd効果音.Image = CType(resources.GetObject("cmd効果音.Image"), System.Drawing.Image)
        Me.cmd効果音.Location = New System.Drawing.Point(572, 108)
        Me.cmd効果音.Name = "cmd効果音"
        Me.cmd効果音.Size = New System.Drawing.Size(32, 32)
        Me.cmd効果音.TabIndex = 190
        Me.ToolTip1.SetToolTip(Me.cmd効果音, "効果音をオン・オフします")
        Me.cmd効果音.UseVisualStyleBackColor = True
        '
        'cmd最前面
        '
        Me.cmd最前面.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd最前面.Image = CType(resources.GetObject("cmd最前面.Image"), System.Drawing.Image)
        Me.cmd最前面.Location = New System.Drawing.Point(572, 78)
        Me.cmd最前面.Name = "cmd最前面"
        Me.cmd最前面.Size = New System.Drawing.Size(32, 32)
        Me.cmd最前面.TabIndex = 191
        Me.ToolTip1.SetToolTip(Me.cmd最前面, "常に最前面に表示します")
        Me.cmd最前面.UseVisualStyleBackColor = True
        '
        'cmdOpen
        '
        Me.cmdOpen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOpen.Image = CType(resources.GetObject("cmdOpen.Image"), System.Drawing.Image)
        Me.cmdOpen.Location = New System.Drawing.Point(572, 169)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.Size = New System.Drawing.Size(32, 32)
        Me.cmdOpen.TabIndex = 217
        Me.ToolTip1.SetToolTip(Me.cmdOpen, "列車運行指令パネルの計器等を展開します")
        Me.cmdOpen.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
        Me.cmdClose.Location = New System.Drawing.Point(572, 169)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(32, 32)
        Me.cmdClose.TabIndex = 218
        Me.ToolTip1.SetToolTip(Me.cmdClose, "列車運行指令パネルの計器等を収納します")
        Me.cmdClose.UseVisualStyleBackColor = True
        Me.cmdClose.Visible = False
        '
        'cmd自動車通行量000pc
        '
        Me.cmd自動車通行量000pc.BackColor = System.Drawing.Color.Khaki
        Me.cmd自動車通行量000pc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd自動車通行量000pc.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmd自動車通行量000pc.FlatAppearance.BorderSize = 0
        Me.cmd自動車通行量000pc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd自動車通行量000pc.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd自動車通行量000pc.Location = New System.Drawing.Point(388, 124)
        Me.cmd自動車通行量000pc.Name = "cmd自動車通行量000pc"
        Me.cmd自動車通行量000pc.Size = New System.Drawing.Size(32, 30)
        Me.cmd自動車通行量000pc.TabIndex = 141
        Me.cmd自動車通行量000pc.Text = "0"
        Me.cmd自動車通行量000pc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmd自動車通行量000pc, "自動車通行量を設定します")
        Me.cmd自動車通行量000pc.UseVisualStyleBackColor = False
        '
        'cmd自動車通行量025pc
        '
        Me.cmd自動車通行量025pc.BackColor = System.Drawing.Color.Khaki
        Me.cmd自動車通行量025pc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd自動車通行量025pc.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmd自動車通行量025pc.FlatAppearance.BorderSize = 0
        Me.cmd自動車通行量025pc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd自動車通行量025pc.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd自動車通行量025pc.Location = New System.Drawing.Point(418, 124)
        Me.cmd自動車通行量025pc.Name = "cmd自動車通行量025pc"
        Me.cmd自動車通行量025pc.Size = New System.Drawing.Size(32, 30)
        Me.cmd自動車通行量025pc.TabIndex = 142
        Me.cmd自動車通行量025pc.Text = "25"
        Me.cmd自動車通行量025pc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmd自動車通行量025pc, "自動車通行量を設定します")
        Me.cmd自動車通行量025pc.UseVisualStyleBackColor = False
        '
        'cmd自動車通行量050pc
        '
        Me.cmd自動車通行量050pc.BackColor = System.Drawing.Color.Khaki
        Me.cmd自動車通行量050pc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd自動車通行量050pc.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmd自動車通行量050pc.FlatAppearance.BorderSize = 0
        Me.cmd自動車通行量050pc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd自動車通行量050pc.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd自動車通行量050pc.Location = New System.Drawing.Point(448, 124)
        Me.cmd自動車通行量050pc.Name = "cmd自動車通行量050pc"
        Me.cmd自動車通行量050pc.Size = New System.Drawing.Size(32, 30)
        Me.cmd自動車通行量050pc.TabIndex = 143
        Me.cmd自動車通行量050pc.Text = "50"
        Me.cmd自動車通行量050pc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmd自動車通行量050pc, "自動車通行量を設定します")
        Me.cmd自動車通行量050pc.UseVisualStyleBackColor = False
        '
        'cmd自動車通行量100pc
        '
        Me.cmd自動車通行量100pc.BackColor = System.Drawing.Color.Khaki
        Me.cmd自動車通行量100pc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd自動車通行量100pc.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmd自動車通行量100pc.FlatAppearance.BorderSize = 0
        Me.cmd自動車通行量100pc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd自動車通行量100pc.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd自動車通行量100pc.Location = New System.Drawing.Point(508, 124)
        Me.cmd自動車通行量100pc.Name = "cmd自動車通行量100pc"
        Me.cmd自動車通行量100pc.Size = New System.Drawing.Size(40, 30)
        Me.cmd自動車通行量100pc.TabIndex = 144
        Me.cmd自動車通行量100pc.Text = "100"
        Me.cmd自動車通行量100pc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmd自動車通行量100pc, "自動車通行量を設定します")
        Me.cmd自動車通行量100pc.UseVisualStyleBackColor = False
        '
        'cmd自動車通行量075pc
        '
        Me.cmd自動車通行量075pc.BackColor = System.Drawing.Color.Khaki
        Me.cmd自動車通行量075pc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd自動車通行量075pc.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmd自動車通行量075pc.FlatAppearance.BorderSize = 0
        Me.cmd自動車通行量075pc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd自動車通行量075pc.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd自動車通行量075pc.Location = New System.Drawing.Point(478, 124)
        Me.cmd自動車通行量075pc.Name = "cmd自動車通行量075pc"
        Me.cmd自動車通行量075pc.Size = New System.Drawing.Size(32, 30)
        Me.cmd自動車通行量075pc.TabIndex = 148
        Me.cmd自動車通行量075pc.Text = "75"
        Me.cmd自動車通行量075pc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmd自動車通行量075pc, "自動車通行量を設定します")
        Me.cmd自動車通行量075pc.UseVisualStyleBackColor = False
        '
        'cmd1富士山近景
        '
        Me.cmd1富士山近景.BackColor = System.Drawing.Color.Khaki
        Me.cmd1富士山近景.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd1富士山近景.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmd1富士山近景.FlatAppearance.BorderSize = 0
        Me.cmd1富士山近景.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd1富士山近景.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd1富士山近景.Location = New System.Drawing.Point(428, 171)
        Me.cmd1富士山近景.Name = "cmd1富士山近景"
        Me.cmd1富士山近景.Size = New System.Drawing.Size(42, 30)
        Me.cmd1富士山近景.TabIndex = 150
        Me.cmd1富士山近景.Text = "近景"
        Me.ToolTip1.SetToolTip(Me.cmd1富士山近景, "富士山「近景」を表示します")
        Me.cmd1富士山近景.UseVisualStyleBackColor = False
        '
        'cmd2富士山中景
        '
        Me.cmd2富士山中景.BackColor = System.Drawing.Color.Khaki
        Me.cmd2富士山中景.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd2富士山中景.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmd2富士山中景.FlatAppearance.BorderSize = 0
        Me.cmd2富士山中景.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd2富士山中景.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd2富士山中景.Location = New System.Drawing.Point(468, 171)
        Me.cmd2富士山中景.Name = "cmd2富士山中景"
        Me.cmd2富士山中景.Size = New System.Drawing.Size(41, 30)
        Me.cmd2富士山中景.TabIndex = 151
        Me.cmd2富士山中景.Text = "中景"
        Me.ToolTip1.SetToolTip(Me.cmd2富士山中景, "富士山「中景」を表示します")
        Me.cmd2富士山中景.UseVisualStyleBackColor = False
        '
        'cmd3富士山遠景
        '
        Me.cmd3富士山遠景.BackColor = System.Drawing.Color.Khaki
        Me.cmd3富士山遠景.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd3富士山遠景.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmd3富士山遠景.FlatAppearance.BorderSize = 0
        Me.cmd3富士山遠景.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd3富士山遠景.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd3富士山遠景.Location = New System.Drawing.Point(507, 171)
        Me.cmd3富士山遠景.Name = "cmd3富士山遠景"
        Me.cmd3富士山遠景.Size = New System.Drawing.Size(41, 30)
        Me.cmd3富士山遠景.TabIndex = 152
        Me.cmd3富士山遠景.Text = "遠景"
        Me.ToolTip1.SetToolTip(Me.cmd3富士山遠景, "富士山「遠景」を表示します")
        Me.cmd3富士山遠景.UseVisualStyleBackColor = False
        '
        'cmd0富士山無景
        '
        Me.cmd0富士山無景.BackColor = System.Drawing.Color.Khaki
        Me.cmd0富士山無景.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd0富士山無景.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmd0富士山無景.FlatAppearance.BorderSize = 0
        Me.cmd0富士山無景.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd0富士山無景.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd0富士山無景.Location = New System.Drawing.Point(388, 171)
        Me.cmd0富士山無景.Name = "cmd0富士山無景"
        Me.cmd0富士山無景.Size = New System.Drawing.Size(42, 30)
        Me.cmd0富士山無景.TabIndex = 206
        Me.cmd0富士山無景.Text = "無景"
        Me.ToolTip1.SetToolTip(Me.cmd0富士山無景, "富士山表示無しです")
        Me.cmd0富士山無景.UseVisualStyleBackColor = False
        '
        'cmd2バラスト走行
        '
        Me.cmd2バラスト走行.BackColor = System.Drawing.Color.Khaki
        Me.cmd2バラスト走行.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd2バラスト走行.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd2バラスト走行.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd2バラスト走行.Location = New System.Drawing.Point(76, 77)
        Me.cmd2バラスト走行.Name = "cmd2バラスト走行"
        Me.cmd2バラスト走行.Size = New System.Drawing.Size(65, 30)
        Me.cmd2バラスト走行.TabIndex = 5
        Me.cmd2バラスト走行.Text = "バラスト"
        Me.ToolTip1.SetToolTip(Me.cmd2バラスト走行, "バラスト走行を行います")
        Me.cmd2バラスト走行.UseVisualStyleBackColor = False
        '
        'cmd0自動
        '
        Me.cmd0自動.BackColor = System.Drawing.Color.Khaki
        Me.cmd0自動.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd0自動.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmd0自動.FlatAppearance.BorderSize = 0
        Me.cmd0自動.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd0自動.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd0自動.Location = New System.Drawing.Point(270, 77)
        Me.cmd0自動.Name = "cmd0自動"
        Me.cmd0自動.Size = New System.Drawing.Size(40, 30)
        Me.cmd0自動.TabIndex = 265
        Me.cmd0自動.Text = "自動"
        Me.cmd0自動.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.cmd0自動, "駅 停車/通過 自動的に判断します")
        Me.cmd0自動.UseVisualStyleBackColor = False
        '
        'cmd1停車
        '
        Me.cmd1停車.BackColor = System.Drawing.Color.Khaki
        Me.cmd1停車.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd1停車.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmd1停車.FlatAppearance.BorderSize = 0
        Me.cmd1停車.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd1停車.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd1停車.Location = New System.Drawing.Point(308, 77)
        Me.cmd1停車.Name = "cmd1停車"
        Me.cmd1停車.Size = New System.Drawing.Size(40, 30)
        Me.cmd1停車.TabIndex = 268
        Me.cmd1停車.Text = "停車"
        Me.cmd1停車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.cmd1停車, "駅 停車します")
        Me.cmd1停車.UseVisualStyleBackColor = False
        '
        'cmd2通過
        '
        Me.cmd2通過.BackColor = System.Drawing.Color.Khaki
        Me.cmd2通過.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd2通過.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmd2通過.FlatAppearance.BorderSize = 0
        Me.cmd2通過.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd2通過.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd2通過.Location = New System.Drawing.Point(346, 77)
        Me.cmd2通過.Name = "cmd2通過"
        Me.cmd2通過.Size = New System.Drawing.Size(40, 30)
        Me.cmd2通過.TabIndex = 269
        Me.cmd2通過.Text = "通過"
        Me.cmd2通過.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.cmd2通過, "駅 通過します")
        Me.cmd2通過.UseVisualStyleBackColor = False
        '
        'cmdＢＧＭ
        '
        Me.cmdＢＧＭ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdＢＧＭ.Image = CType(resources.GetObject("cmdＢＧＭ.Image"), System.Drawing.Image)
        Me.cmdＢＧＭ.Location = New System.Drawing.Point(572, 138)
        Me.cmdＢＧＭ.Name = "cmdＢＧＭ"
        Me.cmdＢＧＭ.Size = New System.Drawing.Size(32, 32)
        Me.cmdＢＧＭ.TabIndex = 274
        Me.ToolTip1.SetToolTip(Me.cmdＢＧＭ, "ＢＧＭをオン・オフします")
        Me.cmdＢＧＭ.UseVisualStyleBackColor = True
        '
        'cmbBgm
        '
        Me.cmbBgm.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmbBgm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbBgm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbBgm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbBgm.ForeColor = System.Drawing.Color.Maroon
        Me.cmbBgm.FormattingEnabled = True
        Me.cmbBgm.Location = New System.Drawing.Point(185, 176)
        Me.cmbBgm.Name = "cmbBgm"
        Me.cmbBgm.Size = New System.Drawing.Size(195, 20)
        Me.cmbBgm.TabIndex = 272
        Me.ToolTip1.SetToolTip(Me.cmbBgm, "ＢＧＭの歌曲を選択します")
        '
        'cmd０速
        '
        Me.cmd０速.BackColor = System.Drawing.Color.Khaki
        Me.cmd０速.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd０速.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd０速.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd０速.Location = New System.Drawing.Point(4, 124)
        Me.cmd０速.Name = "cmd０速"
        Me.cmd０速.Size = New System.Drawing.Size(11, 30)
        Me.cmd０速.TabIndex = 276
        Me.cmd０速.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmd０速, "列車の速度を設定します")
        Me.cmd０速.UseVisualStyleBackColor = False
        Me.cmd０速.Visible = False
        '
        'cmd競艇
        '
        Me.cmd競艇.BackColor = System.Drawing.Color.Khaki
        Me.cmd競艇.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd競艇.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmd競艇.FlatAppearance.BorderSize = 0
        Me.cmd競艇.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd競艇.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd競艇.Location = New System.Drawing.Point(388, 77)
        Me.cmd競艇.Name = "cmd競艇"
        Me.cmd競艇.Size = New System.Drawing.Size(42, 30)
        Me.cmd競艇.TabIndex = 283
        Me.cmd競艇.Text = "競艇"
        Me.ToolTip1.SetToolTip(Me.cmd競艇, "競艇 開催を選択します(鉄橋の下で走行)")
        Me.cmd競艇.UseVisualStyleBackColor = False
        '
        'cmd負荷_開放
        '
        Me.cmd負荷_開放.BackColor = System.Drawing.Color.Blue
        Me.cmd負荷_開放.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd負荷_開放.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmd負荷_開放.FlatAppearance.BorderSize = 0
        Me.cmd負荷_開放.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd負荷_開放.ForeColor = System.Drawing.Color.White
        Me.cmd負荷_開放.Location = New System.Drawing.Point(440, 32)
        Me.cmd負荷_開放.Name = "cmd負荷_開放"
        Me.cmd負荷_開放.Size = New System.Drawing.Size(42, 30)
        Me.cmd負荷_開放.TabIndex = 286
        Me.cmd負荷_開放.Text = "負荷"
        Me.ToolTip1.SetToolTip(Me.cmd負荷_開放, "一時停止再開制御")
        Me.cmd負荷_開放.UseVisualStyleBackColor = False
        '
        'chkRestart
        '
        Me.chkRestart.AutoSize = True
        Me.chkRestart.BackColor = System.Drawing.Color.Transparent
        Me.chkRestart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkRestart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkRestart.Location = New System.Drawing.Point(21, 139)
        Me.chkRestart.Name = "chkRestart"
        Me.chkRestart.Size = New System.Drawing.Size(79, 16)
        Me.chkRestart.TabIndex = 252
        Me.chkRestart.Text = "再実行する"
        Me.chkRestart.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolTip1.SetToolTip(Me.chkRestart, "Locomo70 を再実行します")
        Me.chkRestart.UseVisualStyleBackColor = False
        '
        'chkNewStart
        '
        Me.chkNewStart.AutoSize = True
        Me.chkNewStart.BackColor = System.Drawing.Color.Transparent
        Me.chkNewStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkNewStart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkNewStart.Location = New System.Drawing.Point(109, 139)
        Me.chkNewStart.Name = "chkNewStart"
        Me.chkNewStart.Size = New System.Drawing.Size(166, 16)
        Me.chkNewStart.TabIndex = 253
        Me.chkNewStart.Text = "初期状態に戻して再実行する"
        Me.chkNewStart.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolTip1.SetToolTip(Me.chkNewStart, "Locomo70 を初期状態に戻して再実行します")
        Me.chkNewStart.UseVisualStyleBackColor = False
        '
        'cmd02速
        '
        Me.cmd02速.BackColor = System.Drawing.Color.Khaki
        Me.cmd02速.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd02速.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd02速.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cmd02速.Location = New System.Drawing.Point(50, 124)
        Me.cmd02速.Name = "cmd02速"
        Me.cmd02速.Size = New System.Drawing.Size(39, 30)
        Me.cmd02速.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.cmd02速, "列車の速度を設定します")
        Me.cmd02速.UseVisualStyleBackColor = False
        '
        'pic効果音量レバー
        '
        Me.pic効果音量レバー.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic効果音量レバー.Image = CType(resources.GetObject("pic効果音量レバー.Image"), System.Drawing.Image)
        Me.pic効果音量レバー.Location = New System.Drawing.Point(552, 143)
        Me.pic効果音量レバー.Name = "pic効果音量レバー"
        Me.pic効果音量レバー.Size = New System.Drawing.Size(17, 17)
        Me.pic効果音量レバー.TabIndex = 289
        Me.pic効果音量レバー.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pic効果音量レバー, "音量を調節します(スライダー)")
        '
        'pic効果音量ガイド
        '
        Me.pic効果音量ガイド.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic効果音量ガイド.Image = CType(resources.GetObject("pic効果音量ガイド.Image"), System.Drawing.Image)
        Me.pic効果音量ガイド.Location = New System.Drawing.Point(556, 101)
        Me.pic効果音量ガイド.Name = "pic効果音量ガイド"
        Me.pic効果音量ガイド.Size = New System.Drawing.Size(9, 100)
        Me.pic効果音量ガイド.TabIndex = 290
        Me.pic効果音量ガイド.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pic効果音量ガイド, "音量を調節します(クリック)")
        '
        'panバードアイ
        '
        Me.panバードアイ.BackColor = System.Drawing.Color.Green
        Me.panバードアイ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panバードアイ.Controls.Add(Me.pic駅舎通路)
        Me.panバードアイ.Controls.Add(Me.pic駅舎裏)
        Me.panバードアイ.Controls.Add(Me.pic隧道山)
        Me.panバードアイ.Controls.Add(Me.pic裏斜行右口)
        Me.panバードアイ.Controls.Add(Me.pic表斜行右口)
        Me.panバードアイ.Controls.Add(Me.pic裏斜行左口)
        Me.panバードアイ.Controls.Add(Me.pic表斜行左口)
        Me.panバードアイ.Controls.Add(Me.pic裏道路線路交差右)
        Me.panバードアイ.Controls.Add(Me.pic裏地下道右口)
        Me.panバードアイ.Controls.Add(Me.pic裏地下道左口)
        Me.panバードアイ.Controls.Add(Me.pic表地下道右口)
        Me.panバードアイ.Controls.Add(Me.pic表地下道左口)
        Me.panバードアイ.Controls.Add(Me.pic駅舎表)
        Me.panバードアイ.Controls.Add(Me.pic列車)
        Me.panバードアイ.Controls.Add(Me.pic分岐レールa)
        Me.panバードアイ.Controls.Add(Me.pic分岐レールb)
        Me.panバードアイ.Controls.Add(Me.pic待機列車)
        Me.panバードアイ.Controls.Add(Me.pic待機線路)
        Me.panバードアイ.Controls.Add(Me.pic表通り)
        Me.panバードアイ.Controls.Add(Me.picホーム１)
        Me.panバードアイ.Controls.Add(Me.pic裏通り)
        Me.panバードアイ.Controls.Add(Me.pic線路)
        Me.panバードアイ.Controls.Add(Me.picホーム２)
        Me.panバードアイ.Controls.Add(Me.pic盛土)
        Me.panバードアイ.Location = New System.Drawing.Point(25, 27)
        Me.panバードアイ.Name = "panバードアイ"
        Me.panバードアイ.Size = New System.Drawing.Size(80, 56)
        Me.panバードアイ.TabIndex = 169
        Me.panバードアイ.Visible = False
        '
        'pic駅舎通路
        '
        Me.pic駅舎通路.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.pic駅舎通路.Location = New System.Drawing.Point(92, 20)
        Me.pic駅舎通路.Name = "pic駅舎通路"
        Me.pic駅舎通路.Size = New System.Drawing.Size(8, 10)
        Me.pic駅舎通路.TabIndex = 268
        Me.pic駅舎通路.TabStop = False
        '
        'pic駅舎裏
        '
        Me.pic駅舎裏.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.pic駅舎裏.Location = New System.Drawing.Point(90, 11)
        Me.pic駅舎裏.Name = "pic駅舎裏"
        Me.pic駅舎裏.Size = New System.Drawing.Size(13, 10)
        Me.pic駅舎裏.TabIndex = 267
        Me.pic駅舎裏.TabStop = False
        '
        'pic隧道山
        '
        Me.pic隧道山.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pic隧道山.Image = CType(resources.GetObject("pic隧道山.Image"), System.Drawing.Image)
        Me.pic隧道山.Location = New System.Drawing.Point(200, 9)
        Me.pic隧道山.Name = "pic隧道山"
        Me.pic隧道山.Size = New System.Drawing.Size(120, 34)
        Me.pic隧道山.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic隧道山.TabIndex = 266
        Me.pic隧道山.TabStop = False
        '
        'pic裏斜行右口
        '
        Me.pic裏斜行右口.BackColor = System.Drawing.Color.Silver
        Me.pic裏斜行右口.Image = CType(resources.GetObject("pic裏斜行右口.Image"), System.Drawing.Image)
        Me.pic裏斜行右口.Location = New System.Drawing.Point(317, 0)
        Me.pic裏斜行右口.Name = "pic裏斜行右口"
        Me.pic裏斜行右口.Size = New System.Drawing.Size(80, 14)
        Me.pic裏斜行右口.TabIndex = 265
        Me.pic裏斜行右口.TabStop = False
        '
        'pic表斜行右口
        '
        Me.pic表斜行右口.BackColor = System.Drawing.Color.Silver
        Me.pic表斜行右口.Image = CType(resources.GetObject("pic表斜行右口.Image"), System.Drawing.Image)
        Me.pic表斜行右口.Location = New System.Drawing.Point(317, 38)
        Me.pic表斜行右口.Name = "pic表斜行右口"
        Me.pic表斜行右口.Size = New System.Drawing.Size(80, 14)
        Me.pic表斜行右口.TabIndex = 264
        Me.pic表斜行右口.TabStop = False
        '
        'pic裏斜行左口
        '
        Me.pic裏斜行左口.BackColor = System.Drawing.Color.Silver
        Me.pic裏斜行左口.Image = CType(resources.GetObject("pic裏斜行左口.Image"), System.Drawing.Image)
        Me.pic裏斜行左口.Location = New System.Drawing.Point(398, 0)
        Me.pic裏斜行左口.Name = "pic裏斜行左口"
        Me.pic裏斜行左口.Size = New System.Drawing.Size(80, 14)
        Me.pic裏斜行左口.TabIndex = 263
        Me.pic裏斜行左口.TabStop = False
        '
        'pic表斜行左口
        '
        Me.pic表斜行左口.BackColor = System.Drawing.Color.Silver
        Me.pic表斜行左口.Image = CType(resources.GetObject("pic表斜行左口.Image"), System.Drawing.Image)
        Me.pic表斜行左口.Location = New System.Drawing.Point(398, 38)
        Me.pic表斜行左口.Name = "pic表斜行左口"
        Me.pic表斜行左口.Size = New System.Drawing.Size(80, 14)
        Me.pic表斜行左口.TabIndex = 262
        Me.pic表斜行左口.TabStop = False
        '
        'pic裏道路線路交差右
        '
        Me.pic裏道路線路交差右.BackColor = System.Drawing.Color.Silver
        Me.pic裏道路線路交差右.Image = CType(resources.GetObject("pic裏道路線路交差右.Image"), System.Drawing.Image)
        Me.pic裏道路線路交差右.Location = New System.Drawing.Point(228, 1)
        Me.pic裏道路線路交差右.Name = "pic裏道路線路交差右"
        Me.pic裏道路線路交差右.Size = New System.Drawing.Size(80, 10)
        Me.pic裏道路線路交差右.TabIndex = 261
        Me.pic裏道路線路交差右.TabStop = False
        '
        'pic裏地下道右口
        '
        Me.pic裏地下道右口.BackColor = System.Drawing.Color.Silver
        Me.pic裏地下道右口.Image = CType(resources.GetObject("pic裏地下道右口.Image"), System.Drawing.Image)
        Me.pic裏地下道右口.Location = New System.Drawing.Point(147, -1)
        Me.pic裏地下道右口.Name = "pic裏地下道右口"
        Me.pic裏地下道右口.Size = New System.Drawing.Size(10, 11)
        Me.pic裏地下道右口.TabIndex = 259
        Me.pic裏地下道右口.TabStop = False
        '
        'pic裏地下道左口
        '
        Me.pic裏地下道左口.BackColor = System.Drawing.Color.Silver
        Me.pic裏地下道左口.Image = CType(resources.GetObject("pic裏地下道左口.Image"), System.Drawing.Image)
        Me.pic裏地下道左口.Location = New System.Drawing.Point(93, -1)
        Me.pic裏地下道左口.Name = "pic裏地下道左口"
        Me.pic裏地下道左口.Size = New System.Drawing.Size(10, 11)
        Me.pic裏地下道左口.TabIndex = 258
        Me.pic裏地下道左口.TabStop = False
        '
        'pic表地下道右口
        '
        Me.pic表地下道右口.BackColor = System.Drawing.Color.Silver
        Me.pic表地下道右口.Image = CType(resources.GetObject("pic表地下道右口.Image"), System.Drawing.Image)
        Me.pic表地下道右口.Location = New System.Drawing.Point(146, 42)
        Me.pic表地下道右口.Name = "pic表地下道右口"
        Me.pic表地下道右口.Size = New System.Drawing.Size(10, 11)
        Me.pic表地下道右口.TabIndex = 257
        Me.pic表地下道右口.TabStop = False
        '
        'pic表地下道左口
        '
        Me.pic表地下道左口.BackColor = System.Drawing.Color.Silver
        Me.pic表地下道左口.Image = CType(resources.GetObject("pic表地下道左口.Image"), System.Drawing.Image)
        Me.pic表地下道左口.Location = New System.Drawing.Point(92, 42)
        Me.pic表地下道左口.Name = "pic表地下道左口"
        Me.pic表地下道左口.Size = New System.Drawing.Size(10, 11)
        Me.pic表地下道左口.TabIndex = 256
        Me.pic表地下道左口.TabStop = False
        '
        'pic駅舎表
        '
        Me.pic駅舎表.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.pic駅舎表.Location = New System.Drawing.Point(88, 31)
        Me.pic駅舎表.Name = "pic駅舎表"
        Me.pic駅舎表.Size = New System.Drawing.Size(33, 15)
        Me.pic駅舎表.TabIndex = 255
        Me.pic駅舎表.TabStop = False
        '
        'pic列車
        '
        Me.pic列車.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pic列車.Location = New System.Drawing.Point(40, 22)
        Me.pic列車.Name = "pic列車"
        Me.pic列車.Size = New System.Drawing.Size(100, 8)
        Me.pic列車.TabIndex = 168
        Me.pic列車.TabStop = False
        '
        'pic分岐レールa
        '
        Me.pic分岐レールa.BackColor = System.Drawing.Color.Black
        Me.pic分岐レールa.Image = CType(resources.GetObject("pic分岐レールa.Image"), System.Drawing.Image)
        Me.pic分岐レールa.Location = New System.Drawing.Point(79, 1)
        Me.pic分岐レールa.Name = "pic分岐レールa"
        Me.pic分岐レールa.Size = New System.Drawing.Size(80, 32)
        Me.pic分岐レールa.TabIndex = 254
        Me.pic分岐レールa.TabStop = False
        '
        'pic分岐レールb
        '
        Me.pic分岐レールb.BackColor = System.Drawing.Color.Black
        Me.pic分岐レールb.Image = CType(resources.GetObject("pic分岐レールb.Image"), System.Drawing.Image)
        Me.pic分岐レールb.Location = New System.Drawing.Point(143, 1)
        Me.pic分岐レールb.Name = "pic分岐レールb"
        Me.pic分岐レールb.Size = New System.Drawing.Size(80, 32)
        Me.pic分岐レールb.TabIndex = 253
        Me.pic分岐レールb.TabStop = False
        '
        'pic待機列車
        '
        Me.pic待機列車.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pic待機列車.Location = New System.Drawing.Point(67, 1)
        Me.pic待機列車.Name = "pic待機列車"
        Me.pic待機列車.Size = New System.Drawing.Size(100, 8)
        Me.pic待機列車.TabIndex = 252
        Me.pic待機列車.TabStop = False
        '
        'pic待機線路
        '
        Me.pic待機線路.BackColor = System.Drawing.Color.Gray
        Me.pic待機線路.Image = CType(resources.GetObject("pic待機線路.Image"), System.Drawing.Image)
        Me.pic待機線路.Location = New System.Drawing.Point(57, 0)
        Me.pic待機線路.Name = "pic待機線路"
        Me.pic待機線路.Size = New System.Drawing.Size(80, 10)
        Me.pic待機線路.TabIndex = 251
        Me.pic待機線路.TabStop = False
        '
        'pic表通り
        '
        Me.pic表通り.BackColor = System.Drawing.Color.Silver
        Me.pic表通り.Image = CType(resources.GetObject("pic表通り.Image"), System.Drawing.Image)
        Me.pic表通り.Location = New System.Drawing.Point(0, 43)
        Me.pic表通り.Name = "pic表通り"
        Me.pic表通り.Size = New System.Drawing.Size(80, 9)
        Me.pic表通り.TabIndex = 166
        Me.pic表通り.TabStop = False
        '
        'picホーム１
        '
        Me.picホーム１.BackColor = System.Drawing.Color.Tan
        Me.picホーム１.Image = CType(resources.GetObject("picホーム１.Image"), System.Drawing.Image)
        Me.picホーム１.Location = New System.Drawing.Point(0, 31)
        Me.picホーム１.Name = "picホーム１"
        Me.picホーム１.Size = New System.Drawing.Size(82, 11)
        Me.picホーム１.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picホーム１.TabIndex = 249
        Me.picホーム１.TabStop = False
        '
        'pic裏通り
        '
        Me.pic裏通り.BackColor = System.Drawing.Color.Silver
        Me.pic裏通り.Image = CType(resources.GetObject("pic裏通り.Image"), System.Drawing.Image)
        Me.pic裏通り.Location = New System.Drawing.Point(0, 0)
        Me.pic裏通り.Name = "pic裏通り"
        Me.pic裏通り.Size = New System.Drawing.Size(80, 9)
        Me.pic裏通り.TabIndex = 165
        Me.pic裏通り.TabStop = False
        '
        'pic線路
        '
        Me.pic線路.BackColor = System.Drawing.Color.Gray
        Me.pic線路.Image = CType(resources.GetObject("pic線路.Image"), System.Drawing.Image)
        Me.pic線路.Location = New System.Drawing.Point(0, 21)
        Me.pic線路.Name = "pic線路"
        Me.pic線路.Size = New System.Drawing.Size(80, 10)
        Me.pic線路.TabIndex = 170
        Me.pic線路.TabStop = False
        '
        'picホーム２
        '
        Me.picホーム２.BackColor = System.Drawing.Color.Tan
        Me.picホーム２.Image = CType(resources.GetObject("picホーム２.Image"), System.Drawing.Image)
        Me.picホーム２.Location = New System.Drawing.Point(0, 10)
        Me.picホーム２.Name = "picホーム２"
        Me.picホーム２.Size = New System.Drawing.Size(82, 11)
        Me.picホーム２.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picホーム２.TabIndex = 250
        Me.picホーム２.TabStop = False
        '
        'pic盛土
        '
        Me.pic盛土.BackColor = System.Drawing.SystemColors.Control
        Me.pic盛土.Location = New System.Drawing.Point(0, 18)
        Me.pic盛土.Name = "pic盛土"
        Me.pic盛土.Size = New System.Drawing.Size(80, 16)
        Me.pic盛土.TabIndex = 171
        Me.pic盛土.TabStop = False
        '
        'nud全景場面指定テスト
        '
        Me.nud全景場面指定テスト.BackColor = System.Drawing.Color.Yellow
        Me.nud全景場面指定テスト.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nud全景場面指定テスト.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud全景場面指定テスト.ForeColor = System.Drawing.Color.Red
        Me.nud全景場面指定テスト.Location = New System.Drawing.Point(86, 14)
        Me.nud全景場面指定テスト.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.nud全景場面指定テスト.Name = "nud全景場面指定テスト"
        Me.nud全景場面指定テスト.Size = New System.Drawing.Size(45, 23)
        Me.nud全景場面指定テスト.TabIndex = 130
        Me.nud全景場面指定テスト.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl番目
        '
        Me.lbl番目.BackColor = System.Drawing.Color.Yellow
        Me.lbl番目.Enabled = False
        Me.lbl番目.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl番目.ForeColor = System.Drawing.Color.Blue
        Me.lbl番目.Location = New System.Drawing.Point(21, 15)
        Me.lbl番目.Name = "lbl番目"
        Me.lbl番目.Size = New System.Drawing.Size(26, 20)
        Me.lbl番目.TabIndex = 132
        Me.lbl番目.Text = "13"
        Me.lbl番目.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl子番
        '
        Me.lbl子番.BackColor = System.Drawing.Color.Yellow
        Me.lbl子番.Enabled = False
        Me.lbl子番.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl子番.ForeColor = System.Drawing.Color.Blue
        Me.lbl子番.Location = New System.Drawing.Point(50, 15)
        Me.lbl子番.Name = "lbl子番"
        Me.lbl子番.Size = New System.Drawing.Size(16, 20)
        Me.lbl子番.TabIndex = 133
        Me.lbl子番.Text = "0"
        Me.lbl子番.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl車輛編成
        '
        Me.lbl車輛編成.AutoSize = True
        Me.lbl車輛編成.BackColor = System.Drawing.Color.Transparent
        Me.lbl車輛編成.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl車輛編成.Location = New System.Drawing.Point(437, 65)
        Me.lbl車輛編成.Name = "lbl車輛編成"
        Me.lbl車輛編成.Size = New System.Drawing.Size(77, 12)
        Me.lbl車輛編成.TabIndex = 136
        Me.lbl車輛編成.Text = "列車車両編成"
        '
        'lbl列車走行方法
        '
        Me.lbl列車走行方法.AutoSize = True
        Me.lbl列車走行方法.BackColor = System.Drawing.Color.Transparent
        Me.lbl列車走行方法.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl列車走行方法.Location = New System.Drawing.Point(14, 64)
        Me.lbl列車走行方法.Name = "lbl列車走行方法"
        Me.lbl列車走行方法.Size = New System.Drawing.Size(77, 12)
        Me.lbl列車走行方法.TabIndex = 137
        Me.lbl列車走行方法.Text = "列車走行方法"
        '
        'lbl列車速度
        '
        Me.lbl列車速度.AutoSize = True
        Me.lbl列車速度.BackColor = System.Drawing.Color.Transparent
        Me.lbl列車速度.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl列車速度.Location = New System.Drawing.Point(13, 111)
        Me.lbl列車速度.Name = "lbl列車速度"
        Me.lbl列車速度.Size = New System.Drawing.Size(89, 12)
        Me.lbl列車速度.TabIndex = 138
        Me.lbl列車速度.Text = "列車速度(Km/h)"
        '
        'lbl列車信号
        '
        Me.lbl列車信号.AutoSize = True
        Me.lbl列車信号.BackColor = System.Drawing.Color.Transparent
        Me.lbl列車信号.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl列車信号.Location = New System.Drawing.Point(12, 158)
        Me.lbl列車信号.Name = "lbl列車信号"
        Me.lbl列車信号.Size = New System.Drawing.Size(53, 12)
        Me.lbl列車信号.TabIndex = 139
        Me.lbl列車信号.Text = "列車信号"
        '
        'lbl道路交通量
        '
        Me.lbl道路交通量.AutoSize = True
        Me.lbl道路交通量.BackColor = System.Drawing.Color.Transparent
        Me.lbl道路交通量.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl道路交通量.Location = New System.Drawing.Point(387, 111)
        Me.lbl道路交通量.Name = "lbl道路交通量"
        Me.lbl道路交通量.Size = New System.Drawing.Size(101, 12)
        Me.lbl道路交通量.TabIndex = 140
        Me.lbl道路交通量.Text = "自動車通行量（％）"
        '
        'lbl富士山
        '
        Me.lbl富士山.AutoSize = True
        Me.lbl富士山.BackColor = System.Drawing.Color.Transparent
        Me.lbl富士山.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl富士山.Location = New System.Drawing.Point(387, 159)
        Me.lbl富士山.Name = "lbl富士山"
        Me.lbl富士山.Size = New System.Drawing.Size(41, 12)
        Me.lbl富士山.TabIndex = 149
        Me.lbl富士山.Text = "富士山"
        '
        'lbl制限_列車信号
        '
        Me.lbl制限_列車信号.AutoSize = True
        Me.lbl制限_列車信号.BackColor = System.Drawing.Color.Transparent
        Me.lbl制限_列車信号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl制限_列車信号.ForeColor = System.Drawing.Color.Aqua
        Me.lbl制限_列車信号.Location = New System.Drawing.Point(62, 158)
        Me.lbl制限_列車信号.Name = "lbl制限_列車信号"
        Me.lbl制限_列車信号.Size = New System.Drawing.Size(70, 12)
        Me.lbl制限_列車信号.TabIndex = 170
        Me.lbl制限_列車信号.Text = "介入制限中"
        Me.lbl制限_列車信号.Visible = False
        '
        'lbl制限_列車走行方法
        '
        Me.lbl制限_列車走行方法.AutoSize = True
        Me.lbl制限_列車走行方法.BackColor = System.Drawing.Color.Transparent
        Me.lbl制限_列車走行方法.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl制限_列車走行方法.ForeColor = System.Drawing.Color.Aqua
        Me.lbl制限_列車走行方法.Location = New System.Drawing.Point(91, 64)
        Me.lbl制限_列車走行方法.Name = "lbl制限_列車走行方法"
        Me.lbl制限_列車走行方法.Size = New System.Drawing.Size(70, 12)
        Me.lbl制限_列車走行方法.TabIndex = 171
        Me.lbl制限_列車走行方法.Text = "介入制限中"
        Me.lbl制限_列車走行方法.Visible = False
        '
        'lbl制限_列車速度
        '
        Me.lbl制限_列車速度.AutoSize = True
        Me.lbl制限_列車速度.BackColor = System.Drawing.Color.Transparent
        Me.lbl制限_列車速度.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl制限_列車速度.ForeColor = System.Drawing.Color.Aqua
        Me.lbl制限_列車速度.Location = New System.Drawing.Point(102, 110)
        Me.lbl制限_列車速度.Name = "lbl制限_列車速度"
        Me.lbl制限_列車速度.Size = New System.Drawing.Size(70, 12)
        Me.lbl制限_列車速度.TabIndex = 172
        Me.lbl制限_列車速度.Text = "介入制限中"
        Me.lbl制限_列車速度.Visible = False
        '
        'lbl制限_富士山
        '
        Me.lbl制限_富士山.AutoSize = True
        Me.lbl制限_富士山.BackColor = System.Drawing.Color.Transparent
        Me.lbl制限_富士山.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl制限_富士山.ForeColor = System.Drawing.Color.Aqua
        Me.lbl制限_富士山.Location = New System.Drawing.Point(427, 159)
        Me.lbl制限_富士山.Name = "lbl制限_富士山"
        Me.lbl制限_富士山.Size = New System.Drawing.Size(122, 12)
        Me.lbl制限_富士山.TabIndex = 173
        Me.lbl制限_富士山.Text = "全景走行時に選択可"
        Me.lbl制限_富士山.Visible = False
        '
        'tim加速処理
        '
        Me.tim加速処理.Interval = 50
        '
        'tim走行効果音
        '
        Me.tim走行効果音.Interval = 3000
        '
        'tim踏切効果音
        '
        Me.tim踏切効果音.Interval = 500
        '
        'pic最前面
        '
        Me.pic最前面.BackColor = System.Drawing.Color.Lime
        Me.pic最前面.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic最前面.Location = New System.Drawing.Point(592, 98)
        Me.pic最前面.Name = "pic最前面"
        Me.pic最前面.Size = New System.Drawing.Size(10, 10)
        Me.pic最前面.TabIndex = 192
        Me.pic最前面.TabStop = False
        '
        'pic効果音
        '
        Me.pic効果音.BackColor = System.Drawing.Color.Lime
        Me.pic効果音.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic効果音.Location = New System.Drawing.Point(592, 128)
        Me.pic効果音.Name = "pic効果音"
        Me.pic効果音.Size = New System.Drawing.Size(10, 10)
        Me.pic効果音.TabIndex = 193
        Me.pic効果音.TabStop = False
        '
        'rad汽笛_長音
        '
        Me.rad汽笛_長音.AutoSize = True
        Me.rad汽笛_長音.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rad汽笛_長音.Location = New System.Drawing.Point(162, 159)
        Me.rad汽笛_長音.Name = "rad汽笛_長音"
        Me.rad汽笛_長音.Size = New System.Drawing.Size(14, 13)
        Me.rad汽笛_長音.TabIndex = 194
        Me.rad汽笛_長音.UseVisualStyleBackColor = True
        '
        'rad汽笛_短音
        '
        Me.rad汽笛_短音.AutoSize = True
        Me.rad汽笛_短音.Checked = True
        Me.rad汽笛_短音.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rad汽笛_短音.Location = New System.Drawing.Point(147, 159)
        Me.rad汽笛_短音.Name = "rad汽笛_短音"
        Me.rad汽笛_短音.Size = New System.Drawing.Size(14, 13)
        Me.rad汽笛_短音.TabIndex = 195
        Me.rad汽笛_短音.TabStop = True
        Me.rad汽笛_短音.UseVisualStyleBackColor = True
        '
        'timBgm再生
        '
        Me.timBgm再生.Interval = 1000
        '
        'timBgm監視
        '
        Me.timBgm監視.Interval = 1000
        '
        'lblBGM
        '
        Me.lblBGM.AutoSize = True
        Me.lblBGM.BackColor = System.Drawing.Color.Transparent
        Me.lblBGM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBGM.Location = New System.Drawing.Point(180, 159)
        Me.lblBGM.Name = "lblBGM"
        Me.lblBGM.Size = New System.Drawing.Size(34, 12)
        Me.lblBGM.TabIndex = 198
        Me.lblBGM.Text = "ＢＧＭ"
        '
        'picリモコン中背面
        '
        Me.picリモコン中背面.BackColor = System.Drawing.Color.DarkGreen
        Me.picリモコン中背面.Location = New System.Drawing.Point(0, 204)
        Me.picリモコン中背面.Name = "picリモコン中背面"
        Me.picリモコン中背面.Size = New System.Drawing.Size(721, 230)
        Me.picリモコン中背面.TabIndex = 216
        Me.picリモコン中背面.TabStop = False
        '
        'timリモコン開閉
        '
        Me.timリモコン開閉.Interval = 10
        '
        'tim速度計
        '
        Me.tim速度計.Interval = 250
        '
        'timMsg一行処理
        '
        Me.timMsg一行処理.Interval = 500
        '
        'timMsg一字処理
        '
        Me.timMsg一字処理.Interval = 50
        '
        'pic速度計120
        '
        Me.pic速度計120.Image = CType(resources.GetObject("pic速度計120.Image"), System.Drawing.Image)
        Me.pic速度計120.Location = New System.Drawing.Point(18, 440)
        Me.pic速度計120.Name = "pic速度計120"
        Me.pic速度計120.Size = New System.Drawing.Size(101, 101)
        Me.pic速度計120.TabIndex = 233
        Me.pic速度計120.TabStop = False
        '
        'pic速度計180
        '
        Me.pic速度計180.Image = CType(resources.GetObject("pic速度計180.Image"), System.Drawing.Image)
        Me.pic速度計180.Location = New System.Drawing.Point(125, 440)
        Me.pic速度計180.Name = "pic速度計180"
        Me.pic速度計180.Size = New System.Drawing.Size(101, 101)
        Me.pic速度計180.TabIndex = 234
        Me.pic速度計180.TabStop = False
        '
        'pic速度計300
        '
        Me.pic速度計300.Image = CType(resources.GetObject("pic速度計300.Image"), System.Drawing.Image)
        Me.pic速度計300.Location = New System.Drawing.Point(231, 440)
        Me.pic速度計300.Name = "pic速度計300"
        Me.pic速度計300.Size = New System.Drawing.Size(101, 101)
        Me.pic速度計300.TabIndex = 235
        Me.pic速度計300.TabStop = False
        '
        'pic速度計600
        '
        Me.pic速度計600.Image = CType(resources.GetObject("pic速度計600.Image"), System.Drawing.Image)
        Me.pic速度計600.Location = New System.Drawing.Point(338, 440)
        Me.pic速度計600.Name = "pic速度計600"
        Me.pic速度計600.Size = New System.Drawing.Size(101, 101)
        Me.pic速度計600.TabIndex = 236
        Me.pic速度計600.TabStop = False
        '
        'lblタイトル加速時間
        '
        Me.lblタイトル加速時間.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblタイトル加速時間.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblタイトル加速時間.Location = New System.Drawing.Point(7, 43)
        Me.lblタイトル加速時間.Name = "lblタイトル加速時間"
        Me.lblタイトル加速時間.Size = New System.Drawing.Size(64, 12)
        Me.lblタイトル加速時間.TabIndex = 239
        Me.lblタイトル加速時間.Text = "加速時間"
        '
        'lblタイトル減速時間
        '
        Me.lblタイトル減速時間.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblタイトル減速時間.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblタイトル減速時間.Location = New System.Drawing.Point(97, 44)
        Me.lblタイトル減速時間.Name = "lblタイトル減速時間"
        Me.lblタイトル減速時間.Size = New System.Drawing.Size(61, 12)
        Me.lblタイトル減速時間.TabIndex = 240
        Me.lblタイトル減速時間.Text = "減速時間"
        '
        'lbl加速時間
        '
        Me.lbl加速時間.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl加速時間.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl加速時間.Location = New System.Drawing.Point(59, 44)
        Me.lbl加速時間.Name = "lbl加速時間"
        Me.lbl加速時間.Size = New System.Drawing.Size(35, 12)
        Me.lbl加速時間.TabIndex = 251
        Me.lbl加速時間.Text = "999"
        Me.lbl加速時間.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl減速時間
        '
        Me.lbl減速時間.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl減速時間.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl減速時間.Location = New System.Drawing.Point(156, 45)
        Me.lbl減速時間.Name = "lbl減速時間"
        Me.lbl減速時間.Size = New System.Drawing.Size(26, 12)
        Me.lbl減速時間.TabIndex = 252
        Me.lbl減速時間.Text = "999"
        Me.lbl減速時間.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grp全景場面指定テスト
        '
        Me.grp全景場面指定テスト.Controls.Add(Me.lbl番目)
        Me.grp全景場面指定テスト.Controls.Add(Me.nud全景場面指定テスト)
        Me.grp全景場面指定テスト.Controls.Add(Me.lbl子番)
        Me.grp全景場面指定テスト.Controls.Add(Me.lbl設定)
        Me.grp全景場面指定テスト.Controls.Add(Me.lbl全景)
        Me.grp全景場面指定テスト.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grp全景場面指定テスト.Location = New System.Drawing.Point(99, 1)
        Me.grp全景場面指定テスト.Name = "grp全景場面指定テスト"
        Me.grp全景場面指定テスト.Size = New System.Drawing.Size(136, 44)
        Me.grp全景場面指定テスト.TabIndex = 238
        Me.grp全景場面指定テスト.TabStop = False
        Me.grp全景場面指定テスト.Text = "全景場面指定テスト"
        '
        'lbl設定
        '
        Me.lbl設定.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl設定.ForeColor = System.Drawing.Color.Yellow
        Me.lbl設定.Location = New System.Drawing.Point(67, 13)
        Me.lbl設定.Name = "lbl設定"
        Me.lbl設定.Size = New System.Drawing.Size(15, 25)
        Me.lbl設定.TabIndex = 253
        Me.lbl設定.Text = "設定"
        '
        'lbl全景
        '
        Me.lbl全景.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl全景.ForeColor = System.Drawing.Color.Yellow
        Me.lbl全景.Location = New System.Drawing.Point(4, 14)
        Me.lbl全景.Name = "lbl全景"
        Me.lbl全景.Size = New System.Drawing.Size(15, 25)
        Me.lbl全景.TabIndex = 252
        Me.lbl全景.Text = "全景"
        '
        'cmd効率テスト開始
        '
        Me.cmd効率テスト開始.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd効率テスト開始.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd効率テスト開始.ForeColor = System.Drawing.Color.Blue
        Me.cmd効率テスト開始.Location = New System.Drawing.Point(4, 3)
        Me.cmd効率テスト開始.Name = "cmd効率テスト開始"
        Me.cmd効率テスト開始.Size = New System.Drawing.Size(94, 19)
        Me.cmd効率テスト開始.TabIndex = 254
        Me.cmd効率テスト開始.Text = "効率テスト開始"
        Me.cmd効率テスト開始.UseVisualStyleBackColor = True
        '
        'cmd効率テスト終了
        '
        Me.cmd効率テスト終了.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd効率テスト終了.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd効率テスト終了.ForeColor = System.Drawing.Color.Blue
        Me.cmd効率テスト終了.Location = New System.Drawing.Point(4, 20)
        Me.cmd効率テスト終了.Name = "cmd効率テスト終了"
        Me.cmd効率テスト終了.Size = New System.Drawing.Size(94, 19)
        Me.cmd効率テスト終了.TabIndex = 255
        Me.cmd効率テスト終了.Text = "効率テスト終了"
        Me.cmd効率テスト終了.UseVisualStyleBackColor = True
        '
        'timパフォーマンス
        '
        Me.timパフォーマンス.Interval = 1000
        '
        'picリモコン中右白
        '
        Me.picリモコン中右白.BackColor = System.Drawing.Color.DarkGreen
        Me.picリモコン中右白.Location = New System.Drawing.Point(600, 1)
        Me.picリモコン中右白.Name = "picリモコン中右白"
        Me.picリモコン中右白.Size = New System.Drawing.Size(20, 150)
        Me.picリモコン中右白.TabIndex = 210
        Me.picリモコン中右白.TabStop = False
        '
        'picコメント
        '
        Me.picコメント.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picコメント.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picコメント.Location = New System.Drawing.Point(214, 27)
        Me.picコメント.Name = "picコメント"
        Me.picコメント.Size = New System.Drawing.Size(324, 101)
        Me.picコメント.TabIndex = 214
        Me.picコメント.TabStop = False
        '
        'pic速度計
        '
        Me.pic速度計.Location = New System.Drawing.Point(109, 27)
        Me.pic速度計.Name = "pic速度計"
        Me.pic速度計.Size = New System.Drawing.Size(101, 101)
        Me.pic速度計.TabIndex = 212
        Me.pic速度計.TabStop = False
        '
        'lbl両
        '
        Me.lbl両.BackColor = System.Drawing.Color.Transparent
        Me.lbl両.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl両.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl両.Location = New System.Drawing.Point(80, 104)
        Me.lbl両.Name = "lbl両"
        Me.lbl両.Size = New System.Drawing.Size(24, 24)
        Me.lbl両.TabIndex = 159
        Me.lbl両.Text = "両"
        Me.lbl両.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl車両編成数
        '
        Me.lbl車両編成数.BackColor = System.Drawing.Color.Transparent
        Me.lbl車両編成数.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl車両編成数.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl車両編成数.Location = New System.Drawing.Point(23, 104)
        Me.lbl車両編成数.Name = "lbl車両編成数"
        Me.lbl車両編成数.Size = New System.Drawing.Size(54, 25)
        Me.lbl車両編成数.TabIndex = 158
        Me.lbl車両編成数.Text = "88"
        Me.lbl車両編成数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picリモコン中左白
        '
        Me.picリモコン中左白.BackColor = System.Drawing.Color.DarkGreen
        Me.picリモコン中左白.Location = New System.Drawing.Point(0, 0)
        Me.picリモコン中左白.Name = "picリモコン中左白"
        Me.picリモコン中左白.Size = New System.Drawing.Size(20, 151)
        Me.picリモコン中左白.TabIndex = 208
        Me.picリモコン中左白.TabStop = False
        '
        'lbl車両編成
        '
        Me.lbl車両編成.BackColor = System.Drawing.Color.Transparent
        Me.lbl車両編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl車両編成.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl車両編成.Location = New System.Drawing.Point(25, 90)
        Me.lbl車両編成.Name = "lbl車両編成"
        Me.lbl車両編成.Size = New System.Drawing.Size(79, 12)
        Me.lbl車両編成.TabIndex = 157
        Me.lbl車両編成.Text = "連結車両数"
        '
        'lbl運行モニター
        '
        Me.lbl運行モニター.BackColor = System.Drawing.Color.Transparent
        Me.lbl運行モニター.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl運行モニター.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl運行モニター.Location = New System.Drawing.Point(25, 12)
        Me.lbl運行モニター.Name = "lbl運行モニター"
        Me.lbl運行モニター.Size = New System.Drawing.Size(91, 12)
        Me.lbl運行モニター.TabIndex = 215
        Me.lbl運行モニター.Text = "運行モニター"
        '
        'lbl列車速度計
        '
        Me.lbl列車速度計.BackColor = System.Drawing.Color.Transparent
        Me.lbl列車速度計.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl列車速度計.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl列車速度計.Location = New System.Drawing.Point(107, 12)
        Me.lbl列車速度計.Name = "lbl列車速度計"
        Me.lbl列車速度計.Size = New System.Drawing.Size(65, 12)
        Me.lbl列車速度計.TabIndex = 216
        Me.lbl列車速度計.Text = "列車速度計"
        '
        'pic使用中メモリ
        '
        Me.pic使用中メモリ.BackColor = System.Drawing.Color.Red
        Me.pic使用中メモリ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic使用中メモリ.Location = New System.Drawing.Point(544, 27)
        Me.pic使用中メモリ.Name = "pic使用中メモリ"
        Me.pic使用中メモリ.Size = New System.Drawing.Size(50, 101)
        Me.pic使用中メモリ.TabIndex = 223
        Me.pic使用中メモリ.TabStop = False
        '
        'lblMSG
        '
        Me.lblMSG.AutoSize = True
        Me.lblMSG.BackColor = System.Drawing.Color.Transparent
        Me.lblMSG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMSG.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblMSG.Location = New System.Drawing.Point(214, 12)
        Me.lblMSG.Name = "lblMSG"
        Me.lblMSG.Size = New System.Drawing.Size(37, 12)
        Me.lblMSG.TabIndex = 224
        Me.lblMSG.Text = "ＭＳＧ"
        '
        'lblMsg0
        '
        Me.lblMsg0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMsg0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMsg0.ForeColor = System.Drawing.Color.Red
        Me.lblMsg0.Location = New System.Drawing.Point(220, 108)
        Me.lblMsg0.Name = "lblMsg0"
        Me.lblMsg0.Size = New System.Drawing.Size(310, 16)
        Me.lblMsg0.TabIndex = 225
        '
        'lblMsg1
        '
        Me.lblMsg1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMsg1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMsg1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblMsg1.Location = New System.Drawing.Point(220, 87)
        Me.lblMsg1.Name = "lblMsg1"
        Me.lblMsg1.Size = New System.Drawing.Size(310, 16)
        Me.lblMsg1.TabIndex = 226
        '
        'lblMsg2
        '
        Me.lblMsg2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMsg2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMsg2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblMsg2.Location = New System.Drawing.Point(220, 70)
        Me.lblMsg2.Name = "lblMsg2"
        Me.lblMsg2.Size = New System.Drawing.Size(310, 16)
        Me.lblMsg2.TabIndex = 227
        '
        'lblMsg3
        '
        Me.lblMsg3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMsg3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMsg3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblMsg3.Location = New System.Drawing.Point(220, 53)
        Me.lblMsg3.Name = "lblMsg3"
        Me.lblMsg3.Size = New System.Drawing.Size(310, 16)
        Me.lblMsg3.TabIndex = 228
        '
        'lblMsg4
        '
        Me.lblMsg4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMsg4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMsg4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblMsg4.Location = New System.Drawing.Point(220, 32)
        Me.lblMsg4.Name = "lblMsg4"
        Me.lblMsg4.Size = New System.Drawing.Size(310, 16)
        Me.lblMsg4.TabIndex = 229
        Me.lblMsg4.Text = "あああああ"
        '
        'picリモコン中左エッジ
        '
        Me.picリモコン中左エッジ.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.picリモコン中左エッジ.Location = New System.Drawing.Point(12, 0)
        Me.picリモコン中左エッジ.Name = "picリモコン中左エッジ"
        Me.picリモコン中左エッジ.Size = New System.Drawing.Size(8, 135)
        Me.picリモコン中左エッジ.TabIndex = 230
        Me.picリモコン中左エッジ.TabStop = False
        '
        'picリモコン中右エッジ
        '
        Me.picリモコン中右エッジ.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.picリモコン中右エッジ.Location = New System.Drawing.Point(600, 0)
        Me.picリモコン中右エッジ.Name = "picリモコン中右エッジ"
        Me.picリモコン中右エッジ.Size = New System.Drawing.Size(8, 135)
        Me.picリモコン中右エッジ.TabIndex = 231
        Me.picリモコン中右エッジ.TabStop = False
        '
        'picリモコン下
        '
        Me.picリモコン下.BackColor = System.Drawing.Color.White
        Me.picリモコン下.Image = CType(resources.GetObject("picリモコン下.Image"), System.Drawing.Image)
        Me.picリモコン下.Location = New System.Drawing.Point(0, 134)
        Me.picリモコン下.Name = "picリモコン下"
        Me.picリモコン下.Size = New System.Drawing.Size(620, 20)
        Me.picリモコン下.TabIndex = 207
        Me.picリモコン下.TabStop = False
        '
        'pic利用可メモリ
        '
        Me.pic利用可メモリ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pic利用可メモリ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic利用可メモリ.Location = New System.Drawing.Point(544, 27)
        Me.pic利用可メモリ.Name = "pic利用可メモリ"
        Me.pic利用可メモリ.Size = New System.Drawing.Size(50, 50)
        Me.pic利用可メモリ.TabIndex = 232
        Me.pic利用可メモリ.TabStop = False
        '
        'lbl走行情報
        '
        Me.lbl走行情報.AutoSize = True
        Me.lbl走行情報.BackColor = System.Drawing.Color.Transparent
        Me.lbl走行情報.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl走行情報.ForeColor = System.Drawing.Color.Green
        Me.lbl走行情報.Location = New System.Drawing.Point(252, 12)
        Me.lbl走行情報.Name = "lbl走行情報"
        Me.lbl走行情報.Size = New System.Drawing.Size(57, 12)
        Me.lbl走行情報.TabIndex = 233
        Me.lbl走行情報.Text = "走行情報"
        '
        'lbl制限情報
        '
        Me.lbl制限情報.AutoSize = True
        Me.lbl制限情報.BackColor = System.Drawing.Color.Transparent
        Me.lbl制限情報.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl制限情報.ForeColor = System.Drawing.Color.Red
        Me.lbl制限情報.Location = New System.Drawing.Point(308, 12)
        Me.lbl制限情報.Name = "lbl制限情報"
        Me.lbl制限情報.Size = New System.Drawing.Size(57, 12)
        Me.lbl制限情報.TabIndex = 234
        Me.lbl制限情報.Text = "制限情報"
        '
        'lbl解除情報
        '
        Me.lbl解除情報.AutoSize = True
        Me.lbl解除情報.BackColor = System.Drawing.Color.Transparent
        Me.lbl解除情報.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl解除情報.ForeColor = System.Drawing.Color.Blue
        Me.lbl解除情報.Location = New System.Drawing.Point(365, 12)
        Me.lbl解除情報.Name = "lbl解除情報"
        Me.lbl解除情報.Size = New System.Drawing.Size(57, 12)
        Me.lbl解除情報.TabIndex = 235
        Me.lbl解除情報.Text = "解除情報"
        '
        'lbl注意情報
        '
        Me.lbl注意情報.AutoSize = True
        Me.lbl注意情報.BackColor = System.Drawing.Color.Transparent
        Me.lbl注意情報.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl注意情報.ForeColor = System.Drawing.Color.Fuchsia
        Me.lbl注意情報.Location = New System.Drawing.Point(421, 12)
        Me.lbl注意情報.Name = "lbl注意情報"
        Me.lbl注意情報.Size = New System.Drawing.Size(57, 12)
        Me.lbl注意情報.TabIndex = 236
        Me.lbl注意情報.Text = "注意情報"
        '
        'lbl指差喚呼
        '
        Me.lbl指差喚呼.AutoSize = True
        Me.lbl指差喚呼.BackColor = System.Drawing.Color.Transparent
        Me.lbl指差喚呼.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl指差喚呼.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lbl指差喚呼.Location = New System.Drawing.Point(476, 12)
        Me.lbl指差喚呼.Name = "lbl指差喚呼"
        Me.lbl指差喚呼.Size = New System.Drawing.Size(57, 12)
        Me.lbl指差喚呼.TabIndex = 237
        Me.lbl指差喚呼.Text = "指差喚呼"
        '
        'panリモコン中中
        '
        Me.panリモコン中中.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.panリモコン中中.Controls.Add(Me.chkNewStart)
        Me.panリモコン中中.Controls.Add(Me.chkRestart)
        Me.panリモコン中中.Controls.Add(Me.panバードアイ)
        Me.panリモコン中中.Controls.Add(Me.lbl利用可メモリ)
        Me.panリモコン中中.Controls.Add(Me.lbl使用中メモリ)
        Me.panリモコン中中.Controls.Add(Me.Label5)
        Me.panリモコン中中.Controls.Add(Me.Label4)
        Me.panリモコン中中.Controls.Add(Me.lblメモリ)
        Me.panリモコン中中.Controls.Add(Me.lbl指差喚呼)
        Me.panリモコン中中.Controls.Add(Me.lbl注意情報)
        Me.panリモコン中中.Controls.Add(Me.lbl解除情報)
        Me.panリモコン中中.Controls.Add(Me.lbl制限情報)
        Me.panリモコン中中.Controls.Add(Me.lbl走行情報)
        Me.panリモコン中中.Controls.Add(Me.pic利用可メモリ)
        Me.panリモコン中中.Controls.Add(Me.picリモコン下)
        Me.panリモコン中中.Controls.Add(Me.picリモコン中右エッジ)
        Me.panリモコン中中.Controls.Add(Me.picリモコン中左エッジ)
        Me.panリモコン中中.Controls.Add(Me.lblMsg4)
        Me.panリモコン中中.Controls.Add(Me.lblMsg3)
        Me.panリモコン中中.Controls.Add(Me.lblMsg2)
        Me.panリモコン中中.Controls.Add(Me.lblMsg1)
        Me.panリモコン中中.Controls.Add(Me.lblMsg0)
        Me.panリモコン中中.Controls.Add(Me.lblMSG)
        Me.panリモコン中中.Controls.Add(Me.pic使用中メモリ)
        Me.panリモコン中中.Controls.Add(Me.lbl列車速度計)
        Me.panリモコン中中.Controls.Add(Me.lbl運行モニター)
        Me.panリモコン中中.Controls.Add(Me.lbl車両編成)
        Me.panリモコン中中.Controls.Add(Me.picリモコン中左白)
        Me.panリモコン中中.Controls.Add(Me.lbl車両編成数)
        Me.panリモコン中中.Controls.Add(Me.lbl両)
        Me.panリモコン中中.Controls.Add(Me.pic速度計)
        Me.panリモコン中中.Controls.Add(Me.picコメント)
        Me.panリモコン中中.Controls.Add(Me.picリモコン中右白)
        Me.panリモコン中中.Location = New System.Drawing.Point(0, 212)
        Me.panリモコン中中.Name = "panリモコン中中"
        Me.panリモコン中中.Size = New System.Drawing.Size(620, 154)
        Me.panリモコン中中.TabIndex = 215
        '
        'lbl利用可メモリ
        '
        Me.lbl利用可メモリ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lbl利用可メモリ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl利用可メモリ.ForeColor = System.Drawing.Color.Blue
        Me.lbl利用可メモリ.Location = New System.Drawing.Point(554, 42)
        Me.lbl利用可メモリ.Name = "lbl利用可メモリ"
        Me.lbl利用可メモリ.Size = New System.Drawing.Size(35, 12)
        Me.lbl利用可メモリ.TabIndex = 244
        Me.lbl利用可メモリ.Text = "9999"
        Me.lbl利用可メモリ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl使用中メモリ
        '
        Me.lbl使用中メモリ.BackColor = System.Drawing.Color.Red
        Me.lbl使用中メモリ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl使用中メモリ.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl使用中メモリ.Location = New System.Drawing.Point(553, 100)
        Me.lbl使用中メモリ.Name = "lbl使用中メモリ"
        Me.lbl使用中メモリ.Size = New System.Drawing.Size(35, 12)
        Me.lbl使用中メモリ.TabIndex = 243
        Me.lbl使用中メモリ.Text = "9999"
        Me.lbl使用中メモリ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Red
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(548, 113)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 242
        Me.Label5.Text = "使用中"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(549, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 241
        Me.Label4.Text = "利用可"
        '
        'lblメモリ
        '
        Me.lblメモリ.BackColor = System.Drawing.Color.Transparent
        Me.lblメモリ.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメモリ.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblメモリ.Location = New System.Drawing.Point(552, 3)
        Me.lblメモリ.Name = "lblメモリ"
        Me.lblメモリ.Size = New System.Drawing.Size(43, 24)
        Me.lblメモリ.TabIndex = 240
        Me.lblメモリ.Text = "メモリ(Mb)"
        '
        'lbl制限_駅運行
        '
        Me.lbl制限_駅運行.AutoSize = True
        Me.lbl制限_駅運行.BackColor = System.Drawing.Color.Transparent
        Me.lbl制限_駅運行.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl制限_駅運行.ForeColor = System.Drawing.Color.Aqua
        Me.lbl制限_駅運行.Location = New System.Drawing.Point(309, 64)
        Me.lbl制限_駅運行.Name = "lbl制限_駅運行"
        Me.lbl制限_駅運行.Size = New System.Drawing.Size(70, 12)
        Me.lbl制限_駅運行.TabIndex = 267
        Me.lbl制限_駅運行.Text = "介入制限中"
        Me.lbl制限_駅運行.Visible = False
        '
        'lbl駅運行
        '
        Me.lbl駅運行.AutoSize = True
        Me.lbl駅運行.BackColor = System.Drawing.Color.Transparent
        Me.lbl駅運行.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl駅運行.Location = New System.Drawing.Point(269, 64)
        Me.lbl駅運行.Name = "lbl駅運行"
        Me.lbl駅運行.Size = New System.Drawing.Size(41, 12)
        Me.lbl駅運行.TabIndex = 266
        Me.lbl駅運行.Text = "駅運行"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(180, 172)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(205, 28)
        Me.PictureBox1.TabIndex = 273
        Me.PictureBox1.TabStop = False
        '
        'picＢＧＭ
        '
        Me.picＢＧＭ.BackColor = System.Drawing.Color.Lime
        Me.picＢＧＭ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picＢＧＭ.Location = New System.Drawing.Point(592, 158)
        Me.picＢＧＭ.Name = "picＢＧＭ"
        Me.picＢＧＭ.Size = New System.Drawing.Size(10, 10)
        Me.picＢＧＭ.TabIndex = 275
        Me.picＢＧＭ.TabStop = False
        '
        'Test_W540a
        '
        Me.Test_W540a.Location = New System.Drawing.Point(300, 22)
        Me.Test_W540a.Name = "Test_W540a"
        Me.Test_W540a.Size = New System.Drawing.Size(124, 18)
        Me.Test_W540a.TabIndex = 277
        Me.Test_W540a.Text = "Test W540a TopMost"
        Me.Test_W540a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Test_W540a.UseVisualStyleBackColor = True
        '
        'Test_W540b
        '
        Me.Test_W540b.Location = New System.Drawing.Point(300, 37)
        Me.Test_W540b.Name = "Test_W540b"
        Me.Test_W540b.Size = New System.Drawing.Size(122, 18)
        Me.Test_W540b.TabIndex = 278
        Me.Test_W540b.Text = "Test W540b TopMost"
        Me.Test_W540b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Test_W540b.UseVisualStyleBackColor = True
        '
        'Test_P140b
        '
        Me.Test_P140b.Location = New System.Drawing.Point(241, 14)
        Me.Test_P140b.Name = "Test_P140b"
        Me.Test_P140b.Size = New System.Drawing.Size(119, 18)
        Me.Test_P140b.TabIndex = 280
        Me.Test_P140b.Text = "Test P140b BringTo"
        Me.Test_P140b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Test_P140b.UseVisualStyleBackColor = True
        '
        'Test_T140a
        '
        Me.Test_T140a.Location = New System.Drawing.Point(241, -1)
        Me.Test_T140a.Name = "Test_T140a"
        Me.Test_T140a.Size = New System.Drawing.Size(119, 18)
        Me.Test_T140a.TabIndex = 279
        Me.Test_T140a.Text = "Test P140a BringTo"
        Me.Test_T140a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Test_T140a.UseVisualStyleBackColor = True
        '
        'Test_W720b
        '
        Me.Test_W720b.Location = New System.Drawing.Point(367, 16)
        Me.Test_W720b.Name = "Test_W720b"
        Me.Test_W720b.Size = New System.Drawing.Size(114, 18)
        Me.Test_W720b.TabIndex = 282
        Me.Test_W720b.Text = "Test W720b Focus"
        Me.Test_W720b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Test_W720b.UseVisualStyleBackColor = True
        '
        'Test_W720a
        '
        Me.Test_W720a.Location = New System.Drawing.Point(367, -1)
        Me.Test_W720a.Name = "Test_W720a"
        Me.Test_W720a.Size = New System.Drawing.Size(114, 18)
        Me.Test_W720a.TabIndex = 281
        Me.Test_W720a.Text = "Test W720a Focus"
        Me.Test_W720a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Test_W720a.UseVisualStyleBackColor = True
        '
        'lbl競艇
        '
        Me.lbl競艇.AutoSize = True
        Me.lbl競艇.BackColor = System.Drawing.Color.Transparent
        Me.lbl競艇.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl競艇.Location = New System.Drawing.Point(386, 65)
        Me.lbl競艇.Name = "lbl競艇"
        Me.lbl競艇.Size = New System.Drawing.Size(29, 12)
        Me.lbl競艇.TabIndex = 284
        Me.lbl競艇.Text = "競艇"
        '
        'lbl制限_競艇
        '
        Me.lbl制限_競艇.BackColor = System.Drawing.Color.Transparent
        Me.lbl制限_競艇.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl制限_競艇.ForeColor = System.Drawing.Color.Aqua
        Me.lbl制限_競艇.Location = New System.Drawing.Point(410, 65)
        Me.lbl制限_競艇.Name = "lbl制限_競艇"
        Me.lbl制限_競艇.Size = New System.Drawing.Size(32, 12)
        Me.lbl制限_競艇.TabIndex = 285
        Me.lbl制限_競艇.Text = "全景"
        Me.lbl制限_競艇.Visible = False
        '
        'tim負荷_開放
        '
        Me.tim負荷_開放.Interval = 1000
        '
        'panTestButton
        '
        Me.panTestButton.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panTestButton.Controls.Add(Me.lbl加速時間)
        Me.panTestButton.Controls.Add(Me.lblタイトル減速時間)
        Me.panTestButton.Controls.Add(Me.lbl減速時間)
        Me.panTestButton.Controls.Add(Me.cmd効率テスト開始)
        Me.panTestButton.Controls.Add(Me.Test_W720b)
        Me.panTestButton.Controls.Add(Me.Test_W720a)
        Me.panTestButton.Controls.Add(Me.cmd負荷_開放)
        Me.panTestButton.Controls.Add(Me.cmd効率テスト終了)
        Me.panTestButton.Controls.Add(Me.Test_W540a)
        Me.panTestButton.Controls.Add(Me.grp全景場面指定テスト)
        Me.panTestButton.Controls.Add(Me.Test_W540b)
        Me.panTestButton.Controls.Add(Me.Test_P140b)
        Me.panTestButton.Controls.Add(Me.Test_T140a)
        Me.panTestButton.Controls.Add(Me.lblタイトル加速時間)
        Me.panTestButton.Location = New System.Drawing.Point(600, 15)
        Me.panTestButton.Name = "panTestButton"
        Me.panTestButton.Size = New System.Drawing.Size(488, 60)
        Me.panTestButton.TabIndex = 287
        '
        'picスピーカー
        '
        Me.picスピーカー.Image = CType(resources.GetObject("picスピーカー.Image"), System.Drawing.Image)
        Me.picスピーカー.Location = New System.Drawing.Point(550, 80)
        Me.picスピーカー.Name = "picスピーカー"
        Me.picスピーカー.Size = New System.Drawing.Size(20, 20)
        Me.picスピーカー.TabIndex = 288
        Me.picスピーカー.TabStop = False
        '
        'frmRemoCon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.ClientSize = New System.Drawing.Size(620, 366)
        Me.Controls.Add(Me.cmd終了)
        Me.Controls.Add(Me.cmd最小化)
        Me.Controls.Add(Me.pic効果音量レバー)
        Me.Controls.Add(Me.pic効果音量ガイド)
        Me.Controls.Add(Me.picスピーカー)
        Me.Controls.Add(Me.panTestButton)
        Me.Controls.Add(Me.lbl車輛編成)
        Me.Controls.Add(Me.lbl制限_競艇)
        Me.Controls.Add(Me.lbl競艇)
        Me.Controls.Add(Me.cmd競艇)
        Me.Controls.Add(Me.cmd０速)
        Me.Controls.Add(Me.picＢＧＭ)
        Me.Controls.Add(Me.cmdＢＧＭ)
        Me.Controls.Add(Me.cmbBgm)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmd2通過)
        Me.Controls.Add(Me.cmd1停車)
        Me.Controls.Add(Me.lbl制限_駅運行)
        Me.Controls.Add(Me.lbl駅運行)
        Me.Controls.Add(Me.cmd0自動)
        Me.Controls.Add(Me.pic速度計600)
        Me.Controls.Add(Me.pic速度計300)
        Me.Controls.Add(Me.pic速度計180)
        Me.Controls.Add(Me.pic速度計120)
        Me.Controls.Add(Me.cmd汽笛)
        Me.Controls.Add(Me.cmdOpen)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmd0富士山無景)
        Me.Controls.Add(Me.lblBGM)
        Me.Controls.Add(Me.rad汽笛_短音)
        Me.Controls.Add(Me.rad汽笛_長音)
        Me.Controls.Add(Me.pic効果音)
        Me.Controls.Add(Me.pic最前面)
        Me.Controls.Add(Me.cmd最前面)
        Me.Controls.Add(Me.cmd効果音)
        Me.Controls.Add(Me.lbl制限_富士山)
        Me.Controls.Add(Me.lbl制限_列車速度)
        Me.Controls.Add(Me.lbl制限_列車走行方法)
        Me.Controls.Add(Me.lbl制限_列車信号)
        Me.Controls.Add(Me.cmd0空中走行)
        Me.Controls.Add(Me.cmd3富士山遠景)
        Me.Controls.Add(Me.cmd2富士山中景)
        Me.Controls.Add(Me.cmd1富士山近景)
        Me.Controls.Add(Me.lbl富士山)
        Me.Controls.Add(Me.cmd自動車通行量075pc)
        Me.Controls.Add(Me.cmd自動車通行量100pc)
        Me.Controls.Add(Me.cmd自動車通行量050pc)
        Me.Controls.Add(Me.cmd自動車通行量025pc)
        Me.Controls.Add(Me.cmd自動車通行量000pc)
        Me.Controls.Add(Me.lbl道路交通量)
        Me.Controls.Add(Me.lbl列車信号)
        Me.Controls.Add(Me.lbl列車速度)
        Me.Controls.Add(Me.lbl列車走行方法)
        Me.Controls.Add(Me.cmd赤信号)
        Me.Controls.Add(Me.cmd黄信号)
        Me.Controls.Add(Me.cmd青信号)
        Me.Controls.Add(Me.cmd02速)
        Me.Controls.Add(Me.cmd01速)
        Me.Controls.Add(Me.cmd10速)
        Me.Controls.Add(Me.cmd09速)
        Me.Controls.Add(Me.cmd08速)
        Me.Controls.Add(Me.cmd07速)
        Me.Controls.Add(Me.cmd06速)
        Me.Controls.Add(Me.cmd05速)
        Me.Controls.Add(Me.cmd04速)
        Me.Controls.Add(Me.cmd03速)
        Me.Controls.Add(Me.cmd車両編成)
        Me.Controls.Add(Me.cmd3全景走行)
        Me.Controls.Add(Me.cmd2バラスト走行)
        Me.Controls.Add(Me.cmd1レール走行)
        Me.Controls.Add(Me.picリモコン上)
        Me.Controls.Add(Me.panリモコン中中)
        Me.Controls.Add(Me.picリモコン中背面)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRemoCon"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "列車運行指令パネル"
        Me.TopMost = True
        CType(Me.picリモコン上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic効果音量レバー, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic効果音量ガイド, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panバードアイ.ResumeLayout(False)
        CType(Me.pic駅舎通路, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎裏, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic隧道山, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic裏斜行右口, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic表斜行右口, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic裏斜行左口, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic表斜行左口, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic裏道路線路交差右, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic裏地下道右口, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic裏地下道左口, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic表地下道右口, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic表地下道左口, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎表, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic列車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic分岐レールa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic分岐レールb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic待機列車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic待機線路, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic表通り, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picホーム１, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic裏通り, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic線路, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picホーム２, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic盛土, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud全景場面指定テスト, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic最前面, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic効果音, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picリモコン中背面, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic速度計120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic速度計180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic速度計300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic速度計600, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp全景場面指定テスト.ResumeLayout(False)
        CType(Me.picリモコン中右白, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picコメント, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic速度計, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picリモコン中左白, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic使用中メモリ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picリモコン中左エッジ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picリモコン中右エッジ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picリモコン下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic利用可メモリ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panリモコン中中.ResumeLayout(False)
        Me.panリモコン中中.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picＢＧＭ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panTestButton.ResumeLayout(False)
        CType(Me.picスピーカー, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
