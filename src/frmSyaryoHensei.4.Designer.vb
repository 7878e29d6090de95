Partial Class frmSyaryoHensei
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSyaryoHensei))
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(819, 249)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 12)
        Me.Label12.TabIndex = 205
        Me.Label12.Text = "1両"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(733, 250)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 12)
        Me.Label11.TabIndex = 204
        Me.Label11.Text = "0～12両"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(564, 251)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 12)
        Me.Label10.TabIndex = 185
        Me.Label10.Text = "0～12両"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(478, 251)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(48, 12)
        Me.Label45.TabIndex = 184
        Me.Label45.Text = "0～12両"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl客車Ｅ
        '
        Me.lbl客車Ｅ.Location = New System.Drawing.Point(444, 180)
        Me.lbl客車Ｅ.Name = "lbl客車Ｅ"
        Me.lbl客車Ｅ.Size = New System.Drawing.Size(57, 12)
        Me.lbl客車Ｅ.TabIndex = 63
        Me.lbl客車Ｅ.Text = "客車Ｅ"
        Me.lbl客車Ｅ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl新幹線Ｅ後尾車
        '
        Me.lbl新幹線Ｅ後尾車.Location = New System.Drawing.Point(700, 25)
        Me.lbl新幹線Ｅ後尾車.Name = "lbl新幹線Ｅ後尾車"
        Me.lbl新幹線Ｅ後尾車.Size = New System.Drawing.Size(120, 12)
        Me.lbl新幹線Ｅ後尾車.TabIndex = 208
        Me.lbl新幹線Ｅ後尾車.Text = "新幹線Ｅ(後尾車)"
        Me.lbl新幹線Ｅ後尾車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pic新幹線Ｅ後尾車
        '
        Me.pic新幹線Ｅ後尾車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pic新幹線Ｅ後尾車.Image = CType(resources.GetObject("pic新幹線Ｅ後尾車.Image"), System.Drawing.Image)
        Me.pic新幹線Ｅ後尾車.Location = New System.Drawing.Point(702, 40)
        Me.pic新幹線Ｅ後尾車.Name = "pic新幹線Ｅ後尾車"
        Me.pic新幹線Ｅ後尾車.Size = New System.Drawing.Size(120, 29)
        Me.pic新幹線Ｅ後尾車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic新幹線Ｅ後尾車.TabIndex = 206
        Me.pic新幹線Ｅ後尾車.TabStop = False
        '
        'nud新幹線Ｅ編成
        '
        Me.nud新幹線Ｅ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud新幹線Ｅ編成.ForeColor = System.Drawing.Color.Blue
        Me.nud新幹線Ｅ編成.Location = New System.Drawing.Point(822, 46)
        Me.nud新幹線Ｅ編成.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud新幹線Ｅ編成.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud新幹線Ｅ編成.Name = "nud新幹線Ｅ編成"
        Me.nud新幹線Ｅ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud新幹線Ｅ編成.TabIndex = 207
        Me.nud新幹線Ｅ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nud新幹線Ｅ編成.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(650, 31)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(53, 12)
        Me.Label57.TabIndex = 205
        Me.Label57.Text = "0～6両"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl新幹線Ｄ後客車
        '
        Me.lbl新幹線Ｄ後客車.Location = New System.Drawing.Point(528, 24)
        Me.lbl新幹線Ｄ後客車.Name = "lbl新幹線Ｄ後客車"
        Me.lbl新幹線Ｄ後客車.Size = New System.Drawing.Size(120, 12)
        Me.lbl新幹線Ｄ後客車.TabIndex = 204
        Me.lbl新幹線Ｄ後客車.Text = "新幹線Ｄ(後客車)"
        Me.lbl新幹線Ｄ後客車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pic新幹線Ｄ後客車
        '
        Me.pic新幹線Ｄ後客車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pic新幹線Ｄ後客車.Image = CType(resources.GetObject("pic新幹線Ｄ後客車.Image"), System.Drawing.Image)
        Me.pic新幹線Ｄ後客車.Location = New System.Drawing.Point(530, 39)
        Me.pic新幹線Ｄ後客車.Name = "pic新幹線Ｄ後客車"
        Me.pic新幹線Ｄ後客車.Size = New System.Drawing.Size(120, 29)
        Me.pic新幹線Ｄ後客車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic新幹線Ｄ後客車.TabIndex = 202
        Me.pic新幹線Ｄ後客車.TabStop = False
        '
        'nud新幹線Ｄ編成
        '
        Me.nud新幹線Ｄ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud新幹線Ｄ編成.ForeColor = System.Drawing.Color.Blue
        Me.nud新幹線Ｄ編成.Location = New System.Drawing.Point(649, 45)
        Me.nud新幹線Ｄ編成.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.nud新幹線Ｄ編成.Name = "nud新幹線Ｄ編成"
        Me.nud新幹線Ｄ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud新幹線Ｄ編成.TabIndex = 203
        Me.nud新幹線Ｄ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(313, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(47, 12)
        Me.Label30.TabIndex = 200
        Me.Label30.Text = "0～6両"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl新幹線車両編成
        '
        Me.lbl新幹線車両編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl新幹線車両編成.ForeColor = System.Drawing.Color.Blue
        Me.lbl新幹線車両編成.Location = New System.Drawing.Point(6, 5)
        Me.lbl新幹線車両編成.Name = "lbl新幹線車両編成"
        Me.lbl新幹線車両編成.Size = New System.Drawing.Size(205, 16)
        Me.lbl新幹線車両編成.TabIndex = 198
        Me.lbl新幹線車両編成.Text = "●新幹線(０系)車両編成・・・"
        Me.lbl新幹線車両編成.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl新幹線Ａ先頭車
        '
        Me.lbl新幹線Ａ先頭車.Location = New System.Drawing.Point(23, 24)
        Me.lbl新幹線Ａ先頭車.Name = "lbl新幹線Ａ先頭車"
        Me.lbl新幹線Ａ先頭車.Size = New System.Drawing.Size(120, 12)
        Me.lbl新幹線Ａ先頭車.TabIndex = 186
        Me.lbl新幹線Ａ先頭車.Text = "新幹線Ａ(先頭車)"
        Me.lbl新幹線Ａ先頭車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl新幹線Ｂ前客車
        '
        Me.lbl新幹線Ｂ前客車.Location = New System.Drawing.Point(191, 25)
        Me.lbl新幹線Ｂ前客車.Name = "lbl新幹線Ｂ前客車"
        Me.lbl新幹線Ｂ前客車.Size = New System.Drawing.Size(120, 12)
        Me.lbl新幹線Ｂ前客車.TabIndex = 189
        Me.lbl新幹線Ｂ前客車.Text = "新幹線Ｂ(前客車)"
        Me.lbl新幹線Ｂ前客車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl新幹線Ｃ食堂車
        '
        Me.lbl新幹線Ｃ食堂車.Location = New System.Drawing.Point(359, 25)
        Me.lbl新幹線Ｃ食堂車.Name = "lbl新幹線Ｃ食堂車"
        Me.lbl新幹線Ｃ食堂車.Size = New System.Drawing.Size(120, 12)
        Me.lbl新幹線Ｃ食堂車.TabIndex = 192
        Me.lbl新幹線Ｃ食堂車.Text = "新幹線Ｃ(食堂車)"
        Me.lbl新幹線Ｃ食堂車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmd新幹線編成クリア
        '
        Me.cmd新幹線編成クリア.BackColor = System.Drawing.Color.Blue
        Me.cmd新幹線編成クリア.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd新幹線編成クリア.ForeColor = System.Drawing.Color.White
        Me.cmd新幹線編成クリア.Location = New System.Drawing.Point(212, 2)
        Me.cmd新幹線編成クリア.Name = "cmd新幹線編成クリア"
        Me.cmd新幹線編成クリア.Size = New System.Drawing.Size(147, 20)
        Me.cmd新幹線編成クリア.TabIndex = 197
        Me.cmd新幹線編成クリア.Text = "新幹線編成 一括クリア"
        Me.cmd新幹線編成クリア.UseVisualStyleBackColor = False
        '
        'pic新幹線Ａ先頭車
        '
        Me.pic新幹線Ａ先頭車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pic新幹線Ａ先頭車.Image = CType(resources.GetObject("pic新幹線Ａ先頭車.Image"), System.Drawing.Image)
        Me.pic新幹線Ａ先頭車.Location = New System.Drawing.Point(25, 38)
        Me.pic新幹線Ａ先頭車.Name = "pic新幹線Ａ先頭車"
        Me.pic新幹線Ａ先頭車.Size = New System.Drawing.Size(120, 29)
        Me.pic新幹線Ａ先頭車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic新幹線Ａ先頭車.TabIndex = 184
        Me.pic新幹線Ａ先頭車.TabStop = False
        '
        'nud新幹線Ａ編成
        '
        Me.nud新幹線Ａ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud新幹線Ａ編成.ForeColor = System.Drawing.Color.Blue
        Me.nud新幹線Ａ編成.Location = New System.Drawing.Point(145, 45)
        Me.nud新幹線Ａ編成.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud新幹線Ａ編成.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud新幹線Ａ編成.Name = "nud新幹線Ａ編成"
        Me.nud新幹線Ａ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud新幹線Ａ編成.TabIndex = 185
        Me.nud新幹線Ａ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nud新幹線Ａ編成.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'pic新幹線Ｂ前客車
        '
        Me.pic新幹線Ｂ前客車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pic新幹線Ｂ前客車.Image = CType(resources.GetObject("pic新幹線Ｂ前客車.Image"), System.Drawing.Image)
        Me.pic新幹線Ｂ前客車.Location = New System.Drawing.Point(193, 39)
        Me.pic新幹線Ｂ前客車.Name = "pic新幹線Ｂ前客車"
        Me.pic新幹線Ｂ前客車.Size = New System.Drawing.Size(120, 29)
        Me.pic新幹線Ｂ前客車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic新幹線Ｂ前客車.TabIndex = 187
        Me.pic新幹線Ｂ前客車.TabStop = False
        '
        'nud新幹線Ｂ編成
        '
        Me.nud新幹線Ｂ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud新幹線Ｂ編成.ForeColor = System.Drawing.Color.Blue
        Me.nud新幹線Ｂ編成.Location = New System.Drawing.Point(313, 45)
        Me.nud新幹線Ｂ編成.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.nud新幹線Ｂ編成.Name = "nud新幹線Ｂ編成"
        Me.nud新幹線Ｂ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud新幹線Ｂ編成.TabIndex = 188
        Me.nud新幹線Ｂ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pic新幹線Ｃ食堂車
        '
        Me.pic新幹線Ｃ食堂車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pic新幹線Ｃ食堂車.Image = CType(resources.GetObject("pic新幹線Ｃ食堂車.Image"), System.Drawing.Image)
        Me.pic新幹線Ｃ食堂車.Location = New System.Drawing.Point(361, 40)
        Me.pic新幹線Ｃ食堂車.Name = "pic新幹線Ｃ食堂車"
        Me.pic新幹線Ｃ食堂車.Size = New System.Drawing.Size(120, 29)
        Me.pic新幹線Ｃ食堂車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic新幹線Ｃ食堂車.TabIndex = 190
        Me.pic新幹線Ｃ食堂車.TabStop = False
        '
        'nud新幹線Ｃ編成
        '
        Me.nud新幹線Ｃ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud新幹線Ｃ編成.ForeColor = System.Drawing.Color.Blue
        Me.nud新幹線Ｃ編成.Location = New System.Drawing.Point(481, 46)
        Me.nud新幹線Ｃ編成.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nud新幹線Ｃ編成.Name = "nud新幹線Ｃ編成"
        Me.nud新幹線Ｃ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud新幹線Ｃ編成.TabIndex = 191
        Me.nud新幹線Ｃ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(839, 31)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(24, 12)
        Me.Label61.TabIndex = 209
        Me.Label61.Text = "1両"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblこだまＥ後尾車
        '
        Me.lblこだまＥ後尾車.Location = New System.Drawing.Point(700, 24)
        Me.lblこだまＥ後尾車.Name = "lblこだまＥ後尾車"
        Me.lblこだまＥ後尾車.Size = New System.Drawing.Size(120, 12)
        Me.lblこだまＥ後尾車.TabIndex = 208
        Me.lblこだまＥ後尾車.Text = "こだまＥ(後尾車)"
        Me.lblこだまＥ後尾車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picこだまＥ後尾車
        '
        Me.picこだまＥ後尾車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picこだまＥ後尾車.Image = CType(resources.GetObject("picこだまＥ後尾車.Image"), System.Drawing.Image)
        Me.picこだまＥ後尾車.Location = New System.Drawing.Point(702, 39)
        Me.picこだまＥ後尾車.Name = "picこだまＥ後尾車"
        Me.picこだまＥ後尾車.Size = New System.Drawing.Size(120, 29)
        Me.picこだまＥ後尾車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picこだまＥ後尾車.TabIndex = 206
        Me.picこだまＥ後尾車.TabStop = False
        '
        'nudこだまＥ編成
        '
        Me.nudこだまＥ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudこだまＥ編成.ForeColor = System.Drawing.Color.DarkOrange
        Me.nudこだまＥ編成.Location = New System.Drawing.Point(819, 46)
        Me.nudこだまＥ編成.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudこだまＥ編成.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudこだまＥ編成.Name = "nudこだまＥ編成"
        Me.nudこだまＥ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudこだまＥ編成.TabIndex = 207
        Me.nudこだまＥ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudこだまＥ編成.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(651, 31)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(53, 12)
        Me.Label63.TabIndex = 205
        Me.Label63.Text = "0～6両"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblこだまＤ後客車
        '
        Me.lblこだまＤ後客車.Location = New System.Drawing.Point(529, 24)
        Me.lblこだまＤ後客車.Name = "lblこだまＤ後客車"
        Me.lblこだまＤ後客車.Size = New System.Drawing.Size(120, 12)
        Me.lblこだまＤ後客車.TabIndex = 204
        Me.lblこだまＤ後客車.Text = "こだまＤ(後客車)"
        Me.lblこだまＤ後客車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picこだまＤ後客車
        '
        Me.picこだまＤ後客車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picこだまＤ後客車.Image = CType(resources.GetObject("picこだまＤ後客車.Image"), System.Drawing.Image)
        Me.picこだまＤ後客車.Location = New System.Drawing.Point(531, 39)
        Me.picこだまＤ後客車.Name = "picこだまＤ後客車"
        Me.picこだまＤ後客車.Size = New System.Drawing.Size(120, 29)
        Me.picこだまＤ後客車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picこだまＤ後客車.TabIndex = 202
        Me.picこだまＤ後客車.TabStop = False
        '
        'nudこだまＤ編成
        '
        Me.nudこだまＤ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudこだまＤ編成.ForeColor = System.Drawing.Color.DarkOrange
        Me.nudこだまＤ編成.Location = New System.Drawing.Point(648, 45)
        Me.nudこだまＤ編成.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.nudこだまＤ編成.Name = "nudこだまＤ編成"
        Me.nudこだまＤ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudこだまＤ編成.TabIndex = 203
        Me.nudこだまＤ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(483, 35)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(44, 12)
        Me.Label65.TabIndex = 201
        Me.Label65.Text = "0～2両"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(314, 33)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(47, 12)
        Me.Label66.TabIndex = 200
        Me.Label66.Text = "0～6両"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(165, 32)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(25, 12)
        Me.Label67.TabIndex = 199
        Me.Label67.Text = "1両"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblこだま車両編成
        '
        Me.lblこだま車両編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblこだま車両編成.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblこだま車両編成.Location = New System.Drawing.Point(6, 5)
        Me.lblこだま車両編成.Name = "lblこだま車両編成"
        Me.lblこだま車両編成.Size = New System.Drawing.Size(205, 16)
        Me.lblこだま車両編成.TabIndex = 198
        Me.lblこだま車両編成.Text = "●こだま車両編成・・・・・"
        Me.lblこだま車両編成.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblこだまＡ先頭車
        '
        Me.lblこだまＡ先頭車.Location = New System.Drawing.Point(23, 25)
        Me.lblこだまＡ先頭車.Name = "lblこだまＡ先頭車"
        Me.lblこだまＡ先頭車.Size = New System.Drawing.Size(120, 12)
        Me.lblこだまＡ先頭車.TabIndex = 186
        Me.lblこだまＡ先頭車.Text = "こだまＡ(先頭車)"
        Me.lblこだまＡ先頭車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblこだまＢ前客車
        '
        Me.lblこだまＢ前客車.Location = New System.Drawing.Point(191, 26)
        Me.lblこだまＢ前客車.Name = "lblこだまＢ前客車"
        Me.lblこだまＢ前客車.Size = New System.Drawing.Size(120, 12)
        Me.lblこだまＢ前客車.TabIndex = 189
        Me.lblこだまＢ前客車.Text = "こだまＢ(前客車)"
        Me.lblこだまＢ前客車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblこだまＣ食堂車
        '
        Me.lblこだまＣ食堂車.Location = New System.Drawing.Point(359, 26)
        Me.lblこだまＣ食堂車.Name = "lblこだまＣ食堂車"
        Me.lblこだまＣ食堂車.Size = New System.Drawing.Size(120, 12)
        Me.lblこだまＣ食堂車.TabIndex = 192
        Me.lblこだまＣ食堂車.Text = "こだまＣ(食堂車)"
        Me.lblこだまＣ食堂車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdこだま編成クリア
        '
        Me.cmdこだま編成クリア.BackColor = System.Drawing.Color.SandyBrown
        Me.cmdこだま編成クリア.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdこだま編成クリア.ForeColor = System.Drawing.Color.Firebrick
        Me.cmdこだま編成クリア.Location = New System.Drawing.Point(212, 2)
        Me.cmdこだま編成クリア.Name = "cmdこだま編成クリア"
        Me.cmdこだま編成クリア.Size = New System.Drawing.Size(147, 20)
        Me.cmdこだま編成クリア.TabIndex = 197
        Me.cmdこだま編成クリア.Text = "こだま編成 一括クリア"
        Me.cmdこだま編成クリア.UseVisualStyleBackColor = False
        '
        'picこだまＡ先頭車
        '
        Me.picこだまＡ先頭車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picこだまＡ先頭車.Image = CType(resources.GetObject("picこだまＡ先頭車.Image"), System.Drawing.Image)
        Me.picこだまＡ先頭車.Location = New System.Drawing.Point(25, 39)
        Me.picこだまＡ先頭車.Name = "picこだまＡ先頭車"
        Me.picこだまＡ先頭車.Size = New System.Drawing.Size(120, 29)
        Me.picこだまＡ先頭車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picこだまＡ先頭車.TabIndex = 184
        Me.picこだまＡ先頭車.TabStop = False
        '
        'nudこだまＡ編成
        '
        Me.nudこだまＡ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudこだまＡ編成.ForeColor = System.Drawing.Color.DarkOrange
        Me.nudこだまＡ編成.Location = New System.Drawing.Point(145, 45)
        Me.nudこだまＡ編成.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudこだまＡ編成.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudこだまＡ編成.Name = "nudこだまＡ編成"
        Me.nudこだまＡ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudこだまＡ編成.TabIndex = 185
        Me.nudこだまＡ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudこだまＡ編成.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'picこだまＢ前客車
        '
        Me.picこだまＢ前客車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picこだまＢ前客車.Image = CType(resources.GetObject("picこだまＢ前客車.Image"), System.Drawing.Image)
        Me.picこだまＢ前客車.Location = New System.Drawing.Point(193, 40)
        Me.picこだまＢ前客車.Name = "picこだまＢ前客車"
        Me.picこだまＢ前客車.Size = New System.Drawing.Size(120, 29)
        Me.picこだまＢ前客車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picこだまＢ前客車.TabIndex = 187
        Me.picこだまＢ前客車.TabStop = False
        '
        'nudこだまＢ編成
        '
        Me.nudこだまＢ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudこだまＢ編成.ForeColor = System.Drawing.Color.DarkOrange
        Me.nudこだまＢ編成.Location = New System.Drawing.Point(313, 46)
        Me.nudこだまＢ編成.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.nudこだまＢ編成.Name = "nudこだまＢ編成"
        Me.nudこだまＢ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudこだまＢ編成.TabIndex = 188
        Me.nudこだまＢ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'picこだまＣ食堂車
        '
        Me.picこだまＣ食堂車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picこだまＣ食堂車.Image = CType(resources.GetObject("picこだまＣ食堂車.Image"), System.Drawing.Image)
        Me.picこだまＣ食堂車.Location = New System.Drawing.Point(361, 41)
        Me.picこだまＣ食堂車.Name = "picこだまＣ食堂車"
        Me.picこだまＣ食堂車.Size = New System.Drawing.Size(120, 29)
        Me.picこだまＣ食堂車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picこだまＣ食堂車.TabIndex = 190
        Me.picこだまＣ食堂車.TabStop = False
        '
        'nudこだまＣ編成
        '
        Me.nudこだまＣ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudこだまＣ編成.ForeColor = System.Drawing.Color.DarkOrange
        Me.nudこだまＣ編成.Location = New System.Drawing.Point(479, 47)
        Me.nudこだまＣ編成.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudこだまＣ編成.Name = "nudこだまＣ編成"
        Me.nudこだまＣ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudこだまＣ編成.TabIndex = 191
        Me.nudこだまＣ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(820, 121)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(50, 12)
        Me.Label72.TabIndex = 224
        Me.Label72.Text = "0～1両"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblブルトレＥ最後尾
        '
        Me.lblブルトレＥ最後尾.Location = New System.Drawing.Point(698, 109)
        Me.lblブルトレＥ最後尾.Name = "lblブルトレＥ最後尾"
        Me.lblブルトレＥ最後尾.Size = New System.Drawing.Size(120, 20)
        Me.lblブルトレＥ最後尾.TabIndex = 223
        Me.lblブルトレＥ最後尾.Text = "ブルトレＥ(後尾車)"
        Me.lblブルトレＥ最後尾.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picブルトレＥ最後尾
        '
        Me.picブルトレＥ最後尾.BackColor = System.Drawing.Color.Transparent
        Me.picブルトレＥ最後尾.Image = CType(resources.GetObject("picブルトレＥ最後尾.Image"), System.Drawing.Image)
        Me.picブルトレＥ最後尾.Location = New System.Drawing.Point(698, 127)
        Me.picブルトレＥ最後尾.Name = "picブルトレＥ最後尾"
        Me.picブルトレＥ最後尾.Size = New System.Drawing.Size(120, 29)
        Me.picブルトレＥ最後尾.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picブルトレＥ最後尾.TabIndex = 221
        Me.picブルトレＥ最後尾.TabStop = False
        '
        'nudブルトレＥ編成
        '
        Me.nudブルトレＥ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudブルトレＥ編成.ForeColor = System.Drawing.Color.Blue
        Me.nudブルトレＥ編成.Location = New System.Drawing.Point(819, 133)
        Me.nudブルトレＥ編成.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudブルトレＥ編成.Name = "nudブルトレＥ編成"
        Me.nudブルトレＥ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudブルトレＥ編成.TabIndex = 222
        Me.nudブルトレＥ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pan保線車両編成
        '
        Me.pan保線車両編成.BackColor = System.Drawing.Color.LightGray
        Me.pan保線車両編成.Controls.Add(Me.Label58)
        Me.pan保線車両編成.Controls.Add(Me.nud保線車Ｅ編成)
        Me.pan保線車両編成.Controls.Add(Me.PictureBox7)
        Me.pan保線車両編成.Controls.Add(Me.Label59)
        Me.pan保線車両編成.Controls.Add(Me.Label54)
        Me.pan保線車両編成.Controls.Add(Me.nud保線車Ｄ編成)
        Me.pan保線車両編成.Controls.Add(Me.PictureBox1)
        Me.pan保線車両編成.Controls.Add(Me.Label56)
        Me.pan保線車両編成.Controls.Add(Me.Label28)
        Me.pan保線車両編成.Controls.Add(Me.lbl保線車両編成)
        Me.pan保線車両編成.Controls.Add(Me.Label27)
        Me.pan保線車両編成.Controls.Add(Me.nud保線車Ｃ編成)
        Me.pan保線車両編成.Controls.Add(Me.Label26)
        Me.pan保線車両編成.Controls.Add(Me.pic保線車Ｃ軌条台車)
        Me.pan保線車両編成.Controls.Add(Me.nud保線車Ｂ編成)
        Me.pan保線車両編成.Controls.Add(Me.lbl保線車Ａ動力車)
        Me.pan保線車両編成.Controls.Add(Me.pic保線車Ｂ汎用台車)
        Me.pan保線車両編成.Controls.Add(Me.lbl保線車Ｂ汎用台車)
        Me.pan保線車両編成.Controls.Add(Me.nud保線車Ａ編成)
        Me.pan保線車両編成.Controls.Add(Me.lbl保線車Ｃ軌条台車)
        Me.pan保線車両編成.Controls.Add(Me.pic保線車Ａ動力車)
        Me.pan保線車両編成.Controls.Add(Me.cmd保線車編成クリア)
        Me.pan保線車両編成.Location = New System.Drawing.Point(50, 662)
        Me.pan保線車両編成.Name = "pan保線車両編成"
        Me.pan保線車両編成.Size = New System.Drawing.Size(874, 77)
        Me.pan保線車両編成.TabIndex = 205
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(822, 32)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(50, 12)
        Me.Label58.TabIndex = 209
        Me.Label58.Text = "0～12両"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nud保線車Ｅ編成
        '
        Me.nud保線車Ｅ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud保線車Ｅ編成.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.nud保線車Ｅ編成.Location = New System.Drawing.Point(824, 46)
        Me.nud保線車Ｅ編成.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nud保線車Ｅ編成.Name = "nud保線車Ｅ編成"
        Me.nud保線車Ｅ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud保線車Ｅ編成.TabIndex = 207
        Me.nud保線車Ｅ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(702, 40)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(122, 29)
        Me.PictureBox7.TabIndex = 206
        Me.PictureBox7.TabStop = False
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(700, 25)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(132, 12)
        Me.Label59.TabIndex = 208
        Me.Label59.Text = "保線Ｅ(レール運搬)"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(650, 32)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(53, 12)
        Me.Label54.TabIndex = 205
        Me.Label54.Text = "0～12両"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nud保線車Ｄ編成
        '
        Me.nud保線車Ｄ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud保線車Ｄ編成.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.nud保線車Ｄ編成.Location = New System.Drawing.Point(652, 46)
        Me.nud保線車Ｄ編成.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nud保線車Ｄ編成.Name = "nud保線車Ｄ編成"
        Me.nud保線車Ｄ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud保線車Ｄ編成.TabIndex = 203
        Me.nud保線車Ｄ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(530, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(122, 29)
        Me.PictureBox1.TabIndex = 202
        Me.PictureBox1.TabStop = False
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(528, 25)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(126, 12)
        Me.Label56.TabIndex = 204
        Me.Label56.Text = "保線Ｄ(トロッコ運搬)"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panこだま車両編成
        '
        Me.panこだま車両編成.BackColor = System.Drawing.Color.LightGray
        Me.panこだま車両編成.Controls.Add(Me.Label61)
        Me.panこだま車両編成.Controls.Add(Me.lblこだま車両編成)
        Me.panこだま車両編成.Controls.Add(Me.lblこだまＥ後尾車)
        Me.panこだま車両編成.Controls.Add(Me.nudこだまＣ編成)
        Me.panこだま車両編成.Controls.Add(Me.picこだまＥ後尾車)
        Me.panこだま車両編成.Controls.Add(Me.picこだまＣ食堂車)
        Me.panこだま車両編成.Controls.Add(Me.nudこだまＥ編成)
        Me.panこだま車両編成.Controls.Add(Me.nudこだまＢ編成)
        Me.panこだま車両編成.Controls.Add(Me.Label63)
        Me.panこだま車両編成.Controls.Add(Me.picこだまＢ前客車)
        Me.panこだま車両編成.Controls.Add(Me.lblこだまＤ後客車)
        Me.panこだま車両編成.Controls.Add(Me.nudこだまＡ編成)
        Me.panこだま車両編成.Controls.Add(Me.picこだまＤ後客車)
        Me.panこだま車両編成.Controls.Add(Me.picこだまＡ先頭車)
        Me.panこだま車両編成.Controls.Add(Me.nudこだまＤ編成)
        Me.panこだま車両編成.Controls.Add(Me.cmdこだま編成クリア)
        Me.panこだま車両編成.Controls.Add(Me.Label65)
        Me.panこだま車両編成.Controls.Add(Me.lblこだまＣ食堂車)
        Me.panこだま車両編成.Controls.Add(Me.Label66)
        Me.panこだま車両編成.Controls.Add(Me.lblこだまＢ前客車)
        Me.panこだま車両編成.Controls.Add(Me.Label67)
        Me.panこだま車両編成.Controls.Add(Me.lblこだまＡ先頭車)
        Me.panこだま車両編成.Location = New System.Drawing.Point(50, 419)
        Me.panこだま車両編成.Name = "panこだま車両編成"
        Me.panこだま車両編成.Size = New System.Drawing.Size(874, 77)
        Me.panこだま車両編成.TabIndex = 206
        '
        'pan新幹線車両編成
        '
        Me.pan新幹線車両編成.BackColor = System.Drawing.Color.LightGray
        Me.pan新幹線車両編成.Controls.Add(Me.Label31)
        Me.pan新幹線車両編成.Controls.Add(Me.Label29)
        Me.pan新幹線車両編成.Controls.Add(Me.Label51)
        Me.pan新幹線車両編成.Controls.Add(Me.lbl新幹線車両編成)
        Me.pan新幹線車両編成.Controls.Add(Me.lbl新幹線Ｅ後尾車)
        Me.pan新幹線車両編成.Controls.Add(Me.nud新幹線Ｃ編成)
        Me.pan新幹線車両編成.Controls.Add(Me.pic新幹線Ｅ後尾車)
        Me.pan新幹線車両編成.Controls.Add(Me.pic新幹線Ｃ食堂車)
        Me.pan新幹線車両編成.Controls.Add(Me.nud新幹線Ｅ編成)
        Me.pan新幹線車両編成.Controls.Add(Me.nud新幹線Ｂ編成)
        Me.pan新幹線車両編成.Controls.Add(Me.Label57)
        Me.pan新幹線車両編成.Controls.Add(Me.pic新幹線Ｂ前客車)
        Me.pan新幹線車両編成.Controls.Add(Me.lbl新幹線Ｄ後客車)
        Me.pan新幹線車両編成.Controls.Add(Me.nud新幹線Ａ編成)
        Me.pan新幹線車両編成.Controls.Add(Me.pic新幹線Ｄ後客車)
        Me.pan新幹線車両編成.Controls.Add(Me.pic新幹線Ａ先頭車)
        Me.pan新幹線車両編成.Controls.Add(Me.nud新幹線Ｄ編成)
        Me.pan新幹線車両編成.Controls.Add(Me.cmd新幹線編成クリア)
        Me.pan新幹線車両編成.Controls.Add(Me.lbl新幹線Ｃ食堂車)
        Me.pan新幹線車両編成.Controls.Add(Me.Label30)
        Me.pan新幹線車両編成.Controls.Add(Me.lbl新幹線Ｂ前客車)
        Me.pan新幹線車両編成.Controls.Add(Me.lbl新幹線Ａ先頭車)
        Me.pan新幹線車両編成.Location = New System.Drawing.Point(50, 500)
        Me.pan新幹線車両編成.Name = "pan新幹線車両編成"
        Me.pan新幹線車両編成.Size = New System.Drawing.Size(874, 77)
        Me.pan新幹線車両編成.TabIndex = 207
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(481, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(44, 12)
        Me.Label31.TabIndex = 217
        Me.Label31.Text = "0～2両"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(840, 31)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 12)
        Me.Label29.TabIndex = 216
        Me.Label29.Text = "1両"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(163, 32)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(25, 12)
        Me.Label51.TabIndex = 214
        Me.Label51.Text = "1両"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.Color.Blue
        Me.Label80.Location = New System.Drawing.Point(21, 14)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(173, 12)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "【機関車牽引車両編成ルール】"
        '
        'pan機関車牽引車両編成
        '
        Me.pan機関車牽引車両編成.BackColor = System.Drawing.Color.Moccasin
        Me.pan機関車牽引車両編成.Controls.Add(Me.cmd車両編成ルール表示)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl牽引車両msg)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pan車両編成ルール)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic機関車_電気Ｒ_日本)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic機関車_電気Ｂ_日本)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic機関車_電気Ｇ_日本)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label55)
        Me.pan機関車牽引車両編成.Controls.Add(Me.rad青)
        Me.pan機関車牽引車両編成.Controls.Add(Me.rad緑)
        Me.pan機関車牽引車両編成.Controls.Add(Me.rad赤)
        Me.pan機関車牽引車両編成.Controls.Add(Me.cmdブルトレ編成クリア)
        Me.pan機関車牽引車両編成.Controls.Add(Me.cmd機関車編成クリア)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label81)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label8)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label72)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label6)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl機関車編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label13)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lblブルトレＥ最後尾)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label7)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label12)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label25)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label11)
        Me.pan機関車牽引車両編成.Controls.Add(Me.picブルトレＥ最後尾)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic貨車Ａ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label22)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label10)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nudブルトレＤ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud貨車Ｆ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label21)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label45)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nudブルトレＥ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud客車Ｅ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.picブルトレＤ後寝台)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl貨車編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.cmd貨車編成クリア)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label9)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nudブルトレＣ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl貨車Ａ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud貨車Ａ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label20)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label3)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lblブルトレＤ後部寝台車)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl貨車Ｂ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label19)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic貨車Ｂ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud貨車Ｂ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label18)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label5)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl貨車C)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label14)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic貨車Ｃ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl機関車Ｅ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud貨車Ｇ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lblブルトレＣ食堂車)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud貨車Ｃ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud機関車Ｅ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl貨車D)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nudブルトレＢ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud貨車Ｊ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic貨車Ｄ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lblブルトレＢ前部寝台車)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic貨車Ｊ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label46)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl貨車J)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label40)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud貨車Ｄ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl機関車Ｄ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl貨車E)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud客車Ｈ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic貨車Ｅ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label35)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud貨車Ｅ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic客車Ｈ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud貨車Ｉ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud機関車Ｄ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic貨車Ｉ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label32)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl貨車F)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nudブルトレＡ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl貨車I)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud客車Ｇ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic貨車Ｆ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label34)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl貨車G)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic客車Ｇ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic貨車Ｇ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lblブルトレＡ電源車)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl貨車H)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl客車Ｇ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic貨車Ｈ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lblブルトレ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud貨車Ｈ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud客車Ｆ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud機関車Ｃ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic客車Ｆ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label33)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl客車Ｆ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl機関車Ｃ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud機関車Ｂ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label48)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl機関車Ｂ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic客車Ｅ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label49)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud機関車Ａ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl客車Ｅ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.Label50)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl機関車Ａ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.picブルトレＣ食堂車)
        Me.pan機関車牽引車両編成.Controls.Add(Me.picブルトレＢ前寝台)
        Me.pan機関車牽引車両編成.Controls.Add(Me.cmd客車編成クリア)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic機関車_蒸気_米国)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl客車編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud客車Ｄ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic機関車_蒸気_英国)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic機関車_蒸気_日本)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic客車Ｄ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.picブルトレＡ電源車)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl客車Ａ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl客車Ｂ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl客車Ｄ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic客車Ａ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud客車Ｃ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud客車Ａ編成)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic客車Ｂ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic客車Ｃ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.nud客車Ｂ編成)
    End Sub

End Class
