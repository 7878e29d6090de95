<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSteam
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSteam))
        Me.pic排気01 = New System.Windows.Forms.PictureBox()
        Me.pic排気02 = New System.Windows.Forms.PictureBox()
        Me.pic排気03 = New System.Windows.Forms.PictureBox()
        Me.pic排気原本a1 = New System.Windows.Forms.PictureBox()
        Me.pic排気原本b1 = New System.Windows.Forms.PictureBox()
        Me.pic排気原本b2 = New System.Windows.Forms.PictureBox()
        Me.pic排気原本a2 = New System.Windows.Forms.PictureBox()
        Me.pic排気原本b3 = New System.Windows.Forms.PictureBox()
        Me.pic排気原本a3 = New System.Windows.Forms.PictureBox()
        Me.pic排気原本 = New System.Windows.Forms.PictureBox()
        CType(Me.pic排気01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic排気02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic排気03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic排気原本a1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic排気原本b1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic排気原本b2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic排気原本a2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic排気原本b3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic排気原本a3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic排気原本, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pic排気01
        '
        Me.pic排気01.BackColor = System.Drawing.Color.White
        Me.pic排気01.Location = New System.Drawing.Point(32, 50)
        Me.pic排気01.Name = "pic排気01"
        Me.pic排気01.Size = New System.Drawing.Size(100, 50)
        Me.pic排気01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic排気01.TabIndex = 1
        Me.pic排気01.TabStop = False
        Me.pic排気01.Visible = False
        '
        'pic排気02
        '
        Me.pic排気02.Location = New System.Drawing.Point(405, 50)
        Me.pic排気02.Name = "pic排気02"
        Me.pic排気02.Size = New System.Drawing.Size(100, 50)
        Me.pic排気02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic排気02.TabIndex = 2
        Me.pic排気02.TabStop = False
        Me.pic排気02.Visible = False
        '
        'pic排気03
        '
        Me.pic排気03.Location = New System.Drawing.Point(778, 50)
        Me.pic排気03.Name = "pic排気03"
        Me.pic排気03.Size = New System.Drawing.Size(100, 50)
        Me.pic排気03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic排気03.TabIndex = 3
        Me.pic排気03.TabStop = False
        Me.pic排気03.Visible = False
        '
        'pic排気原本a1
        '
        Me.pic排気原本a1.Image = CType(resources.GetObject("pic排気原本a1.Image"), System.Drawing.Image)
        Me.pic排気原本a1.Location = New System.Drawing.Point(465, 221)
        Me.pic排気原本a1.Name = "pic排気原本a1"
        Me.pic排気原本a1.Size = New System.Drawing.Size(50, 25)
        Me.pic排気原本a1.TabIndex = 4
        Me.pic排気原本a1.TabStop = False
        Me.pic排気原本a1.Visible = False
        '
        'pic排気原本b1
        '
        Me.pic排気原本b1.Image = CType(resources.GetObject("pic排気原本b1.Image"), System.Drawing.Image)
        Me.pic排気原本b1.Location = New System.Drawing.Point(465, 252)
        Me.pic排気原本b1.Name = "pic排気原本b1"
        Me.pic排気原本b1.Size = New System.Drawing.Size(50, 25)
        Me.pic排気原本b1.TabIndex = 5
        Me.pic排気原本b1.TabStop = False
        Me.pic排気原本b1.Visible = False
        '
        'pic排気原本b2
        '
        Me.pic排気原本b2.Image = CType(resources.GetObject("pic排気原本b2.Image"), System.Drawing.Image)
        Me.pic排気原本b2.Location = New System.Drawing.Point(521, 252)
        Me.pic排気原本b2.Name = "pic排気原本b2"
        Me.pic排気原本b2.Size = New System.Drawing.Size(50, 25)
        Me.pic排気原本b2.TabIndex = 7
        Me.pic排気原本b2.TabStop = False
        Me.pic排気原本b2.Visible = False
        '
        'pic排気原本a2
        '
        Me.pic排気原本a2.Image = CType(resources.GetObject("pic排気原本a2.Image"), System.Drawing.Image)
        Me.pic排気原本a2.Location = New System.Drawing.Point(521, 221)
        Me.pic排気原本a2.Name = "pic排気原本a2"
        Me.pic排気原本a2.Size = New System.Drawing.Size(50, 25)
        Me.pic排気原本a2.TabIndex = 6
        Me.pic排気原本a2.TabStop = False
        Me.pic排気原本a2.Visible = False
        '
        'pic排気原本b3
        '
        Me.pic排気原本b3.Image = CType(resources.GetObject("pic排気原本b3.Image"), System.Drawing.Image)
        Me.pic排気原本b3.Location = New System.Drawing.Point(577, 252)
        Me.pic排気原本b3.Name = "pic排気原本b3"
        Me.pic排気原本b3.Size = New System.Drawing.Size(50, 25)
        Me.pic排気原本b3.TabIndex = 9
        Me.pic排気原本b3.TabStop = False
        Me.pic排気原本b3.Visible = False
        '
        'pic排気原本a3
        '
        Me.pic排気原本a3.Image = CType(resources.GetObject("pic排気原本a3.Image"), System.Drawing.Image)
        Me.pic排気原本a3.Location = New System.Drawing.Point(577, 221)
        Me.pic排気原本a3.Name = "pic排気原本a3"
        Me.pic排気原本a3.Size = New System.Drawing.Size(50, 25)
        Me.pic排気原本a3.TabIndex = 8
        Me.pic排気原本a3.TabStop = False
        Me.pic排気原本a3.Visible = False
        '
        'pic排気原本
        '
        Me.pic排気原本.Image = CType(resources.GetObject("pic排気原本.Image"), System.Drawing.Image)
        Me.pic排気原本.Location = New System.Drawing.Point(36, 221)
        Me.pic排気原本.Name = "pic排気原本"
        Me.pic排気原本.Size = New System.Drawing.Size(100, 50)
        Me.pic排気原本.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic排気原本.TabIndex = 11
        Me.pic排気原本.TabStop = False
        Me.pic排気原本.Visible = False
        '
        'frmSteam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(55, 41)
        Me.Controls.Add(Me.pic排気原本)
        Me.Controls.Add(Me.pic排気原本b3)
        Me.Controls.Add(Me.pic排気原本a3)
        Me.Controls.Add(Me.pic排気原本b2)
        Me.Controls.Add(Me.pic排気原本a2)
        Me.Controls.Add(Me.pic排気原本b1)
        Me.Controls.Add(Me.pic排気原本a1)
        Me.Controls.Add(Me.pic排気03)
        Me.Controls.Add(Me.pic排気02)
        Me.Controls.Add(Me.pic排気01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSteam"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Steam"
        CType(Me.pic排気01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic排気02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic排気03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic排気原本a1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic排気原本b1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic排気原本b2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic排気原本a2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic排気原本b3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic排気原本a3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic排気原本, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pic排気01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic排気02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic排気03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic排気原本a1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic排気原本b1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic排気原本b2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic排気原本a2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic排気原本b3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic排気原本a3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic排気原本 As System.Windows.Forms.PictureBox
End Class
