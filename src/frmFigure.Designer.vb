<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFigure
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFigure))
        Me.picPost = New System.Windows.Forms.PictureBox()
        Me.picBusStop = New System.Windows.Forms.PictureBox()
        Me.picTelephoneBoxA = New System.Windows.Forms.PictureBox()
        Me.picTelephoneBoxB = New System.Windows.Forms.PictureBox()
        CType(Me.picPost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBusStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTelephoneBoxA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTelephoneBoxB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picPost
        '
        Me.picPost.Image = CType(resources.GetObject("picPost.Image"), System.Drawing.Image)
        Me.picPost.Location = New System.Drawing.Point(26, 174)
        Me.picPost.Name = "picPost"
        Me.picPost.Size = New System.Drawing.Size(24, 55)
        Me.picPost.TabIndex = 0
        Me.picPost.TabStop = False
        '
        'picBusStop
        '
        Me.picBusStop.Image = CType(resources.GetObject("picBusStop.Image"), System.Drawing.Image)
        Me.picBusStop.Location = New System.Drawing.Point(78, 160)
        Me.picBusStop.Name = "picBusStop"
        Me.picBusStop.Size = New System.Drawing.Size(14, 70)
        Me.picBusStop.TabIndex = 1
        Me.picBusStop.TabStop = False
        '
        'picTelephoneBoxA
        '
        Me.picTelephoneBoxA.Image = CType(resources.GetObject("picTelephoneBoxA.Image"), System.Drawing.Image)
        Me.picTelephoneBoxA.Location = New System.Drawing.Point(124, 145)
        Me.picTelephoneBoxA.Name = "picTelephoneBoxA"
        Me.picTelephoneBoxA.Size = New System.Drawing.Size(30, 85)
        Me.picTelephoneBoxA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTelephoneBoxA.TabIndex = 2
        Me.picTelephoneBoxA.TabStop = False
        '
        'picTelephoneBoxB
        '
        Me.picTelephoneBoxB.Image = CType(resources.GetObject("picTelephoneBoxB.Image"), System.Drawing.Image)
        Me.picTelephoneBoxB.Location = New System.Drawing.Point(178, 145)
        Me.picTelephoneBoxB.Name = "picTelephoneBoxB"
        Me.picTelephoneBoxB.Size = New System.Drawing.Size(30, 85)
        Me.picTelephoneBoxB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTelephoneBoxB.TabIndex = 3
        Me.picTelephoneBoxB.TabStop = False
        '
        'frmFigure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(62, 67)
        Me.Controls.Add(Me.picTelephoneBoxB)
        Me.Controls.Add(Me.picTelephoneBoxA)
        Me.Controls.Add(Me.picBusStop)
        Me.Controls.Add(Me.picPost)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmFigure"
        Me.ShowInTaskbar = False
        Me.Text = "frmFigure"
        CType(Me.picPost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBusStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTelephoneBoxA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTelephoneBoxB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picPost As System.Windows.Forms.PictureBox
    Friend WithEvents picBusStop As System.Windows.Forms.PictureBox
    Friend WithEvents picTelephoneBoxA As System.Windows.Forms.PictureBox
    Friend WithEvents picTelephoneBoxB As System.Windows.Forms.PictureBox

End Class
