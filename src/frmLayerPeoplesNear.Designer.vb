<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLayerPeoplesNear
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
        Me.components = New System.ComponentModel.Container
        Me.picStandMan10 = New System.Windows.Forms.PictureBox
        Me.picStandMan09 = New System.Windows.Forms.PictureBox
        Me.picStandMan08 = New System.Windows.Forms.PictureBox
        Me.picStandMan07 = New System.Windows.Forms.PictureBox
        Me.picStandMan06 = New System.Windows.Forms.PictureBox
        Me.picStandMan05 = New System.Windows.Forms.PictureBox
        Me.picStandMan04 = New System.Windows.Forms.PictureBox
        Me.picStandMan03 = New System.Windows.Forms.PictureBox
        Me.picStandMan02 = New System.Windows.Forms.PictureBox
        Me.picStandMan01 = New System.Windows.Forms.PictureBox
        Me.picStandMan00 = New System.Windows.Forms.PictureBox
        Me.tim駅舎散歩 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picStandMan10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStandMan09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStandMan08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStandMan07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStandMan06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStandMan05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStandMan04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStandMan03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStandMan02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStandMan01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStandMan00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picStandMan10
        '
        Me.picStandMan10.BackColor = System.Drawing.Color.White
        Me.picStandMan10.Location = New System.Drawing.Point(374, 264)
        Me.picStandMan10.Name = "picStandMan10"
        Me.picStandMan10.Size = New System.Drawing.Size(28, 52)
        Me.picStandMan10.TabIndex = 181
        Me.picStandMan10.TabStop = False
        '
        'picStandMan09
        '
        Me.picStandMan09.BackColor = System.Drawing.Color.White
        Me.picStandMan09.Location = New System.Drawing.Point(338, 264)
        Me.picStandMan09.Name = "picStandMan09"
        Me.picStandMan09.Size = New System.Drawing.Size(28, 52)
        Me.picStandMan09.TabIndex = 180
        Me.picStandMan09.TabStop = False
        '
        'picStandMan08
        '
        Me.picStandMan08.BackColor = System.Drawing.Color.White
        Me.picStandMan08.Location = New System.Drawing.Point(302, 264)
        Me.picStandMan08.Name = "picStandMan08"
        Me.picStandMan08.Size = New System.Drawing.Size(28, 52)
        Me.picStandMan08.TabIndex = 179
        Me.picStandMan08.TabStop = False
        '
        'picStandMan07
        '
        Me.picStandMan07.BackColor = System.Drawing.Color.White
        Me.picStandMan07.Location = New System.Drawing.Point(266, 264)
        Me.picStandMan07.Name = "picStandMan07"
        Me.picStandMan07.Size = New System.Drawing.Size(28, 52)
        Me.picStandMan07.TabIndex = 178
        Me.picStandMan07.TabStop = False
        '
        'picStandMan06
        '
        Me.picStandMan06.BackColor = System.Drawing.Color.White
        Me.picStandMan06.Location = New System.Drawing.Point(230, 264)
        Me.picStandMan06.Name = "picStandMan06"
        Me.picStandMan06.Size = New System.Drawing.Size(28, 52)
        Me.picStandMan06.TabIndex = 177
        Me.picStandMan06.TabStop = False
        '
        'picStandMan05
        '
        Me.picStandMan05.BackColor = System.Drawing.Color.White
        Me.picStandMan05.Location = New System.Drawing.Point(194, 264)
        Me.picStandMan05.Name = "picStandMan05"
        Me.picStandMan05.Size = New System.Drawing.Size(28, 52)
        Me.picStandMan05.TabIndex = 176
        Me.picStandMan05.TabStop = False
        '
        'picStandMan04
        '
        Me.picStandMan04.BackColor = System.Drawing.Color.White
        Me.picStandMan04.Location = New System.Drawing.Point(159, 264)
        Me.picStandMan04.Name = "picStandMan04"
        Me.picStandMan04.Size = New System.Drawing.Size(28, 52)
        Me.picStandMan04.TabIndex = 175
        Me.picStandMan04.TabStop = False
        '
        'picStandMan03
        '
        Me.picStandMan03.BackColor = System.Drawing.Color.White
        Me.picStandMan03.Location = New System.Drawing.Point(122, 264)
        Me.picStandMan03.Name = "picStandMan03"
        Me.picStandMan03.Size = New System.Drawing.Size(28, 52)
        Me.picStandMan03.TabIndex = 174
        Me.picStandMan03.TabStop = False
        '
        'picStandMan02
        '
        Me.picStandMan02.BackColor = System.Drawing.Color.White
        Me.picStandMan02.Location = New System.Drawing.Point(86, 264)
        Me.picStandMan02.Name = "picStandMan02"
        Me.picStandMan02.Size = New System.Drawing.Size(28, 52)
        Me.picStandMan02.TabIndex = 173
        Me.picStandMan02.TabStop = False
        '
        'picStandMan01
        '
        Me.picStandMan01.BackColor = System.Drawing.Color.White
        Me.picStandMan01.Location = New System.Drawing.Point(50, 264)
        Me.picStandMan01.Name = "picStandMan01"
        Me.picStandMan01.Size = New System.Drawing.Size(28, 52)
        Me.picStandMan01.TabIndex = 172
        Me.picStandMan01.TabStop = False
        '
        'picStandMan00
        '
        Me.picStandMan00.BackColor = System.Drawing.Color.White
        Me.picStandMan00.Location = New System.Drawing.Point(12, 292)
        Me.picStandMan00.Name = "picStandMan00"
        Me.picStandMan00.Size = New System.Drawing.Size(28, 52)
        Me.picStandMan00.TabIndex = 182
        Me.picStandMan00.TabStop = False
        '
        'tim駅舎散歩
        '
        Me.tim駅舎散歩.Interval = 300
        '
        'frmLayerPeoplesNear
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(411, 317)
        Me.Controls.Add(Me.picStandMan00)
        Me.Controls.Add(Me.picStandMan10)
        Me.Controls.Add(Me.picStandMan09)
        Me.Controls.Add(Me.picStandMan08)
        Me.Controls.Add(Me.picStandMan07)
        Me.Controls.Add(Me.picStandMan06)
        Me.Controls.Add(Me.picStandMan05)
        Me.Controls.Add(Me.picStandMan04)
        Me.Controls.Add(Me.picStandMan03)
        Me.Controls.Add(Me.picStandMan02)
        Me.Controls.Add(Me.picStandMan01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmLayerPeoplesNear"
        Me.ShowInTaskbar = False
        Me.Text = "frmLayerPeoplesNear"
        CType(Me.picStandMan10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStandMan09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStandMan08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStandMan07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStandMan06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStandMan05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStandMan04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStandMan03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStandMan02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStandMan01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStandMan00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picStandMan10 As System.Windows.Forms.PictureBox
    Friend WithEvents picStandMan09 As System.Windows.Forms.PictureBox
    Friend WithEvents picStandMan08 As System.Windows.Forms.PictureBox
    Friend WithEvents picStandMan07 As System.Windows.Forms.PictureBox
    Friend WithEvents picStandMan06 As System.Windows.Forms.PictureBox
    Friend WithEvents picStandMan05 As System.Windows.Forms.PictureBox
    Friend WithEvents picStandMan04 As System.Windows.Forms.PictureBox
    Friend WithEvents picStandMan03 As System.Windows.Forms.PictureBox
    Friend WithEvents picStandMan02 As System.Windows.Forms.PictureBox
    Friend WithEvents picStandMan01 As System.Windows.Forms.PictureBox
    Friend WithEvents picStandMan00 As System.Windows.Forms.PictureBox
    Friend WithEvents tim駅舎散歩 As System.Windows.Forms.Timer
End Class
