<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTekkyoWakuD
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTekkyoWakuD))
        Me.pan鉄橋保護枠D = New System.Windows.Forms.Panel()
        Me.pic鉄橋保護枠D03 = New System.Windows.Forms.PictureBox()
        Me.pic鉄橋保護枠D02 = New System.Windows.Forms.PictureBox()
        Me.pic鉄橋保護枠D04 = New System.Windows.Forms.PictureBox()
        Me.pic鉄橋保護枠D01 = New System.Windows.Forms.PictureBox()
        Me.pic鉄橋保護枠D00 = New System.Windows.Forms.PictureBox()
        Me.pan鉄橋保護枠D.SuspendLayout()
        CType(Me.pic鉄橋保護枠D03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic鉄橋保護枠D02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic鉄橋保護枠D04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic鉄橋保護枠D01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic鉄橋保護枠D00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pan鉄橋保護枠D
        '
        Me.pan鉄橋保護枠D.Controls.Add(Me.pic鉄橋保護枠D03)
        Me.pan鉄橋保護枠D.Controls.Add(Me.pic鉄橋保護枠D02)
        Me.pan鉄橋保護枠D.Controls.Add(Me.pic鉄橋保護枠D04)
        Me.pan鉄橋保護枠D.Controls.Add(Me.pic鉄橋保護枠D01)
        Me.pan鉄橋保護枠D.Controls.Add(Me.pic鉄橋保護枠D00)
        Me.pan鉄橋保護枠D.Location = New System.Drawing.Point(0, 0)
        Me.pan鉄橋保護枠D.Name = "pan鉄橋保護枠D"
        Me.pan鉄橋保護枠D.Size = New System.Drawing.Size(2874, 130)
        Me.pan鉄橋保護枠D.TabIndex = 6
        Me.pan鉄橋保護枠D.Visible = False
        '
        'pic鉄橋保護枠D03
        '
        Me.pic鉄橋保護枠D03.Location = New System.Drawing.Point(1733, 0)
        Me.pic鉄橋保護枠D03.Name = "pic鉄橋保護枠D03"
        Me.pic鉄橋保護枠D03.Size = New System.Drawing.Size(475, 130)
        Me.pic鉄橋保護枠D03.TabIndex = 10
        Me.pic鉄橋保護枠D03.TabStop = False
        '
        'pic鉄橋保護枠D02
        '
        Me.pic鉄橋保護枠D02.Location = New System.Drawing.Point(1259, 0)
        Me.pic鉄橋保護枠D02.Name = "pic鉄橋保護枠D02"
        Me.pic鉄橋保護枠D02.Size = New System.Drawing.Size(475, 130)
        Me.pic鉄橋保護枠D02.TabIndex = 9
        Me.pic鉄橋保護枠D02.TabStop = False
        '
        'pic鉄橋保護枠D04
        '
        Me.pic鉄橋保護枠D04.Location = New System.Drawing.Point(2208, 0)
        Me.pic鉄橋保護枠D04.Name = "pic鉄橋保護枠D04"
        Me.pic鉄橋保護枠D04.Size = New System.Drawing.Size(475, 130)
        Me.pic鉄橋保護枠D04.TabIndex = 11
        Me.pic鉄橋保護枠D04.TabStop = False
        '
        'pic鉄橋保護枠D01
        '
        Me.pic鉄橋保護枠D01.Location = New System.Drawing.Point(786, 0)
        Me.pic鉄橋保護枠D01.Name = "pic鉄橋保護枠D01"
        Me.pic鉄橋保護枠D01.Size = New System.Drawing.Size(475, 130)
        Me.pic鉄橋保護枠D01.TabIndex = 8
        Me.pic鉄橋保護枠D01.TabStop = False
        '
        'pic鉄橋保護枠D00
        '
        Me.pic鉄橋保護枠D00.Image = CType(resources.GetObject("pic鉄橋保護枠D00.Image"), System.Drawing.Image)
        Me.pic鉄橋保護枠D00.Location = New System.Drawing.Point(313, 0)
        Me.pic鉄橋保護枠D00.Name = "pic鉄橋保護枠D00"
        Me.pic鉄橋保護枠D00.Size = New System.Drawing.Size(475, 130)
        Me.pic鉄橋保護枠D00.TabIndex = 6
        Me.pic鉄橋保護枠D00.TabStop = False
        '
        'frmTekkyoWakuD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(811, 130)
        Me.Controls.Add(Me.pan鉄橋保護枠D)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmTekkyoWakuD"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmTekkyoBD"
        Me.pan鉄橋保護枠D.ResumeLayout(False)
        CType(Me.pic鉄橋保護枠D03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic鉄橋保護枠D02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic鉄橋保護枠D04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic鉄橋保護枠D01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic鉄橋保護枠D00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pan鉄橋保護枠D As System.Windows.Forms.Panel
    Friend WithEvents pic鉄橋保護枠D03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic鉄橋保護枠D02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic鉄橋保護枠D01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic鉄橋保護枠D00 As System.Windows.Forms.PictureBox
    Friend WithEvents pic鉄橋保護枠D04 As System.Windows.Forms.PictureBox
End Class
