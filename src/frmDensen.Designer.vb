<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDensen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDensen))
        Me.pic電線 = New System.Windows.Forms.PictureBox()
        Me.pic架線左 = New System.Windows.Forms.PictureBox()
        Me.pic架線中央 = New System.Windows.Forms.PictureBox()
        Me.pic架線右 = New System.Windows.Forms.PictureBox()
        Me.pic架線吊01 = New System.Windows.Forms.PictureBox()
        Me.pic架線吊03 = New System.Windows.Forms.PictureBox()
        Me.pic架線吊04 = New System.Windows.Forms.PictureBox()
        Me.pic架線吊05 = New System.Windows.Forms.PictureBox()
        Me.pic架線吊06 = New System.Windows.Forms.PictureBox()
        Me.pic架線吊07 = New System.Windows.Forms.PictureBox()
        Me.pic架線吊09 = New System.Windows.Forms.PictureBox()
        CType(Me.pic電線, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic架線左, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic架線中央, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic架線右, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic架線吊01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic架線吊03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic架線吊04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic架線吊05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic架線吊06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic架線吊07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic架線吊09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pic電線
        '
        Me.pic電線.BackColor = System.Drawing.Color.Gray
        Me.pic電線.Location = New System.Drawing.Point(0, 14)
        Me.pic電線.Name = "pic電線"
        Me.pic電線.Size = New System.Drawing.Size(2100, 1)
        Me.pic電線.TabIndex = 0
        Me.pic電線.TabStop = False
        '
        'pic架線左
        '
        Me.pic架線左.Image = CType(resources.GetObject("pic架線左.Image"), System.Drawing.Image)
        Me.pic架線左.Location = New System.Drawing.Point(0, 50)
        Me.pic架線左.Name = "pic架線左"
        Me.pic架線左.Size = New System.Drawing.Size(100, 15)
        Me.pic架線左.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic架線左.TabIndex = 1
        Me.pic架線左.TabStop = False
        Me.pic架線左.Visible = False
        '
        'pic架線中央
        '
        Me.pic架線中央.Image = CType(resources.GetObject("pic架線中央.Image"), System.Drawing.Image)
        Me.pic架線中央.Location = New System.Drawing.Point(102, 50)
        Me.pic架線中央.Name = "pic架線中央"
        Me.pic架線中央.Size = New System.Drawing.Size(100, 15)
        Me.pic架線中央.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic架線中央.TabIndex = 2
        Me.pic架線中央.TabStop = False
        Me.pic架線中央.Visible = False
        '
        'pic架線右
        '
        Me.pic架線右.Image = CType(resources.GetObject("pic架線右.Image"), System.Drawing.Image)
        Me.pic架線右.Location = New System.Drawing.Point(204, 50)
        Me.pic架線右.Name = "pic架線右"
        Me.pic架線右.Size = New System.Drawing.Size(100, 15)
        Me.pic架線右.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic架線右.TabIndex = 3
        Me.pic架線右.TabStop = False
        Me.pic架線右.Visible = False
        '
        'pic架線吊01
        '
        Me.pic架線吊01.Image = CType(resources.GetObject("pic架線吊01.Image"), System.Drawing.Image)
        Me.pic架線吊01.Location = New System.Drawing.Point(320, 0)
        Me.pic架線吊01.Name = "pic架線吊01"
        Me.pic架線吊01.Size = New System.Drawing.Size(2, 15)
        Me.pic架線吊01.TabIndex = 4
        Me.pic架線吊01.TabStop = False
        Me.pic架線吊01.Visible = False
        '
        'pic架線吊03
        '
        Me.pic架線吊03.Image = CType(resources.GetObject("pic架線吊03.Image"), System.Drawing.Image)
        Me.pic架線吊03.Location = New System.Drawing.Point(332, 0)
        Me.pic架線吊03.Name = "pic架線吊03"
        Me.pic架線吊03.Size = New System.Drawing.Size(2, 15)
        Me.pic架線吊03.TabIndex = 5
        Me.pic架線吊03.TabStop = False
        Me.pic架線吊03.Visible = False
        '
        'pic架線吊04
        '
        Me.pic架線吊04.Image = CType(resources.GetObject("pic架線吊04.Image"), System.Drawing.Image)
        Me.pic架線吊04.Location = New System.Drawing.Point(340, 0)
        Me.pic架線吊04.Name = "pic架線吊04"
        Me.pic架線吊04.Size = New System.Drawing.Size(2, 15)
        Me.pic架線吊04.TabIndex = 6
        Me.pic架線吊04.TabStop = False
        Me.pic架線吊04.Visible = False
        '
        'pic架線吊05
        '
        Me.pic架線吊05.Image = CType(resources.GetObject("pic架線吊05.Image"), System.Drawing.Image)
        Me.pic架線吊05.Location = New System.Drawing.Point(348, 0)
        Me.pic架線吊05.Name = "pic架線吊05"
        Me.pic架線吊05.Size = New System.Drawing.Size(2, 15)
        Me.pic架線吊05.TabIndex = 7
        Me.pic架線吊05.TabStop = False
        Me.pic架線吊05.Visible = False
        '
        'pic架線吊06
        '
        Me.pic架線吊06.Image = CType(resources.GetObject("pic架線吊06.Image"), System.Drawing.Image)
        Me.pic架線吊06.Location = New System.Drawing.Point(356, 0)
        Me.pic架線吊06.Name = "pic架線吊06"
        Me.pic架線吊06.Size = New System.Drawing.Size(2, 15)
        Me.pic架線吊06.TabIndex = 8
        Me.pic架線吊06.TabStop = False
        Me.pic架線吊06.Visible = False
        '
        'pic架線吊07
        '
        Me.pic架線吊07.Image = CType(resources.GetObject("pic架線吊07.Image"), System.Drawing.Image)
        Me.pic架線吊07.Location = New System.Drawing.Point(364, 0)
        Me.pic架線吊07.Name = "pic架線吊07"
        Me.pic架線吊07.Size = New System.Drawing.Size(2, 15)
        Me.pic架線吊07.TabIndex = 9
        Me.pic架線吊07.TabStop = False
        Me.pic架線吊07.Visible = False
        '
        'pic架線吊09
        '
        Me.pic架線吊09.Image = CType(resources.GetObject("pic架線吊09.Image"), System.Drawing.Image)
        Me.pic架線吊09.Location = New System.Drawing.Point(378, 0)
        Me.pic架線吊09.Name = "pic架線吊09"
        Me.pic架線吊09.Size = New System.Drawing.Size(2, 15)
        Me.pic架線吊09.TabIndex = 10
        Me.pic架線吊09.TabStop = False
        Me.pic架線吊09.Visible = False
        '
        'frmDensen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(40, 13)
        Me.Controls.Add(Me.pic電線)
        Me.Controls.Add(Me.pic架線吊09)
        Me.Controls.Add(Me.pic架線吊07)
        Me.Controls.Add(Me.pic架線吊06)
        Me.Controls.Add(Me.pic架線吊05)
        Me.Controls.Add(Me.pic架線吊04)
        Me.Controls.Add(Me.pic架線吊03)
        Me.Controls.Add(Me.pic架線吊01)
        Me.Controls.Add(Me.pic架線左)
        Me.Controls.Add(Me.pic架線右)
        Me.Controls.Add(Me.pic架線中央)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDensen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm電線"
        CType(Me.pic電線, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic架線左, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic架線中央, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic架線右, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic架線吊01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic架線吊03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic架線吊04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic架線吊05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic架線吊06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic架線吊07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic架線吊09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pic電線 As System.Windows.Forms.PictureBox
    Friend WithEvents pic架線左 As System.Windows.Forms.PictureBox
    Friend WithEvents pic架線中央 As System.Windows.Forms.PictureBox
    Friend WithEvents pic架線右 As System.Windows.Forms.PictureBox
    Friend WithEvents pic架線吊01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic架線吊03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic架線吊04 As System.Windows.Forms.PictureBox
    Friend WithEvents pic架線吊05 As System.Windows.Forms.PictureBox
    Friend WithEvents pic架線吊06 As System.Windows.Forms.PictureBox
    Friend WithEvents pic架線吊07 As System.Windows.Forms.PictureBox
    Friend WithEvents pic架線吊09 As System.Windows.Forms.PictureBox
End Class
