<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKasentyuS1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKasentyuS1))
        Me.pic架線柱s1 = New System.Windows.Forms.PictureBox()
        CType(Me.pic架線柱s1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pic架線柱s1
        '
        Me.pic架線柱s1.Image = CType(resources.GetObject("pic架線柱s1.Image"), System.Drawing.Image)
        Me.pic架線柱s1.Location = New System.Drawing.Point(0, 0)
        Me.pic架線柱s1.Name = "pic架線柱s1"
        Me.pic架線柱s1.Size = New System.Drawing.Size(8, 145)
        Me.pic架線柱s1.TabIndex = 0
        Me.pic架線柱s1.TabStop = False
        Me.pic架線柱s1.Visible = False
        '
        'frmKasentyuS1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(20, 170)
        Me.Controls.Add(Me.pic架線柱s1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmKasentyuS1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frm架線柱b1"
        CType(Me.pic架線柱s1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pic架線柱s1 As System.Windows.Forms.PictureBox
End Class
