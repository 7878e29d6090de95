<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSyaryoku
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSyaryoku))
        Me.pan車輛区 = New System.Windows.Forms.Panel()
        Me.pic車両区_パイプ = New System.Windows.Forms.PictureBox()
        Me.pic車両区_土台 = New System.Windows.Forms.PictureBox()
        Me.pic車両区_側壁 = New System.Windows.Forms.PictureBox()
        Me.pic車両区_屋根 = New System.Windows.Forms.PictureBox()
        Me.pan車輛区.SuspendLayout()
        CType(Me.pic車両区_パイプ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車両区_土台, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車両区_側壁, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車両区_屋根, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pan車輛区
        '
        Me.pan車輛区.Controls.Add(Me.pic車両区_パイプ)
        Me.pan車輛区.Controls.Add(Me.pic車両区_土台)
        Me.pan車輛区.Controls.Add(Me.pic車両区_側壁)
        Me.pan車輛区.Controls.Add(Me.pic車両区_屋根)
        Me.pan車輛区.Location = New System.Drawing.Point(0, 0)
        Me.pan車輛区.Name = "pan車輛区"
        Me.pan車輛区.Size = New System.Drawing.Size(402, 202)
        Me.pan車輛区.TabIndex = 3
        Me.pan車輛区.Visible = False
        '
        'pic車両区_パイプ
        '
        Me.pic車両区_パイプ.Image = CType(resources.GetObject("pic車両区_パイプ.Image"), System.Drawing.Image)
        Me.pic車両区_パイプ.Location = New System.Drawing.Point(140, 0)
        Me.pic車両区_パイプ.Name = "pic車両区_パイプ"
        Me.pic車両区_パイプ.Size = New System.Drawing.Size(262, 200)
        Me.pic車両区_パイプ.TabIndex = 6
        Me.pic車両区_パイプ.TabStop = False
        Me.pic車両区_パイプ.Visible = False
        '
        'pic車両区_土台
        '
        Me.pic車両区_土台.Image = CType(resources.GetObject("pic車両区_土台.Image"), System.Drawing.Image)
        Me.pic車両区_土台.Location = New System.Drawing.Point(0, 186)
        Me.pic車両区_土台.Name = "pic車両区_土台"
        Me.pic車両区_土台.Size = New System.Drawing.Size(400, 14)
        Me.pic車両区_土台.TabIndex = 5
        Me.pic車両区_土台.TabStop = False
        Me.pic車両区_土台.Visible = False
        '
        'pic車両区_側壁
        '
        Me.pic車両区_側壁.Image = CType(resources.GetObject("pic車両区_側壁.Image"), System.Drawing.Image)
        Me.pic車両区_側壁.Location = New System.Drawing.Point(135, 27)
        Me.pic車両区_側壁.Name = "pic車両区_側壁"
        Me.pic車両区_側壁.Size = New System.Drawing.Size(265, 159)
        Me.pic車両区_側壁.TabIndex = 4
        Me.pic車両区_側壁.TabStop = False
        Me.pic車両区_側壁.Visible = False
        '
        'pic車両区_屋根
        '
        Me.pic車両区_屋根.Image = CType(resources.GetObject("pic車両区_屋根.Image"), System.Drawing.Image)
        Me.pic車両区_屋根.Location = New System.Drawing.Point(100, 0)
        Me.pic車両区_屋根.Name = "pic車両区_屋根"
        Me.pic車両区_屋根.Size = New System.Drawing.Size(300, 27)
        Me.pic車両区_屋根.TabIndex = 3
        Me.pic車両区_屋根.TabStop = False
        Me.pic車両区_屋根.Visible = False
        '
        'frmSyaryoku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(402, 202)
        Me.Controls.Add(Me.pan車輛区)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSyaryoku"
        Me.ShowInTaskbar = False
        Me.Text = "Syaryoku"
        Me.pan車輛区.ResumeLayout(False)
        CType(Me.pic車両区_パイプ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車両区_土台, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車両区_側壁, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic車両区_屋根, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pan車輛区 As System.Windows.Forms.Panel
    Friend WithEvents pic車両区_土台 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車両区_側壁 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車両区_屋根 As System.Windows.Forms.PictureBox
    Friend WithEvents pic車両区_パイプ As System.Windows.Forms.PictureBox
End Class
