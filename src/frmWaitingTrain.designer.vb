<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWaitingTrain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWaitingTrain))
        Me.pan通過待列車 = New System.Windows.Forms.Panel()
        Me.pic通過待00 = New System.Windows.Forms.PictureBox()
        Me.pic通過待01 = New System.Windows.Forms.PictureBox()
        Me.pic通過待02 = New System.Windows.Forms.PictureBox()
        Me.pic通過待03 = New System.Windows.Forms.PictureBox()
        Me.pic通過待04 = New System.Windows.Forms.PictureBox()
        Me.pic通過待05 = New System.Windows.Forms.PictureBox()
        Me.pic通過待06 = New System.Windows.Forms.PictureBox()
        Me.pic通過待07 = New System.Windows.Forms.PictureBox()
        Me.pic通過待08 = New System.Windows.Forms.PictureBox()
        Me.pic通過待09 = New System.Windows.Forms.PictureBox()
        Me.pan通過待列車.SuspendLayout()
        CType(Me.pic通過待00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic通過待01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic通過待02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic通過待03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic通過待04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic通過待05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic通過待06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic通過待07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic通過待08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic通過待09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pan通過待列車
        '
        Me.pan通過待列車.Controls.Add(Me.pic通過待00)
        Me.pan通過待列車.Controls.Add(Me.pic通過待01)
        Me.pan通過待列車.Controls.Add(Me.pic通過待02)
        Me.pan通過待列車.Controls.Add(Me.pic通過待03)
        Me.pan通過待列車.Controls.Add(Me.pic通過待04)
        Me.pan通過待列車.Controls.Add(Me.pic通過待05)
        Me.pan通過待列車.Controls.Add(Me.pic通過待06)
        Me.pan通過待列車.Controls.Add(Me.pic通過待07)
        Me.pan通過待列車.Controls.Add(Me.pic通過待08)
        Me.pan通過待列車.Controls.Add(Me.pic通過待09)
        Me.pan通過待列車.Location = New System.Drawing.Point(0, 0)
        Me.pan通過待列車.Name = "pan通過待列車"
        Me.pan通過待列車.Size = New System.Drawing.Size(6000, 100)
        Me.pan通過待列車.TabIndex = 10
        '
        'pic通過待00
        '
        Me.pic通過待00.Location = New System.Drawing.Point(1015, 10)
        Me.pic通過待00.Name = "pic通過待00"
        Me.pic通過待00.Size = New System.Drawing.Size(400, 90)
        Me.pic通過待00.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic通過待00.TabIndex = 19
        Me.pic通過待00.TabStop = False
        '
        'pic通過待01
        '
        Me.pic通過待01.Location = New System.Drawing.Point(905, 10)
        Me.pic通過待01.Name = "pic通過待01"
        Me.pic通過待01.Size = New System.Drawing.Size(400, 90)
        Me.pic通過待01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic通過待01.TabIndex = 18
        Me.pic通過待01.TabStop = False
        '
        'pic通過待02
        '
        Me.pic通過待02.Location = New System.Drawing.Point(790, 10)
        Me.pic通過待02.Name = "pic通過待02"
        Me.pic通過待02.Size = New System.Drawing.Size(400, 90)
        Me.pic通過待02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic通過待02.TabIndex = 17
        Me.pic通過待02.TabStop = False
        '
        'pic通過待03
        '
        Me.pic通過待03.Location = New System.Drawing.Point(674, 10)
        Me.pic通過待03.Name = "pic通過待03"
        Me.pic通過待03.Size = New System.Drawing.Size(400, 90)
        Me.pic通過待03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic通過待03.TabIndex = 16
        Me.pic通過待03.TabStop = False
        '
        'pic通過待04
        '
        Me.pic通過待04.Location = New System.Drawing.Point(559, 10)
        Me.pic通過待04.Name = "pic通過待04"
        Me.pic通過待04.Size = New System.Drawing.Size(400, 90)
        Me.pic通過待04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic通過待04.TabIndex = 15
        Me.pic通過待04.TabStop = False
        '
        'pic通過待05
        '
        Me.pic通過待05.Location = New System.Drawing.Point(454, 10)
        Me.pic通過待05.Name = "pic通過待05"
        Me.pic通過待05.Size = New System.Drawing.Size(400, 90)
        Me.pic通過待05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic通過待05.TabIndex = 14
        Me.pic通過待05.TabStop = False
        '
        'pic通過待06
        '
        Me.pic通過待06.Location = New System.Drawing.Point(344, 10)
        Me.pic通過待06.Name = "pic通過待06"
        Me.pic通過待06.Size = New System.Drawing.Size(400, 90)
        Me.pic通過待06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic通過待06.TabIndex = 13
        Me.pic通過待06.TabStop = False
        '
        'pic通過待07
        '
        Me.pic通過待07.Location = New System.Drawing.Point(230, 10)
        Me.pic通過待07.Name = "pic通過待07"
        Me.pic通過待07.Size = New System.Drawing.Size(400, 90)
        Me.pic通過待07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic通過待07.TabIndex = 12
        Me.pic通過待07.TabStop = False
        '
        'pic通過待08
        '
        Me.pic通過待08.Location = New System.Drawing.Point(113, 10)
        Me.pic通過待08.Name = "pic通過待08"
        Me.pic通過待08.Size = New System.Drawing.Size(400, 90)
        Me.pic通過待08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic通過待08.TabIndex = 11
        Me.pic通過待08.TabStop = False
        '
        'pic通過待09
        '
        Me.pic通過待09.Location = New System.Drawing.Point(0, 10)
        Me.pic通過待09.Name = "pic通過待09"
        Me.pic通過待09.Size = New System.Drawing.Size(400, 90)
        Me.pic通過待09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic通過待09.TabIndex = 10
        Me.pic通過待09.TabStop = False
        '
        'frmWaitingTrain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(35, 32)
        Me.Controls.Add(Me.pan通過待列車)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmWaitingTrain"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm通過待列車"
        Me.pan通過待列車.ResumeLayout(False)
        CType(Me.pic通過待00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic通過待01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic通過待02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic通過待03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic通過待04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic通過待05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic通過待06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic通過待07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic通過待08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic通過待09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pan通過待列車 As System.Windows.Forms.Panel
    Friend WithEvents pic通過待00 As System.Windows.Forms.PictureBox
    Friend WithEvents pic通過待01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic通過待02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic通過待03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic通過待04 As System.Windows.Forms.PictureBox
    Friend WithEvents pic通過待05 As System.Windows.Forms.PictureBox
    Friend WithEvents pic通過待06 As System.Windows.Forms.PictureBox
    Friend WithEvents pic通過待07 As System.Windows.Forms.PictureBox
    Friend WithEvents pic通過待08 As System.Windows.Forms.PictureBox
    Friend WithEvents pic通過待09 As System.Windows.Forms.PictureBox
End Class
