<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpening
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOpening))
        Me.timOpening = New System.Windows.Forms.Timer(Me.components)
        Me.picTitle = New System.Windows.Forms.PictureBox()
        Me.picTrains = New System.Windows.Forms.PictureBox()
        Me.panこだま = New System.Windows.Forms.Panel()
        Me.picこだまＥ = New System.Windows.Forms.PictureBox()
        Me.picこだまＤ = New System.Windows.Forms.PictureBox()
        Me.picこだまＣ = New System.Windows.Forms.PictureBox()
        Me.picこだまＢ = New System.Windows.Forms.PictureBox()
        Me.picこだまＡ = New System.Windows.Forms.PictureBox()
        Me.picバラストセット = New System.Windows.Forms.PictureBox()
        Me.pan新幹線 = New System.Windows.Forms.Panel()
        Me.pic新幹線Ｅ = New System.Windows.Forms.PictureBox()
        Me.pic新幹線Ｄ = New System.Windows.Forms.PictureBox()
        Me.pic新幹線Ｃ = New System.Windows.Forms.PictureBox()
        Me.pic新幹線Ｂ = New System.Windows.Forms.PictureBox()
        Me.pic新幹線Ａ = New System.Windows.Forms.PictureBox()
        Me.panゆふいん = New System.Windows.Forms.Panel()
        Me.picゆふいんの森Ｄ = New System.Windows.Forms.PictureBox()
        Me.picゆふいんの森Ｂ = New System.Windows.Forms.PictureBox()
        Me.picゆふいんの森Ｃ = New System.Windows.Forms.PictureBox()
        Me.picゆふいんの森Ａ = New System.Windows.Forms.PictureBox()
        Me.pan蒸気機関車 = New System.Windows.Forms.Panel()
        Me.pic排煙原本c = New System.Windows.Forms.PictureBox()
        Me.pic排気原本b3 = New System.Windows.Forms.PictureBox()
        Me.pic最後尾 = New System.Windows.Forms.PictureBox()
        Me.pic食堂車 = New System.Windows.Forms.PictureBox()
        Me.pic寝台車 = New System.Windows.Forms.PictureBox()
        Me.pic電源車 = New System.Windows.Forms.PictureBox()
        Me.picSL00a = New System.Windows.Forms.PictureBox()
        Me.pan電気機関車 = New System.Windows.Forms.Panel()
        Me.pic連結幌3 = New System.Windows.Forms.PictureBox()
        Me.pic連結幌2 = New System.Windows.Forms.PictureBox()
        Me.pic連結幌1 = New System.Windows.Forms.PictureBox()
        Me.pic客車Ｇ2 = New System.Windows.Forms.PictureBox()
        Me.pic客車Ｇ1 = New System.Windows.Forms.PictureBox()
        Me.pic客車Ｆ2 = New System.Windows.Forms.PictureBox()
        Me.pic客車Ｆ1 = New System.Windows.Forms.PictureBox()
        Me.picED00 = New System.Windows.Forms.PictureBox()
        Me.pan気動機関車 = New System.Windows.Forms.Panel()
        Me.pic貨車Ｊ = New System.Windows.Forms.PictureBox()
        Me.pic貨車Ｇ = New System.Windows.Forms.PictureBox()
        Me.pic貨車Ｅ2 = New System.Windows.Forms.PictureBox()
        Me.pic貨車Ｅ1 = New System.Windows.Forms.PictureBox()
        Me.pic貨車Ｄ2 = New System.Windows.Forms.PictureBox()
        Me.pic貨車Ｄ1 = New System.Windows.Forms.PictureBox()
        Me.pic貨車Ｃ2 = New System.Windows.Forms.PictureBox()
        Me.pic貨車Ｃ1 = New System.Windows.Forms.PictureBox()
        Me.pic貨車Ａ = New System.Windows.Forms.PictureBox()
        Me.picDD00 = New System.Windows.Forms.PictureBox()
        Me.timパネル効果音 = New System.Windows.Forms.Timer(Me.components)
        Me.lblちょっと待って下 = New System.Windows.Forms.Label()
        Me.lblちょっと待って上 = New System.Windows.Forms.Label()
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTrains, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panこだま.SuspendLayout()
        CType(Me.picこだまＥ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picこだまＤ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picこだまＣ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picこだまＢ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picこだまＡ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picバラストセット, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan新幹線.SuspendLayout()
        CType(Me.pic新幹線Ｅ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic新幹線Ｄ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic新幹線Ｃ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic新幹線Ｂ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic新幹線Ａ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panゆふいん.SuspendLayout()
        CType(Me.picゆふいんの森Ｄ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picゆふいんの森Ｂ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picゆふいんの森Ｃ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picゆふいんの森Ａ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan蒸気機関車.SuspendLayout()
        CType(Me.pic排煙原本c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic排気原本b3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic最後尾, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic食堂車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic寝台車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic電源車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSL00a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan電気機関車.SuspendLayout()
        CType(Me.pic連結幌3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic連結幌2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic連結幌1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic客車Ｇ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic客車Ｇ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic客車Ｆ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic客車Ｆ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picED00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan気動機関車.SuspendLayout()
        CType(Me.pic貨車Ｊ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｇ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｅ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｅ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｄ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｄ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｃ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｃ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ａ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDD00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'timOpening
        '
        Me.timOpening.Interval = 20
        '
        'picTitle
        '
        Me.picTitle.Image = CType(resources.GetObject("picTitle.Image"), System.Drawing.Image)
        Me.picTitle.Location = New System.Drawing.Point(0, 0)
        Me.picTitle.Name = "picTitle"
        Me.picTitle.Size = New System.Drawing.Size(550, 150)
        Me.picTitle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTitle.TabIndex = 16
        Me.picTitle.TabStop = False
        Me.picTitle.Visible = False
        '
        'picTrains
        '
        Me.picTrains.Image = CType(resources.GetObject("picTrains.Image"), System.Drawing.Image)
        Me.picTrains.Location = New System.Drawing.Point(0, 116)
        Me.picTrains.Name = "picTrains"
        Me.picTrains.Size = New System.Drawing.Size(1000, 100)
        Me.picTrains.TabIndex = 17
        Me.picTrains.TabStop = False
        Me.picTrains.Visible = False
        '
        'panこだま
        '
        Me.panこだま.Controls.Add(Me.picこだまＥ)
        Me.panこだま.Controls.Add(Me.picこだまＤ)
        Me.panこだま.Controls.Add(Me.picこだまＣ)
        Me.panこだま.Controls.Add(Me.picこだまＢ)
        Me.panこだま.Controls.Add(Me.picこだまＡ)
        Me.panこだま.Location = New System.Drawing.Point(0, 532)
        Me.panこだま.Name = "panこだま"
        Me.panこだま.Size = New System.Drawing.Size(1275, 50)
        Me.panこだま.TabIndex = 18
        Me.panこだま.Visible = False
        '
        'picこだまＥ
        '
        Me.picこだまＥ.BackColor = System.Drawing.Color.White
        Me.picこだまＥ.Location = New System.Drawing.Point(1022, 0)
        Me.picこだまＥ.Name = "picこだまＥ"
        Me.picこだまＥ.Size = New System.Drawing.Size(252, 50)
        Me.picこだまＥ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picこだまＥ.TabIndex = 364
        Me.picこだまＥ.TabStop = False
        '
        'picこだまＤ
        '
        Me.picこだまＤ.BackColor = System.Drawing.Color.White
        Me.picこだまＤ.Location = New System.Drawing.Point(769, 0)
        Me.picこだまＤ.Name = "picこだまＤ"
        Me.picこだまＤ.Size = New System.Drawing.Size(254, 50)
        Me.picこだまＤ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picこだまＤ.TabIndex = 363
        Me.picこだまＤ.TabStop = False
        '
        'picこだまＣ
        '
        Me.picこだまＣ.BackColor = System.Drawing.Color.White
        Me.picこだまＣ.Location = New System.Drawing.Point(515, 0)
        Me.picこだまＣ.Name = "picこだまＣ"
        Me.picこだまＣ.Size = New System.Drawing.Size(254, 50)
        Me.picこだまＣ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picこだまＣ.TabIndex = 360
        Me.picこだまＣ.TabStop = False
        '
        'picこだまＢ
        '
        Me.picこだまＢ.BackColor = System.Drawing.Color.White
        Me.picこだまＢ.Location = New System.Drawing.Point(262, 0)
        Me.picこだまＢ.Name = "picこだまＢ"
        Me.picこだまＢ.Size = New System.Drawing.Size(254, 50)
        Me.picこだまＢ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picこだまＢ.TabIndex = 359
        Me.picこだまＢ.TabStop = False
        '
        'picこだまＡ
        '
        Me.picこだまＡ.BackColor = System.Drawing.Color.White
        Me.picこだまＡ.Location = New System.Drawing.Point(10, 0)
        Me.picこだまＡ.Name = "picこだまＡ"
        Me.picこだまＡ.Size = New System.Drawing.Size(252, 50)
        Me.picこだまＡ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picこだまＡ.TabIndex = 358
        Me.picこだまＡ.TabStop = False
        '
        'picバラストセット
        '
        Me.picバラストセット.BackColor = System.Drawing.Color.White
        Me.picバラストセット.Image = CType(resources.GetObject("picバラストセット.Image"), System.Drawing.Image)
        Me.picバラストセット.Location = New System.Drawing.Point(0, 294)
        Me.picバラストセット.Name = "picバラストセット"
        Me.picバラストセット.Size = New System.Drawing.Size(2048, 8)
        Me.picバラストセット.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picバラストセット.TabIndex = 22
        Me.picバラストセット.TabStop = False
        Me.picバラストセット.Visible = False
        '
        'pan新幹線
        '
        Me.pan新幹線.Controls.Add(Me.pic新幹線Ｅ)
        Me.pan新幹線.Controls.Add(Me.pic新幹線Ｄ)
        Me.pan新幹線.Controls.Add(Me.pic新幹線Ｃ)
        Me.pan新幹線.Controls.Add(Me.pic新幹線Ｂ)
        Me.pan新幹線.Controls.Add(Me.pic新幹線Ａ)
        Me.pan新幹線.Location = New System.Drawing.Point(0, 588)
        Me.pan新幹線.Name = "pan新幹線"
        Me.pan新幹線.Size = New System.Drawing.Size(1275, 50)
        Me.pan新幹線.TabIndex = 24
        Me.pan新幹線.Visible = False
        '
        'pic新幹線Ｅ
        '
        Me.pic新幹線Ｅ.BackColor = System.Drawing.Color.White
        Me.pic新幹線Ｅ.Location = New System.Drawing.Point(1010, 0)
        Me.pic新幹線Ｅ.Name = "pic新幹線Ｅ"
        Me.pic新幹線Ｅ.Size = New System.Drawing.Size(250, 50)
        Me.pic新幹線Ｅ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic新幹線Ｅ.TabIndex = 357
        Me.pic新幹線Ｅ.TabStop = False
        '
        'pic新幹線Ｄ
        '
        Me.pic新幹線Ｄ.BackColor = System.Drawing.Color.White
        Me.pic新幹線Ｄ.Location = New System.Drawing.Point(760, 0)
        Me.pic新幹線Ｄ.Name = "pic新幹線Ｄ"
        Me.pic新幹線Ｄ.Size = New System.Drawing.Size(250, 50)
        Me.pic新幹線Ｄ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic新幹線Ｄ.TabIndex = 356
        Me.pic新幹線Ｄ.TabStop = False
        '
        'pic新幹線Ｃ
        '
        Me.pic新幹線Ｃ.BackColor = System.Drawing.Color.White
        Me.pic新幹線Ｃ.Location = New System.Drawing.Point(510, 0)
        Me.pic新幹線Ｃ.Name = "pic新幹線Ｃ"
        Me.pic新幹線Ｃ.Size = New System.Drawing.Size(250, 50)
        Me.pic新幹線Ｃ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic新幹線Ｃ.TabIndex = 355
        Me.pic新幹線Ｃ.TabStop = False
        '
        'pic新幹線Ｂ
        '
        Me.pic新幹線Ｂ.BackColor = System.Drawing.Color.White
        Me.pic新幹線Ｂ.Location = New System.Drawing.Point(260, 0)
        Me.pic新幹線Ｂ.Name = "pic新幹線Ｂ"
        Me.pic新幹線Ｂ.Size = New System.Drawing.Size(250, 50)
        Me.pic新幹線Ｂ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic新幹線Ｂ.TabIndex = 354
        Me.pic新幹線Ｂ.TabStop = False
        '
        'pic新幹線Ａ
        '
        Me.pic新幹線Ａ.BackColor = System.Drawing.Color.White
        Me.pic新幹線Ａ.Location = New System.Drawing.Point(10, 0)
        Me.pic新幹線Ａ.Name = "pic新幹線Ａ"
        Me.pic新幹線Ａ.Size = New System.Drawing.Size(250, 50)
        Me.pic新幹線Ａ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic新幹線Ａ.TabIndex = 353
        Me.pic新幹線Ａ.TabStop = False
        '
        'panゆふいん
        '
        Me.panゆふいん.Controls.Add(Me.picゆふいんの森Ｄ)
        Me.panゆふいん.Controls.Add(Me.picゆふいんの森Ｂ)
        Me.panゆふいん.Controls.Add(Me.picゆふいんの森Ｃ)
        Me.panゆふいん.Controls.Add(Me.picゆふいんの森Ａ)
        Me.panゆふいん.Location = New System.Drawing.Point(0, 476)
        Me.panゆふいん.Name = "panゆふいん"
        Me.panゆふいん.Size = New System.Drawing.Size(1275, 50)
        Me.panゆふいん.TabIndex = 25
        Me.panゆふいん.Visible = False
        '
        'picゆふいんの森Ｄ
        '
        Me.picゆふいんの森Ｄ.BackColor = System.Drawing.Color.White
        Me.picゆふいんの森Ｄ.Location = New System.Drawing.Point(826, 0)
        Me.picゆふいんの森Ｄ.Name = "picゆふいんの森Ｄ"
        Me.picゆふいんの森Ｄ.Size = New System.Drawing.Size(269, 50)
        Me.picゆふいんの森Ｄ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picゆふいんの森Ｄ.TabIndex = 372
        Me.picゆふいんの森Ｄ.TabStop = False
        '
        'picゆふいんの森Ｂ
        '
        Me.picゆふいんの森Ｂ.BackColor = System.Drawing.Color.White
        Me.picゆふいんの森Ｂ.Location = New System.Drawing.Point(282, 0)
        Me.picゆふいんの森Ｂ.Name = "picゆふいんの森Ｂ"
        Me.picゆふいんの森Ｂ.Size = New System.Drawing.Size(272, 50)
        Me.picゆふいんの森Ｂ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picゆふいんの森Ｂ.TabIndex = 370
        Me.picゆふいんの森Ｂ.TabStop = False
        '
        'picゆふいんの森Ｃ
        '
        Me.picゆふいんの森Ｃ.BackColor = System.Drawing.Color.White
        Me.picゆふいんの森Ｃ.Location = New System.Drawing.Point(554, 0)
        Me.picゆふいんの森Ｃ.Name = "picゆふいんの森Ｃ"
        Me.picゆふいんの森Ｃ.Size = New System.Drawing.Size(272, 50)
        Me.picゆふいんの森Ｃ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picゆふいんの森Ｃ.TabIndex = 371
        Me.picゆふいんの森Ｃ.TabStop = False
        '
        'picゆふいんの森Ａ
        '
        Me.picゆふいんの森Ａ.BackColor = System.Drawing.Color.White
        Me.picゆふいんの森Ａ.Location = New System.Drawing.Point(10, 0)
        Me.picゆふいんの森Ａ.Name = "picゆふいんの森Ａ"
        Me.picゆふいんの森Ａ.Size = New System.Drawing.Size(272, 50)
        Me.picゆふいんの森Ａ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picゆふいんの森Ａ.TabIndex = 369
        Me.picゆふいんの森Ａ.TabStop = False
        '
        'pan蒸気機関車
        '
        Me.pan蒸気機関車.Controls.Add(Me.pic排煙原本c)
        Me.pan蒸気機関車.Controls.Add(Me.pic排気原本b3)
        Me.pan蒸気機関車.Controls.Add(Me.pic最後尾)
        Me.pan蒸気機関車.Controls.Add(Me.pic食堂車)
        Me.pan蒸気機関車.Controls.Add(Me.pic寝台車)
        Me.pan蒸気機関車.Controls.Add(Me.pic電源車)
        Me.pan蒸気機関車.Controls.Add(Me.picSL00a)
        Me.pan蒸気機関車.Location = New System.Drawing.Point(0, 244)
        Me.pan蒸気機関車.Name = "pan蒸気機関車"
        Me.pan蒸気機関車.Size = New System.Drawing.Size(1275, 50)
        Me.pan蒸気機関車.TabIndex = 26
        Me.pan蒸気機関車.Visible = False
        '
        'pic排煙原本c
        '
        Me.pic排煙原本c.Image = CType(resources.GetObject("pic排煙原本c.Image"), System.Drawing.Image)
        Me.pic排煙原本c.Location = New System.Drawing.Point(26, -3)
        Me.pic排煙原本c.Name = "pic排煙原本c"
        Me.pic排煙原本c.Size = New System.Drawing.Size(100, 15)
        Me.pic排煙原本c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic排煙原本c.TabIndex = 262
        Me.pic排煙原本c.TabStop = False
        '
        'pic排気原本b3
        '
        Me.pic排気原本b3.Image = CType(resources.GetObject("pic排気原本b3.Image"), System.Drawing.Image)
        Me.pic排気原本b3.Location = New System.Drawing.Point(32, 32)
        Me.pic排気原本b3.Name = "pic排気原本b3"
        Me.pic排気原本b3.Size = New System.Drawing.Size(35, 19)
        Me.pic排気原本b3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic排気原本b3.TabIndex = 261
        Me.pic排気原本b3.TabStop = False
        '
        'pic最後尾
        '
        Me.pic最後尾.BackColor = System.Drawing.Color.White
        Me.pic最後尾.Location = New System.Drawing.Point(912, 0)
        Me.pic最後尾.Name = "pic最後尾"
        Me.pic最後尾.Size = New System.Drawing.Size(237, 50)
        Me.pic最後尾.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic最後尾.TabIndex = 260
        Me.pic最後尾.TabStop = False
        '
        'pic食堂車
        '
        Me.pic食堂車.BackColor = System.Drawing.Color.White
        Me.pic食堂車.Location = New System.Drawing.Point(674, 0)
        Me.pic食堂車.Name = "pic食堂車"
        Me.pic食堂車.Size = New System.Drawing.Size(238, 50)
        Me.pic食堂車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic食堂車.TabIndex = 259
        Me.pic食堂車.TabStop = False
        '
        'pic寝台車
        '
        Me.pic寝台車.BackColor = System.Drawing.Color.White
        Me.pic寝台車.Location = New System.Drawing.Point(436, 0)
        Me.pic寝台車.Name = "pic寝台車"
        Me.pic寝台車.Size = New System.Drawing.Size(238, 50)
        Me.pic寝台車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic寝台車.TabIndex = 258
        Me.pic寝台車.TabStop = False
        '
        'pic電源車
        '
        Me.pic電源車.BackColor = System.Drawing.Color.White
        Me.pic電源車.Location = New System.Drawing.Point(198, 0)
        Me.pic電源車.Name = "pic電源車"
        Me.pic電源車.Size = New System.Drawing.Size(238, 50)
        Me.pic電源車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic電源車.TabIndex = 257
        Me.pic電源車.TabStop = False
        '
        'picSL00a
        '
        Me.picSL00a.Location = New System.Drawing.Point(10, 0)
        Me.picSL00a.Name = "picSL00a"
        Me.picSL00a.Size = New System.Drawing.Size(188, 50)
        Me.picSL00a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSL00a.TabIndex = 256
        Me.picSL00a.TabStop = False
        '
        'pan電気機関車
        '
        Me.pan電気機関車.Controls.Add(Me.pic連結幌3)
        Me.pan電気機関車.Controls.Add(Me.pic連結幌2)
        Me.pan電気機関車.Controls.Add(Me.pic連結幌1)
        Me.pan電気機関車.Controls.Add(Me.pic客車Ｇ2)
        Me.pan電気機関車.Controls.Add(Me.pic客車Ｇ1)
        Me.pan電気機関車.Controls.Add(Me.pic客車Ｆ2)
        Me.pan電気機関車.Controls.Add(Me.pic客車Ｆ1)
        Me.pan電気機関車.Controls.Add(Me.picED00)
        Me.pan電気機関車.Location = New System.Drawing.Point(0, 364)
        Me.pan電気機関車.Name = "pan電気機関車"
        Me.pan電気機関車.Size = New System.Drawing.Size(1275, 50)
        Me.pan電気機関車.TabIndex = 27
        Me.pan電気機関車.Visible = False
        '
        'pic連結幌3
        '
        Me.pic連結幌3.Image = CType(resources.GetObject("pic連結幌3.Image"), System.Drawing.Image)
        Me.pic連結幌3.Location = New System.Drawing.Point(882, 0)
        Me.pic連結幌3.Name = "pic連結幌3"
        Me.pic連結幌3.Size = New System.Drawing.Size(4, 50)
        Me.pic連結幌3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic連結幌3.TabIndex = 359
        Me.pic連結幌3.TabStop = False
        '
        'pic連結幌2
        '
        Me.pic連結幌2.Image = CType(resources.GetObject("pic連結幌2.Image"), System.Drawing.Image)
        Me.pic連結幌2.Location = New System.Drawing.Point(639, 0)
        Me.pic連結幌2.Name = "pic連結幌2"
        Me.pic連結幌2.Size = New System.Drawing.Size(4, 50)
        Me.pic連結幌2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic連結幌2.TabIndex = 358
        Me.pic連結幌2.TabStop = False
        '
        'pic連結幌1
        '
        Me.pic連結幌1.Image = CType(resources.GetObject("pic連結幌1.Image"), System.Drawing.Image)
        Me.pic連結幌1.Location = New System.Drawing.Point(397, 0)
        Me.pic連結幌1.Name = "pic連結幌1"
        Me.pic連結幌1.Size = New System.Drawing.Size(4, 50)
        Me.pic連結幌1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic連結幌1.TabIndex = 357
        Me.pic連結幌1.TabStop = False
        '
        'pic客車Ｇ2
        '
        Me.pic客車Ｇ2.BackColor = System.Drawing.Color.White
        Me.pic客車Ｇ2.Location = New System.Drawing.Point(882, 0)
        Me.pic客車Ｇ2.Name = "pic客車Ｇ2"
        Me.pic客車Ｇ2.Size = New System.Drawing.Size(243, 50)
        Me.pic客車Ｇ2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic客車Ｇ2.TabIndex = 356
        Me.pic客車Ｇ2.TabStop = False
        '
        'pic客車Ｇ1
        '
        Me.pic客車Ｇ1.BackColor = System.Drawing.Color.White
        Me.pic客車Ｇ1.Location = New System.Drawing.Point(639, 0)
        Me.pic客車Ｇ1.Name = "pic客車Ｇ1"
        Me.pic客車Ｇ1.Size = New System.Drawing.Size(243, 50)
        Me.pic客車Ｇ1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic客車Ｇ1.TabIndex = 355
        Me.pic客車Ｇ1.TabStop = False
        '
        'pic客車Ｆ2
        '
        Me.pic客車Ｆ2.BackColor = System.Drawing.Color.White
        Me.pic客車Ｆ2.Location = New System.Drawing.Point(396, 0)
        Me.pic客車Ｆ2.Name = "pic客車Ｆ2"
        Me.pic客車Ｆ2.Size = New System.Drawing.Size(243, 50)
        Me.pic客車Ｆ2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic客車Ｆ2.TabIndex = 354
        Me.pic客車Ｆ2.TabStop = False
        '
        'pic客車Ｆ1
        '
        Me.pic客車Ｆ1.BackColor = System.Drawing.Color.White
        Me.pic客車Ｆ1.Location = New System.Drawing.Point(153, 0)
        Me.pic客車Ｆ1.Name = "pic客車Ｆ1"
        Me.pic客車Ｆ1.Size = New System.Drawing.Size(243, 50)
        Me.pic客車Ｆ1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic客車Ｆ1.TabIndex = 353
        Me.pic客車Ｆ1.TabStop = False
        '
        'picED00
        '
        Me.picED00.Location = New System.Drawing.Point(10, 0)
        Me.picED00.Name = "picED00"
        Me.picED00.Size = New System.Drawing.Size(143, 50)
        Me.picED00.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picED00.TabIndex = 352
        Me.picED00.TabStop = False
        '
        'pan気動機関車
        '
        Me.pan気動機関車.Controls.Add(Me.pic貨車Ｊ)
        Me.pan気動機関車.Controls.Add(Me.pic貨車Ｇ)
        Me.pan気動機関車.Controls.Add(Me.pic貨車Ｅ2)
        Me.pan気動機関車.Controls.Add(Me.pic貨車Ｅ1)
        Me.pan気動機関車.Controls.Add(Me.pic貨車Ｄ2)
        Me.pan気動機関車.Controls.Add(Me.pic貨車Ｄ1)
        Me.pan気動機関車.Controls.Add(Me.pic貨車Ｃ2)
        Me.pan気動機関車.Controls.Add(Me.pic貨車Ｃ1)
        Me.pan気動機関車.Controls.Add(Me.pic貨車Ａ)
        Me.pan気動機関車.Controls.Add(Me.picDD00)
        Me.pan気動機関車.Location = New System.Drawing.Point(0, 420)
        Me.pan気動機関車.Name = "pan気動機関車"
        Me.pan気動機関車.Size = New System.Drawing.Size(1275, 50)
        Me.pan気動機関車.TabIndex = 28
        Me.pan気動機関車.Visible = False
        '
        'pic貨車Ｊ
        '
        Me.pic貨車Ｊ.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｊ.Location = New System.Drawing.Point(1151, 0)
        Me.pic貨車Ｊ.Name = "pic貨車Ｊ"
        Me.pic貨車Ｊ.Size = New System.Drawing.Size(97, 50)
        Me.pic貨車Ｊ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic貨車Ｊ.TabIndex = 360
        Me.pic貨車Ｊ.TabStop = False
        '
        'pic貨車Ｇ
        '
        Me.pic貨車Ｇ.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｇ.Location = New System.Drawing.Point(1002, 0)
        Me.pic貨車Ｇ.Name = "pic貨車Ｇ"
        Me.pic貨車Ｇ.Size = New System.Drawing.Size(149, 50)
        Me.pic貨車Ｇ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic貨車Ｇ.TabIndex = 359
        Me.pic貨車Ｇ.TabStop = False
        '
        'pic貨車Ｅ2
        '
        Me.pic貨車Ｅ2.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｅ2.Location = New System.Drawing.Point(894, 0)
        Me.pic貨車Ｅ2.Name = "pic貨車Ｅ2"
        Me.pic貨車Ｅ2.Size = New System.Drawing.Size(108, 50)
        Me.pic貨車Ｅ2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic貨車Ｅ2.TabIndex = 358
        Me.pic貨車Ｅ2.TabStop = False
        '
        'pic貨車Ｅ1
        '
        Me.pic貨車Ｅ1.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｅ1.Location = New System.Drawing.Point(786, 0)
        Me.pic貨車Ｅ1.Name = "pic貨車Ｅ1"
        Me.pic貨車Ｅ1.Size = New System.Drawing.Size(108, 50)
        Me.pic貨車Ｅ1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic貨車Ｅ1.TabIndex = 357
        Me.pic貨車Ｅ1.TabStop = False
        '
        'pic貨車Ｄ2
        '
        Me.pic貨車Ｄ2.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｄ2.Location = New System.Drawing.Point(698, 0)
        Me.pic貨車Ｄ2.Name = "pic貨車Ｄ2"
        Me.pic貨車Ｄ2.Size = New System.Drawing.Size(88, 50)
        Me.pic貨車Ｄ2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic貨車Ｄ2.TabIndex = 356
        Me.pic貨車Ｄ2.TabStop = False
        '
        'pic貨車Ｄ1
        '
        Me.pic貨車Ｄ1.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｄ1.Location = New System.Drawing.Point(610, 0)
        Me.pic貨車Ｄ1.Name = "pic貨車Ｄ1"
        Me.pic貨車Ｄ1.Size = New System.Drawing.Size(88, 50)
        Me.pic貨車Ｄ1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic貨車Ｄ1.TabIndex = 355
        Me.pic貨車Ｄ1.TabStop = False
        '
        'pic貨車Ｃ2
        '
        Me.pic貨車Ｃ2.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｃ2.Location = New System.Drawing.Point(486, 0)
        Me.pic貨車Ｃ2.Name = "pic貨車Ｃ2"
        Me.pic貨車Ｃ2.Size = New System.Drawing.Size(124, 50)
        Me.pic貨車Ｃ2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic貨車Ｃ2.TabIndex = 354
        Me.pic貨車Ｃ2.TabStop = False
        '
        'pic貨車Ｃ1
        '
        Me.pic貨車Ｃ1.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｃ1.Location = New System.Drawing.Point(362, 0)
        Me.pic貨車Ｃ1.Name = "pic貨車Ｃ1"
        Me.pic貨車Ｃ1.Size = New System.Drawing.Size(124, 50)
        Me.pic貨車Ｃ1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic貨車Ｃ1.TabIndex = 353
        Me.pic貨車Ｃ1.TabStop = False
        '
        'pic貨車Ａ
        '
        Me.pic貨車Ａ.BackColor = System.Drawing.Color.White
        Me.pic貨車Ａ.Location = New System.Drawing.Point(132, 0)
        Me.pic貨車Ａ.Name = "pic貨車Ａ"
        Me.pic貨車Ａ.Size = New System.Drawing.Size(230, 50)
        Me.pic貨車Ａ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic貨車Ａ.TabIndex = 352
        Me.pic貨車Ａ.TabStop = False
        '
        'picDD00
        '
        Me.picDD00.Location = New System.Drawing.Point(10, 0)
        Me.picDD00.Name = "picDD00"
        Me.picDD00.Size = New System.Drawing.Size(122, 50)
        Me.picDD00.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picDD00.TabIndex = 351
        Me.picDD00.TabStop = False
        '
        'timパネル効果音
        '
        Me.timパネル効果音.Interval = 5000
        '
        'lblちょっと待って下
        '
        Me.lblちょっと待って下.Font = New System.Drawing.Font("ＭＳ 明朝", 48.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblちょっと待って下.ForeColor = System.Drawing.Color.Red
        Me.lblちょっと待って下.Location = New System.Drawing.Point(120, 90)
        Me.lblちょっと待って下.Name = "lblちょっと待って下"
        Me.lblちょっと待って下.Size = New System.Drawing.Size(615, 560)
        Me.lblちょっと待って下.TabIndex = 29
        Me.lblちょっと待って下.Text = "準備しています。 ちょっと待ってね。　　　　　 Getting ready.  Wait a sec. 　　　　　　　　　Locomo70"
        Me.lblちょっと待って下.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblちょっと待って上
        '
        Me.lblちょっと待って上.BackColor = System.Drawing.Color.Transparent
        Me.lblちょっと待って上.Font = New System.Drawing.Font("ＭＳ 明朝", 48.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblちょっと待って上.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.lblちょっと待って上.Location = New System.Drawing.Point(120, 90)
        Me.lblちょっと待って上.Name = "lblちょっと待って上"
        Me.lblちょっと待って上.Size = New System.Drawing.Size(615, 555)
        Me.lblちょっと待って上.TabIndex = 30
        Me.lblちょっと待って上.Text = "準備しています。 ちょっと待ってね。　　　　　 Getting ready.  Wait a sec. 　　　　　　　　　Locomo70"
        Me.lblちょっと待って上.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmOpening
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1215, 522)
        Me.Controls.Add(Me.pan蒸気機関車)
        Me.Controls.Add(Me.lblちょっと待って上)
        Me.Controls.Add(Me.lblちょっと待って下)
        Me.Controls.Add(Me.pan気動機関車)
        Me.Controls.Add(Me.pan電気機関車)
        Me.Controls.Add(Me.panゆふいん)
        Me.Controls.Add(Me.pan新幹線)
        Me.Controls.Add(Me.picバラストセット)
        Me.Controls.Add(Me.panこだま)
        Me.Controls.Add(Me.picTrains)
        Me.Controls.Add(Me.picTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(300, 0)
        Me.Name = "frmOpening"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Locomo70"
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTrains, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panこだま.ResumeLayout(False)
        CType(Me.picこだまＥ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picこだまＤ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picこだまＣ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picこだまＢ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picこだまＡ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picバラストセット, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan新幹線.ResumeLayout(False)
        CType(Me.pic新幹線Ｅ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic新幹線Ｄ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic新幹線Ｃ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic新幹線Ｂ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic新幹線Ａ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panゆふいん.ResumeLayout(False)
        CType(Me.picゆふいんの森Ｄ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picゆふいんの森Ｂ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picゆふいんの森Ｃ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picゆふいんの森Ａ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan蒸気機関車.ResumeLayout(False)
        CType(Me.pic排煙原本c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic排気原本b3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic最後尾, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic食堂車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic寝台車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic電源車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSL00a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan電気機関車.ResumeLayout(False)
        CType(Me.pic連結幌3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic連結幌2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic連結幌1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic客車Ｇ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic客車Ｇ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic客車Ｆ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic客車Ｆ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picED00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan気動機関車.ResumeLayout(False)
        CType(Me.pic貨車Ｊ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｇ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｅ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｅ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｄ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｄ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｃ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｃ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ａ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDD00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents timOpening As System.Windows.Forms.Timer
    Friend WithEvents picTitle As System.Windows.Forms.PictureBox
    Friend WithEvents picTrains As System.Windows.Forms.PictureBox
    Friend WithEvents panこだま As System.Windows.Forms.Panel
    Friend WithEvents picこだまＡ As System.Windows.Forms.PictureBox
    Friend WithEvents picこだまＢ As System.Windows.Forms.PictureBox
    Friend WithEvents picこだまＣ As System.Windows.Forms.PictureBox
    Friend WithEvents picこだまＥ As System.Windows.Forms.PictureBox
    Friend WithEvents picこだまＤ As System.Windows.Forms.PictureBox
    Friend WithEvents picバラストセット As System.Windows.Forms.PictureBox
    Friend WithEvents pan新幹線 As System.Windows.Forms.Panel
    Friend WithEvents panゆふいん As System.Windows.Forms.Panel
    Friend WithEvents pic新幹線Ａ As System.Windows.Forms.PictureBox
    Friend WithEvents pic新幹線Ｂ As System.Windows.Forms.PictureBox
    Friend WithEvents pic新幹線Ｃ As System.Windows.Forms.PictureBox
    Friend WithEvents pic新幹線Ｄ As System.Windows.Forms.PictureBox
    Friend WithEvents pic新幹線Ｅ As System.Windows.Forms.PictureBox
    Friend WithEvents picゆふいんの森Ａ As System.Windows.Forms.PictureBox
    Friend WithEvents picゆふいんの森Ｂ As System.Windows.Forms.PictureBox
    Friend WithEvents picゆふいんの森Ｃ As System.Windows.Forms.PictureBox
    Friend WithEvents picゆふいんの森Ｄ As System.Windows.Forms.PictureBox
    Friend WithEvents pan蒸気機関車 As System.Windows.Forms.Panel
    Friend WithEvents pan電気機関車 As System.Windows.Forms.Panel
    Friend WithEvents pic電源車 As System.Windows.Forms.PictureBox
    Friend WithEvents pic寝台車 As System.Windows.Forms.PictureBox
    Friend WithEvents pic食堂車 As System.Windows.Forms.PictureBox
    Friend WithEvents pic最後尾 As System.Windows.Forms.PictureBox
    Friend WithEvents picED00 As System.Windows.Forms.PictureBox
    Friend WithEvents pic客車Ｆ2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic客車Ｆ1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic客車Ｇ2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic客車Ｇ1 As System.Windows.Forms.PictureBox
    Friend WithEvents pan気動機関車 As System.Windows.Forms.Panel
    Friend WithEvents picDD00 As System.Windows.Forms.PictureBox
    Friend WithEvents pic貨車Ａ As System.Windows.Forms.PictureBox
    Friend WithEvents pic貨車Ｃ2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic貨車Ｃ1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic貨車Ｄ2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic貨車Ｄ1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic貨車Ｅ2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic貨車Ｅ1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic貨車Ｇ As System.Windows.Forms.PictureBox
    Friend WithEvents pic貨車Ｊ As System.Windows.Forms.PictureBox
    Friend WithEvents picSL00a As System.Windows.Forms.PictureBox
    Friend WithEvents pic連結幌3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic連結幌2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic連結幌1 As System.Windows.Forms.PictureBox
    Friend WithEvents timパネル効果音 As System.Windows.Forms.Timer
    Friend WithEvents lblちょっと待って下 As System.Windows.Forms.Label
    Friend WithEvents lblちょっと待って上 As System.Windows.Forms.Label
    Friend WithEvents pic排気原本b3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic排煙原本c As System.Windows.Forms.PictureBox
End Class
