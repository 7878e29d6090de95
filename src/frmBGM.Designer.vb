<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBGM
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBGM))
        Me.rtbBGM01 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM02 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM03 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM04 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM05 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM06 = New System.Windows.Forms.RichTextBox()
        Me.opt赤 = New System.Windows.Forms.RadioButton()
        Me.opt橙 = New System.Windows.Forms.RadioButton()
        Me.opt黄 = New System.Windows.Forms.RadioButton()
        Me.opt緑 = New System.Windows.Forms.RadioButton()
        Me.opt青 = New System.Windows.Forms.RadioButton()
        Me.opt藍 = New System.Windows.Forms.RadioButton()
        Me.opt紫 = New System.Windows.Forms.RadioButton()
        Me.opt白 = New System.Windows.Forms.RadioButton()
        Me.cmd閉じる = New System.Windows.Forms.Button()
        Me.rtbBGM00 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM07 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM08 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM09 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM10 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM11 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM12 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM13 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM14 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM15 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM16 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM17 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM18 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM19 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM20 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM30 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM29 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM28 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM27 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM26 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM25 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM24 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM23 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM22 = New System.Windows.Forms.RichTextBox()
        Me.rtbBGM21 = New System.Windows.Forms.RichTextBox()
        Me.cmd再生 = New System.Windows.Forms.Button()
        Me.cmd休止 = New System.Windows.Forms.Button()
        Me.cmd曲送り = New System.Windows.Forms.Button()
        Me.cmd曲戻し = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'rtbBGM01
        '
        Me.rtbBGM01.BackColor = System.Drawing.SystemColors.Window
        Me.rtbBGM01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM01.Location = New System.Drawing.Point(359, 0)
        Me.rtbBGM01.Name = "rtbBGM01"
        Me.rtbBGM01.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM01.Size = New System.Drawing.Size(350, 247)
        Me.rtbBGM01.TabIndex = 0
        Me.rtbBGM01.Text = ""+Global.Microsoft.VisualBasic.ChrW(10)+"　アマリリス"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　　　　　　　　　　作詞：岩佐東一郎"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　　　　　　　　　　作曲：ギース"+Global.Microsoft.VisualBasic.ChrW(10)+""+Global.Microsoft.VisualBasic.ChrW(10)+"　①　みんなで聞こう"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　楽しい　オルゴールを"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　ラリラリラリラ"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　しらべは　アマリリス"+Global.Microsoft.VisualBasic.ChrW(10)+""+Global.Microsoft.VisualBasic.ChrW(10)+"　②　フランスみやげ"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　やさしい　その音色（ねいろ）よ"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　ラリラリラリラ"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　しらべは　アマリリス"+Global.Microsoft.VisualBasic.ChrW(10)+""
        '
        'rtbBGM02
        '
        Me.rtbBGM02.BackColor = System.Drawing.SystemColors.Window
        Me.rtbBGM02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM02.Location = New System.Drawing.Point(359, 38)
        Me.rtbBGM02.Name = "rtbBGM02"
        Me.rtbBGM02.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM02.Size = New System.Drawing.Size(350, 439)
        Me.rtbBGM02.TabIndex = 1
        Me.rtbBGM02.Text = resources.GetString("rtbBGM02.Text")
        '
        'rtbBGM03
        '
        Me.rtbBGM03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM03.Location = New System.Drawing.Point(359, 72)
        Me.rtbBGM03.Name = "rtbBGM03"
        Me.rtbBGM03.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM03.Size = New System.Drawing.Size(350, 541)
        Me.rtbBGM03.TabIndex = 2
        Me.rtbBGM03.Text = resources.GetString("rtbBGM03.Text")
        '
        'rtbBGM04
        '
        Me.rtbBGM04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM04.Location = New System.Drawing.Point(360, 109)
        Me.rtbBGM04.Name = "rtbBGM04"
        Me.rtbBGM04.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM04.Size = New System.Drawing.Size(350, 268)
        Me.rtbBGM04.TabIndex = 3
        Me.rtbBGM04.Text = resources.GetString("rtbBGM04.Text")
        '
        'rtbBGM05
        '
        Me.rtbBGM05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM05.Location = New System.Drawing.Point(360, 145)
        Me.rtbBGM05.Name = "rtbBGM05"
        Me.rtbBGM05.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM05.Size = New System.Drawing.Size(350, 469)
        Me.rtbBGM05.TabIndex = 4
        Me.rtbBGM05.Text = resources.GetString("rtbBGM05.Text")
        '
        'rtbBGM06
        '
        Me.rtbBGM06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM06.Location = New System.Drawing.Point(359, 182)
        Me.rtbBGM06.Name = "rtbBGM06"
        Me.rtbBGM06.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM06.Size = New System.Drawing.Size(350, 398)
        Me.rtbBGM06.TabIndex = 5
        Me.rtbBGM06.Text = resources.GetString("rtbBGM06.Text")
        '
        'opt赤
        '
        Me.opt赤.BackColor = System.Drawing.Color.LightSalmon
        Me.opt赤.ForeColor = System.Drawing.Color.Maroon
        Me.opt赤.Location = New System.Drawing.Point(44, 2)
        Me.opt赤.Name = "opt赤"
        Me.opt赤.Size = New System.Drawing.Size(44, 16)
        Me.opt赤.TabIndex = 0
        Me.opt赤.Text = "■"
        Me.opt赤.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.opt赤, "文字色と背景色を変更します")
        Me.opt赤.UseVisualStyleBackColor = False
        '
        'opt橙
        '
        Me.opt橙.BackColor = System.Drawing.Color.MistyRose
        Me.opt橙.ForeColor = System.Drawing.Color.SaddleBrown
        Me.opt橙.Location = New System.Drawing.Point(87, 2)
        Me.opt橙.Name = "opt橙"
        Me.opt橙.Size = New System.Drawing.Size(44, 16)
        Me.opt橙.TabIndex = 6
        Me.opt橙.Text = "■"
        Me.opt橙.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.opt橙, "文字色と背景色を変更します")
        Me.opt橙.UseVisualStyleBackColor = False
        '
        'opt黄
        '
        Me.opt黄.BackColor = System.Drawing.Color.LemonChiffon
        Me.opt黄.ForeColor = System.Drawing.Color.Olive
        Me.opt黄.Location = New System.Drawing.Point(131, 2)
        Me.opt黄.Name = "opt黄"
        Me.opt黄.Size = New System.Drawing.Size(44, 16)
        Me.opt黄.TabIndex = 7
        Me.opt黄.Text = "■"
        Me.opt黄.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.opt黄, "文字色と背景色を変更します")
        Me.opt黄.UseVisualStyleBackColor = False
        '
        'opt緑
        '
        Me.opt緑.BackColor = System.Drawing.Color.LightGreen
        Me.opt緑.ForeColor = System.Drawing.Color.Green
        Me.opt緑.Location = New System.Drawing.Point(175, 2)
        Me.opt緑.Name = "opt緑"
        Me.opt緑.Size = New System.Drawing.Size(44, 16)
        Me.opt緑.TabIndex = 8
        Me.opt緑.Text = "■"
        Me.opt緑.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.opt緑, "文字色と背景色を変更します")
        Me.opt緑.UseVisualStyleBackColor = False
        '
        'opt青
        '
        Me.opt青.BackColor = System.Drawing.Color.LightCyan
        Me.opt青.ForeColor = System.Drawing.Color.Teal
        Me.opt青.Location = New System.Drawing.Point(219, 2)
        Me.opt青.Name = "opt青"
        Me.opt青.Size = New System.Drawing.Size(44, 16)
        Me.opt青.TabIndex = 9
        Me.opt青.Text = "■"
        Me.opt青.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.opt青, "文字色と背景色を変更します")
        Me.opt青.UseVisualStyleBackColor = False
        '
        'opt藍
        '
        Me.opt藍.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.opt藍.ForeColor = System.Drawing.Color.Navy
        Me.opt藍.Location = New System.Drawing.Point(263, 2)
        Me.opt藍.Name = "opt藍"
        Me.opt藍.Size = New System.Drawing.Size(44, 16)
        Me.opt藍.TabIndex = 10
        Me.opt藍.Text = "■"
        Me.opt藍.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.opt藍, "文字色と背景色を変更します")
        Me.opt藍.UseVisualStyleBackColor = False
        '
        'opt紫
        '
        Me.opt紫.BackColor = System.Drawing.Color.Plum
        Me.opt紫.ForeColor = System.Drawing.Color.Purple
        Me.opt紫.Location = New System.Drawing.Point(307, 2)
        Me.opt紫.Name = "opt紫"
        Me.opt紫.Size = New System.Drawing.Size(44, 16)
        Me.opt紫.TabIndex = 11
        Me.opt紫.Text = "■"
        Me.opt紫.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.opt紫, "文字色と背景色を変更します")
        Me.opt紫.UseVisualStyleBackColor = False
        '
        'opt白
        '
        Me.opt白.BackColor = System.Drawing.Color.White
        Me.opt白.Checked = True
        Me.opt白.ForeColor = System.Drawing.Color.Black
        Me.opt白.Location = New System.Drawing.Point(2, 2)
        Me.opt白.Name = "opt白"
        Me.opt白.Size = New System.Drawing.Size(42, 16)
        Me.opt白.TabIndex = 12
        Me.opt白.TabStop = True
        Me.opt白.Text = "■"
        Me.opt白.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.opt白, "文字色と背景色を変更します")
        Me.opt白.UseVisualStyleBackColor = False
        '
        'cmd閉じる
        '
        Me.cmd閉じる.Image = CType(resources.GetObject("cmd閉じる.Image"), System.Drawing.Image)
        Me.cmd閉じる.Location = New System.Drawing.Point(326, 21)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(20, 20)
        Me.cmd閉じる.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.cmd閉じる, "歌詞フォームを最小化します")
        Me.cmd閉じる.UseVisualStyleBackColor = True
        '
        'rtbBGM00
        '
        Me.rtbBGM00.BackColor = System.Drawing.SystemColors.Window
        Me.rtbBGM00.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM00.Location = New System.Drawing.Point(0, 17)
        Me.rtbBGM00.Name = "rtbBGM00"
        Me.rtbBGM00.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM00.Size = New System.Drawing.Size(350, 500)
        Me.rtbBGM00.TabIndex = 14
        Me.rtbBGM00.Text = ""
        '
        'rtbBGM07
        '
        Me.rtbBGM07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM07.Location = New System.Drawing.Point(360, 216)
        Me.rtbBGM07.Name = "rtbBGM07"
        Me.rtbBGM07.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM07.Size = New System.Drawing.Size(350, 326)
        Me.rtbBGM07.TabIndex = 15
        Me.rtbBGM07.Text = resources.GetString("rtbBGM07.Text")
        '
        'rtbBGM08
        '
        Me.rtbBGM08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM08.Location = New System.Drawing.Point(360, 253)
        Me.rtbBGM08.Name = "rtbBGM08"
        Me.rtbBGM08.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM08.Size = New System.Drawing.Size(350, 374)
        Me.rtbBGM08.TabIndex = 16
        Me.rtbBGM08.Text = resources.GetString("rtbBGM08.Text")
        '
        'rtbBGM09
        '
        Me.rtbBGM09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM09.Location = New System.Drawing.Point(360, 287)
        Me.rtbBGM09.Name = "rtbBGM09"
        Me.rtbBGM09.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM09.Size = New System.Drawing.Size(350, 280)
        Me.rtbBGM09.TabIndex = 17
        Me.rtbBGM09.Text = resources.GetString("rtbBGM09.Text")
        '
        'rtbBGM10
        '
        Me.rtbBGM10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM10.Location = New System.Drawing.Point(360, 324)
        Me.rtbBGM10.Name = "rtbBGM10"
        Me.rtbBGM10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM10.Size = New System.Drawing.Size(350, 280)
        Me.rtbBGM10.TabIndex = 18
        Me.rtbBGM10.Text = resources.GetString("rtbBGM10.Text")
        '
        'rtbBGM11
        '
        Me.rtbBGM11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM11.Location = New System.Drawing.Point(461, 0)
        Me.rtbBGM11.Name = "rtbBGM11"
        Me.rtbBGM11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM11.Size = New System.Drawing.Size(350, 529)
        Me.rtbBGM11.TabIndex = 19
        Me.rtbBGM11.Text = resources.GetString("rtbBGM11.Text")
        '
        'rtbBGM12
        '
        Me.rtbBGM12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM12.Location = New System.Drawing.Point(461, 38)
        Me.rtbBGM12.Name = "rtbBGM12"
        Me.rtbBGM12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM12.Size = New System.Drawing.Size(350, 243)
        Me.rtbBGM12.TabIndex = 20
        Me.rtbBGM12.Text = ""+Global.Microsoft.VisualBasic.ChrW(10)+"　静かな湖畔"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　　　　　　　　　　訳詞：山北多喜彦"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　　　　　　　　　　作曲：不詳"+Global.Microsoft.VisualBasic.ChrW(10)+""+Global.Microsoft.VisualBasic.ChrW(10)+"　①　しずかな湖畔の　　　　森のかげから"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　もう起きちゃいかがと　かっこうが鳴く"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　カッコウ　カッコウ"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　カッコウ　カッコウ　カッコウ"+Global.Microsoft.VisualBasic.ChrW(10)+""+Global.Microsoft.VisualBasic.ChrW(10)+"　②　しずかな湖畔の　　　　森のかげから"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　おやすみなさいと　　　ふくろう鳴く"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　ホッホウ　ホッホウ"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　ホッホウ　ホッホウ　ホッホウ"+Global.Microsoft.VisualBasic.ChrW(10)+""+Global.Microsoft.VisualBasic.ChrW(10)+""
        '
        'rtbBGM13
        '
        Me.rtbBGM13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM13.Location = New System.Drawing.Point(461, 72)
        Me.rtbBGM13.Name = "rtbBGM13"
        Me.rtbBGM13.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM13.Size = New System.Drawing.Size(350, 390)
        Me.rtbBGM13.TabIndex = 21
        Me.rtbBGM13.Text = resources.GetString("rtbBGM13.Text")
        '
        'rtbBGM14
        '
        Me.rtbBGM14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM14.Location = New System.Drawing.Point(461, 109)
        Me.rtbBGM14.Name = "rtbBGM14"
        Me.rtbBGM14.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM14.Size = New System.Drawing.Size(350, 268)
        Me.rtbBGM14.TabIndex = 22
        Me.rtbBGM14.Text = resources.GetString("rtbBGM14.Text")
        '
        'rtbBGM15
        '
        Me.rtbBGM15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM15.Location = New System.Drawing.Point(461, 145)
        Me.rtbBGM15.Name = "rtbBGM15"
        Me.rtbBGM15.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM15.Size = New System.Drawing.Size(350, 307)
        Me.rtbBGM15.TabIndex = 23
        Me.rtbBGM15.Text = resources.GetString("rtbBGM15.Text")
        '
        'rtbBGM16
        '
        Me.rtbBGM16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM16.Location = New System.Drawing.Point(461, 182)
        Me.rtbBGM16.Name = "rtbBGM16"
        Me.rtbBGM16.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM16.Size = New System.Drawing.Size(350, 249)
        Me.rtbBGM16.TabIndex = 24
        Me.rtbBGM16.Text = ""+Global.Microsoft.VisualBasic.ChrW(10)+"　灯台守"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　　　　　　　　　　イギリス民謡"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　　　　　　　　　　作詞：勝承夫"+Global.Microsoft.VisualBasic.ChrW(10)+""+Global.Microsoft.VisualBasic.ChrW(10)+"　①　こおれる月かげ　　空にさえて"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　真冬の荒波　　　　よする小島（おじま）"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　思えよとうだい　　まもる人の"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　とうときやさしき　愛の心"+Global.Microsoft.VisualBasic.ChrW(10)+""+Global.Microsoft.VisualBasic.ChrW(10)+"　②　はげしき雨風　　　北の海に"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　山なす荒波　　　　たけりくるう"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　その夜もとうだい　まもる人の"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　とうとき誠よ　　　海を照らす"+Global.Microsoft.VisualBasic.ChrW(10)+""+Global.Microsoft.VisualBasic.ChrW(10)+""
        '
        'rtbBGM17
        '
        Me.rtbBGM17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM17.Location = New System.Drawing.Point(461, 216)
        Me.rtbBGM17.Name = "rtbBGM17"
        Me.rtbBGM17.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM17.Size = New System.Drawing.Size(350, 400)
        Me.rtbBGM17.TabIndex = 25
        Me.rtbBGM17.Text = resources.GetString("rtbBGM17.Text")
        '
        'rtbBGM18
        '
        Me.rtbBGM18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM18.Location = New System.Drawing.Point(461, 253)
        Me.rtbBGM18.Name = "rtbBGM18"
        Me.rtbBGM18.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM18.Size = New System.Drawing.Size(350, 405)
        Me.rtbBGM18.TabIndex = 26
        Me.rtbBGM18.Text = resources.GetString("rtbBGM18.Text")
        '
        'rtbBGM19
        '
        Me.rtbBGM19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM19.Location = New System.Drawing.Point(461, 287)
        Me.rtbBGM19.Name = "rtbBGM19"
        Me.rtbBGM19.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM19.Size = New System.Drawing.Size(350, 242)
        Me.rtbBGM19.TabIndex = 27
        Me.rtbBGM19.Text = resources.GetString("rtbBGM19.Text")
        '
        'rtbBGM20
        '
        Me.rtbBGM20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM20.Location = New System.Drawing.Point(461, 324)
        Me.rtbBGM20.Name = "rtbBGM20"
        Me.rtbBGM20.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM20.Size = New System.Drawing.Size(350, 248)
        Me.rtbBGM20.TabIndex = 28
        Me.rtbBGM20.Text = resources.GetString("rtbBGM20.Text")
        '
        'rtbBGM30
        '
        Me.rtbBGM30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM30.Location = New System.Drawing.Point(572, 324)
        Me.rtbBGM30.Name = "rtbBGM30"
        Me.rtbBGM30.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM30.Size = New System.Drawing.Size(350, 327)
        Me.rtbBGM30.TabIndex = 38
        Me.rtbBGM30.Text = resources.GetString("rtbBGM30.Text")
        '
        'rtbBGM29
        '
        Me.rtbBGM29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM29.Location = New System.Drawing.Point(572, 287)
        Me.rtbBGM29.Name = "rtbBGM29"
        Me.rtbBGM29.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM29.Size = New System.Drawing.Size(350, 308)
        Me.rtbBGM29.TabIndex = 37
        Me.rtbBGM29.Text = resources.GetString("rtbBGM29.Text")
        '
        'rtbBGM28
        '
        Me.rtbBGM28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM28.Location = New System.Drawing.Point(572, 253)
        Me.rtbBGM28.Name = "rtbBGM28"
        Me.rtbBGM28.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM28.Size = New System.Drawing.Size(350, 264)
        Me.rtbBGM28.TabIndex = 36
        Me.rtbBGM28.Text = resources.GetString("rtbBGM28.Text")
        '
        'rtbBGM27
        '
        Me.rtbBGM27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM27.Location = New System.Drawing.Point(572, 216)
        Me.rtbBGM27.Name = "rtbBGM27"
        Me.rtbBGM27.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM27.Size = New System.Drawing.Size(350, 201)
        Me.rtbBGM27.TabIndex = 35
        Me.rtbBGM27.Text = ""+Global.Microsoft.VisualBasic.ChrW(10)+"　夜汽車　　　　　　　　ドイツ民謡"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　　　　　　　　　　作詞：勝承夫"+Global.Microsoft.VisualBasic.ChrW(10)+""+Global.Microsoft.VisualBasic.ChrW(10)+"　①　いつもいつも　とおる夜汽車"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　静かな　　　　ひびききけば"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　遠い町を　　　思い出す"+Global.Microsoft.VisualBasic.ChrW(10)+""+Global.Microsoft.VisualBasic.ChrW(10)+"　②　やみの中に　　つづくあかり"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　夜汽車の　　　窓のあかり"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　はるかはるか　消えてゆく"+Global.Microsoft.VisualBasic.ChrW(10)+""
        '
        'rtbBGM26
        '
        Me.rtbBGM26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM26.Location = New System.Drawing.Point(572, 182)
        Me.rtbBGM26.Name = "rtbBGM26"
        Me.rtbBGM26.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM26.Size = New System.Drawing.Size(350, 243)
        Me.rtbBGM26.TabIndex = 34
        Me.rtbBGM26.Text = ""+Global.Microsoft.VisualBasic.ChrW(10)+"　紅葉"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　　　　　　　　　　作詞：高野辰之"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　　　　　　　　　　作曲：岡野貞一"+Global.Microsoft.VisualBasic.ChrW(10)+""+Global.Microsoft.VisualBasic.ChrW(10)+"　①　秋の夕日に　　　照る山もみじ"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　濃いも薄いも　　数ある中に"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　松をいろどる　　楓や蔦は"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　山のふもとの　　裾模樣"+Global.Microsoft.VisualBasic.ChrW(10)+""+Global.Microsoft.VisualBasic.ChrW(10)+"　②　溪(たに)の流に　散り浮くもみじ"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　波にゆられて　　はなれて寄って"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　赤や黄色の　　　色さまざまに"+Global.Microsoft.VisualBasic.ChrW(10)+"　　　水の上にも　　　織る錦"
        '
        'rtbBGM25
        '
        Me.rtbBGM25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM25.Location = New System.Drawing.Point(572, 145)
        Me.rtbBGM25.Name = "rtbBGM25"
        Me.rtbBGM25.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM25.Size = New System.Drawing.Size(350, 360)
        Me.rtbBGM25.TabIndex = 33
        Me.rtbBGM25.Text = resources.GetString("rtbBGM25.Text")
        '
        'rtbBGM24
        '
        Me.rtbBGM24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM24.Location = New System.Drawing.Point(572, 109)
        Me.rtbBGM24.Name = "rtbBGM24"
        Me.rtbBGM24.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM24.Size = New System.Drawing.Size(350, 486)
        Me.rtbBGM24.TabIndex = 32
        Me.rtbBGM24.Text = resources.GetString("rtbBGM24.Text")
        '
        'rtbBGM23
        '
        Me.rtbBGM23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM23.Location = New System.Drawing.Point(572, 72)
        Me.rtbBGM23.Name = "rtbBGM23"
        Me.rtbBGM23.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM23.Size = New System.Drawing.Size(350, 374)
        Me.rtbBGM23.TabIndex = 31
        Me.rtbBGM23.Text = resources.GetString("rtbBGM23.Text")
        '
        'rtbBGM22
        '
        Me.rtbBGM22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM22.Location = New System.Drawing.Point(572, 38)
        Me.rtbBGM22.Name = "rtbBGM22"
        Me.rtbBGM22.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM22.Size = New System.Drawing.Size(350, 345)
        Me.rtbBGM22.TabIndex = 30
        Me.rtbBGM22.Text = resources.GetString("rtbBGM22.Text")
        '
        'rtbBGM21
        '
        Me.rtbBGM21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtbBGM21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbBGM21.Location = New System.Drawing.Point(572, 0)
        Me.rtbBGM21.Name = "rtbBGM21"
        Me.rtbBGM21.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbBGM21.Size = New System.Drawing.Size(350, 247)
        Me.rtbBGM21.TabIndex = 29
        Me.rtbBGM21.Text = resources.GetString("rtbBGM21.Text")
        '
        'cmd再生
        '
        Me.cmd再生.Enabled = False
        Me.cmd再生.Image = CType(resources.GetObject("cmd再生.Image"), System.Drawing.Image)
        Me.cmd再生.Location = New System.Drawing.Point(280, 21)
        Me.cmd再生.Name = "cmd再生"
        Me.cmd再生.Size = New System.Drawing.Size(20, 20)
        Me.cmd再生.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.cmd再生, "曲を再生します")
        Me.cmd再生.UseVisualStyleBackColor = True
        '
        'cmd休止
        '
        Me.cmd休止.Image = CType(resources.GetObject("cmd休止.Image"), System.Drawing.Image)
        Me.cmd休止.Location = New System.Drawing.Point(280, 21)
        Me.cmd休止.Name = "cmd休止"
        Me.cmd休止.Size = New System.Drawing.Size(20, 20)
        Me.cmd休止.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.cmd休止, "曲の再生を一時停止します")
        Me.cmd休止.UseVisualStyleBackColor = True
        Me.cmd休止.Visible = False
        '
        'cmd曲送り
        '
        Me.cmd曲送り.Enabled = False
        Me.cmd曲送り.Image = CType(resources.GetObject("cmd曲送り.Image"), System.Drawing.Image)
        Me.cmd曲送り.Location = New System.Drawing.Point(300, 21)
        Me.cmd曲送り.Name = "cmd曲送り"
        Me.cmd曲送り.Size = New System.Drawing.Size(20, 20)
        Me.cmd曲送り.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.cmd曲送り, "後の曲を再生します")
        Me.cmd曲送り.UseVisualStyleBackColor = True
        '
        'cmd曲戻し
        '
        Me.cmd曲戻し.Enabled = False
        Me.cmd曲戻し.Image = CType(resources.GetObject("cmd曲戻し.Image"), System.Drawing.Image)
        Me.cmd曲戻し.Location = New System.Drawing.Point(260, 21)
        Me.cmd曲戻し.Name = "cmd曲戻し"
        Me.cmd曲戻し.Size = New System.Drawing.Size(20, 20)
        Me.cmd曲戻し.TabIndex = 42
        Me.ToolTip1.SetToolTip(Me.cmd曲戻し, "前の曲を再生します")
        Me.cmd曲戻し.UseVisualStyleBackColor = True
        '
        'frmBGM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(351, 324)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmd再生)
        Me.Controls.Add(Me.cmd曲戻し)
        Me.Controls.Add(Me.cmd曲送り)
        Me.Controls.Add(Me.cmd休止)
        Me.Controls.Add(Me.rtbBGM30)
        Me.Controls.Add(Me.rtbBGM29)
        Me.Controls.Add(Me.rtbBGM28)
        Me.Controls.Add(Me.rtbBGM27)
        Me.Controls.Add(Me.rtbBGM26)
        Me.Controls.Add(Me.rtbBGM25)
        Me.Controls.Add(Me.rtbBGM24)
        Me.Controls.Add(Me.rtbBGM23)
        Me.Controls.Add(Me.rtbBGM22)
        Me.Controls.Add(Me.rtbBGM21)
        Me.Controls.Add(Me.rtbBGM20)
        Me.Controls.Add(Me.rtbBGM19)
        Me.Controls.Add(Me.rtbBGM18)
        Me.Controls.Add(Me.rtbBGM17)
        Me.Controls.Add(Me.rtbBGM16)
        Me.Controls.Add(Me.rtbBGM15)
        Me.Controls.Add(Me.rtbBGM14)
        Me.Controls.Add(Me.rtbBGM13)
        Me.Controls.Add(Me.rtbBGM12)
        Me.Controls.Add(Me.rtbBGM11)
        Me.Controls.Add(Me.rtbBGM10)
        Me.Controls.Add(Me.rtbBGM09)
        Me.Controls.Add(Me.rtbBGM08)
        Me.Controls.Add(Me.rtbBGM07)
        Me.Controls.Add(Me.cmd閉じる)
        Me.Controls.Add(Me.rtbBGM00)
        Me.Controls.Add(Me.opt白)
        Me.Controls.Add(Me.opt紫)
        Me.Controls.Add(Me.opt藍)
        Me.Controls.Add(Me.opt青)
        Me.Controls.Add(Me.opt緑)
        Me.Controls.Add(Me.opt黄)
        Me.Controls.Add(Me.opt橙)
        Me.Controls.Add(Me.opt赤)
        Me.Controls.Add(Me.rtbBGM06)
        Me.Controls.Add(Me.rtbBGM05)
        Me.Controls.Add(Me.rtbBGM04)
        Me.Controls.Add(Me.rtbBGM03)
        Me.Controls.Add(Me.rtbBGM02)
        Me.Controls.Add(Me.rtbBGM01)
        Me.ForeColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBGM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "♬Ｌｏｃｏｍｏ７０　BGM歌詞"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents rtbBGM01 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM02 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM03 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM04 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM05 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM06 As System.Windows.Forms.RichTextBox
    Friend WithEvents opt赤 As System.Windows.Forms.RadioButton
    Friend WithEvents opt橙 As System.Windows.Forms.RadioButton
    Friend WithEvents opt黄 As System.Windows.Forms.RadioButton
    Friend WithEvents opt緑 As System.Windows.Forms.RadioButton
    Friend WithEvents opt青 As System.Windows.Forms.RadioButton
    Friend WithEvents opt藍 As System.Windows.Forms.RadioButton
    Friend WithEvents opt紫 As System.Windows.Forms.RadioButton
    Friend WithEvents opt白 As System.Windows.Forms.RadioButton
    Friend WithEvents cmd閉じる As System.Windows.Forms.Button
    Friend WithEvents rtbBGM00 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM07 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM08 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM09 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM10 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM11 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM12 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM13 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM14 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM15 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM16 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM17 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM18 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM19 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM20 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM30 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM29 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM28 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM27 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM26 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM25 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM24 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM23 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM22 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbBGM21 As System.Windows.Forms.RichTextBox
    Friend WithEvents cmd再生 As System.Windows.Forms.Button
    Friend WithEvents cmd休止 As System.Windows.Forms.Button
    Friend WithEvents cmd曲送り As System.Windows.Forms.Button
    Friend WithEvents cmd曲戻し As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
