<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRoadL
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRoadL))
        Me.pic原本車左00 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左01 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左02 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左03 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左04 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左05 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左06 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左07 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左08 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左09 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左10 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左11 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左12 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左13 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左14 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左15 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左16 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左17 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左18 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左19 = New System.Windows.Forms.PictureBox()
        Me.pic原本車左20 = New System.Windows.Forms.PictureBox()
        Me.pic車左00 = New System.Windows.Forms.PictureBox()
        Me.pic車左01 = New System.Windows.Forms.PictureBox()
        Me.pic車左02 = New System.Windows.Forms.PictureBox()
        Me.pic車左03 = New System.Windows.Forms.PictureBox()
        Me.pic車左04 = New System.Windows.Forms.PictureBox()
        Me.pic車左05 = New System.Windows.Forms.PictureBox()
        Me.pic車左06 = New System.Windows.Forms.PictureBox()
        Me.pic車左07 = New System.Windows.Forms.PictureBox()
        Me.pic車左08 = New System.Windows.Forms.PictureBox()
        Me.pic車左09 = New System.Windows.Forms.PictureBox()
        Me.pic車左10 = New System.Windows.Forms.PictureBox()
        Me.pic車左空白 = New System.Windows.Forms.PictureBox()
        Me.tim車左運行 = New System.Windows.Forms.Timer(Me.components)
        Me.pic車地下道左口 = New System.Windows.Forms.PictureBox()
        Me.pic車地下道右口 = New System.Windows.Forms.PictureBox()
        Me.pic車左11 = New System.Windows.Forms.PictureBox()
        Me.pic車左12 = New System.Windows.Forms.PictureBox()
        Me.pic車左13 = New System.Windows.Forms.PictureBox()
        Me.pic車左14 = New System.Windows.Forms.PictureBox()
        Me.pic車左15 = New System.Windows.Forms.PictureBox()
        CType(Me.pic原本車左00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車左20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左空白, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車地下道左口, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車地下道右口, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車左15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pic原本車左00
        '
        Me.pic原本車左00.BackColor = System.Drawing.Color.Red
        Me.pic原本車左00.Location = New System.Drawing.Point(-9, 216)
        Me.pic原本車左00.Name = "pic原本車左00"
        Me.pic原本車左00.Size = New System.Drawing.Size(15, 85)
        Me.pic原本車左00.TabIndex = 0
        Me.pic原本車左00.TabStop = False
        '
        'pic原本車左01
        '
        Me.pic原本車左01.Image = CType(resources.GetObject("pic原本車左01.Image"), System.Drawing.Image)
        Me.pic原本車左01.Location = New System.Drawing.Point(12, 216)
        Me.pic原本車左01.Name = "pic原本車左01"
        Me.pic原本車左01.Size = New System.Drawing.Size(299, 85)
        Me.pic原本車左01.TabIndex = 1
        Me.pic原本車左01.TabStop = False
        '
        'pic原本車左02
        '
        Me.pic原本車左02.Image = CType(resources.GetObject("pic原本車左02.Image"), System.Drawing.Image)
        Me.pic原本車左02.Location = New System.Drawing.Point(317, 216)
        Me.pic原本車左02.Name = "pic原本車左02"
        Me.pic原本車左02.Size = New System.Drawing.Size(148, 85)
        Me.pic原本車左02.TabIndex = 2
        Me.pic原本車左02.TabStop = False
        '
        'pic原本車左03
        '
        Me.pic原本車左03.Image = CType(resources.GetObject("pic原本車左03.Image"), System.Drawing.Image)
        Me.pic原本車左03.Location = New System.Drawing.Point(471, 216)
        Me.pic原本車左03.Name = "pic原本車左03"
        Me.pic原本車左03.Size = New System.Drawing.Size(105, 85)
        Me.pic原本車左03.TabIndex = 3
        Me.pic原本車左03.TabStop = False
        '
        'pic原本車左04
        '
        Me.pic原本車左04.Image = CType(resources.GetObject("pic原本車左04.Image"), System.Drawing.Image)
        Me.pic原本車左04.Location = New System.Drawing.Point(583, 216)
        Me.pic原本車左04.Name = "pic原本車左04"
        Me.pic原本車左04.Size = New System.Drawing.Size(113, 85)
        Me.pic原本車左04.TabIndex = 4
        Me.pic原本車左04.TabStop = False
        '
        'pic原本車左05
        '
        Me.pic原本車左05.Image = CType(resources.GetObject("pic原本車左05.Image"), System.Drawing.Image)
        Me.pic原本車左05.Location = New System.Drawing.Point(702, 216)
        Me.pic原本車左05.Name = "pic原本車左05"
        Me.pic原本車左05.Size = New System.Drawing.Size(137, 85)
        Me.pic原本車左05.TabIndex = 5
        Me.pic原本車左05.TabStop = False
        '
        'pic原本車左06
        '
        Me.pic原本車左06.Image = CType(resources.GetObject("pic原本車左06.Image"), System.Drawing.Image)
        Me.pic原本車左06.Location = New System.Drawing.Point(845, 216)
        Me.pic原本車左06.Name = "pic原本車左06"
        Me.pic原本車左06.Size = New System.Drawing.Size(117, 85)
        Me.pic原本車左06.TabIndex = 6
        Me.pic原本車左06.TabStop = False
        '
        'pic原本車左07
        '
        Me.pic原本車左07.Image = CType(resources.GetObject("pic原本車左07.Image"), System.Drawing.Image)
        Me.pic原本車左07.Location = New System.Drawing.Point(972, 216)
        Me.pic原本車左07.Name = "pic原本車左07"
        Me.pic原本車左07.Size = New System.Drawing.Size(107, 85)
        Me.pic原本車左07.TabIndex = 7
        Me.pic原本車左07.TabStop = False
        '
        'pic原本車左08
        '
        Me.pic原本車左08.Image = CType(resources.GetObject("pic原本車左08.Image"), System.Drawing.Image)
        Me.pic原本車左08.Location = New System.Drawing.Point(1091, 216)
        Me.pic原本車左08.Name = "pic原本車左08"
        Me.pic原本車左08.Size = New System.Drawing.Size(137, 85)
        Me.pic原本車左08.TabIndex = 8
        Me.pic原本車左08.TabStop = False
        '
        'pic原本車左09
        '
        Me.pic原本車左09.Image = CType(resources.GetObject("pic原本車左09.Image"), System.Drawing.Image)
        Me.pic原本車左09.Location = New System.Drawing.Point(1234, 216)
        Me.pic原本車左09.Name = "pic原本車左09"
        Me.pic原本車左09.Size = New System.Drawing.Size(200, 85)
        Me.pic原本車左09.TabIndex = 9
        Me.pic原本車左09.TabStop = False
        '
        'pic原本車左10
        '
        Me.pic原本車左10.Image = CType(resources.GetObject("pic原本車左10.Image"), System.Drawing.Image)
        Me.pic原本車左10.Location = New System.Drawing.Point(1440, 216)
        Me.pic原本車左10.Name = "pic原本車左10"
        Me.pic原本車左10.Size = New System.Drawing.Size(152, 85)
        Me.pic原本車左10.TabIndex = 10
        Me.pic原本車左10.TabStop = False
        '
        'pic原本車左11
        '
        Me.pic原本車左11.Image = CType(resources.GetObject("pic原本車左11.Image"), System.Drawing.Image)
        Me.pic原本車左11.Location = New System.Drawing.Point(-9, 307)
        Me.pic原本車左11.Name = "pic原本車左11"
        Me.pic原本車左11.Size = New System.Drawing.Size(149, 85)
        Me.pic原本車左11.TabIndex = 11
        Me.pic原本車左11.TabStop = False
        '
        'pic原本車左12
        '
        Me.pic原本車左12.Image = CType(resources.GetObject("pic原本車左12.Image"), System.Drawing.Image)
        Me.pic原本車左12.Location = New System.Drawing.Point(150, 307)
        Me.pic原本車左12.Name = "pic原本車左12"
        Me.pic原本車左12.Size = New System.Drawing.Size(182, 85)
        Me.pic原本車左12.TabIndex = 22
        Me.pic原本車左12.TabStop = False
        '
        'pic原本車左13
        '
        Me.pic原本車左13.Image = CType(resources.GetObject("pic原本車左13.Image"), System.Drawing.Image)
        Me.pic原本車左13.Location = New System.Drawing.Point(342, 307)
        Me.pic原本車左13.Name = "pic原本車左13"
        Me.pic原本車左13.Size = New System.Drawing.Size(78, 85)
        Me.pic原本車左13.TabIndex = 21
        Me.pic原本車左13.TabStop = False
        '
        'pic原本車左14
        '
        Me.pic原本車左14.Location = New System.Drawing.Point(430, 307)
        Me.pic原本車左14.Name = "pic原本車左14"
        Me.pic原本車左14.Size = New System.Drawing.Size(100, 85)
        Me.pic原本車左14.TabIndex = 20
        Me.pic原本車左14.TabStop = False
        '
        'pic原本車左15
        '
        Me.pic原本車左15.Location = New System.Drawing.Point(540, 307)
        Me.pic原本車左15.Name = "pic原本車左15"
        Me.pic原本車左15.Size = New System.Drawing.Size(100, 85)
        Me.pic原本車左15.TabIndex = 19
        Me.pic原本車左15.TabStop = False
        '
        'pic原本車左16
        '
        Me.pic原本車左16.Location = New System.Drawing.Point(650, 307)
        Me.pic原本車左16.Name = "pic原本車左16"
        Me.pic原本車左16.Size = New System.Drawing.Size(100, 85)
        Me.pic原本車左16.TabIndex = 18
        Me.pic原本車左16.TabStop = False
        '
        'pic原本車左17
        '
        Me.pic原本車左17.Location = New System.Drawing.Point(760, 307)
        Me.pic原本車左17.Name = "pic原本車左17"
        Me.pic原本車左17.Size = New System.Drawing.Size(100, 85)
        Me.pic原本車左17.TabIndex = 17
        Me.pic原本車左17.TabStop = False
        '
        'pic原本車左18
        '
        Me.pic原本車左18.Location = New System.Drawing.Point(870, 307)
        Me.pic原本車左18.Name = "pic原本車左18"
        Me.pic原本車左18.Size = New System.Drawing.Size(100, 85)
        Me.pic原本車左18.TabIndex = 16
        Me.pic原本車左18.TabStop = False
        '
        'pic原本車左19
        '
        Me.pic原本車左19.Location = New System.Drawing.Point(980, 307)
        Me.pic原本車左19.Name = "pic原本車左19"
        Me.pic原本車左19.Size = New System.Drawing.Size(100, 85)
        Me.pic原本車左19.TabIndex = 15
        Me.pic原本車左19.TabStop = False
        '
        'pic原本車左20
        '
        Me.pic原本車左20.Location = New System.Drawing.Point(1091, 307)
        Me.pic原本車左20.Name = "pic原本車左20"
        Me.pic原本車左20.Size = New System.Drawing.Size(100, 85)
        Me.pic原本車左20.TabIndex = 14
        Me.pic原本車左20.TabStop = False
        '
        'pic車左00
        '
        Me.pic車左00.Location = New System.Drawing.Point(-9, 125)
        Me.pic車左00.Name = "pic車左00"
        Me.pic車左00.Size = New System.Drawing.Size(15, 85)
        Me.pic車左00.TabIndex = 23
        Me.pic車左00.TabStop = False
        '
        'pic車左01
        '
        Me.pic車左01.Location = New System.Drawing.Point(12, 125)
        Me.pic車左01.Name = "pic車左01"
        Me.pic車左01.Size = New System.Drawing.Size(100, 85)
        Me.pic車左01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車左01.TabIndex = 24
        Me.pic車左01.TabStop = False
        '
        'pic車左02
        '
        Me.pic車左02.Location = New System.Drawing.Point(122, 125)
        Me.pic車左02.Name = "pic車左02"
        Me.pic車左02.Size = New System.Drawing.Size(100, 85)
        Me.pic車左02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車左02.TabIndex = 25
        Me.pic車左02.TabStop = False
        '
        'pic車左03
        '
        Me.pic車左03.Location = New System.Drawing.Point(232, 125)
        Me.pic車左03.Name = "pic車左03"
        Me.pic車左03.Size = New System.Drawing.Size(100, 85)
        Me.pic車左03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車左03.TabIndex = 26
        Me.pic車左03.TabStop = False
        '
        'pic車左04
        '
        Me.pic車左04.Location = New System.Drawing.Point(342, 125)
        Me.pic車左04.Name = "pic車左04"
        Me.pic車左04.Size = New System.Drawing.Size(100, 85)
        Me.pic車左04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車左04.TabIndex = 27
        Me.pic車左04.TabStop = False
        '
        'pic車左05
        '
        Me.pic車左05.Location = New System.Drawing.Point(452, 125)
        Me.pic車左05.Name = "pic車左05"
        Me.pic車左05.Size = New System.Drawing.Size(100, 85)
        Me.pic車左05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車左05.TabIndex = 28
        Me.pic車左05.TabStop = False
        '
        'pic車左06
        '
        Me.pic車左06.Location = New System.Drawing.Point(562, 125)
        Me.pic車左06.Name = "pic車左06"
        Me.pic車左06.Size = New System.Drawing.Size(100, 85)
        Me.pic車左06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車左06.TabIndex = 29
        Me.pic車左06.TabStop = False
        '
        'pic車左07
        '
        Me.pic車左07.Location = New System.Drawing.Point(672, 125)
        Me.pic車左07.Name = "pic車左07"
        Me.pic車左07.Size = New System.Drawing.Size(100, 85)
        Me.pic車左07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車左07.TabIndex = 30
        Me.pic車左07.TabStop = False
        '
        'pic車左08
        '
        Me.pic車左08.Location = New System.Drawing.Point(782, 125)
        Me.pic車左08.Name = "pic車左08"
        Me.pic車左08.Size = New System.Drawing.Size(100, 85)
        Me.pic車左08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車左08.TabIndex = 31
        Me.pic車左08.TabStop = False
        '
        'pic車左09
        '
        Me.pic車左09.Location = New System.Drawing.Point(892, 125)
        Me.pic車左09.Name = "pic車左09"
        Me.pic車左09.Size = New System.Drawing.Size(100, 85)
        Me.pic車左09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車左09.TabIndex = 32
        Me.pic車左09.TabStop = False
        '
        'pic車左10
        '
        Me.pic車左10.Location = New System.Drawing.Point(1002, 125)
        Me.pic車左10.Name = "pic車左10"
        Me.pic車左10.Size = New System.Drawing.Size(100, 85)
        Me.pic車左10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車左10.TabIndex = 33
        Me.pic車左10.TabStop = False
        '
        'pic車左空白
        '
        Me.pic車左空白.BackColor = System.Drawing.Color.White
        Me.pic車左空白.Image = CType(resources.GetObject("pic車左空白.Image"), System.Drawing.Image)
        Me.pic車左空白.Location = New System.Drawing.Point(1205, 307)
        Me.pic車左空白.Name = "pic車左空白"
        Me.pic車左空白.Size = New System.Drawing.Size(10, 85)
        Me.pic車左空白.TabIndex = 35
        Me.pic車左空白.TabStop = False
        '
        'tim車左運行
        '
        Me.tim車左運行.Interval = 40
        '
        'pic車地下道左口
        '
        Me.pic車地下道左口.BackColor = System.Drawing.Color.White
        Me.pic車地下道左口.Image = CType(resources.GetObject("pic車地下道左口.Image"), System.Drawing.Image)
        Me.pic車地下道左口.Location = New System.Drawing.Point(0, 35)
        Me.pic車地下道左口.Name = "pic車地下道左口"
        Me.pic車地下道左口.Size = New System.Drawing.Size(200, 50)
        Me.pic車地下道左口.TabIndex = 36
        Me.pic車地下道左口.TabStop = False
        Me.pic車地下道左口.Visible = False
        '
        'pic車地下道右口
        '
        Me.pic車地下道右口.BackColor = System.Drawing.Color.White
        Me.pic車地下道右口.Image = CType(resources.GetObject("pic車地下道右口.Image"), System.Drawing.Image)
        Me.pic車地下道右口.Location = New System.Drawing.Point(1472, 35)
        Me.pic車地下道右口.Name = "pic車地下道右口"
        Me.pic車地下道右口.Size = New System.Drawing.Size(200, 50)
        Me.pic車地下道右口.TabIndex = 37
        Me.pic車地下道右口.TabStop = False
        Me.pic車地下道右口.Visible = False
        '
        'pic車左11
        '
        Me.pic車左11.Location = New System.Drawing.Point(1113, 125)
        Me.pic車左11.Name = "pic車左11"
        Me.pic車左11.Size = New System.Drawing.Size(100, 85)
        Me.pic車左11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車左11.TabIndex = 38
        Me.pic車左11.TabStop = False
        '
        'pic車左12
        '
        Me.pic車左12.Location = New System.Drawing.Point(1227, 125)
        Me.pic車左12.Name = "pic車左12"
        Me.pic車左12.Size = New System.Drawing.Size(100, 85)
        Me.pic車左12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車左12.TabIndex = 39
        Me.pic車左12.TabStop = False
        '
        'pic車左13
        '
        Me.pic車左13.Location = New System.Drawing.Point(1340, 125)
        Me.pic車左13.Name = "pic車左13"
        Me.pic車左13.Size = New System.Drawing.Size(100, 85)
        Me.pic車左13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車左13.TabIndex = 40
        Me.pic車左13.TabStop = False
        '
        'pic車左14
        '
        Me.pic車左14.Location = New System.Drawing.Point(1457, 125)
        Me.pic車左14.Name = "pic車左14"
        Me.pic車左14.Size = New System.Drawing.Size(100, 85)
        Me.pic車左14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車左14.TabIndex = 41
        Me.pic車左14.TabStop = False
        '
        'pic車左15
        '
        Me.pic車左15.Location = New System.Drawing.Point(1572, 125)
        Me.pic車左15.Name = "pic車左15"
        Me.pic車左15.Size = New System.Drawing.Size(100, 85)
        Me.pic車左15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車左15.TabIndex = 42
        Me.pic車左15.TabStop = False
        '
        'frmRoadL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(42, 41)
        Me.Controls.Add(Me.pic車地下道右口)
        Me.Controls.Add(Me.pic車地下道左口)
        Me.Controls.Add(Me.pic車左空白)
        Me.Controls.Add(Me.pic原本車左12)
        Me.Controls.Add(Me.pic原本車左13)
        Me.Controls.Add(Me.pic原本車左14)
        Me.Controls.Add(Me.pic原本車左15)
        Me.Controls.Add(Me.pic原本車左16)
        Me.Controls.Add(Me.pic原本車左17)
        Me.Controls.Add(Me.pic原本車左18)
        Me.Controls.Add(Me.pic原本車左19)
        Me.Controls.Add(Me.pic原本車左20)
        Me.Controls.Add(Me.pic原本車左11)
        Me.Controls.Add(Me.pic原本車左10)
        Me.Controls.Add(Me.pic原本車左09)
        Me.Controls.Add(Me.pic原本車左08)
        Me.Controls.Add(Me.pic原本車左07)
        Me.Controls.Add(Me.pic原本車左06)
        Me.Controls.Add(Me.pic原本車左05)
        Me.Controls.Add(Me.pic原本車左04)
        Me.Controls.Add(Me.pic原本車左03)
        Me.Controls.Add(Me.pic原本車左02)
        Me.Controls.Add(Me.pic原本車左01)
        Me.Controls.Add(Me.pic原本車左00)
        Me.Controls.Add(Me.pic車左15)
        Me.Controls.Add(Me.pic車左14)
        Me.Controls.Add(Me.pic車左13)
        Me.Controls.Add(Me.pic車左12)
        Me.Controls.Add(Me.pic車左11)
        Me.Controls.Add(Me.pic車左10)
        Me.Controls.Add(Me.pic車左09)
        Me.Controls.Add(Me.pic車左08)
        Me.Controls.Add(Me.pic車左07)
        Me.Controls.Add(Me.pic車左06)
        Me.Controls.Add(Me.pic車左05)
        Me.Controls.Add(Me.pic車左04)
        Me.Controls.Add(Me.pic車左03)
        Me.Controls.Add(Me.pic車左02)
        Me.Controls.Add(Me.pic車左01)
        Me.Controls.Add(Me.pic車左00)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmRoadL"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "RoadL"
        CType(Me.pic原本車左00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車左20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左空白, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車地下道左口, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車地下道右口, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車左15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pic原本車左00 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左04 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左05 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左06 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左07 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左08 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左09 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左12 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左15 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左16 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左17 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左18 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左19 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車左20 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左00 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左04 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左05 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左06 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左07 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左08 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左09 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左空白 As System.Windows.Forms.PictureBox
    Friend WithEvents tim車左運行 As System.Windows.Forms.Timer
    Friend WithEvents pic車地下道左口 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車地下道右口 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左12 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車左15 As System.Windows.Forms.PictureBox
End Class
