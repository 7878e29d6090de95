<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRoadR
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRoadR))
        Me.pic車右10 = New System.Windows.Forms.PictureBox()
        Me.pic車右09 = New System.Windows.Forms.PictureBox()
        Me.pic車右08 = New System.Windows.Forms.PictureBox()
        Me.pic車右07 = New System.Windows.Forms.PictureBox()
        Me.pic車右06 = New System.Windows.Forms.PictureBox()
        Me.pic車右05 = New System.Windows.Forms.PictureBox()
        Me.pic車右04 = New System.Windows.Forms.PictureBox()
        Me.pic車右03 = New System.Windows.Forms.PictureBox()
        Me.pic車右02 = New System.Windows.Forms.PictureBox()
        Me.pic車右01 = New System.Windows.Forms.PictureBox()
        Me.pic車右00 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右12 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右13 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右14 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右15 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右16 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右17 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右11 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右07 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右06 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右05 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右04 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右03 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右02 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右01 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右00 = New System.Windows.Forms.PictureBox()
        Me.pic車右空白 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右18 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右19 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右20 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右10 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右09 = New System.Windows.Forms.PictureBox()
        Me.pic原本車右08 = New System.Windows.Forms.PictureBox()
        Me.tim車右運行 = New System.Windows.Forms.Timer(Me.components)
        Me.pic車右11 = New System.Windows.Forms.PictureBox()
        Me.pic車右12 = New System.Windows.Forms.PictureBox()
        Me.pic車右13 = New System.Windows.Forms.PictureBox()
        Me.pic車右14 = New System.Windows.Forms.PictureBox()
        Me.pic車右15 = New System.Windows.Forms.PictureBox()
        CType(Me.pic車右10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右空白, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic原本車右08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車右15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pic車右10
        '
        Me.pic車右10.Location = New System.Drawing.Point(1002, 89)
        Me.pic車右10.Name = "pic車右10"
        Me.pic車右10.Size = New System.Drawing.Size(100, 85)
        Me.pic車右10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車右10.TabIndex = 62
        Me.pic車右10.TabStop = False
        '
        'pic車右09
        '
        Me.pic車右09.Location = New System.Drawing.Point(892, 89)
        Me.pic車右09.Name = "pic車右09"
        Me.pic車右09.Size = New System.Drawing.Size(100, 85)
        Me.pic車右09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車右09.TabIndex = 61
        Me.pic車右09.TabStop = False
        '
        'pic車右08
        '
        Me.pic車右08.Location = New System.Drawing.Point(782, 89)
        Me.pic車右08.Name = "pic車右08"
        Me.pic車右08.Size = New System.Drawing.Size(100, 85)
        Me.pic車右08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車右08.TabIndex = 60
        Me.pic車右08.TabStop = False
        '
        'pic車右07
        '
        Me.pic車右07.Location = New System.Drawing.Point(672, 89)
        Me.pic車右07.Name = "pic車右07"
        Me.pic車右07.Size = New System.Drawing.Size(100, 85)
        Me.pic車右07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車右07.TabIndex = 59
        Me.pic車右07.TabStop = False
        '
        'pic車右06
        '
        Me.pic車右06.Location = New System.Drawing.Point(562, 89)
        Me.pic車右06.Name = "pic車右06"
        Me.pic車右06.Size = New System.Drawing.Size(100, 85)
        Me.pic車右06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車右06.TabIndex = 58
        Me.pic車右06.TabStop = False
        '
        'pic車右05
        '
        Me.pic車右05.Location = New System.Drawing.Point(452, 89)
        Me.pic車右05.Name = "pic車右05"
        Me.pic車右05.Size = New System.Drawing.Size(100, 85)
        Me.pic車右05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車右05.TabIndex = 57
        Me.pic車右05.TabStop = False
        '
        'pic車右04
        '
        Me.pic車右04.Location = New System.Drawing.Point(342, 89)
        Me.pic車右04.Name = "pic車右04"
        Me.pic車右04.Size = New System.Drawing.Size(100, 85)
        Me.pic車右04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車右04.TabIndex = 56
        Me.pic車右04.TabStop = False
        '
        'pic車右03
        '
        Me.pic車右03.Location = New System.Drawing.Point(232, 89)
        Me.pic車右03.Name = "pic車右03"
        Me.pic車右03.Size = New System.Drawing.Size(100, 85)
        Me.pic車右03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車右03.TabIndex = 55
        Me.pic車右03.TabStop = False
        '
        'pic車右02
        '
        Me.pic車右02.Location = New System.Drawing.Point(122, 89)
        Me.pic車右02.Name = "pic車右02"
        Me.pic車右02.Size = New System.Drawing.Size(100, 85)
        Me.pic車右02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車右02.TabIndex = 54
        Me.pic車右02.TabStop = False
        '
        'pic車右01
        '
        Me.pic車右01.Location = New System.Drawing.Point(12, 89)
        Me.pic車右01.Name = "pic車右01"
        Me.pic車右01.Size = New System.Drawing.Size(100, 85)
        Me.pic車右01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車右01.TabIndex = 53
        Me.pic車右01.TabStop = False
        '
        'pic車右00
        '
        Me.pic車右00.Location = New System.Drawing.Point(-9, 89)
        Me.pic車右00.Name = "pic車右00"
        Me.pic車右00.Size = New System.Drawing.Size(15, 85)
        Me.pic車右00.TabIndex = 52
        Me.pic車右00.TabStop = False
        '
        'pic原本車右12
        '
        Me.pic原本車右12.Image = CType(resources.GetObject("pic原本車右12.Image"), System.Drawing.Image)
        Me.pic原本車右12.Location = New System.Drawing.Point(179, 271)
        Me.pic原本車右12.Name = "pic原本車右12"
        Me.pic原本車右12.Size = New System.Drawing.Size(182, 85)
        Me.pic原本車右12.TabIndex = 51
        Me.pic原本車右12.TabStop = False
        '
        'pic原本車右13
        '
        Me.pic原本車右13.Image = CType(resources.GetObject("pic原本車右13.Image"), System.Drawing.Image)
        Me.pic原本車右13.Location = New System.Drawing.Point(367, 271)
        Me.pic原本車右13.Name = "pic原本車右13"
        Me.pic原本車右13.Size = New System.Drawing.Size(78, 85)
        Me.pic原本車右13.TabIndex = 50
        Me.pic原本車右13.TabStop = False
        '
        'pic原本車右14
        '
        Me.pic原本車右14.Location = New System.Drawing.Point(452, 271)
        Me.pic原本車右14.Name = "pic原本車右14"
        Me.pic原本車右14.Size = New System.Drawing.Size(100, 85)
        Me.pic原本車右14.TabIndex = 49
        Me.pic原本車右14.TabStop = False
        '
        'pic原本車右15
        '
        Me.pic原本車右15.Location = New System.Drawing.Point(558, 271)
        Me.pic原本車右15.Name = "pic原本車右15"
        Me.pic原本車右15.Size = New System.Drawing.Size(100, 85)
        Me.pic原本車右15.TabIndex = 48
        Me.pic原本車右15.TabStop = False
        '
        'pic原本車右16
        '
        Me.pic原本車右16.Location = New System.Drawing.Point(664, 271)
        Me.pic原本車右16.Name = "pic原本車右16"
        Me.pic原本車右16.Size = New System.Drawing.Size(100, 85)
        Me.pic原本車右16.TabIndex = 47
        Me.pic原本車右16.TabStop = False
        '
        'pic原本車右17
        '
        Me.pic原本車右17.Location = New System.Drawing.Point(770, 271)
        Me.pic原本車右17.Name = "pic原本車右17"
        Me.pic原本車右17.Size = New System.Drawing.Size(100, 85)
        Me.pic原本車右17.TabIndex = 46
        Me.pic原本車右17.TabStop = False
        '
        'pic原本車右11
        '
        Me.pic原本車右11.Image = CType(resources.GetObject("pic原本車右11.Image"), System.Drawing.Image)
        Me.pic原本車右11.Location = New System.Drawing.Point(-9, 271)
        Me.pic原本車右11.Name = "pic原本車右11"
        Me.pic原本車右11.Size = New System.Drawing.Size(182, 85)
        Me.pic原本車右11.TabIndex = 45
        Me.pic原本車右11.TabStop = False
        '
        'pic原本車右07
        '
        Me.pic原本車右07.Image = CType(resources.GetObject("pic原本車右07.Image"), System.Drawing.Image)
        Me.pic原本車右07.Location = New System.Drawing.Point(949, 180)
        Me.pic原本車右07.Name = "pic原本車右07"
        Me.pic原本車右07.Size = New System.Drawing.Size(115, 85)
        Me.pic原本車右07.TabIndex = 44
        Me.pic原本車右07.TabStop = False
        '
        'pic原本車右06
        '
        Me.pic原本車右06.Image = CType(resources.GetObject("pic原本車右06.Image"), System.Drawing.Image)
        Me.pic原本車右06.Location = New System.Drawing.Point(835, 180)
        Me.pic原本車右06.Name = "pic原本車右06"
        Me.pic原本車右06.Size = New System.Drawing.Size(108, 85)
        Me.pic原本車右06.TabIndex = 43
        Me.pic原本車右06.TabStop = False
        '
        'pic原本車右05
        '
        Me.pic原本車右05.Image = CType(resources.GetObject("pic原本車右05.Image"), System.Drawing.Image)
        Me.pic原本車右05.Location = New System.Drawing.Point(710, 180)
        Me.pic原本車右05.Name = "pic原本車右05"
        Me.pic原本車右05.Size = New System.Drawing.Size(119, 85)
        Me.pic原本車右05.TabIndex = 42
        Me.pic原本車右05.TabStop = False
        '
        'pic原本車右04
        '
        Me.pic原本車右04.Image = CType(resources.GetObject("pic原本車右04.Image"), System.Drawing.Image)
        Me.pic原本車右04.Location = New System.Drawing.Point(583, 180)
        Me.pic原本車右04.Name = "pic原本車右04"
        Me.pic原本車右04.Size = New System.Drawing.Size(121, 85)
        Me.pic原本車右04.TabIndex = 41
        Me.pic原本車右04.TabStop = False
        '
        'pic原本車右03
        '
        Me.pic原本車右03.Image = CType(resources.GetObject("pic原本車右03.Image"), System.Drawing.Image)
        Me.pic原本車右03.Location = New System.Drawing.Point(471, 180)
        Me.pic原本車右03.Name = "pic原本車右03"
        Me.pic原本車右03.Size = New System.Drawing.Size(105, 85)
        Me.pic原本車右03.TabIndex = 40
        Me.pic原本車右03.TabStop = False
        '
        'pic原本車右02
        '
        Me.pic原本車右02.Image = CType(resources.GetObject("pic原本車右02.Image"), System.Drawing.Image)
        Me.pic原本車右02.Location = New System.Drawing.Point(317, 180)
        Me.pic原本車右02.Name = "pic原本車右02"
        Me.pic原本車右02.Size = New System.Drawing.Size(148, 85)
        Me.pic原本車右02.TabIndex = 39
        Me.pic原本車右02.TabStop = False
        '
        'pic原本車右01
        '
        Me.pic原本車右01.Image = CType(resources.GetObject("pic原本車右01.Image"), System.Drawing.Image)
        Me.pic原本車右01.Location = New System.Drawing.Point(12, 180)
        Me.pic原本車右01.Name = "pic原本車右01"
        Me.pic原本車右01.Size = New System.Drawing.Size(299, 85)
        Me.pic原本車右01.TabIndex = 38
        Me.pic原本車右01.TabStop = False
        '
        'pic原本車右00
        '
        Me.pic原本車右00.BackColor = System.Drawing.Color.Red
        Me.pic原本車右00.Location = New System.Drawing.Point(-9, 180)
        Me.pic原本車右00.Name = "pic原本車右00"
        Me.pic原本車右00.Size = New System.Drawing.Size(15, 85)
        Me.pic原本車右00.TabIndex = 37
        Me.pic原本車右00.TabStop = False
        '
        'pic車右空白
        '
        Me.pic車右空白.Image = CType(resources.GetObject("pic車右空白.Image"), System.Drawing.Image)
        Me.pic車右空白.Location = New System.Drawing.Point(1195, 271)
        Me.pic車右空白.Name = "pic車右空白"
        Me.pic車右空白.Size = New System.Drawing.Size(10, 85)
        Me.pic車右空白.TabIndex = 70
        Me.pic車右空白.TabStop = False
        '
        'pic原本車右18
        '
        Me.pic原本車右18.Location = New System.Drawing.Point(876, 271)
        Me.pic原本車右18.Name = "pic原本車右18"
        Me.pic原本車右18.Size = New System.Drawing.Size(100, 85)
        Me.pic原本車右18.TabIndex = 69
        Me.pic原本車右18.TabStop = False
        '
        'pic原本車右19
        '
        Me.pic原本車右19.Location = New System.Drawing.Point(983, 271)
        Me.pic原本車右19.Name = "pic原本車右19"
        Me.pic原本車右19.Size = New System.Drawing.Size(100, 85)
        Me.pic原本車右19.TabIndex = 68
        Me.pic原本車右19.TabStop = False
        '
        'pic原本車右20
        '
        Me.pic原本車右20.Location = New System.Drawing.Point(1089, 271)
        Me.pic原本車右20.Name = "pic原本車右20"
        Me.pic原本車右20.Size = New System.Drawing.Size(100, 85)
        Me.pic原本車右20.TabIndex = 67
        Me.pic原本車右20.TabStop = False
        '
        'pic原本車右10
        '
        Me.pic原本車右10.Image = CType(resources.GetObject("pic原本車右10.Image"), System.Drawing.Image)
        Me.pic原本車右10.Location = New System.Drawing.Point(1441, 180)
        Me.pic原本車右10.Name = "pic原本車右10"
        Me.pic原本車右10.Size = New System.Drawing.Size(151, 85)
        Me.pic原本車右10.TabIndex = 66
        Me.pic原本車右10.TabStop = False
        '
        'pic原本車右09
        '
        Me.pic原本車右09.Image = CType(resources.GetObject("pic原本車右09.Image"), System.Drawing.Image)
        Me.pic原本車右09.Location = New System.Drawing.Point(1276, 180)
        Me.pic原本車右09.Name = "pic原本車右09"
        Me.pic原本車右09.Size = New System.Drawing.Size(159, 85)
        Me.pic原本車右09.TabIndex = 65
        Me.pic原本車右09.TabStop = False
        '
        'pic原本車右08
        '
        Me.pic原本車右08.Image = CType(resources.GetObject("pic原本車右08.Image"), System.Drawing.Image)
        Me.pic原本車右08.Location = New System.Drawing.Point(1070, 180)
        Me.pic原本車右08.Name = "pic原本車右08"
        Me.pic原本車右08.Size = New System.Drawing.Size(200, 85)
        Me.pic原本車右08.TabIndex = 64
        Me.pic原本車右08.TabStop = False
        '
        'tim車右運行
        '
        Me.tim車右運行.Interval = 30
        '
        'pic車右11
        '
        Me.pic車右11.Location = New System.Drawing.Point(1114, 89)
        Me.pic車右11.Name = "pic車右11"
        Me.pic車右11.Size = New System.Drawing.Size(100, 85)
        Me.pic車右11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車右11.TabIndex = 72
        Me.pic車右11.TabStop = False
        '
        'pic車右12
        '
        Me.pic車右12.Location = New System.Drawing.Point(1228, 89)
        Me.pic車右12.Name = "pic車右12"
        Me.pic車右12.Size = New System.Drawing.Size(100, 85)
        Me.pic車右12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車右12.TabIndex = 73
        Me.pic車右12.TabStop = False
        '
        'pic車右13
        '
        Me.pic車右13.Location = New System.Drawing.Point(1341, 89)
        Me.pic車右13.Name = "pic車右13"
        Me.pic車右13.Size = New System.Drawing.Size(100, 85)
        Me.pic車右13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車右13.TabIndex = 74
        Me.pic車右13.TabStop = False
        '
        'pic車右14
        '
        Me.pic車右14.Location = New System.Drawing.Point(1458, 89)
        Me.pic車右14.Name = "pic車右14"
        Me.pic車右14.Size = New System.Drawing.Size(100, 85)
        Me.pic車右14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車右14.TabIndex = 75
        Me.pic車右14.TabStop = False
        '
        'pic車右15
        '
        Me.pic車右15.Location = New System.Drawing.Point(1573, 89)
        Me.pic車右15.Name = "pic車右15"
        Me.pic車右15.Size = New System.Drawing.Size(100, 85)
        Me.pic車右15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic車右15.TabIndex = 76
        Me.pic車右15.TabStop = False
        '
        'frmRoadR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(46, 47)
        Me.Controls.Add(Me.pic車右15)
        Me.Controls.Add(Me.pic車右14)
        Me.Controls.Add(Me.pic車右13)
        Me.Controls.Add(Me.pic車右12)
        Me.Controls.Add(Me.pic車右11)
        Me.Controls.Add(Me.pic車右空白)
        Me.Controls.Add(Me.pic原本車右18)
        Me.Controls.Add(Me.pic原本車右19)
        Me.Controls.Add(Me.pic原本車右20)
        Me.Controls.Add(Me.pic原本車右10)
        Me.Controls.Add(Me.pic原本車右09)
        Me.Controls.Add(Me.pic原本車右08)
        Me.Controls.Add(Me.pic車右10)
        Me.Controls.Add(Me.pic車右09)
        Me.Controls.Add(Me.pic車右08)
        Me.Controls.Add(Me.pic車右07)
        Me.Controls.Add(Me.pic車右06)
        Me.Controls.Add(Me.pic車右05)
        Me.Controls.Add(Me.pic車右04)
        Me.Controls.Add(Me.pic車右03)
        Me.Controls.Add(Me.pic車右02)
        Me.Controls.Add(Me.pic車右01)
        Me.Controls.Add(Me.pic車右00)
        Me.Controls.Add(Me.pic原本車右12)
        Me.Controls.Add(Me.pic原本車右13)
        Me.Controls.Add(Me.pic原本車右14)
        Me.Controls.Add(Me.pic原本車右15)
        Me.Controls.Add(Me.pic原本車右16)
        Me.Controls.Add(Me.pic原本車右17)
        Me.Controls.Add(Me.pic原本車右11)
        Me.Controls.Add(Me.pic原本車右07)
        Me.Controls.Add(Me.pic原本車右06)
        Me.Controls.Add(Me.pic原本車右05)
        Me.Controls.Add(Me.pic原本車右04)
        Me.Controls.Add(Me.pic原本車右03)
        Me.Controls.Add(Me.pic原本車右02)
        Me.Controls.Add(Me.pic原本車右01)
        Me.Controls.Add(Me.pic原本車右00)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmRoadR"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "RoadR"
        CType(Me.pic車右10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右空白, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic原本車右08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車右15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pic車右10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車右09 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車右08 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車右07 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車右06 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車右05 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車右04 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車右03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車右02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車右01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車右00 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右12 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右15 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右16 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右17 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右07 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右06 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右05 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右04 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右00 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車右空白 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右18 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右19 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右20 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右09 As System.Windows.Forms.PictureBox
    Friend WithEvents pic原本車右08 As System.Windows.Forms.PictureBox
    Friend WithEvents tim車右運行 As System.Windows.Forms.Timer
    Friend WithEvents pic車右11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車右12 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車右13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車右14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車右15 As System.Windows.Forms.PictureBox
End Class
