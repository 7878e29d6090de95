<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStreet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStreet))
        Me.pic建物01 = New System.Windows.Forms.PictureBox()
        Me.pic建物02 = New System.Windows.Forms.PictureBox()
        Me.pic建物03 = New System.Windows.Forms.PictureBox()
        Me.pic建物04 = New System.Windows.Forms.PictureBox()
        Me.pic建物05 = New System.Windows.Forms.PictureBox()
        Me.pic建物06 = New System.Windows.Forms.PictureBox()
        Me.pic建物07 = New System.Windows.Forms.PictureBox()
        Me.pic建物08 = New System.Windows.Forms.PictureBox()
        Me.pic建物09 = New System.Windows.Forms.PictureBox()
        Me.pic建物10 = New System.Windows.Forms.PictureBox()
        Me.pic建物11 = New System.Windows.Forms.PictureBox()
        Me.pic建物12 = New System.Windows.Forms.PictureBox()
        Me.pic建物13 = New System.Windows.Forms.PictureBox()
        Me.pic建物14 = New System.Windows.Forms.PictureBox()
        Me.pic建物15 = New System.Windows.Forms.PictureBox()
        Me.pic建物16 = New System.Windows.Forms.PictureBox()
        Me.pic建物17 = New System.Windows.Forms.PictureBox()
        Me.pic建物18 = New System.Windows.Forms.PictureBox()
        Me.pic建物19 = New System.Windows.Forms.PictureBox()
        Me.pic建物20 = New System.Windows.Forms.PictureBox()
        Me.pic建物21 = New System.Windows.Forms.PictureBox()
        Me.pic建物22 = New System.Windows.Forms.PictureBox()
        Me.pic建物23 = New System.Windows.Forms.PictureBox()
        Me.pic建物24 = New System.Windows.Forms.PictureBox()
        Me.pic建物25 = New System.Windows.Forms.PictureBox()
        Me.pic建物26 = New System.Windows.Forms.PictureBox()
        Me.pic建物00 = New System.Windows.Forms.PictureBox()
        CType(Me.pic建物01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic建物00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pic建物01
        '
        Me.pic建物01.Image = CType(resources.GetObject("pic建物01.Image"), System.Drawing.Image)
        Me.pic建物01.Location = New System.Drawing.Point(0, 278)
        Me.pic建物01.Name = "pic建物01"
        Me.pic建物01.Size = New System.Drawing.Size(150, 32)
        Me.pic建物01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物01.TabIndex = 0
        Me.pic建物01.TabStop = False
        '
        'pic建物02
        '
        Me.pic建物02.Image = CType(resources.GetObject("pic建物02.Image"), System.Drawing.Image)
        Me.pic建物02.Location = New System.Drawing.Point(41, 283)
        Me.pic建物02.Name = "pic建物02"
        Me.pic建物02.Size = New System.Drawing.Size(167, 27)
        Me.pic建物02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物02.TabIndex = 1
        Me.pic建物02.TabStop = False
        '
        'pic建物03
        '
        Me.pic建物03.Image = CType(resources.GetObject("pic建物03.Image"), System.Drawing.Image)
        Me.pic建物03.Location = New System.Drawing.Point(91, 272)
        Me.pic建物03.Name = "pic建物03"
        Me.pic建物03.Size = New System.Drawing.Size(149, 38)
        Me.pic建物03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物03.TabIndex = 2
        Me.pic建物03.TabStop = False
        '
        'pic建物04
        '
        Me.pic建物04.Image = CType(resources.GetObject("pic建物04.Image"), System.Drawing.Image)
        Me.pic建物04.Location = New System.Drawing.Point(133, 264)
        Me.pic建物04.Name = "pic建物04"
        Me.pic建物04.Size = New System.Drawing.Size(180, 46)
        Me.pic建物04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物04.TabIndex = 3
        Me.pic建物04.TabStop = False
        '
        'pic建物05
        '
        Me.pic建物05.Image = CType(resources.GetObject("pic建物05.Image"), System.Drawing.Image)
        Me.pic建物05.Location = New System.Drawing.Point(170, 275)
        Me.pic建物05.Name = "pic建物05"
        Me.pic建物05.Size = New System.Drawing.Size(170, 35)
        Me.pic建物05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物05.TabIndex = 4
        Me.pic建物05.TabStop = False
        '
        'pic建物06
        '
        Me.pic建物06.Image = CType(resources.GetObject("pic建物06.Image"), System.Drawing.Image)
        Me.pic建物06.Location = New System.Drawing.Point(222, 268)
        Me.pic建物06.Name = "pic建物06"
        Me.pic建物06.Size = New System.Drawing.Size(147, 42)
        Me.pic建物06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物06.TabIndex = 5
        Me.pic建物06.TabStop = False
        '
        'pic建物07
        '
        Me.pic建物07.Image = CType(resources.GetObject("pic建物07.Image"), System.Drawing.Image)
        Me.pic建物07.Location = New System.Drawing.Point(255, 266)
        Me.pic建物07.Name = "pic建物07"
        Me.pic建物07.Size = New System.Drawing.Size(175, 44)
        Me.pic建物07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物07.TabIndex = 6
        Me.pic建物07.TabStop = False
        '
        'pic建物08
        '
        Me.pic建物08.Image = CType(resources.GetObject("pic建物08.Image"), System.Drawing.Image)
        Me.pic建物08.Location = New System.Drawing.Point(296, 275)
        Me.pic建物08.Name = "pic建物08"
        Me.pic建物08.Size = New System.Drawing.Size(125, 35)
        Me.pic建物08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物08.TabIndex = 7
        Me.pic建物08.TabStop = False
        '
        'pic建物09
        '
        Me.pic建物09.Image = CType(resources.GetObject("pic建物09.Image"), System.Drawing.Image)
        Me.pic建物09.Location = New System.Drawing.Point(335, 264)
        Me.pic建物09.Name = "pic建物09"
        Me.pic建物09.Size = New System.Drawing.Size(143, 46)
        Me.pic建物09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物09.TabIndex = 8
        Me.pic建物09.TabStop = False
        '
        'pic建物10
        '
        Me.pic建物10.Image = CType(resources.GetObject("pic建物10.Image"), System.Drawing.Image)
        Me.pic建物10.Location = New System.Drawing.Point(375, 273)
        Me.pic建物10.Name = "pic建物10"
        Me.pic建物10.Size = New System.Drawing.Size(125, 37)
        Me.pic建物10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物10.TabIndex = 9
        Me.pic建物10.TabStop = False
        '
        'pic建物11
        '
        Me.pic建物11.Image = CType(resources.GetObject("pic建物11.Image"), System.Drawing.Image)
        Me.pic建物11.Location = New System.Drawing.Point(401, 276)
        Me.pic建物11.Name = "pic建物11"
        Me.pic建物11.Size = New System.Drawing.Size(140, 34)
        Me.pic建物11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物11.TabIndex = 10
        Me.pic建物11.TabStop = False
        '
        'pic建物12
        '
        Me.pic建物12.Image = CType(resources.GetObject("pic建物12.Image"), System.Drawing.Image)
        Me.pic建物12.Location = New System.Drawing.Point(436, 260)
        Me.pic建物12.Name = "pic建物12"
        Me.pic建物12.Size = New System.Drawing.Size(162, 50)
        Me.pic建物12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物12.TabIndex = 11
        Me.pic建物12.TabStop = False
        '
        'pic建物13
        '
        Me.pic建物13.Image = CType(resources.GetObject("pic建物13.Image"), System.Drawing.Image)
        Me.pic建物13.Location = New System.Drawing.Point(462, 269)
        Me.pic建物13.Name = "pic建物13"
        Me.pic建物13.Size = New System.Drawing.Size(253, 41)
        Me.pic建物13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物13.TabIndex = 12
        Me.pic建物13.TabStop = False
        '
        'pic建物14
        '
        Me.pic建物14.Image = CType(resources.GetObject("pic建物14.Image"), System.Drawing.Image)
        Me.pic建物14.Location = New System.Drawing.Point(506, 271)
        Me.pic建物14.Name = "pic建物14"
        Me.pic建物14.Size = New System.Drawing.Size(177, 39)
        Me.pic建物14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物14.TabIndex = 13
        Me.pic建物14.TabStop = False
        '
        'pic建物15
        '
        Me.pic建物15.Image = CType(resources.GetObject("pic建物15.Image"), System.Drawing.Image)
        Me.pic建物15.Location = New System.Drawing.Point(538, 259)
        Me.pic建物15.Name = "pic建物15"
        Me.pic建物15.Size = New System.Drawing.Size(46, 51)
        Me.pic建物15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物15.TabIndex = 14
        Me.pic建物15.TabStop = False
        '
        'pic建物16
        '
        Me.pic建物16.Image = CType(resources.GetObject("pic建物16.Image"), System.Drawing.Image)
        Me.pic建物16.Location = New System.Drawing.Point(590, 241)
        Me.pic建物16.Name = "pic建物16"
        Me.pic建物16.Size = New System.Drawing.Size(122, 69)
        Me.pic建物16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物16.TabIndex = 15
        Me.pic建物16.TabStop = False
        '
        'pic建物17
        '
        Me.pic建物17.Image = CType(resources.GetObject("pic建物17.Image"), System.Drawing.Image)
        Me.pic建物17.Location = New System.Drawing.Point(626, 185)
        Me.pic建物17.Name = "pic建物17"
        Me.pic建物17.Size = New System.Drawing.Size(232, 125)
        Me.pic建物17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物17.TabIndex = 16
        Me.pic建物17.TabStop = False
        '
        'pic建物18
        '
        Me.pic建物18.Image = CType(resources.GetObject("pic建物18.Image"), System.Drawing.Image)
        Me.pic建物18.Location = New System.Drawing.Point(679, 175)
        Me.pic建物18.Name = "pic建物18"
        Me.pic建物18.Size = New System.Drawing.Size(123, 135)
        Me.pic建物18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物18.TabIndex = 17
        Me.pic建物18.TabStop = False
        '
        'pic建物19
        '
        Me.pic建物19.Image = CType(resources.GetObject("pic建物19.Image"), System.Drawing.Image)
        Me.pic建物19.Location = New System.Drawing.Point(731, 171)
        Me.pic建物19.Name = "pic建物19"
        Me.pic建物19.Size = New System.Drawing.Size(127, 139)
        Me.pic建物19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物19.TabIndex = 18
        Me.pic建物19.TabStop = False
        '
        'pic建物20
        '
        Me.pic建物20.Image = CType(resources.GetObject("pic建物20.Image"), System.Drawing.Image)
        Me.pic建物20.Location = New System.Drawing.Point(766, 266)
        Me.pic建物20.Name = "pic建物20"
        Me.pic建物20.Size = New System.Drawing.Size(139, 44)
        Me.pic建物20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物20.TabIndex = 19
        Me.pic建物20.TabStop = False
        '
        'pic建物21
        '
        Me.pic建物21.Image = CType(resources.GetObject("pic建物21.Image"), System.Drawing.Image)
        Me.pic建物21.Location = New System.Drawing.Point(799, 268)
        Me.pic建物21.Name = "pic建物21"
        Me.pic建物21.Size = New System.Drawing.Size(118, 42)
        Me.pic建物21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物21.TabIndex = 20
        Me.pic建物21.TabStop = False
        '
        'pic建物22
        '
        Me.pic建物22.Image = CType(resources.GetObject("pic建物22.Image"), System.Drawing.Image)
        Me.pic建物22.Location = New System.Drawing.Point(845, 264)
        Me.pic建物22.Name = "pic建物22"
        Me.pic建物22.Size = New System.Drawing.Size(201, 46)
        Me.pic建物22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物22.TabIndex = 21
        Me.pic建物22.TabStop = False
        '
        'pic建物23
        '
        Me.pic建物23.Image = CType(resources.GetObject("pic建物23.Image"), System.Drawing.Image)
        Me.pic建物23.Location = New System.Drawing.Point(884, 240)
        Me.pic建物23.Name = "pic建物23"
        Me.pic建物23.Size = New System.Drawing.Size(10, 70)
        Me.pic建物23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物23.TabIndex = 22
        Me.pic建物23.TabStop = False
        '
        'pic建物24
        '
        Me.pic建物24.Image = CType(resources.GetObject("pic建物24.Image"), System.Drawing.Image)
        Me.pic建物24.Location = New System.Drawing.Point(900, 241)
        Me.pic建物24.Name = "pic建物24"
        Me.pic建物24.Size = New System.Drawing.Size(20, 70)
        Me.pic建物24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物24.TabIndex = 23
        Me.pic建物24.TabStop = False
        '
        'pic建物25
        '
        Me.pic建物25.Image = CType(resources.GetObject("pic建物25.Image"), System.Drawing.Image)
        Me.pic建物25.Location = New System.Drawing.Point(926, 240)
        Me.pic建物25.Name = "pic建物25"
        Me.pic建物25.Size = New System.Drawing.Size(40, 70)
        Me.pic建物25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物25.TabIndex = 24
        Me.pic建物25.TabStop = False
        '
        'pic建物26
        '
        Me.pic建物26.Image = CType(resources.GetObject("pic建物26.Image"), System.Drawing.Image)
        Me.pic建物26.Location = New System.Drawing.Point(972, 241)
        Me.pic建物26.Name = "pic建物26"
        Me.pic建物26.Size = New System.Drawing.Size(60, 70)
        Me.pic建物26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物26.TabIndex = 25
        Me.pic建物26.TabStop = False
        '
        'pic建物00
        '
        Me.pic建物00.Location = New System.Drawing.Point(12, 185)
        Me.pic建物00.Name = "pic建物00"
        Me.pic建物00.Size = New System.Drawing.Size(25, 32)
        Me.pic建物00.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic建物00.TabIndex = 26
        Me.pic建物00.TabStop = False
        '
        'frmStreet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(36, 40)
        Me.Controls.Add(Me.pic建物00)
        Me.Controls.Add(Me.pic建物26)
        Me.Controls.Add(Me.pic建物25)
        Me.Controls.Add(Me.pic建物24)
        Me.Controls.Add(Me.pic建物23)
        Me.Controls.Add(Me.pic建物22)
        Me.Controls.Add(Me.pic建物21)
        Me.Controls.Add(Me.pic建物20)
        Me.Controls.Add(Me.pic建物19)
        Me.Controls.Add(Me.pic建物18)
        Me.Controls.Add(Me.pic建物17)
        Me.Controls.Add(Me.pic建物16)
        Me.Controls.Add(Me.pic建物15)
        Me.Controls.Add(Me.pic建物14)
        Me.Controls.Add(Me.pic建物13)
        Me.Controls.Add(Me.pic建物12)
        Me.Controls.Add(Me.pic建物11)
        Me.Controls.Add(Me.pic建物10)
        Me.Controls.Add(Me.pic建物09)
        Me.Controls.Add(Me.pic建物08)
        Me.Controls.Add(Me.pic建物07)
        Me.Controls.Add(Me.pic建物06)
        Me.Controls.Add(Me.pic建物05)
        Me.Controls.Add(Me.pic建物04)
        Me.Controls.Add(Me.pic建物03)
        Me.Controls.Add(Me.pic建物02)
        Me.Controls.Add(Me.pic建物01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmStreet"
        Me.ShowInTaskbar = False
        Me.Text = "frmStreet"
        CType(Me.pic建物01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic建物00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pic建物01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物04 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物05 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物06 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物07 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物08 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物09 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物12 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物15 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物16 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物17 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物18 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物19 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物20 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物21 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物22 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物23 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物24 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物25 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物26 As System.Windows.Forms.PictureBox
    Friend WithEvents pic建物00 As System.Windows.Forms.PictureBox
End Class
