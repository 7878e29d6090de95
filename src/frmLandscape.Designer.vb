<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLandscape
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLandscape))
        Me.pic富士山近景 = New System.Windows.Forms.PictureBox()
        Me.pic富士山中景 = New System.Windows.Forms.PictureBox()
        Me.pic富士山遠景 = New System.Windows.Forms.PictureBox()
        Me.pic富士山 = New System.Windows.Forms.PictureBox()
        CType(Me.pic富士山近景, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic富士山中景, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic富士山遠景, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic富士山, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pic富士山近景
        '
        Me.pic富士山近景.BackColor = System.Drawing.Color.White
        Me.pic富士山近景.Image = CType(resources.GetObject("pic富士山近景.Image"), System.Drawing.Image)
        Me.pic富士山近景.Location = New System.Drawing.Point(0, 121)
        Me.pic富士山近景.Name = "pic富士山近景"
        Me.pic富士山近景.Size = New System.Drawing.Size(500, 115)
        Me.pic富士山近景.TabIndex = 0
        Me.pic富士山近景.TabStop = False
        Me.pic富士山近景.Visible = False
        '
        'pic富士山中景
        '
        Me.pic富士山中景.Image = CType(resources.GetObject("pic富士山中景.Image"), System.Drawing.Image)
        Me.pic富士山中景.Location = New System.Drawing.Point(0, 167)
        Me.pic富士山中景.Name = "pic富士山中景"
        Me.pic富士山中景.Size = New System.Drawing.Size(450, 99)
        Me.pic富士山中景.TabIndex = 1
        Me.pic富士山中景.TabStop = False
        Me.pic富士山中景.Visible = False
        '
        'pic富士山遠景
        '
        Me.pic富士山遠景.Image = CType(resources.GetObject("pic富士山遠景.Image"), System.Drawing.Image)
        Me.pic富士山遠景.Location = New System.Drawing.Point(0, 211)
        Me.pic富士山遠景.Name = "pic富士山遠景"
        Me.pic富士山遠景.Size = New System.Drawing.Size(400, 81)
        Me.pic富士山遠景.TabIndex = 2
        Me.pic富士山遠景.TabStop = False
        Me.pic富士山遠景.Visible = False
        '
        'pic富士山
        '
        Me.pic富士山.BackColor = System.Drawing.Color.White
        Me.pic富士山.Location = New System.Drawing.Point(0, 0)
        Me.pic富士山.Name = "pic富士山"
        Me.pic富士山.Size = New System.Drawing.Size(500, 115)
        Me.pic富士山.TabIndex = 3
        Me.pic富士山.TabStop = False
        Me.pic富士山.Visible = False
        '
        'frmLandscape
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(32, 32)
        Me.Controls.Add(Me.pic富士山)
        Me.Controls.Add(Me.pic富士山遠景)
        Me.Controls.Add(Me.pic富士山中景)
        Me.Controls.Add(Me.pic富士山近景)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLandscape"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Landscape"
        CType(Me.pic富士山近景, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic富士山中景, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic富士山遠景, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic富士山, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pic富士山近景 As System.Windows.Forms.PictureBox
    Friend WithEvents pic富士山中景 As System.Windows.Forms.PictureBox
    Friend WithEvents pic富士山遠景 As System.Windows.Forms.PictureBox
    Friend WithEvents pic富士山 As System.Windows.Forms.PictureBox
End Class
