<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTekkyoWakuA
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTekkyoWakuA))
        Me.pan鉄橋保護枠A = New System.Windows.Forms.Panel()
        Me.pic鉄橋保護枠A02 = New System.Windows.Forms.PictureBox()
        Me.pic鉄橋保護枠A03 = New System.Windows.Forms.PictureBox()
        Me.pic鉄橋保護枠A05 = New System.Windows.Forms.PictureBox()
        Me.pic鉄橋保護枠A04 = New System.Windows.Forms.PictureBox()
        Me.pic鉄橋保護枠A01 = New System.Windows.Forms.PictureBox()
        Me.pic鉄橋保護枠A00 = New System.Windows.Forms.PictureBox()
        Me.pan鉄橋保護枠A.SuspendLayout()
        CType(Me.pic鉄橋保護枠A02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic鉄橋保護枠A03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic鉄橋保護枠A05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic鉄橋保護枠A04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic鉄橋保護枠A01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic鉄橋保護枠A00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pan鉄橋保護枠A
        '
        Me.pan鉄橋保護枠A.Controls.Add(Me.pic鉄橋保護枠A02)
        Me.pan鉄橋保護枠A.Controls.Add(Me.pic鉄橋保護枠A03)
        Me.pan鉄橋保護枠A.Controls.Add(Me.pic鉄橋保護枠A05)
        Me.pan鉄橋保護枠A.Controls.Add(Me.pic鉄橋保護枠A04)
        Me.pan鉄橋保護枠A.Controls.Add(Me.pic鉄橋保護枠A01)
        Me.pan鉄橋保護枠A.Controls.Add(Me.pic鉄橋保護枠A00)
        Me.pan鉄橋保護枠A.Location = New System.Drawing.Point(0, 0)
        Me.pan鉄橋保護枠A.Name = "pan鉄橋保護枠A"
        Me.pan鉄橋保護枠A.Size = New System.Drawing.Size(2813, 130)
        Me.pan鉄橋保護枠A.TabIndex = 10
        Me.pan鉄橋保護枠A.Visible = False
        '
        'pic鉄橋保護枠A02
        '
        Me.pic鉄橋保護枠A02.Location = New System.Drawing.Point(1001, 0)
        Me.pic鉄橋保護枠A02.Name = "pic鉄橋保護枠A02"
        Me.pic鉄橋保護枠A02.Size = New System.Drawing.Size(413, 130)
        Me.pic鉄橋保護枠A02.TabIndex = 12
        Me.pic鉄橋保護枠A02.TabStop = False
        '
        'pic鉄橋保護枠A03
        '
        Me.pic鉄橋保護枠A03.Location = New System.Drawing.Point(1413, 0)
        Me.pic鉄橋保護枠A03.Name = "pic鉄橋保護枠A03"
        Me.pic鉄橋保護枠A03.Size = New System.Drawing.Size(413, 130)
        Me.pic鉄橋保護枠A03.TabIndex = 13
        Me.pic鉄橋保護枠A03.TabStop = False
        '
        'pic鉄橋保護枠A05
        '
        Me.pic鉄橋保護枠A05.Location = New System.Drawing.Point(2239, 0)
        Me.pic鉄橋保護枠A05.Name = "pic鉄橋保護枠A05"
        Me.pic鉄橋保護枠A05.Size = New System.Drawing.Size(413, 130)
        Me.pic鉄橋保護枠A05.TabIndex = 15
        Me.pic鉄橋保護枠A05.TabStop = False
        '
        'pic鉄橋保護枠A04
        '
        Me.pic鉄橋保護枠A04.Location = New System.Drawing.Point(1826, 0)
        Me.pic鉄橋保護枠A04.Name = "pic鉄橋保護枠A04"
        Me.pic鉄橋保護枠A04.Size = New System.Drawing.Size(413, 130)
        Me.pic鉄橋保護枠A04.TabIndex = 14
        Me.pic鉄橋保護枠A04.TabStop = False
        '
        'pic鉄橋保護枠A01
        '
        Me.pic鉄橋保護枠A01.Location = New System.Drawing.Point(588, 0)
        Me.pic鉄橋保護枠A01.Name = "pic鉄橋保護枠A01"
        Me.pic鉄橋保護枠A01.Size = New System.Drawing.Size(413, 130)
        Me.pic鉄橋保護枠A01.TabIndex = 11
        Me.pic鉄橋保護枠A01.TabStop = False
        '
        'pic鉄橋保護枠A00
        '
        Me.pic鉄橋保護枠A00.Image = CType(resources.GetObject("pic鉄橋保護枠A00.Image"), System.Drawing.Image)
        Me.pic鉄橋保護枠A00.Location = New System.Drawing.Point(175, 0)
        Me.pic鉄橋保護枠A00.Name = "pic鉄橋保護枠A00"
        Me.pic鉄橋保護枠A00.Size = New System.Drawing.Size(413, 130)
        Me.pic鉄橋保護枠A00.TabIndex = 10
        Me.pic鉄橋保護枠A00.TabStop = False
        '
        'frmTekkyoWakuA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(624, 130)
        Me.Controls.Add(Me.pan鉄橋保護枠A)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmTekkyoWakuA"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmTekkyoAC"
        Me.pan鉄橋保護枠A.ResumeLayout(False)
        CType(Me.pic鉄橋保護枠A02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic鉄橋保護枠A03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic鉄橋保護枠A05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic鉄橋保護枠A04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic鉄橋保護枠A01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic鉄橋保護枠A00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pan鉄橋保護枠A As System.Windows.Forms.Panel
    Friend WithEvents pic鉄橋保護枠A03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic鉄橋保護枠A02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic鉄橋保護枠A01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic鉄橋保護枠A00 As System.Windows.Forms.PictureBox
    Friend WithEvents pic鉄橋保護枠A04 As System.Windows.Forms.PictureBox
    Friend WithEvents pic鉄橋保護枠A05 As System.Windows.Forms.PictureBox
End Class
