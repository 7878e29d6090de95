<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLayerPeoplesFar
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLayerPeoplesFar))
        Me.picWalkMan00 = New System.Windows.Forms.PictureBox()
        Me.picWalkMan05 = New System.Windows.Forms.PictureBox()
        Me.picWalkMan04 = New System.Windows.Forms.PictureBox()
        Me.picWalkMan03 = New System.Windows.Forms.PictureBox()
        Me.picWalkMan02 = New System.Windows.Forms.PictureBox()
        Me.picWalkMan01 = New System.Windows.Forms.PictureBox()
        Me.tim駅舎歩行 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picWalkMan00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWalkMan05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWalkMan04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWalkMan03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWalkMan02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWalkMan01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picWalkMan00
        '
        Me.picWalkMan00.BackColor = System.Drawing.Color.White
        Me.picWalkMan00.Image = CType(resources.GetObject("picWalkMan00.Image"), System.Drawing.Image)
        Me.picWalkMan00.Location = New System.Drawing.Point(12, 258)
        Me.picWalkMan00.Name = "picWalkMan00"
        Me.picWalkMan00.Size = New System.Drawing.Size(28, 52)
        Me.picWalkMan00.TabIndex = 172
        Me.picWalkMan00.TabStop = False
        '
        'picWalkMan05
        '
        Me.picWalkMan05.BackColor = System.Drawing.Color.White
        Me.picWalkMan05.Location = New System.Drawing.Point(211, 258)
        Me.picWalkMan05.Name = "picWalkMan05"
        Me.picWalkMan05.Size = New System.Drawing.Size(28, 52)
        Me.picWalkMan05.TabIndex = 166
        Me.picWalkMan05.TabStop = False
        '
        'picWalkMan04
        '
        Me.picWalkMan04.BackColor = System.Drawing.Color.White
        Me.picWalkMan04.Location = New System.Drawing.Point(176, 258)
        Me.picWalkMan04.Name = "picWalkMan04"
        Me.picWalkMan04.Size = New System.Drawing.Size(28, 52)
        Me.picWalkMan04.TabIndex = 165
        Me.picWalkMan04.TabStop = False
        '
        'picWalkMan03
        '
        Me.picWalkMan03.BackColor = System.Drawing.Color.White
        Me.picWalkMan03.Location = New System.Drawing.Point(139, 258)
        Me.picWalkMan03.Name = "picWalkMan03"
        Me.picWalkMan03.Size = New System.Drawing.Size(28, 52)
        Me.picWalkMan03.TabIndex = 164
        Me.picWalkMan03.TabStop = False
        '
        'picWalkMan02
        '
        Me.picWalkMan02.BackColor = System.Drawing.Color.White
        Me.picWalkMan02.Location = New System.Drawing.Point(103, 258)
        Me.picWalkMan02.Name = "picWalkMan02"
        Me.picWalkMan02.Size = New System.Drawing.Size(28, 52)
        Me.picWalkMan02.TabIndex = 163
        Me.picWalkMan02.TabStop = False
        '
        'picWalkMan01
        '
        Me.picWalkMan01.BackColor = System.Drawing.Color.White
        Me.picWalkMan01.Location = New System.Drawing.Point(67, 258)
        Me.picWalkMan01.Name = "picWalkMan01"
        Me.picWalkMan01.Size = New System.Drawing.Size(28, 52)
        Me.picWalkMan01.TabIndex = 162
        Me.picWalkMan01.TabStop = False
        '
        'tim駅舎歩行
        '
        '
        'frmLayerPeoplesFar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(54, 60)
        Me.Controls.Add(Me.picWalkMan00)
        Me.Controls.Add(Me.picWalkMan05)
        Me.Controls.Add(Me.picWalkMan04)
        Me.Controls.Add(Me.picWalkMan03)
        Me.Controls.Add(Me.picWalkMan02)
        Me.Controls.Add(Me.picWalkMan01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmLayerPeoplesFar"
        Me.ShowInTaskbar = False
        Me.Text = "frmLayerPeoples"
        CType(Me.picWalkMan00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWalkMan05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWalkMan04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWalkMan03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWalkMan02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWalkMan01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picWalkMan00 As System.Windows.Forms.PictureBox
    Friend WithEvents picWalkMan05 As System.Windows.Forms.PictureBox
    Friend WithEvents picWalkMan04 As System.Windows.Forms.PictureBox
    Friend WithEvents picWalkMan03 As System.Windows.Forms.PictureBox
    Friend WithEvents picWalkMan02 As System.Windows.Forms.PictureBox
    Friend WithEvents picWalkMan01 As System.Windows.Forms.PictureBox
    Friend WithEvents tim駅舎歩行 As System.Windows.Forms.Timer
End Class
