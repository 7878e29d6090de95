<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBoat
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBoat))
        Me.pic艇右原本1下 = New System.Windows.Forms.PictureBox()
        Me.pic艇右原本2下 = New System.Windows.Forms.PictureBox()
        Me.pic艇右原本3下 = New System.Windows.Forms.PictureBox()
        Me.pic艇右原本4下 = New System.Windows.Forms.PictureBox()
        Me.pic艇右原本5下 = New System.Windows.Forms.PictureBox()
        Me.pic艇右原本6下 = New System.Windows.Forms.PictureBox()
        Me.pic艇右原本0下 = New System.Windows.Forms.PictureBox()
        Me.pic艇左原本1下 = New System.Windows.Forms.PictureBox()
        Me.pic艇左原本2下 = New System.Windows.Forms.PictureBox()
        Me.pic艇左原本3下 = New System.Windows.Forms.PictureBox()
        Me.pic艇左原本4下 = New System.Windows.Forms.PictureBox()
        Me.pic艇左原本5下 = New System.Windows.Forms.PictureBox()
        Me.pic艇左原本6下 = New System.Windows.Forms.PictureBox()
        Me.pic艇左原本0下 = New System.Windows.Forms.PictureBox()
        Me.pic走行航跡1 = New System.Windows.Forms.PictureBox()
        Me.pic走行航跡2 = New System.Windows.Forms.PictureBox()
        Me.pic走行航跡3 = New System.Windows.Forms.PictureBox()
        Me.pic走行航跡4 = New System.Windows.Forms.PictureBox()
        Me.pic走行航跡5 = New System.Windows.Forms.PictureBox()
        Me.pic走行航跡6 = New System.Windows.Forms.PictureBox()
        Me.pic走行航跡0 = New System.Windows.Forms.PictureBox()
        Me.pic走行号艇1下 = New System.Windows.Forms.PictureBox()
        Me.pic走行号艇2下 = New System.Windows.Forms.PictureBox()
        Me.pic走行号艇3下 = New System.Windows.Forms.PictureBox()
        Me.pic走行号艇4下 = New System.Windows.Forms.PictureBox()
        Me.pic走行号艇5下 = New System.Windows.Forms.PictureBox()
        Me.pic走行号艇6下 = New System.Windows.Forms.PictureBox()
        Me.pic走行号艇0下 = New System.Windows.Forms.PictureBox()
        Me.tim競艇 = New System.Windows.Forms.Timer(Me.components)
        Me.pic回転原本1 = New System.Windows.Forms.PictureBox()
        Me.pic回転原本2 = New System.Windows.Forms.PictureBox()
        Me.pic回転原本3 = New System.Windows.Forms.PictureBox()
        Me.pic回転原本4 = New System.Windows.Forms.PictureBox()
        Me.pic回転原本5 = New System.Windows.Forms.PictureBox()
        Me.pic回転原本6 = New System.Windows.Forms.PictureBox()
        Me.pic回転原本0 = New System.Windows.Forms.PictureBox()
        Me.pic跡左原本 = New System.Windows.Forms.PictureBox()
        Me.pic跡右原本 = New System.Windows.Forms.PictureBox()
        Me.pic走行号艇1上 = New System.Windows.Forms.PictureBox()
        Me.pic走行号艇2上 = New System.Windows.Forms.PictureBox()
        Me.pic走行号艇3上 = New System.Windows.Forms.PictureBox()
        Me.pic走行号艇4上 = New System.Windows.Forms.PictureBox()
        Me.pic走行号艇5上 = New System.Windows.Forms.PictureBox()
        Me.pic走行号艇6上 = New System.Windows.Forms.PictureBox()
        Me.pic走行号艇0上 = New System.Windows.Forms.PictureBox()
        Me.pic艇右原本0上 = New System.Windows.Forms.PictureBox()
        Me.pic艇右原本1上 = New System.Windows.Forms.PictureBox()
        Me.pic艇右原本2上 = New System.Windows.Forms.PictureBox()
        Me.pic艇右原本3上 = New System.Windows.Forms.PictureBox()
        Me.pic艇右原本4上 = New System.Windows.Forms.PictureBox()
        Me.pic艇右原本5上 = New System.Windows.Forms.PictureBox()
        Me.pic艇右原本6上 = New System.Windows.Forms.PictureBox()
        Me.pic艇左原本6上 = New System.Windows.Forms.PictureBox()
        Me.pic艇左原本5上 = New System.Windows.Forms.PictureBox()
        Me.pic艇左原本4上 = New System.Windows.Forms.PictureBox()
        Me.pic艇左原本3上 = New System.Windows.Forms.PictureBox()
        Me.pic艇左原本2上 = New System.Windows.Forms.PictureBox()
        Me.pic艇左原本1上 = New System.Windows.Forms.PictureBox()
        Me.pic艇左原本0上 = New System.Windows.Forms.PictureBox()
        Me.tim順位監視 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pic艇右原本1下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇右原本2下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇右原本3下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇右原本4下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇右原本5下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇右原本6下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇右原本0下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇左原本1下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇左原本2下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇左原本3下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇左原本4下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇左原本5下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇左原本6下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇左原本0下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行航跡1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行航跡2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行航跡3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行航跡4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行航跡5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行航跡6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行航跡0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行号艇1下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行号艇2下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行号艇3下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行号艇4下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行号艇5下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行号艇6下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行号艇0下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic回転原本1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic回転原本2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic回転原本3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic回転原本4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic回転原本5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic回転原本6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic回転原本0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic跡左原本, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic跡右原本, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行号艇1上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行号艇2上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行号艇3上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行号艇4上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行号艇5上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行号艇6上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic走行号艇0上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇右原本0上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇右原本1上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇右原本2上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇右原本3上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇右原本4上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇右原本5上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇右原本6上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇左原本6上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇左原本5上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇左原本4上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇左原本3上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇左原本2上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇左原本1上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic艇左原本0上, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pic艇右原本1下
        '
        Me.pic艇右原本1下.Location = New System.Drawing.Point(397, 432)
        Me.pic艇右原本1下.Name = "pic艇右原本1下"
        Me.pic艇右原本1下.Size = New System.Drawing.Size(65, 12)
        Me.pic艇右原本1下.TabIndex = 0
        Me.pic艇右原本1下.TabStop = False
        '
        'pic艇右原本2下
        '
        Me.pic艇右原本2下.Location = New System.Drawing.Point(324, 432)
        Me.pic艇右原本2下.Name = "pic艇右原本2下"
        Me.pic艇右原本2下.Size = New System.Drawing.Size(65, 12)
        Me.pic艇右原本2下.TabIndex = 1
        Me.pic艇右原本2下.TabStop = False
        '
        'pic艇右原本3下
        '
        Me.pic艇右原本3下.Location = New System.Drawing.Point(251, 432)
        Me.pic艇右原本3下.Name = "pic艇右原本3下"
        Me.pic艇右原本3下.Size = New System.Drawing.Size(65, 12)
        Me.pic艇右原本3下.TabIndex = 2
        Me.pic艇右原本3下.TabStop = False
        '
        'pic艇右原本4下
        '
        Me.pic艇右原本4下.Location = New System.Drawing.Point(177, 432)
        Me.pic艇右原本4下.Name = "pic艇右原本4下"
        Me.pic艇右原本4下.Size = New System.Drawing.Size(65, 12)
        Me.pic艇右原本4下.TabIndex = 3
        Me.pic艇右原本4下.TabStop = False
        '
        'pic艇右原本5下
        '
        Me.pic艇右原本5下.Location = New System.Drawing.Point(101, 432)
        Me.pic艇右原本5下.Name = "pic艇右原本5下"
        Me.pic艇右原本5下.Size = New System.Drawing.Size(65, 12)
        Me.pic艇右原本5下.TabIndex = 4
        Me.pic艇右原本5下.TabStop = False
        '
        'pic艇右原本6下
        '
        Me.pic艇右原本6下.Location = New System.Drawing.Point(27, 432)
        Me.pic艇右原本6下.Name = "pic艇右原本6下"
        Me.pic艇右原本6下.Size = New System.Drawing.Size(65, 12)
        Me.pic艇右原本6下.TabIndex = 5
        Me.pic艇右原本6下.TabStop = False
        '
        'pic艇右原本0下
        '
        Me.pic艇右原本0下.Location = New System.Drawing.Point(466, 432)
        Me.pic艇右原本0下.Name = "pic艇右原本0下"
        Me.pic艇右原本0下.Size = New System.Drawing.Size(65, 12)
        Me.pic艇右原本0下.TabIndex = 6
        Me.pic艇右原本0下.TabStop = False
        '
        'pic艇左原本1下
        '
        Me.pic艇左原本1下.Image = CType(resources.GetObject("pic艇左原本1下.Image"), System.Drawing.Image)
        Me.pic艇左原本1下.Location = New System.Drawing.Point(596, 432)
        Me.pic艇左原本1下.Name = "pic艇左原本1下"
        Me.pic艇左原本1下.Size = New System.Drawing.Size(65, 12)
        Me.pic艇左原本1下.TabIndex = 7
        Me.pic艇左原本1下.TabStop = False
        '
        'pic艇左原本2下
        '
        Me.pic艇左原本2下.Image = CType(resources.GetObject("pic艇左原本2下.Image"), System.Drawing.Image)
        Me.pic艇左原本2下.Location = New System.Drawing.Point(670, 432)
        Me.pic艇左原本2下.Name = "pic艇左原本2下"
        Me.pic艇左原本2下.Size = New System.Drawing.Size(65, 12)
        Me.pic艇左原本2下.TabIndex = 8
        Me.pic艇左原本2下.TabStop = False
        '
        'pic艇左原本3下
        '
        Me.pic艇左原本3下.Image = CType(resources.GetObject("pic艇左原本3下.Image"), System.Drawing.Image)
        Me.pic艇左原本3下.Location = New System.Drawing.Point(741, 432)
        Me.pic艇左原本3下.Name = "pic艇左原本3下"
        Me.pic艇左原本3下.Size = New System.Drawing.Size(65, 12)
        Me.pic艇左原本3下.TabIndex = 9
        Me.pic艇左原本3下.TabStop = False
        '
        'pic艇左原本4下
        '
        Me.pic艇左原本4下.Image = CType(resources.GetObject("pic艇左原本4下.Image"), System.Drawing.Image)
        Me.pic艇左原本4下.Location = New System.Drawing.Point(811, 432)
        Me.pic艇左原本4下.Name = "pic艇左原本4下"
        Me.pic艇左原本4下.Size = New System.Drawing.Size(65, 12)
        Me.pic艇左原本4下.TabIndex = 10
        Me.pic艇左原本4下.TabStop = False
        '
        'pic艇左原本5下
        '
        Me.pic艇左原本5下.Image = CType(resources.GetObject("pic艇左原本5下.Image"), System.Drawing.Image)
        Me.pic艇左原本5下.Location = New System.Drawing.Point(881, 432)
        Me.pic艇左原本5下.Name = "pic艇左原本5下"
        Me.pic艇左原本5下.Size = New System.Drawing.Size(65, 12)
        Me.pic艇左原本5下.TabIndex = 11
        Me.pic艇左原本5下.TabStop = False
        '
        'pic艇左原本6下
        '
        Me.pic艇左原本6下.Image = CType(resources.GetObject("pic艇左原本6下.Image"), System.Drawing.Image)
        Me.pic艇左原本6下.Location = New System.Drawing.Point(956, 432)
        Me.pic艇左原本6下.Name = "pic艇左原本6下"
        Me.pic艇左原本6下.Size = New System.Drawing.Size(65, 12)
        Me.pic艇左原本6下.TabIndex = 12
        Me.pic艇左原本6下.TabStop = False
        '
        'pic艇左原本0下
        '
        Me.pic艇左原本0下.Location = New System.Drawing.Point(522, 432)
        Me.pic艇左原本0下.Name = "pic艇左原本0下"
        Me.pic艇左原本0下.Size = New System.Drawing.Size(65, 12)
        Me.pic艇左原本0下.TabIndex = 13
        Me.pic艇左原本0下.TabStop = False
        '
        'pic走行航跡1
        '
        Me.pic走行航跡1.Location = New System.Drawing.Point(412, 391)
        Me.pic走行航跡1.Name = "pic走行航跡1"
        Me.pic走行航跡1.Size = New System.Drawing.Size(50, 3)
        Me.pic走行航跡1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行航跡1.TabIndex = 21
        Me.pic走行航跡1.TabStop = False
        '
        'pic走行航跡2
        '
        Me.pic走行航跡2.Location = New System.Drawing.Point(339, 391)
        Me.pic走行航跡2.Name = "pic走行航跡2"
        Me.pic走行航跡2.Size = New System.Drawing.Size(50, 3)
        Me.pic走行航跡2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行航跡2.TabIndex = 22
        Me.pic走行航跡2.TabStop = False
        '
        'pic走行航跡3
        '
        Me.pic走行航跡3.Location = New System.Drawing.Point(265, 391)
        Me.pic走行航跡3.Name = "pic走行航跡3"
        Me.pic走行航跡3.Size = New System.Drawing.Size(50, 3)
        Me.pic走行航跡3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行航跡3.TabIndex = 23
        Me.pic走行航跡3.TabStop = False
        '
        'pic走行航跡4
        '
        Me.pic走行航跡4.Location = New System.Drawing.Point(189, 391)
        Me.pic走行航跡4.Name = "pic走行航跡4"
        Me.pic走行航跡4.Size = New System.Drawing.Size(50, 3)
        Me.pic走行航跡4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行航跡4.TabIndex = 24
        Me.pic走行航跡4.TabStop = False
        '
        'pic走行航跡5
        '
        Me.pic走行航跡5.Location = New System.Drawing.Point(115, 391)
        Me.pic走行航跡5.Name = "pic走行航跡5"
        Me.pic走行航跡5.Size = New System.Drawing.Size(50, 3)
        Me.pic走行航跡5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行航跡5.TabIndex = 25
        Me.pic走行航跡5.TabStop = False
        '
        'pic走行航跡6
        '
        Me.pic走行航跡6.Location = New System.Drawing.Point(44, 391)
        Me.pic走行航跡6.Name = "pic走行航跡6"
        Me.pic走行航跡6.Size = New System.Drawing.Size(50, 3)
        Me.pic走行航跡6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行航跡6.TabIndex = 26
        Me.pic走行航跡6.TabStop = False
        '
        'pic走行航跡0
        '
        Me.pic走行航跡0.Location = New System.Drawing.Point(485, 391)
        Me.pic走行航跡0.Name = "pic走行航跡0"
        Me.pic走行航跡0.Size = New System.Drawing.Size(50, 3)
        Me.pic走行航跡0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行航跡0.TabIndex = 27
        Me.pic走行航跡0.TabStop = False
        '
        'pic走行号艇1下
        '
        Me.pic走行号艇1下.BackColor = System.Drawing.Color.Transparent
        Me.pic走行号艇1下.Location = New System.Drawing.Point(27, 377)
        Me.pic走行号艇1下.Name = "pic走行号艇1下"
        Me.pic走行号艇1下.Size = New System.Drawing.Size(65, 12)
        Me.pic走行号艇1下.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行号艇1下.TabIndex = 28
        Me.pic走行号艇1下.TabStop = False
        '
        'pic走行号艇2下
        '
        Me.pic走行号艇2下.BackColor = System.Drawing.Color.Transparent
        Me.pic走行号艇2下.Location = New System.Drawing.Point(101, 377)
        Me.pic走行号艇2下.Name = "pic走行号艇2下"
        Me.pic走行号艇2下.Size = New System.Drawing.Size(65, 12)
        Me.pic走行号艇2下.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行号艇2下.TabIndex = 29
        Me.pic走行号艇2下.TabStop = False
        '
        'pic走行号艇3下
        '
        Me.pic走行号艇3下.BackColor = System.Drawing.Color.Transparent
        Me.pic走行号艇3下.Location = New System.Drawing.Point(177, 377)
        Me.pic走行号艇3下.Name = "pic走行号艇3下"
        Me.pic走行号艇3下.Size = New System.Drawing.Size(65, 12)
        Me.pic走行号艇3下.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行号艇3下.TabIndex = 30
        Me.pic走行号艇3下.TabStop = False
        '
        'pic走行号艇4下
        '
        Me.pic走行号艇4下.BackColor = System.Drawing.Color.Transparent
        Me.pic走行号艇4下.Location = New System.Drawing.Point(251, 377)
        Me.pic走行号艇4下.Name = "pic走行号艇4下"
        Me.pic走行号艇4下.Size = New System.Drawing.Size(65, 12)
        Me.pic走行号艇4下.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行号艇4下.TabIndex = 31
        Me.pic走行号艇4下.TabStop = False
        '
        'pic走行号艇5下
        '
        Me.pic走行号艇5下.BackColor = System.Drawing.Color.Transparent
        Me.pic走行号艇5下.Location = New System.Drawing.Point(324, 377)
        Me.pic走行号艇5下.Name = "pic走行号艇5下"
        Me.pic走行号艇5下.Size = New System.Drawing.Size(65, 12)
        Me.pic走行号艇5下.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行号艇5下.TabIndex = 32
        Me.pic走行号艇5下.TabStop = False
        '
        'pic走行号艇6下
        '
        Me.pic走行号艇6下.BackColor = System.Drawing.Color.Transparent
        Me.pic走行号艇6下.Location = New System.Drawing.Point(397, 377)
        Me.pic走行号艇6下.Name = "pic走行号艇6下"
        Me.pic走行号艇6下.Size = New System.Drawing.Size(65, 12)
        Me.pic走行号艇6下.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行号艇6下.TabIndex = 33
        Me.pic走行号艇6下.TabStop = False
        '
        'pic走行号艇0下
        '
        Me.pic走行号艇0下.BackColor = System.Drawing.Color.Transparent
        Me.pic走行号艇0下.Location = New System.Drawing.Point(466, 377)
        Me.pic走行号艇0下.Name = "pic走行号艇0下"
        Me.pic走行号艇0下.Size = New System.Drawing.Size(65, 12)
        Me.pic走行号艇0下.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行号艇0下.TabIndex = 34
        Me.pic走行号艇0下.TabStop = False
        '
        'tim競艇
        '
        Me.tim競艇.Interval = 40
        '
        'pic回転原本1
        '
        Me.pic回転原本1.Image = CType(resources.GetObject("pic回転原本1.Image"), System.Drawing.Image)
        Me.pic回転原本1.Location = New System.Drawing.Point(397, 453)
        Me.pic回転原本1.Name = "pic回転原本1"
        Me.pic回転原本1.Size = New System.Drawing.Size(40, 20)
        Me.pic回転原本1.TabIndex = 41
        Me.pic回転原本1.TabStop = False
        '
        'pic回転原本2
        '
        Me.pic回転原本2.Image = CType(resources.GetObject("pic回転原本2.Image"), System.Drawing.Image)
        Me.pic回転原本2.Location = New System.Drawing.Point(324, 453)
        Me.pic回転原本2.Name = "pic回転原本2"
        Me.pic回転原本2.Size = New System.Drawing.Size(40, 20)
        Me.pic回転原本2.TabIndex = 42
        Me.pic回転原本2.TabStop = False
        '
        'pic回転原本3
        '
        Me.pic回転原本3.Image = CType(resources.GetObject("pic回転原本3.Image"), System.Drawing.Image)
        Me.pic回転原本3.Location = New System.Drawing.Point(251, 453)
        Me.pic回転原本3.Name = "pic回転原本3"
        Me.pic回転原本3.Size = New System.Drawing.Size(40, 20)
        Me.pic回転原本3.TabIndex = 43
        Me.pic回転原本3.TabStop = False
        '
        'pic回転原本4
        '
        Me.pic回転原本4.Image = CType(resources.GetObject("pic回転原本4.Image"), System.Drawing.Image)
        Me.pic回転原本4.Location = New System.Drawing.Point(177, 453)
        Me.pic回転原本4.Name = "pic回転原本4"
        Me.pic回転原本4.Size = New System.Drawing.Size(40, 20)
        Me.pic回転原本4.TabIndex = 44
        Me.pic回転原本4.TabStop = False
        '
        'pic回転原本5
        '
        Me.pic回転原本5.Image = CType(resources.GetObject("pic回転原本5.Image"), System.Drawing.Image)
        Me.pic回転原本5.Location = New System.Drawing.Point(101, 453)
        Me.pic回転原本5.Name = "pic回転原本5"
        Me.pic回転原本5.Size = New System.Drawing.Size(40, 20)
        Me.pic回転原本5.TabIndex = 45
        Me.pic回転原本5.TabStop = False
        '
        'pic回転原本6
        '
        Me.pic回転原本6.Image = CType(resources.GetObject("pic回転原本6.Image"), System.Drawing.Image)
        Me.pic回転原本6.Location = New System.Drawing.Point(27, 453)
        Me.pic回転原本6.Name = "pic回転原本6"
        Me.pic回転原本6.Size = New System.Drawing.Size(40, 20)
        Me.pic回転原本6.TabIndex = 45
        Me.pic回転原本6.TabStop = False
        '
        'pic回転原本0
        '
        Me.pic回転原本0.Location = New System.Drawing.Point(466, 453)
        Me.pic回転原本0.Name = "pic回転原本0"
        Me.pic回転原本0.Size = New System.Drawing.Size(40, 20)
        Me.pic回転原本0.TabIndex = 46
        Me.pic回転原本0.TabStop = False
        '
        'pic跡左原本
        '
        Me.pic跡左原本.Image = CType(resources.GetObject("pic跡左原本.Image"), System.Drawing.Image)
        Me.pic跡左原本.Location = New System.Drawing.Point(596, 453)
        Me.pic跡左原本.Name = "pic跡左原本"
        Me.pic跡左原本.Size = New System.Drawing.Size(50, 10)
        Me.pic跡左原本.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic跡左原本.TabIndex = 47
        Me.pic跡左原本.TabStop = False
        '
        'pic跡右原本
        '
        Me.pic跡右原本.Image = CType(resources.GetObject("pic跡右原本.Image"), System.Drawing.Image)
        Me.pic跡右原本.Location = New System.Drawing.Point(522, 453)
        Me.pic跡右原本.Name = "pic跡右原本"
        Me.pic跡右原本.Size = New System.Drawing.Size(50, 10)
        Me.pic跡右原本.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic跡右原本.TabIndex = 48
        Me.pic跡右原本.TabStop = False
        '
        'pic走行号艇1上
        '
        Me.pic走行号艇1上.BackColor = System.Drawing.Color.Transparent
        Me.pic走行号艇1上.Location = New System.Drawing.Point(62, 370)
        Me.pic走行号艇1上.Name = "pic走行号艇1上"
        Me.pic走行号艇1上.Size = New System.Drawing.Size(15, 8)
        Me.pic走行号艇1上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行号艇1上.TabIndex = 49
        Me.pic走行号艇1上.TabStop = False
        '
        'pic走行号艇2上
        '
        Me.pic走行号艇2上.BackColor = System.Drawing.Color.Transparent
        Me.pic走行号艇2上.Location = New System.Drawing.Point(136, 370)
        Me.pic走行号艇2上.Name = "pic走行号艇2上"
        Me.pic走行号艇2上.Size = New System.Drawing.Size(15, 8)
        Me.pic走行号艇2上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行号艇2上.TabIndex = 50
        Me.pic走行号艇2上.TabStop = False
        '
        'pic走行号艇3上
        '
        Me.pic走行号艇3上.BackColor = System.Drawing.Color.Transparent
        Me.pic走行号艇3上.Location = New System.Drawing.Point(212, 370)
        Me.pic走行号艇3上.Name = "pic走行号艇3上"
        Me.pic走行号艇3上.Size = New System.Drawing.Size(15, 8)
        Me.pic走行号艇3上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行号艇3上.TabIndex = 51
        Me.pic走行号艇3上.TabStop = False
        '
        'pic走行号艇4上
        '
        Me.pic走行号艇4上.BackColor = System.Drawing.Color.Transparent
        Me.pic走行号艇4上.Location = New System.Drawing.Point(286, 370)
        Me.pic走行号艇4上.Name = "pic走行号艇4上"
        Me.pic走行号艇4上.Size = New System.Drawing.Size(15, 8)
        Me.pic走行号艇4上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行号艇4上.TabIndex = 52
        Me.pic走行号艇4上.TabStop = False
        '
        'pic走行号艇5上
        '
        Me.pic走行号艇5上.BackColor = System.Drawing.Color.Transparent
        Me.pic走行号艇5上.Location = New System.Drawing.Point(359, 370)
        Me.pic走行号艇5上.Name = "pic走行号艇5上"
        Me.pic走行号艇5上.Size = New System.Drawing.Size(15, 8)
        Me.pic走行号艇5上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行号艇5上.TabIndex = 53
        Me.pic走行号艇5上.TabStop = False
        '
        'pic走行号艇6上
        '
        Me.pic走行号艇6上.BackColor = System.Drawing.Color.Transparent
        Me.pic走行号艇6上.Location = New System.Drawing.Point(432, 370)
        Me.pic走行号艇6上.Name = "pic走行号艇6上"
        Me.pic走行号艇6上.Size = New System.Drawing.Size(15, 8)
        Me.pic走行号艇6上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行号艇6上.TabIndex = 54
        Me.pic走行号艇6上.TabStop = False
        '
        'pic走行号艇0上
        '
        Me.pic走行号艇0上.BackColor = System.Drawing.Color.Transparent
        Me.pic走行号艇0上.Location = New System.Drawing.Point(501, 370)
        Me.pic走行号艇0上.Name = "pic走行号艇0上"
        Me.pic走行号艇0上.Size = New System.Drawing.Size(15, 8)
        Me.pic走行号艇0上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic走行号艇0上.TabIndex = 55
        Me.pic走行号艇0上.TabStop = False
        '
        'pic艇右原本0上
        '
        Me.pic艇右原本0上.Location = New System.Drawing.Point(501, 424)
        Me.pic艇右原本0上.Name = "pic艇右原本0上"
        Me.pic艇右原本0上.Size = New System.Drawing.Size(15, 8)
        Me.pic艇右原本0上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic艇右原本0上.TabIndex = 62
        Me.pic艇右原本0上.TabStop = False
        '
        'pic艇右原本1上
        '
        Me.pic艇右原本1上.Location = New System.Drawing.Point(432, 424)
        Me.pic艇右原本1上.Name = "pic艇右原本1上"
        Me.pic艇右原本1上.Size = New System.Drawing.Size(15, 8)
        Me.pic艇右原本1上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic艇右原本1上.TabIndex = 61
        Me.pic艇右原本1上.TabStop = False
        '
        'pic艇右原本2上
        '
        Me.pic艇右原本2上.Location = New System.Drawing.Point(359, 424)
        Me.pic艇右原本2上.Name = "pic艇右原本2上"
        Me.pic艇右原本2上.Size = New System.Drawing.Size(15, 8)
        Me.pic艇右原本2上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic艇右原本2上.TabIndex = 60
        Me.pic艇右原本2上.TabStop = False
        '
        'pic艇右原本3上
        '
        Me.pic艇右原本3上.Location = New System.Drawing.Point(286, 424)
        Me.pic艇右原本3上.Name = "pic艇右原本3上"
        Me.pic艇右原本3上.Size = New System.Drawing.Size(15, 8)
        Me.pic艇右原本3上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic艇右原本3上.TabIndex = 59
        Me.pic艇右原本3上.TabStop = False
        '
        'pic艇右原本4上
        '
        Me.pic艇右原本4上.Location = New System.Drawing.Point(212, 424)
        Me.pic艇右原本4上.Name = "pic艇右原本4上"
        Me.pic艇右原本4上.Size = New System.Drawing.Size(15, 8)
        Me.pic艇右原本4上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic艇右原本4上.TabIndex = 58
        Me.pic艇右原本4上.TabStop = False
        '
        'pic艇右原本5上
        '
        Me.pic艇右原本5上.Location = New System.Drawing.Point(136, 424)
        Me.pic艇右原本5上.Name = "pic艇右原本5上"
        Me.pic艇右原本5上.Size = New System.Drawing.Size(15, 8)
        Me.pic艇右原本5上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic艇右原本5上.TabIndex = 57
        Me.pic艇右原本5上.TabStop = False
        '
        'pic艇右原本6上
        '
        Me.pic艇右原本6上.Location = New System.Drawing.Point(62, 424)
        Me.pic艇右原本6上.Name = "pic艇右原本6上"
        Me.pic艇右原本6上.Size = New System.Drawing.Size(15, 8)
        Me.pic艇右原本6上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic艇右原本6上.TabIndex = 56
        Me.pic艇右原本6上.TabStop = False
        '
        'pic艇左原本6上
        '
        Me.pic艇左原本6上.Image = CType(resources.GetObject("pic艇左原本6上.Image"), System.Drawing.Image)
        Me.pic艇左原本6上.Location = New System.Drawing.Point(991, 424)
        Me.pic艇左原本6上.Name = "pic艇左原本6上"
        Me.pic艇左原本6上.Size = New System.Drawing.Size(15, 8)
        Me.pic艇左原本6上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic艇左原本6上.TabIndex = 69
        Me.pic艇左原本6上.TabStop = False
        '
        'pic艇左原本5上
        '
        Me.pic艇左原本5上.Image = CType(resources.GetObject("pic艇左原本5上.Image"), System.Drawing.Image)
        Me.pic艇左原本5上.Location = New System.Drawing.Point(917, 424)
        Me.pic艇左原本5上.Name = "pic艇左原本5上"
        Me.pic艇左原本5上.Size = New System.Drawing.Size(15, 8)
        Me.pic艇左原本5上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic艇左原本5上.TabIndex = 68
        Me.pic艇左原本5上.TabStop = False
        '
        'pic艇左原本4上
        '
        Me.pic艇左原本4上.Image = CType(resources.GetObject("pic艇左原本4上.Image"), System.Drawing.Image)
        Me.pic艇左原本4上.Location = New System.Drawing.Point(847, 424)
        Me.pic艇左原本4上.Name = "pic艇左原本4上"
        Me.pic艇左原本4上.Size = New System.Drawing.Size(15, 8)
        Me.pic艇左原本4上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic艇左原本4上.TabIndex = 67
        Me.pic艇左原本4上.TabStop = False
        '
        'pic艇左原本3上
        '
        Me.pic艇左原本3上.Image = CType(resources.GetObject("pic艇左原本3上.Image"), System.Drawing.Image)
        Me.pic艇左原本3上.Location = New System.Drawing.Point(776, 424)
        Me.pic艇左原本3上.Name = "pic艇左原本3上"
        Me.pic艇左原本3上.Size = New System.Drawing.Size(15, 8)
        Me.pic艇左原本3上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic艇左原本3上.TabIndex = 66
        Me.pic艇左原本3上.TabStop = False
        '
        'pic艇左原本2上
        '
        Me.pic艇左原本2上.Image = CType(resources.GetObject("pic艇左原本2上.Image"), System.Drawing.Image)
        Me.pic艇左原本2上.Location = New System.Drawing.Point(705, 424)
        Me.pic艇左原本2上.Name = "pic艇左原本2上"
        Me.pic艇左原本2上.Size = New System.Drawing.Size(15, 8)
        Me.pic艇左原本2上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic艇左原本2上.TabIndex = 65
        Me.pic艇左原本2上.TabStop = False
        '
        'pic艇左原本1上
        '
        Me.pic艇左原本1上.Image = CType(resources.GetObject("pic艇左原本1上.Image"), System.Drawing.Image)
        Me.pic艇左原本1上.Location = New System.Drawing.Point(631, 424)
        Me.pic艇左原本1上.Name = "pic艇左原本1上"
        Me.pic艇左原本1上.Size = New System.Drawing.Size(15, 8)
        Me.pic艇左原本1上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic艇左原本1上.TabIndex = 64
        Me.pic艇左原本1上.TabStop = False
        '
        'pic艇左原本0上
        '
        Me.pic艇左原本0上.Location = New System.Drawing.Point(557, 424)
        Me.pic艇左原本0上.Name = "pic艇左原本0上"
        Me.pic艇左原本0上.Size = New System.Drawing.Size(15, 8)
        Me.pic艇左原本0上.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic艇左原本0上.TabIndex = 63
        Me.pic艇左原本0上.TabStop = False
        '
        'tim順位監視
        '
        Me.tim順位監視.Interval = 2000
        '
        'frmBoat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(55, 44)
        Me.Controls.Add(Me.pic艇左原本6上)
        Me.Controls.Add(Me.pic艇左原本5上)
        Me.Controls.Add(Me.pic艇左原本4上)
        Me.Controls.Add(Me.pic艇左原本3上)
        Me.Controls.Add(Me.pic艇左原本2上)
        Me.Controls.Add(Me.pic艇左原本1上)
        Me.Controls.Add(Me.pic艇左原本0上)
        Me.Controls.Add(Me.pic艇右原本0上)
        Me.Controls.Add(Me.pic艇右原本1上)
        Me.Controls.Add(Me.pic艇右原本2上)
        Me.Controls.Add(Me.pic艇右原本3上)
        Me.Controls.Add(Me.pic艇右原本4上)
        Me.Controls.Add(Me.pic艇右原本5上)
        Me.Controls.Add(Me.pic艇右原本6上)
        Me.Controls.Add(Me.pic走行号艇0上)
        Me.Controls.Add(Me.pic走行号艇6上)
        Me.Controls.Add(Me.pic走行号艇5上)
        Me.Controls.Add(Me.pic走行号艇4上)
        Me.Controls.Add(Me.pic走行号艇3上)
        Me.Controls.Add(Me.pic走行号艇2上)
        Me.Controls.Add(Me.pic走行号艇1上)
        Me.Controls.Add(Me.pic走行号艇0下)
        Me.Controls.Add(Me.pic走行号艇6下)
        Me.Controls.Add(Me.pic走行号艇5下)
        Me.Controls.Add(Me.pic走行号艇4下)
        Me.Controls.Add(Me.pic走行号艇3下)
        Me.Controls.Add(Me.pic走行号艇2下)
        Me.Controls.Add(Me.pic走行号艇1下)
        Me.Controls.Add(Me.pic跡右原本)
        Me.Controls.Add(Me.pic跡左原本)
        Me.Controls.Add(Me.pic回転原本0)
        Me.Controls.Add(Me.pic回転原本6)
        Me.Controls.Add(Me.pic回転原本5)
        Me.Controls.Add(Me.pic回転原本4)
        Me.Controls.Add(Me.pic回転原本3)
        Me.Controls.Add(Me.pic回転原本2)
        Me.Controls.Add(Me.pic回転原本1)
        Me.Controls.Add(Me.pic艇左原本0下)
        Me.Controls.Add(Me.pic艇左原本6下)
        Me.Controls.Add(Me.pic艇左原本5下)
        Me.Controls.Add(Me.pic艇左原本4下)
        Me.Controls.Add(Me.pic艇左原本3下)
        Me.Controls.Add(Me.pic艇左原本2下)
        Me.Controls.Add(Me.pic艇左原本1下)
        Me.Controls.Add(Me.pic艇右原本0下)
        Me.Controls.Add(Me.pic艇右原本6下)
        Me.Controls.Add(Me.pic艇右原本5下)
        Me.Controls.Add(Me.pic艇右原本4下)
        Me.Controls.Add(Me.pic艇右原本3下)
        Me.Controls.Add(Me.pic艇右原本2下)
        Me.Controls.Add(Me.pic艇右原本1下)
        Me.Controls.Add(Me.pic走行航跡0)
        Me.Controls.Add(Me.pic走行航跡6)
        Me.Controls.Add(Me.pic走行航跡5)
        Me.Controls.Add(Me.pic走行航跡4)
        Me.Controls.Add(Me.pic走行航跡3)
        Me.Controls.Add(Me.pic走行航跡2)
        Me.Controls.Add(Me.pic走行航跡1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmBoat"
        Me.ShowInTaskbar = False
        Me.Text = "frmBoat"
        CType(Me.pic艇右原本1下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇右原本2下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇右原本3下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇右原本4下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇右原本5下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇右原本6下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇右原本0下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇左原本1下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇左原本2下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇左原本3下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇左原本4下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇左原本5下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇左原本6下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇左原本0下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行航跡1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行航跡2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行航跡3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行航跡4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行航跡5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行航跡6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行航跡0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行号艇1下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行号艇2下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行号艇3下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行号艇4下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行号艇5下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行号艇6下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行号艇0下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic回転原本1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic回転原本2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic回転原本3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic回転原本4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic回転原本5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic回転原本6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic回転原本0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic跡左原本, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic跡右原本, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行号艇1上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行号艇2上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行号艇3上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行号艇4上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行号艇5上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行号艇6上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic走行号艇0上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇右原本0上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇右原本1上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇右原本2上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇右原本3上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇右原本4上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇右原本5上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇右原本6上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇左原本6上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇左原本5上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇左原本4上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇左原本3上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇左原本2上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇左原本1上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic艇左原本0上, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pic艇右原本1下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇右原本2下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇右原本3下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇右原本4下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇右原本5下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇右原本6下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇右原本0下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇左原本1下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇左原本2下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇左原本3下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇左原本4下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇左原本5下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇左原本6下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇左原本0下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行航跡1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行航跡2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行航跡3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行航跡4 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行航跡5 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行航跡6 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行航跡0 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行号艇1下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行号艇2下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行号艇3下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行号艇4下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行号艇5下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行号艇6下 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行号艇0下 As System.Windows.Forms.PictureBox
    Friend WithEvents tim競艇 As System.Windows.Forms.Timer
    Friend WithEvents pic回転原本1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic回転原本2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic回転原本3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic回転原本4 As System.Windows.Forms.PictureBox
    Friend WithEvents pic回転原本5 As System.Windows.Forms.PictureBox
    Friend WithEvents pic回転原本6 As System.Windows.Forms.PictureBox
    Friend WithEvents pic回転原本0 As System.Windows.Forms.PictureBox
    Friend WithEvents pic跡左原本 As System.Windows.Forms.PictureBox
    Friend WithEvents pic跡右原本 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行号艇1上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行号艇2上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行号艇3上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行号艇4上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行号艇5上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行号艇6上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic走行号艇0上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇右原本0上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇右原本1上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇右原本2上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇右原本3上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇右原本4上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇右原本5上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇右原本6上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇左原本6上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇左原本5上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇左原本4上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇左原本3上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇左原本2上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇左原本1上 As System.Windows.Forms.PictureBox
    Friend WithEvents pic艇左原本0上 As System.Windows.Forms.PictureBox
    Friend WithEvents tim順位監視 As System.Windows.Forms.Timer
End Class
