<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLayerStation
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

    'メモ: 次のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLayerStation))
        Me.pan駅舎田舎２ = New System.Windows.Forms.Panel()
        Me.pic駅舎田舎２右植木 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎田舎２右1 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎田舎２右2 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎田舎２左 = New System.Windows.Forms.PictureBox()
        Me.pan駅舎東京２ = New System.Windows.Forms.Panel()
        Me.pic駅舎東京２右 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎東京２左 = New System.Windows.Forms.PictureBox()
        Me.pan駅舎美瑛２ = New System.Windows.Forms.Panel()
        Me.pic駅舎美瑛２右 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎美瑛２左 = New System.Windows.Forms.PictureBox()
        Me.pan駅舎直方２ = New System.Windows.Forms.Panel()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎直方２左柱 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎直方２右1 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎直方２右柱 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎直方２右2 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎直方２左1 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎直方２左2 = New System.Windows.Forms.PictureBox()
        Me.pan駅舎阿波池田３ = New System.Windows.Forms.Panel()
        Me.pic駅舎阿波池田３右柱2 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎阿波池田３右柱1 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎阿波池田３右2 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎阿波池田３右1 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎阿波池田３左柱 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎阿波池田３左2 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎阿波池田３左1 = New System.Windows.Forms.PictureBox()
        Me.pan駅舎門司港３ = New System.Windows.Forms.Panel()
        Me.pic駅舎門司港３右柱 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎門司港３右1 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎門司港３右2 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎門司港３左柱 = New System.Windows.Forms.PictureBox()
        Me.pic駅舎門司港３左 = New System.Windows.Forms.PictureBox()
        Me.pan駅舎田舎２.SuspendLayout()
        CType(Me.pic駅舎田舎２右植木, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎田舎２右1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎田舎２右2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎田舎２左, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan駅舎東京２.SuspendLayout()
        CType(Me.pic駅舎東京２右, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎東京２左, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan駅舎美瑛２.SuspendLayout()
        CType(Me.pic駅舎美瑛２右, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎美瑛２左, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan駅舎直方２.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎直方２左柱, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎直方２右1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎直方２右柱, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎直方２右2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎直方２左1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎直方２左2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan駅舎阿波池田３.SuspendLayout()
        CType(Me.pic駅舎阿波池田３右柱2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎阿波池田３右柱1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎阿波池田３右2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎阿波池田３右1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎阿波池田３左柱, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎阿波池田３左2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎阿波池田３左1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan駅舎門司港３.SuspendLayout()
        CType(Me.pic駅舎門司港３右柱, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎門司港３右1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎門司港３右2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎門司港３左柱, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic駅舎門司港３左, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pan駅舎田舎２
        '
        Me.pan駅舎田舎２.Controls.Add(Me.pic駅舎田舎２右植木)
        Me.pan駅舎田舎２.Controls.Add(Me.pic駅舎田舎２右1)
        Me.pan駅舎田舎２.Controls.Add(Me.pic駅舎田舎２右2)
        Me.pan駅舎田舎２.Controls.Add(Me.pic駅舎田舎２左)
        Me.pan駅舎田舎２.Location = New System.Drawing.Point(0, 807)
        Me.pan駅舎田舎２.Name = "pan駅舎田舎２"
        Me.pan駅舎田舎２.Size = New System.Drawing.Size(694, 75)
        Me.pan駅舎田舎２.TabIndex = 176
        '
        'pic駅舎田舎２右植木
        '
        Me.pic駅舎田舎２右植木.Image = CType(resources.GetObject("pic駅舎田舎２右植木.Image"), System.Drawing.Image)
        Me.pic駅舎田舎２右植木.Location = New System.Drawing.Point(268, 43)
        Me.pic駅舎田舎２右植木.Name = "pic駅舎田舎２右植木"
        Me.pic駅舎田舎２右植木.Size = New System.Drawing.Size(162, 27)
        Me.pic駅舎田舎２右植木.TabIndex = 167
        Me.pic駅舎田舎２右植木.TabStop = False
        '
        'pic駅舎田舎２右1
        '
        Me.pic駅舎田舎２右1.Image = CType(resources.GetObject("pic駅舎田舎２右1.Image"), System.Drawing.Image)
        Me.pic駅舎田舎２右1.Location = New System.Drawing.Point(430, 0)
        Me.pic駅舎田舎２右1.Name = "pic駅舎田舎２右1"
        Me.pic駅舎田舎２右1.Size = New System.Drawing.Size(50, 70)
        Me.pic駅舎田舎２右1.TabIndex = 166
        Me.pic駅舎田舎２右1.TabStop = False
        '
        'pic駅舎田舎２右2
        '
        Me.pic駅舎田舎２右2.Image = CType(resources.GetObject("pic駅舎田舎２右2.Image"), System.Drawing.Image)
        Me.pic駅舎田舎２右2.Location = New System.Drawing.Point(268, 0)
        Me.pic駅舎田舎２右2.Name = "pic駅舎田舎２右2"
        Me.pic駅舎田舎２右2.Size = New System.Drawing.Size(162, 70)
        Me.pic駅舎田舎２右2.TabIndex = 165
        Me.pic駅舎田舎２右2.TabStop = False
        '
        'pic駅舎田舎２左
        '
        Me.pic駅舎田舎２左.Image = CType(resources.GetObject("pic駅舎田舎２左.Image"), System.Drawing.Image)
        Me.pic駅舎田舎２左.Location = New System.Drawing.Point(0, 0)
        Me.pic駅舎田舎２左.Name = "pic駅舎田舎２左"
        Me.pic駅舎田舎２左.Size = New System.Drawing.Size(169, 70)
        Me.pic駅舎田舎２左.TabIndex = 164
        Me.pic駅舎田舎２左.TabStop = False
        '
        'pan駅舎東京２
        '
        Me.pan駅舎東京２.Controls.Add(Me.pic駅舎東京２右)
        Me.pan駅舎東京２.Controls.Add(Me.pic駅舎東京２左)
        Me.pan駅舎東京２.Location = New System.Drawing.Point(0, 564)
        Me.pan駅舎東京２.Name = "pan駅舎東京２"
        Me.pan駅舎東京２.Size = New System.Drawing.Size(694, 75)
        Me.pan駅舎東京２.TabIndex = 177
        '
        'pic駅舎東京２右
        '
        Me.pic駅舎東京２右.Image = CType(resources.GetObject("pic駅舎東京２右.Image"), System.Drawing.Image)
        Me.pic駅舎東京２右.Location = New System.Drawing.Point(402, 0)
        Me.pic駅舎東京２右.Name = "pic駅舎東京２右"
        Me.pic駅舎東京２右.Size = New System.Drawing.Size(278, 70)
        Me.pic駅舎東京２右.TabIndex = 169
        Me.pic駅舎東京２右.TabStop = False
        Me.pic駅舎東京２右.Visible = False
        '
        'pic駅舎東京２左
        '
        Me.pic駅舎東京２左.Image = CType(resources.GetObject("pic駅舎東京２左.Image"), System.Drawing.Image)
        Me.pic駅舎東京２左.Location = New System.Drawing.Point(0, 0)
        Me.pic駅舎東京２左.Name = "pic駅舎東京２左"
        Me.pic駅舎東京２左.Size = New System.Drawing.Size(280, 70)
        Me.pic駅舎東京２左.TabIndex = 168
        Me.pic駅舎東京２左.TabStop = False
        Me.pic駅舎東京２左.Visible = False
        '
        'pan駅舎美瑛２
        '
        Me.pan駅舎美瑛２.Controls.Add(Me.pic駅舎美瑛２右)
        Me.pan駅舎美瑛２.Controls.Add(Me.pic駅舎美瑛２左)
        Me.pan駅舎美瑛２.Location = New System.Drawing.Point(0, 645)
        Me.pan駅舎美瑛２.Name = "pan駅舎美瑛２"
        Me.pan駅舎美瑛２.Size = New System.Drawing.Size(694, 75)
        Me.pan駅舎美瑛２.TabIndex = 178
        '
        'pic駅舎美瑛２右
        '
        Me.pic駅舎美瑛２右.Image = CType(resources.GetObject("pic駅舎美瑛２右.Image"), System.Drawing.Image)
        Me.pic駅舎美瑛２右.Location = New System.Drawing.Point(482, 0)
        Me.pic駅舎美瑛２右.Name = "pic駅舎美瑛２右"
        Me.pic駅舎美瑛２右.Size = New System.Drawing.Size(184, 70)
        Me.pic駅舎美瑛２右.TabIndex = 177
        Me.pic駅舎美瑛２右.TabStop = False
        Me.pic駅舎美瑛２右.Visible = False
        '
        'pic駅舎美瑛２左
        '
        Me.pic駅舎美瑛２左.Image = CType(resources.GetObject("pic駅舎美瑛２左.Image"), System.Drawing.Image)
        Me.pic駅舎美瑛２左.Location = New System.Drawing.Point(0, 0)
        Me.pic駅舎美瑛２左.Name = "pic駅舎美瑛２左"
        Me.pic駅舎美瑛２左.Size = New System.Drawing.Size(441, 70)
        Me.pic駅舎美瑛２左.TabIndex = 176
        Me.pic駅舎美瑛２左.TabStop = False
        Me.pic駅舎美瑛２左.Visible = False
        '
        'pan駅舎直方２
        '
        Me.pan駅舎直方２.Controls.Add(Me.PictureBox14)
        Me.pan駅舎直方２.Controls.Add(Me.pic駅舎直方２左柱)
        Me.pan駅舎直方２.Controls.Add(Me.PictureBox15)
        Me.pan駅舎直方２.Controls.Add(Me.pic駅舎直方２右1)
        Me.pan駅舎直方２.Controls.Add(Me.pic駅舎直方２右柱)
        Me.pan駅舎直方２.Controls.Add(Me.pic駅舎直方２右2)
        Me.pan駅舎直方２.Controls.Add(Me.pic駅舎直方２左1)
        Me.pan駅舎直方２.Controls.Add(Me.pic駅舎直方２左2)
        Me.pan駅舎直方２.Location = New System.Drawing.Point(0, 483)
        Me.pan駅舎直方２.Name = "pan駅舎直方２"
        Me.pan駅舎直方２.Size = New System.Drawing.Size(694, 75)
        Me.pan駅舎直方２.TabIndex = 178
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(173, 60)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(79, 10)
        Me.PictureBox14.TabIndex = 185
        Me.PictureBox14.TabStop = False
        '
        'pic駅舎直方２左柱
        '
        Me.pic駅舎直方２左柱.Image = CType(resources.GetObject("pic駅舎直方２左柱.Image"), System.Drawing.Image)
        Me.pic駅舎直方２左柱.Location = New System.Drawing.Point(252, 0)
        Me.pic駅舎直方２左柱.Name = "pic駅舎直方２左柱"
        Me.pic駅舎直方２左柱.Size = New System.Drawing.Size(23, 68)
        Me.pic駅舎直方２左柱.TabIndex = 184
        Me.pic駅舎直方２左柱.TabStop = False
        Me.pic駅舎直方２左柱.Visible = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(416, 60)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(55, 9)
        Me.PictureBox15.TabIndex = 189
        Me.PictureBox15.TabStop = False
        '
        'pic駅舎直方２右1
        '
        Me.pic駅舎直方２右1.Image = CType(resources.GetObject("pic駅舎直方２右1.Image"), System.Drawing.Image)
        Me.pic駅舎直方２右1.Location = New System.Drawing.Point(469, 0)
        Me.pic駅舎直方２右1.Name = "pic駅舎直方２右1"
        Me.pic駅舎直方２右1.Size = New System.Drawing.Size(164, 70)
        Me.pic駅舎直方２右1.TabIndex = 187
        Me.pic駅舎直方２右1.TabStop = False
        Me.pic駅舎直方２右1.Visible = False
        '
        'pic駅舎直方２右柱
        '
        Me.pic駅舎直方２右柱.Image = CType(resources.GetObject("pic駅舎直方２右柱.Image"), System.Drawing.Image)
        Me.pic駅舎直方２右柱.Location = New System.Drawing.Point(392, 0)
        Me.pic駅舎直方２右柱.Name = "pic駅舎直方２右柱"
        Me.pic駅舎直方２右柱.Size = New System.Drawing.Size(24, 68)
        Me.pic駅舎直方２右柱.TabIndex = 188
        Me.pic駅舎直方２右柱.TabStop = False
        Me.pic駅舎直方２右柱.Visible = False
        '
        'pic駅舎直方２右2
        '
        Me.pic駅舎直方２右2.Image = CType(resources.GetObject("pic駅舎直方２右2.Image"), System.Drawing.Image)
        Me.pic駅舎直方２右2.Location = New System.Drawing.Point(370, 0)
        Me.pic駅舎直方２右2.Name = "pic駅舎直方２右2"
        Me.pic駅舎直方２右2.Size = New System.Drawing.Size(101, 70)
        Me.pic駅舎直方２右2.TabIndex = 186
        Me.pic駅舎直方２右2.TabStop = False
        Me.pic駅舎直方２右2.Visible = False
        '
        'pic駅舎直方２左1
        '
        Me.pic駅舎直方２左1.Image = CType(resources.GetObject("pic駅舎直方２左1.Image"), System.Drawing.Image)
        Me.pic駅舎直方２左1.Location = New System.Drawing.Point(0, 0)
        Me.pic駅舎直方２左1.Name = "pic駅舎直方２左1"
        Me.pic駅舎直方２左1.Size = New System.Drawing.Size(173, 70)
        Me.pic駅舎直方２左1.TabIndex = 180
        Me.pic駅舎直方２左1.TabStop = False
        Me.pic駅舎直方２左1.Visible = False
        '
        'pic駅舎直方２左2
        '
        Me.pic駅舎直方２左2.Image = CType(resources.GetObject("pic駅舎直方２左2.Image"), System.Drawing.Image)
        Me.pic駅舎直方２左2.Location = New System.Drawing.Point(173, 0)
        Me.pic駅舎直方２左2.Name = "pic駅舎直方２左2"
        Me.pic駅舎直方２左2.Size = New System.Drawing.Size(124, 70)
        Me.pic駅舎直方２左2.TabIndex = 181
        Me.pic駅舎直方２左2.TabStop = False
        Me.pic駅舎直方２左2.Visible = False
        '
        'pan駅舎阿波池田３
        '
        Me.pan駅舎阿波池田３.Controls.Add(Me.pic駅舎阿波池田３右柱2)
        Me.pan駅舎阿波池田３.Controls.Add(Me.pic駅舎阿波池田３右柱1)
        Me.pan駅舎阿波池田３.Controls.Add(Me.pic駅舎阿波池田３右2)
        Me.pan駅舎阿波池田３.Controls.Add(Me.pic駅舎阿波池田３右1)
        Me.pan駅舎阿波池田３.Controls.Add(Me.pic駅舎阿波池田３左柱)
        Me.pan駅舎阿波池田３.Controls.Add(Me.pic駅舎阿波池田３左2)
        Me.pan駅舎阿波池田３.Controls.Add(Me.pic駅舎阿波池田３左1)
        Me.pan駅舎阿波池田３.Location = New System.Drawing.Point(0, 402)
        Me.pan駅舎阿波池田３.Name = "pan駅舎阿波池田３"
        Me.pan駅舎阿波池田３.Size = New System.Drawing.Size(694, 75)
        Me.pan駅舎阿波池田３.TabIndex = 178
        '
        'pic駅舎阿波池田３右柱2
        '
        Me.pic駅舎阿波池田３右柱2.Image = CType(resources.GetObject("pic駅舎阿波池田３右柱2.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田３右柱2.Location = New System.Drawing.Point(365, 0)
        Me.pic駅舎阿波池田３右柱2.Name = "pic駅舎阿波池田３右柱2"
        Me.pic駅舎阿波池田３右柱2.Size = New System.Drawing.Size(8, 70)
        Me.pic駅舎阿波池田３右柱2.TabIndex = 180
        Me.pic駅舎阿波池田３右柱2.TabStop = False
        Me.pic駅舎阿波池田３右柱2.Visible = False
        '
        'pic駅舎阿波池田３右柱1
        '
        Me.pic駅舎阿波池田３右柱1.Image = CType(resources.GetObject("pic駅舎阿波池田３右柱1.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田３右柱1.Location = New System.Drawing.Point(421, 0)
        Me.pic駅舎阿波池田３右柱1.Name = "pic駅舎阿波池田３右柱1"
        Me.pic駅舎阿波池田３右柱1.Size = New System.Drawing.Size(13, 70)
        Me.pic駅舎阿波池田３右柱1.TabIndex = 179
        Me.pic駅舎阿波池田３右柱1.TabStop = False
        Me.pic駅舎阿波池田３右柱1.Visible = False
        '
        'pic駅舎阿波池田３右2
        '
        Me.pic駅舎阿波池田３右2.Image = CType(resources.GetObject("pic駅舎阿波池田３右2.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田３右2.Location = New System.Drawing.Point(365, 0)
        Me.pic駅舎阿波池田３右2.Name = "pic駅舎阿波池田３右2"
        Me.pic駅舎阿波池田３右2.Size = New System.Drawing.Size(171, 70)
        Me.pic駅舎阿波池田３右2.TabIndex = 179
        Me.pic駅舎阿波池田３右2.TabStop = False
        Me.pic駅舎阿波池田３右2.Visible = False
        '
        'pic駅舎阿波池田３右1
        '
        Me.pic駅舎阿波池田３右1.Image = CType(resources.GetObject("pic駅舎阿波池田３右1.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田３右1.Location = New System.Drawing.Point(536, 0)
        Me.pic駅舎阿波池田３右1.Name = "pic駅舎阿波池田３右1"
        Me.pic駅舎阿波池田３右1.Size = New System.Drawing.Size(121, 70)
        Me.pic駅舎阿波池田３右1.TabIndex = 179
        Me.pic駅舎阿波池田３右1.TabStop = False
        Me.pic駅舎阿波池田３右1.Visible = False
        '
        'pic駅舎阿波池田３左柱
        '
        Me.pic駅舎阿波池田３左柱.Image = CType(resources.GetObject("pic駅舎阿波池田３左柱.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田３左柱.Location = New System.Drawing.Point(225, 0)
        Me.pic駅舎阿波池田３左柱.Name = "pic駅舎阿波池田３左柱"
        Me.pic駅舎阿波池田３左柱.Size = New System.Drawing.Size(64, 70)
        Me.pic駅舎阿波池田３左柱.TabIndex = 181
        Me.pic駅舎阿波池田３左柱.TabStop = False
        Me.pic駅舎阿波池田３左柱.Visible = False
        '
        'pic駅舎阿波池田３左2
        '
        Me.pic駅舎阿波池田３左2.Image = CType(resources.GetObject("pic駅舎阿波池田３左2.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田３左2.Location = New System.Drawing.Point(119, 0)
        Me.pic駅舎阿波池田３左2.Name = "pic駅舎阿波池田３左2"
        Me.pic駅舎阿波池田３左2.Size = New System.Drawing.Size(184, 70)
        Me.pic駅舎阿波池田３左2.TabIndex = 180
        Me.pic駅舎阿波池田３左2.TabStop = False
        Me.pic駅舎阿波池田３左2.Visible = False
        '
        'pic駅舎阿波池田３左1
        '
        Me.pic駅舎阿波池田３左1.Image = CType(resources.GetObject("pic駅舎阿波池田３左1.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田３左1.Location = New System.Drawing.Point(0, 0)
        Me.pic駅舎阿波池田３左1.Name = "pic駅舎阿波池田３左1"
        Me.pic駅舎阿波池田３左1.Size = New System.Drawing.Size(119, 70)
        Me.pic駅舎阿波池田３左1.TabIndex = 179
        Me.pic駅舎阿波池田３左1.TabStop = False
        Me.pic駅舎阿波池田３左1.Visible = False
        '
        'pan駅舎門司港３
        '
        Me.pan駅舎門司港３.Controls.Add(Me.pic駅舎門司港３右柱)
        Me.pan駅舎門司港３.Controls.Add(Me.pic駅舎門司港３右1)
        Me.pan駅舎門司港３.Controls.Add(Me.pic駅舎門司港３右2)
        Me.pan駅舎門司港３.Controls.Add(Me.pic駅舎門司港３左柱)
        Me.pan駅舎門司港３.Controls.Add(Me.pic駅舎門司港３左)
        Me.pan駅舎門司港３.Location = New System.Drawing.Point(0, 726)
        Me.pan駅舎門司港３.Name = "pan駅舎門司港３"
        Me.pan駅舎門司港３.Size = New System.Drawing.Size(694, 75)
        Me.pan駅舎門司港３.TabIndex = 178
        '
        'pic駅舎門司港３右柱
        '
        Me.pic駅舎門司港３右柱.Image = CType(resources.GetObject("pic駅舎門司港３右柱.Image"), System.Drawing.Image)
        Me.pic駅舎門司港３右柱.Location = New System.Drawing.Point(480, 2)
        Me.pic駅舎門司港３右柱.Name = "pic駅舎門司港３右柱"
        Me.pic駅舎門司港３右柱.Size = New System.Drawing.Size(6, 68)
        Me.pic駅舎門司港３右柱.TabIndex = 182
        Me.pic駅舎門司港３右柱.TabStop = False
        '
        'pic駅舎門司港３右1
        '
        Me.pic駅舎門司港３右1.Image = CType(resources.GetObject("pic駅舎門司港３右1.Image"), System.Drawing.Image)
        Me.pic駅舎門司港３右1.Location = New System.Drawing.Point(575, 0)
        Me.pic駅舎門司港３右1.Name = "pic駅舎門司港３右1"
        Me.pic駅舎門司港３右1.Size = New System.Drawing.Size(94, 70)
        Me.pic駅舎門司港３右1.TabIndex = 185
        Me.pic駅舎門司港３右1.TabStop = False
        '
        'pic駅舎門司港３右2
        '
        Me.pic駅舎門司港３右2.Image = CType(resources.GetObject("pic駅舎門司港３右2.Image"), System.Drawing.Image)
        Me.pic駅舎門司港３右2.Location = New System.Drawing.Point(415, 0)
        Me.pic駅舎門司港３右2.Name = "pic駅舎門司港３右2"
        Me.pic駅舎門司港３右2.Size = New System.Drawing.Size(160, 70)
        Me.pic駅舎門司港３右2.TabIndex = 184
        Me.pic駅舎門司港３右2.TabStop = False
        '
        'pic駅舎門司港３左柱
        '
        Me.pic駅舎門司港３左柱.Image = CType(resources.GetObject("pic駅舎門司港３左柱.Image"), System.Drawing.Image)
        Me.pic駅舎門司港３左柱.Location = New System.Drawing.Point(248, 2)
        Me.pic駅舎門司港３左柱.Name = "pic駅舎門司港３左柱"
        Me.pic駅舎門司港３左柱.Size = New System.Drawing.Size(7, 68)
        Me.pic駅舎門司港３左柱.TabIndex = 183
        Me.pic駅舎門司港３左柱.TabStop = False
        '
        'pic駅舎門司港３左
        '
        Me.pic駅舎門司港３左.Image = CType(resources.GetObject("pic駅舎門司港３左.Image"), System.Drawing.Image)
        Me.pic駅舎門司港３左.Location = New System.Drawing.Point(0, 0)
        Me.pic駅舎門司港３左.Name = "pic駅舎門司港３左"
        Me.pic駅舎門司港３左.Size = New System.Drawing.Size(307, 70)
        Me.pic駅舎門司港３左.TabIndex = 170
        Me.pic駅舎門司港３左.TabStop = False
        '
        'frmLayerStation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(58, 56)
        Me.Controls.Add(Me.pan駅舎門司港３)
        Me.Controls.Add(Me.pan駅舎阿波池田３)
        Me.Controls.Add(Me.pan駅舎田舎２)
        Me.Controls.Add(Me.pan駅舎美瑛２)
        Me.Controls.Add(Me.pan駅舎直方２)
        Me.Controls.Add(Me.pan駅舎東京２)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmLayerStation"
        Me.ShowInTaskbar = False
        Me.Text = "frmPeoples2"
        Me.pan駅舎田舎２.ResumeLayout(False)
        CType(Me.pic駅舎田舎２右植木, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎田舎２右1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎田舎２右2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎田舎２左, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan駅舎東京２.ResumeLayout(False)
        CType(Me.pic駅舎東京２右, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎東京２左, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan駅舎美瑛２.ResumeLayout(False)
        CType(Me.pic駅舎美瑛２右, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎美瑛２左, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan駅舎直方２.ResumeLayout(False)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎直方２左柱, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎直方２右1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎直方２右柱, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎直方２右2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎直方２左1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎直方２左2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan駅舎阿波池田３.ResumeLayout(False)
        CType(Me.pic駅舎阿波池田３右柱2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎阿波池田３右柱1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎阿波池田３右2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎阿波池田３右1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎阿波池田３左柱, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎阿波池田３左2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎阿波池田３左1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan駅舎門司港３.ResumeLayout(False)
        CType(Me.pic駅舎門司港３右柱, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎門司港３右1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎門司港３右2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎門司港３左柱, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic駅舎門司港３左, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pan駅舎田舎２ As System.Windows.Forms.Panel
    Friend WithEvents pic駅舎田舎２右2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎田舎２左 As System.Windows.Forms.PictureBox
    Friend WithEvents pan駅舎東京２ As System.Windows.Forms.Panel
    Friend WithEvents pic駅舎東京２右 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎東京２左 As System.Windows.Forms.PictureBox
    Friend WithEvents pan駅舎美瑛２ As System.Windows.Forms.Panel
    Friend WithEvents pic駅舎美瑛２右 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎美瑛２左 As System.Windows.Forms.PictureBox
    Friend WithEvents pan駅舎直方２ As System.Windows.Forms.Panel
    Friend WithEvents pan駅舎阿波池田３ As System.Windows.Forms.Panel
    Friend WithEvents pan駅舎門司港３ As System.Windows.Forms.Panel
    Friend WithEvents pic駅舎門司港３左 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎阿波池田３右柱2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎阿波池田３右柱1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎阿波池田３右2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎阿波池田３右1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎阿波池田３左柱 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎阿波池田３左2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎阿波池田３左1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎門司港３左柱 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎門司港３右柱 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎直方２右1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎直方２右柱 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎直方２右2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎直方２左1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎直方２左2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎直方２左柱 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎門司港３右1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎門司港３右2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎田舎２右植木 As System.Windows.Forms.PictureBox
    Friend WithEvents pic駅舎田舎２右1 As System.Windows.Forms.PictureBox
End Class
