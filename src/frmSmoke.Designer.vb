<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSmoke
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSmoke))
        Me.pic排煙01 = New System.Windows.Forms.PictureBox()
        Me.pic排煙02 = New System.Windows.Forms.PictureBox()
        Me.pic排煙03 = New System.Windows.Forms.PictureBox()
        Me.pic排煙原本a = New System.Windows.Forms.PictureBox()
        Me.pic排煙原本b = New System.Windows.Forms.PictureBox()
        Me.pic排煙原本c = New System.Windows.Forms.PictureBox()
        CType(Me.pic排煙01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic排煙02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic排煙03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic排煙原本a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic排煙原本b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic排煙原本c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pic排煙01
        '
        Me.pic排煙01.Location = New System.Drawing.Point(18, 0)
        Me.pic排煙01.Name = "pic排煙01"
        Me.pic排煙01.Size = New System.Drawing.Size(200, 100)
        Me.pic排煙01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic排煙01.TabIndex = 0
        Me.pic排煙01.TabStop = False
        Me.pic排煙01.Visible = False
        '
        'pic排煙02
        '
        Me.pic排煙02.Location = New System.Drawing.Point(393, 0)
        Me.pic排煙02.Name = "pic排煙02"
        Me.pic排煙02.Size = New System.Drawing.Size(200, 100)
        Me.pic排煙02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic排煙02.TabIndex = 1
        Me.pic排煙02.TabStop = False
        Me.pic排煙02.Visible = False
        '
        'pic排煙03
        '
        Me.pic排煙03.Location = New System.Drawing.Point(768, 0)
        Me.pic排煙03.Name = "pic排煙03"
        Me.pic排煙03.Size = New System.Drawing.Size(200, 100)
        Me.pic排煙03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic排煙03.TabIndex = 2
        Me.pic排煙03.TabStop = False
        Me.pic排煙03.Visible = False
        '
        'pic排煙原本a
        '
        Me.pic排煙原本a.Image = CType(resources.GetObject("pic排煙原本a.Image"), System.Drawing.Image)
        Me.pic排煙原本a.Location = New System.Drawing.Point(20, 126)
        Me.pic排煙原本a.Name = "pic排煙原本a"
        Me.pic排煙原本a.Size = New System.Drawing.Size(200, 100)
        Me.pic排煙原本a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic排煙原本a.TabIndex = 3
        Me.pic排煙原本a.TabStop = False
        Me.pic排煙原本a.Visible = False
        '
        'pic排煙原本b
        '
        Me.pic排煙原本b.Image = CType(resources.GetObject("pic排煙原本b.Image"), System.Drawing.Image)
        Me.pic排煙原本b.Location = New System.Drawing.Point(394, 126)
        Me.pic排煙原本b.Name = "pic排煙原本b"
        Me.pic排煙原本b.Size = New System.Drawing.Size(200, 100)
        Me.pic排煙原本b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic排煙原本b.TabIndex = 4
        Me.pic排煙原本b.TabStop = False
        Me.pic排煙原本b.Visible = False
        '
        'pic排煙原本c
        '
        Me.pic排煙原本c.Image = CType(resources.GetObject("pic排煙原本c.Image"), System.Drawing.Image)
        Me.pic排煙原本c.Location = New System.Drawing.Point(769, 126)
        Me.pic排煙原本c.Name = "pic排煙原本c"
        Me.pic排煙原本c.Size = New System.Drawing.Size(200, 100)
        Me.pic排煙原本c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic排煙原本c.TabIndex = 5
        Me.pic排煙原本c.TabStop = False
        Me.pic排煙原本c.Visible = False
        '
        'frmSmoke
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(37, 44)
        Me.Controls.Add(Me.pic排煙02)
        Me.Controls.Add(Me.pic排煙03)
        Me.Controls.Add(Me.pic排煙01)
        Me.Controls.Add(Me.pic排煙原本c)
        Me.Controls.Add(Me.pic排煙原本b)
        Me.Controls.Add(Me.pic排煙原本a)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSmoke"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Smoke"
        CType(Me.pic排煙01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic排煙02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic排煙03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic排煙原本a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic排煙原本b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic排煙原本c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pic排煙01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic排煙02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic排煙03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic排煙原本a As System.Windows.Forms.PictureBox
    Friend WithEvents pic排煙原本b As System.Windows.Forms.PictureBox
    Friend WithEvents pic排煙原本c As System.Windows.Forms.PictureBox
End Class
