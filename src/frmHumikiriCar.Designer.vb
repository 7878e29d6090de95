<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHumikiriCar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHumikiriCar))
        Me.pic自動車 = New System.Windows.Forms.PictureBox()
        Me.pic軽トラ白 = New System.Windows.Forms.PictureBox()
        Me.pic軽トラ青 = New System.Windows.Forms.PictureBox()
        Me.pic乗用車 = New System.Windows.Forms.PictureBox()
        CType(Me.pic自動車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic軽トラ白, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic軽トラ青, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic乗用車, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pic自動車
        '
        Me.pic自動車.Image = CType(resources.GetObject("pic自動車.Image"), System.Drawing.Image)
        Me.pic自動車.Location = New System.Drawing.Point(0, 0)
        Me.pic自動車.Name = "pic自動車"
        Me.pic自動車.Size = New System.Drawing.Size(77, 54)
        Me.pic自動車.TabIndex = 237
        Me.pic自動車.TabStop = False
        Me.pic自動車.Visible = False
        '
        'pic軽トラ白
        '
        Me.pic軽トラ白.Image = CType(resources.GetObject("pic軽トラ白.Image"), System.Drawing.Image)
        Me.pic軽トラ白.Location = New System.Drawing.Point(0, 60)
        Me.pic軽トラ白.Name = "pic軽トラ白"
        Me.pic軽トラ白.Size = New System.Drawing.Size(77, 54)
        Me.pic軽トラ白.TabIndex = 238
        Me.pic軽トラ白.TabStop = False
        Me.pic軽トラ白.Visible = False
        '
        'pic軽トラ青
        '
        Me.pic軽トラ青.Image = CType(resources.GetObject("pic軽トラ青.Image"), System.Drawing.Image)
        Me.pic軽トラ青.Location = New System.Drawing.Point(83, 60)
        Me.pic軽トラ青.Name = "pic軽トラ青"
        Me.pic軽トラ青.Size = New System.Drawing.Size(77, 54)
        Me.pic軽トラ青.TabIndex = 239
        Me.pic軽トラ青.TabStop = False
        Me.pic軽トラ青.Visible = False
        '
        'pic乗用車
        '
        Me.pic乗用車.Image = CType(resources.GetObject("pic乗用車.Image"), System.Drawing.Image)
        Me.pic乗用車.Location = New System.Drawing.Point(166, 60)
        Me.pic乗用車.Name = "pic乗用車"
        Me.pic乗用車.Size = New System.Drawing.Size(77, 54)
        Me.pic乗用車.TabIndex = 240
        Me.pic乗用車.TabStop = False
        Me.pic乗用車.Visible = False
        '
        'frmHumikiriCar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(32, 32)
        Me.Controls.Add(Me.pic乗用車)
        Me.Controls.Add(Me.pic軽トラ青)
        Me.Controls.Add(Me.pic軽トラ白)
        Me.Controls.Add(Me.pic自動車)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmHumikiriMotorCar"
        Me.ShowInTaskbar = False
        Me.Text = "Truck"
        CType(Me.pic自動車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic軽トラ白, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic軽トラ青, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic乗用車, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pic自動車 As System.Windows.Forms.PictureBox
    Friend WithEvents pic軽トラ白 As System.Windows.Forms.PictureBox
    Friend WithEvents pic軽トラ青 As System.Windows.Forms.PictureBox
    Friend WithEvents pic乗用車 As System.Windows.Forms.PictureBox
End Class
