Partial Class frmSyaryoHensei
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSyaryoHensei))
        Me.pan機関車牽引車両編成.Controls.Add(Me.lbl客車Ｃ)
        Me.pan機関車牽引車両編成.Controls.Add(Me.pic機関車_気動_日本)
        Me.pan機関車牽引車両編成.Location = New System.Drawing.Point(50, 40)
        Me.pan機関車牽引車両編成.Name = "pan機関車牽引車両編成"
        Me.pan機関車牽引車両編成.Size = New System.Drawing.Size(874, 294)
        Me.pan機関車牽引車両編成.TabIndex = 208
        '
        'lbl牽引車両msg
        '
        Me.lbl牽引車両msg.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl牽引車両msg.ForeColor = System.Drawing.Color.Magenta
        Me.lbl牽引車両msg.Location = New System.Drawing.Point(173, 4)
        Me.lbl牽引車両msg.Name = "lbl牽引車両msg"
        Me.lbl牽引車両msg.Size = New System.Drawing.Size(487, 20)
        Me.lbl牽引車両msg.TabIndex = 227
        Me.lbl牽引車両msg.Text = "機関車を１～２両連結して下さい。"
        Me.lbl牽引車両msg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pan車両編成ルール
        '
        Me.pan車両編成ルール.BackColor = System.Drawing.Color.Khaki
        Me.pan車両編成ルール.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pan車両編成ルール.Controls.Add(Me.cmdgrpルール閉じる)
        Me.pan車両編成ルール.Controls.Add(Me.Label47)
        Me.pan車両編成ルール.Controls.Add(Me.Label80)
        Me.pan車両編成ルール.Controls.Add(Me.Label1)
        Me.pan車両編成ルール.Controls.Add(Me.Label2)
        Me.pan車両編成ルール.Location = New System.Drawing.Point(446, 17)
        Me.pan車両編成ルール.Name = "pan車両編成ルール"
        Me.pan車両編成ルール.Size = New System.Drawing.Size(412, 110)
        Me.pan車両編成ルール.TabIndex = 215
        Me.pan車両編成ルール.Visible = False
        '
        'pic機関車_電気Ｂ_日本
        '
        Me.pic機関車_電気Ｂ_日本.BackColor = System.Drawing.Color.Transparent
        Me.pic機関車_電気Ｂ_日本.Image = CType(resources.GetObject("pic機関車_電気Ｂ_日本.Image"), System.Drawing.Image)
        Me.pic機関車_電気Ｂ_日本.Location = New System.Drawing.Point(709, 61)
        Me.pic機関車_電気Ｂ_日本.Name = "pic機関車_電気Ｂ_日本"
        Me.pic機関車_電気Ｂ_日本.Size = New System.Drawing.Size(92, 29)
        Me.pic機関車_電気Ｂ_日本.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic機関車_電気Ｂ_日本.TabIndex = 232
        Me.pic機関車_電気Ｂ_日本.TabStop = False
        '
        'pic機関車_電気Ｇ_日本
        '
        Me.pic機関車_電気Ｇ_日本.BackColor = System.Drawing.Color.Transparent
        Me.pic機関車_電気Ｇ_日本.Image = CType(resources.GetObject("pic機関車_電気Ｇ_日本.Image"), System.Drawing.Image)
        Me.pic機関車_電気Ｇ_日本.Location = New System.Drawing.Point(709, 61)
        Me.pic機関車_電気Ｇ_日本.Name = "pic機関車_電気Ｇ_日本"
        Me.pic機関車_電気Ｇ_日本.Size = New System.Drawing.Size(92, 29)
        Me.pic機関車_電気Ｇ_日本.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic機関車_電気Ｇ_日本.TabIndex = 231
        Me.pic機関車_電気Ｇ_日本.TabStop = False
        '
        'rad青
        '
        Me.rad青.AutoSize = True
        Me.rad青.ForeColor = System.Drawing.Color.RoyalBlue
        Me.rad青.Location = New System.Drawing.Point(792, 45)
        Me.rad青.Name = "rad青"
        Me.rad青.Size = New System.Drawing.Size(35, 16)
        Me.rad青.TabIndex = 230
        Me.rad青.TabStop = True
        Me.rad青.Text = "■"
        Me.rad青.UseVisualStyleBackColor = True
        '
        'rad緑
        '
        Me.rad緑.AutoSize = True
        Me.rad緑.ForeColor = System.Drawing.Color.Green
        Me.rad緑.Location = New System.Drawing.Point(750, 45)
        Me.rad緑.Name = "rad緑"
        Me.rad緑.Size = New System.Drawing.Size(35, 16)
        Me.rad緑.TabIndex = 229
        Me.rad緑.TabStop = True
        Me.rad緑.Text = "■"
        Me.rad緑.UseVisualStyleBackColor = True
        '
        'rad赤
        '
        Me.rad赤.AutoSize = True
        Me.rad赤.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rad赤.Location = New System.Drawing.Point(709, 45)
        Me.rad赤.Name = "rad赤"
        Me.rad赤.Size = New System.Drawing.Size(35, 16)
        Me.rad赤.TabIndex = 228
        Me.rad赤.TabStop = True
        Me.rad赤.Text = "■"
        Me.rad赤.UseVisualStyleBackColor = True
        '
        'cmd機関車編成クリア
        '
        Me.cmd機関車編成クリア.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmd機関車編成クリア.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd機関車編成クリア.ForeColor = System.Drawing.Color.White
        Me.cmd機関車編成クリア.Location = New System.Drawing.Point(212, 25)
        Me.cmd機関車編成クリア.Name = "cmd機関車編成クリア"
        Me.cmd機関車編成クリア.Size = New System.Drawing.Size(147, 20)
        Me.cmd機関車編成クリア.TabIndex = 226
        Me.cmd機関車編成クリア.Text = "機関車編成 一括クリア"
        Me.cmd機関車編成クリア.UseVisualStyleBackColor = False
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Red
        Me.Label81.Location = New System.Drawing.Point(7, 5)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(205, 16)
        Me.Label81.TabIndex = 225
        Me.Label81.Text = "●機関車牽引車両編成"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rad機関車牽引編成
        '
        Me.rad機関車牽引編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rad機関車牽引編成.ForeColor = System.Drawing.Color.Red
        Me.rad機関車牽引編成.Location = New System.Drawing.Point(12, 40)
        Me.rad機関車牽引編成.Name = "rad機関車牽引編成"
        Me.rad機関車牽引編成.Size = New System.Drawing.Size(35, 73)
        Me.rad機関車牽引編成.TabIndex = 209
        Me.rad機関車牽引編成.Text = "機関車牽引編成"
        Me.rad機関車牽引編成.UseVisualStyleBackColor = True
        '
        'radこだま編成
        '
        Me.radこだま編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radこだま編成.ForeColor = System.Drawing.Color.OrangeRed
        Me.radこだま編成.Location = New System.Drawing.Point(12, 417)
        Me.radこだま編成.Name = "radこだま編成"
        Me.radこだま編成.Size = New System.Drawing.Size(35, 82)
        Me.radこだま編成.TabIndex = 210
        Me.radこだま編成.Text = "こだま号編成"
        Me.radこだま編成.UseVisualStyleBackColor = True
        '
        'rad新幹線編成
        '
        Me.rad新幹線編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rad新幹線編成.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rad新幹線編成.Location = New System.Drawing.Point(12, 499)
        Me.rad新幹線編成.Name = "rad新幹線編成"
        Me.rad新幹線編成.Size = New System.Drawing.Size(35, 82)
        Me.rad新幹線編成.TabIndex = 211
        Me.rad新幹線編成.Text = "新幹線ひかり"
        Me.rad新幹線編成.UseVisualStyleBackColor = True
        '
        'rad保線編成
        '
        Me.rad保線編成.BackColor = System.Drawing.Color.Transparent
        Me.rad保線編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rad保線編成.ForeColor = System.Drawing.Color.Yellow
        Me.rad保線編成.Location = New System.Drawing.Point(12, 660)
        Me.rad保線編成.Name = "rad保線編成"
        Me.rad保線編成.Size = New System.Drawing.Size(35, 82)
        Me.rad保線編成.TabIndex = 212
        Me.rad保線編成.Text = "保線車両編成"
        Me.rad保線編成.UseVisualStyleBackColor = False
        '
        'panリニア車両編成
        '
        Me.panリニア車両編成.BackColor = System.Drawing.Color.LightGray
        Me.panリニア車両編成.Controls.Add(Me.Label44)
        Me.panリニア車両編成.Controls.Add(Me.Label23)
        Me.panリニア車両編成.Controls.Add(Me.Label37)
        Me.panリニア車両編成.Controls.Add(Me.lblリニア車両編成)
        Me.panリニア車両編成.Controls.Add(Me.nudリニアＣ編成)
        Me.panリニア車両編成.Controls.Add(Me.picリニアＣ後尾車)
        Me.panリニア車両編成.Controls.Add(Me.nudリニアＢ編成)
        Me.panリニア車両編成.Controls.Add(Me.picリニアＢ前客車)
        Me.panリニア車両編成.Controls.Add(Me.nudリニアＡ編成)
        Me.panリニア車両編成.Controls.Add(Me.picリニアＡ先頭車)
        Me.panリニア車両編成.Controls.Add(Me.cmdリニア編成クリア)
        Me.panリニア車両編成.Controls.Add(Me.Label43)
        Me.panリニア車両編成.Controls.Add(Me.Label52)
        Me.panリニア車両編成.Controls.Add(Me.Label53)
        Me.panリニア車両編成.Location = New System.Drawing.Point(50, 581)
        Me.panリニア車両編成.Name = "panリニア車両編成"
        Me.panリニア車両編成.Size = New System.Drawing.Size(874, 77)
        Me.panリニア車両編成.TabIndex = 214
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(490, 31)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(47, 12)
        Me.Label44.TabIndex = 200
        Me.Label44.Text = "0～10両"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(839, 30)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 12)
        Me.Label23.TabIndex = 217
        Me.Label23.Text = "1両"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(246, 31)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(25, 12)
        Me.Label37.TabIndex = 214
        Me.Label37.Text = "1両"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblリニア車両編成
        '
        Me.lblリニア車両編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblリニア車両編成.ForeColor = System.Drawing.Color.Green
        Me.lblリニア車両編成.Location = New System.Drawing.Point(6, 5)
        Me.lblリニア車両編成.Name = "lblリニア車両編成"
        Me.lblリニア車両編成.Size = New System.Drawing.Size(205, 16)
        Me.lblリニア車両編成.TabIndex = 198
        Me.lblリニア車両編成.Text = "●リニア新幹線車両編成・・・"
        Me.lblリニア車両編成.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudリニアＣ編成
        '
        Me.nudリニアＣ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudリニアＣ編成.ForeColor = System.Drawing.Color.Blue
        Me.nudリニアＣ編成.Location = New System.Drawing.Point(824, 44)
        Me.nudリニアＣ編成.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudリニアＣ編成.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudリニアＣ編成.Name = "nudリニアＣ編成"
        Me.nudリニアＣ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudリニアＣ編成.TabIndex = 191
        Me.nudリニアＣ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudリニアＣ編成.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'picリニアＣ後尾車
        '
        Me.picリニアＣ後尾車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picリニアＣ後尾車.Image = CType(resources.GetObject("picリニアＣ後尾車.Image"), System.Drawing.Image)
        Me.picリニアＣ後尾車.Location = New System.Drawing.Point(619, 39)
        Me.picリニアＣ後尾車.Name = "picリニアＣ後尾車"
        Me.picリニアＣ後尾車.Size = New System.Drawing.Size(206, 29)
        Me.picリニアＣ後尾車.TabIndex = 190
        Me.picリニアＣ後尾車.TabStop = False
        '
        'nudリニアＢ編成
        '
        Me.nudリニアＢ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudリニアＢ編成.ForeColor = System.Drawing.Color.Blue
        Me.nudリニアＢ編成.Location = New System.Drawing.Point(494, 44)
        Me.nudリニアＢ編成.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudリニアＢ編成.Name = "nudリニアＢ編成"
        Me.nudリニアＢ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudリニアＢ編成.TabIndex = 188
        Me.nudリニアＢ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'picリニアＢ前客車
        '
        Me.picリニアＢ前客車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picリニアＢ前客車.Image = CType(resources.GetObject("picリニアＢ前客車.Image"), System.Drawing.Image)
        Me.picリニアＢ前客車.Location = New System.Drawing.Point(347, 39)
        Me.picリニアＢ前客車.Name = "picリニアＢ前客車"
        Me.picリニアＢ前客車.Size = New System.Drawing.Size(148, 29)
        Me.picリニアＢ前客車.TabIndex = 187
        Me.picリニアＢ前客車.TabStop = False
        '
        'nudリニアＡ編成
        '
        Me.nudリニアＡ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudリニアＡ編成.ForeColor = System.Drawing.Color.Blue
        Me.nudリニアＡ編成.Location = New System.Drawing.Point(228, 44)
        Me.nudリニアＡ編成.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudリニアＡ編成.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudリニアＡ編成.Name = "nudリニアＡ編成"
        Me.nudリニアＡ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudリニアＡ編成.TabIndex = 185
        Me.nudリニアＡ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudリニアＡ編成.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'picリニアＡ先頭車
        '
        Me.picリニアＡ先頭車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picリニアＡ先頭車.Image = CType(resources.GetObject("picリニアＡ先頭車.Image"), System.Drawing.Image)
        Me.picリニアＡ先頭車.Location = New System.Drawing.Point(25, 38)
        Me.picリニアＡ先頭車.Name = "picリニアＡ先頭車"
        Me.picリニアＡ先頭車.Size = New System.Drawing.Size(206, 29)
        Me.picリニアＡ先頭車.TabIndex = 184
        Me.picリニアＡ先頭車.TabStop = False
        '
        'cmdリニア編成クリア
        '
        Me.cmdリニア編成クリア.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdリニア編成クリア.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdリニア編成クリア.ForeColor = System.Drawing.Color.White
        Me.cmdリニア編成クリア.Location = New System.Drawing.Point(212, 2)
        Me.cmdリニア編成クリア.Name = "cmdリニア編成クリア"
        Me.cmdリニア編成クリア.Size = New System.Drawing.Size(147, 20)
        Me.cmdリニア編成クリア.TabIndex = 197
        Me.cmdリニア編成クリア.Text = "リニア編成 一括クリア"
        Me.cmdリニア編成クリア.UseVisualStyleBackColor = False
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(661, 24)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(120, 12)
        Me.Label43.TabIndex = 192
        Me.Label43.Text = "リニアＣ(後尾車)"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(345, 25)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(120, 12)
        Me.Label52.TabIndex = 189
        Me.Label52.Text = "リニアＢ(客車)"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(23, 24)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(120, 12)
        Me.Label53.TabIndex = 186
        Me.Label53.Text = "リニアＡ(先頭車)"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'radリニア編成
        '
        Me.radリニア編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radリニア編成.ForeColor = System.Drawing.Color.PaleGreen
        Me.radリニア編成.Location = New System.Drawing.Point(12, 580)
        Me.radリニア編成.Name = "radリニア編成"
        Me.radリニア編成.Size = New System.Drawing.Size(35, 82)
        Me.radリニア編成.TabIndex = 215
        Me.radリニア編成.Text = "リニア富士号"
        Me.radリニア編成.UseVisualStyleBackColor = True
        '
        'panゆふいんの森車両編成
        '
        Me.panゆふいんの森車両編成.BackColor = System.Drawing.Color.LightGray
        Me.panゆふいんの森車両編成.Controls.Add(Me.lblゆふいんの森車両編成)
        Me.panゆふいんの森車両編成.Controls.Add(Me.nudゆふいんの森Ｃ編成)
        Me.panゆふいんの森車両編成.Controls.Add(Me.picゆふいんの森Ｃ後客車)
        Me.panゆふいんの森車両編成.Controls.Add(Me.nudゆふいんの森Ｂ編成)
        Me.panゆふいんの森車両編成.Controls.Add(Me.Label38)
        Me.panゆふいんの森車両編成.Controls.Add(Me.picゆふいんの森Ｂ前客車)
        Me.panゆふいんの森車両編成.Controls.Add(Me.lblゆふいんの森Ｄ後尾車)
        Me.panゆふいんの森車両編成.Controls.Add(Me.nudゆふいんの森Ａ編成)
        Me.panゆふいんの森車両編成.Controls.Add(Me.picゆふいんの森Ｄ後尾車)
        Me.panゆふいんの森車両編成.Controls.Add(Me.picゆふいんの森Ａ先頭車)
        Me.panゆふいんの森車両編成.Controls.Add(Me.nudゆふいんの森Ｄ編成)
        Me.panゆふいんの森車両編成.Controls.Add(Me.cmdゆふいん編成クリア)
        Me.panゆふいんの森車両編成.Controls.Add(Me.Label41)
        Me.panゆふいんの森車両編成.Controls.Add(Me.lblゆふいんの森Ｃ後客車)
        Me.panゆふいんの森車両編成.Controls.Add(Me.Label60)
        Me.panゆふいんの森車両編成.Controls.Add(Me.lblゆふいんの森Ｂ前客車)
        Me.panゆふいんの森車両編成.Controls.Add(Me.Label64)
        Me.panゆふいんの森車両編成.Controls.Add(Me.lblゆふいんの森Ａ先頭車)
        Me.panゆふいんの森車両編成.Location = New System.Drawing.Point(50, 338)
        Me.panゆふいんの森車両編成.Name = "panゆふいんの森車両編成"
        Me.panゆふいんの森車両編成.Size = New System.Drawing.Size(874, 77)
        Me.panゆふいんの森車両編成.TabIndex = 216
        '
        'lblゆふいんの森車両編成
        '
        Me.lblゆふいんの森車両編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblゆふいんの森車両編成.ForeColor = System.Drawing.Color.SeaGreen
        Me.lblゆふいんの森車両編成.Location = New System.Drawing.Point(6, 5)
        Me.lblゆふいんの森車両編成.Name = "lblゆふいんの森車両編成"
        Me.lblゆふいんの森車両編成.Size = New System.Drawing.Size(205, 16)
        Me.lblゆふいんの森車両編成.TabIndex = 198
        Me.lblゆふいんの森車両編成.Text = "●ゆふいんの森車両編成・・"
        Me.lblゆふいんの森車両編成.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudゆふいんの森Ｃ編成
        '
        Me.nudゆふいんの森Ｃ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudゆふいんの森Ｃ編成.ForeColor = System.Drawing.Color.DarkOrange
        Me.nudゆふいんの森Ｃ編成.Location = New System.Drawing.Point(609, 46)
        Me.nudゆふいんの森Ｃ編成.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudゆふいんの森Ｃ編成.Name = "nudゆふいんの森Ｃ編成"
        Me.nudゆふいんの森Ｃ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudゆふいんの森Ｃ編成.TabIndex = 191
        Me.nudゆふいんの森Ｃ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'picゆふいんの森Ｃ後客車
        '
        Me.picゆふいんの森Ｃ後客車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picゆふいんの森Ｃ後客車.Image = CType(resources.GetObject("picゆふいんの森Ｃ後客車.Image"), System.Drawing.Image)
        Me.picゆふいんの森Ｃ後客車.Location = New System.Drawing.Point(451, 40)
        Me.picゆふいんの森Ｃ後客車.Name = "picゆふいんの森Ｃ後客車"
        Me.picゆふいんの森Ｃ後客車.Size = New System.Drawing.Size(157, 29)
        Me.picゆふいんの森Ｃ後客車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picゆふいんの森Ｃ後客車.TabIndex = 190
        Me.picゆふいんの森Ｃ後客車.TabStop = False
        '
        'nudゆふいんの森Ｂ編成
        '
        Me.nudゆふいんの森Ｂ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudゆふいんの森Ｂ編成.ForeColor = System.Drawing.Color.DarkOrange
        Me.nudゆふいんの森Ｂ編成.Location = New System.Drawing.Point(395, 46)
        Me.nudゆふいんの森Ｂ編成.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudゆふいんの森Ｂ編成.Name = "nudゆふいんの森Ｂ編成"
        Me.nudゆふいんの森Ｂ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudゆふいんの森Ｂ編成.TabIndex = 188
        Me.nudゆふいんの森Ｂ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(838, 33)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(26, 12)
        Me.Label38.TabIndex = 205
        Me.Label38.Text = "1両"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picゆふいんの森Ｂ前客車
        '
        Me.picゆふいんの森Ｂ前客車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picゆふいんの森Ｂ前客車.Image = CType(resources.GetObject("picゆふいんの森Ｂ前客車.Image"), System.Drawing.Image)
        Me.picゆふいんの森Ｂ前客車.Location = New System.Drawing.Point(238, 40)
        Me.picゆふいんの森Ｂ前客車.Name = "picゆふいんの森Ｂ前客車"
        Me.picゆふいんの森Ｂ前客車.Size = New System.Drawing.Size(157, 29)
        Me.picゆふいんの森Ｂ前客車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picゆふいんの森Ｂ前客車.TabIndex = 187
        Me.picゆふいんの森Ｂ前客車.TabStop = False
        '
        'lblゆふいんの森Ｄ後尾車
        '
        Me.lblゆふいんの森Ｄ後尾車.Location = New System.Drawing.Point(678, 26)
        Me.lblゆふいんの森Ｄ後尾車.Name = "lblゆふいんの森Ｄ後尾車"
        Me.lblゆふいんの森Ｄ後尾車.Size = New System.Drawing.Size(150, 12)
        Me.lblゆふいんの森Ｄ後尾車.TabIndex = 204
        Me.lblゆふいんの森Ｄ後尾車.Text = "ゆふいんの森Ｄ(後尾車)"
        Me.lblゆふいんの森Ｄ後尾車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudゆふいんの森Ａ編成
        '
        Me.nudゆふいんの森Ａ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudゆふいんの森Ａ編成.ForeColor = System.Drawing.Color.DarkOrange
        Me.nudゆふいんの森Ａ編成.Location = New System.Drawing.Point(182, 45)
        Me.nudゆふいんの森Ａ編成.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudゆふいんの森Ａ編成.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudゆふいんの森Ａ編成.Name = "nudゆふいんの森Ａ編成"
        Me.nudゆふいんの森Ａ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudゆふいんの森Ａ編成.TabIndex = 185
        Me.nudゆふいんの森Ａ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudゆふいんの森Ａ編成.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'picゆふいんの森Ｄ後尾車
        '
        Me.picゆふいんの森Ｄ後尾車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picゆふいんの森Ｄ後尾車.Image = CType(resources.GetObject("picゆふいんの森Ｄ後尾車.Image"), System.Drawing.Image)
        Me.picゆふいんの森Ｄ後尾車.Location = New System.Drawing.Point(666, 41)
        Me.picゆふいんの森Ｄ後尾車.Name = "picゆふいんの森Ｄ後尾車"
        Me.picゆふいんの森Ｄ後尾車.Size = New System.Drawing.Size(155, 29)
        Me.picゆふいんの森Ｄ後尾車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picゆふいんの森Ｄ後尾車.TabIndex = 202
        Me.picゆふいんの森Ｄ後尾車.TabStop = False
        '
        'picゆふいんの森Ａ先頭車
        '
        Me.picゆふいんの森Ａ先頭車.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picゆふいんの森Ａ先頭車.Image = CType(resources.GetObject("picゆふいんの森Ａ先頭車.Image"), System.Drawing.Image)
        Me.picゆふいんの森Ａ先頭車.Location = New System.Drawing.Point(25, 39)
        Me.picゆふいんの森Ａ先頭車.Name = "picゆふいんの森Ａ先頭車"
        Me.picゆふいんの森Ａ先頭車.Size = New System.Drawing.Size(157, 29)
        Me.picゆふいんの森Ａ先頭車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picゆふいんの森Ａ先頭車.TabIndex = 184
        Me.picゆふいんの森Ａ先頭車.TabStop = False
        '
        'nudゆふいんの森Ｄ編成
        '
        Me.nudゆふいんの森Ｄ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudゆふいんの森Ｄ編成.ForeColor = System.Drawing.Color.DarkOrange
        Me.nudゆふいんの森Ｄ編成.Location = New System.Drawing.Point(820, 46)
        Me.nudゆふいんの森Ｄ編成.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudゆふいんの森Ｄ編成.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudゆふいんの森Ｄ編成.Name = "nudゆふいんの森Ｄ編成"
        Me.nudゆふいんの森Ｄ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudゆふいんの森Ｄ編成.TabIndex = 203
        Me.nudゆふいんの森Ｄ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudゆふいんの森Ｄ編成.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmdゆふいん編成クリア
        '
        Me.cmdゆふいん編成クリア.BackColor = System.Drawing.Color.SeaGreen
        Me.cmdゆふいん編成クリア.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdゆふいん編成クリア.ForeColor = System.Drawing.Color.White
        Me.cmdゆふいん編成クリア.Location = New System.Drawing.Point(212, 2)
        Me.cmdゆふいん編成クリア.Name = "cmdゆふいん編成クリア"
        Me.cmdゆふいん編成クリア.Size = New System.Drawing.Size(147, 20)
        Me.cmdゆふいん編成クリア.TabIndex = 197
        Me.cmdゆふいん編成クリア.Text = "ゆふいん編成 一括クリア"
        Me.cmdゆふいん編成クリア.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(609, 34)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(44, 12)
        Me.Label41.TabIndex = 201
        Me.Label41.Text = "0～2両"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblゆふいんの森Ｃ後客車
        '
        Me.lblゆふいんの森Ｃ後客車.Location = New System.Drawing.Point(449, 25)
        Me.lblゆふいんの森Ｃ後客車.Name = "lblゆふいんの森Ｃ後客車"
        Me.lblゆふいんの森Ｃ後客車.Size = New System.Drawing.Size(150, 12)
        Me.lblゆふいんの森Ｃ後客車.TabIndex = 192
        Me.lblゆふいんの森Ｃ後客車.Text = "ゆふいんの森Ｃ(後客車)"
        Me.lblゆふいんの森Ｃ後客車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(396, 33)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(47, 12)
        Me.Label60.TabIndex = 200
        Me.Label60.Text = "0～2両"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblゆふいんの森Ｂ前客車
        '
        Me.lblゆふいんの森Ｂ前客車.Location = New System.Drawing.Point(236, 26)
        Me.lblゆふいんの森Ｂ前客車.Name = "lblゆふいんの森Ｂ前客車"
        Me.lblゆふいんの森Ｂ前客車.Size = New System.Drawing.Size(150, 12)
        Me.lblゆふいんの森Ｂ前客車.TabIndex = 189
        Me.lblゆふいんの森Ｂ前客車.Text = "ゆふいんの森Ｂ(前客車)"
        Me.lblゆふいんの森Ｂ前客車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(202, 32)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(25, 12)
        Me.Label64.TabIndex = 199
        Me.Label64.Text = "1両"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblゆふいんの森Ａ先頭車
        '
        Me.lblゆふいんの森Ａ先頭車.Location = New System.Drawing.Point(23, 25)
        Me.lblゆふいんの森Ａ先頭車.Name = "lblゆふいんの森Ａ先頭車"
        Me.lblゆふいんの森Ａ先頭車.Size = New System.Drawing.Size(150, 12)
        Me.lblゆふいんの森Ａ先頭車.TabIndex = 186
        Me.lblゆふいんの森Ａ先頭車.Text = "ゆふいんの森Ａ(先頭車)"
        Me.lblゆふいんの森Ａ先頭車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'radゆふいんの森編成
        '
        Me.radゆふいんの森編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radゆふいんの森編成.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.radゆふいんの森編成.Location = New System.Drawing.Point(12, 335)
        Me.radゆふいんの森編成.Name = "radゆふいんの森編成"
        Me.radゆふいんの森編成.Size = New System.Drawing.Size(35, 82)
        Me.radゆふいんの森編成.TabIndex = 217
        Me.radゆふいんの森編成.Text = "ゆふいんの森編成"
        Me.radゆふいんの森編成.UseVisualStyleBackColor = True
        '
        'lbl編成状況
        '
        Me.lbl編成状況.AutoSize = True
        Me.lbl編成状況.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl編成状況.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl編成状況.Location = New System.Drawing.Point(48, 14)
        Me.lbl編成状況.Name = "lbl編成状況"
        Me.lbl編成状況.Size = New System.Drawing.Size(76, 16)
        Me.lbl編成状況.TabIndex = 218
        Me.lbl編成状況.Text = "編成状況"
        '
        'frmSyaryoHensei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(935, 748)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl編成状況)
        Me.Controls.Add(Me.lbl編成車両数)
        Me.Controls.Add(Me.rad新幹線編成)
        Me.Controls.Add(Me.radこだま編成)
        Me.Controls.Add(Me.radゆふいんの森編成)
        Me.Controls.Add(Me.panゆふいんの森車両編成)
        Me.Controls.Add(Me.radリニア編成)
        Me.Controls.Add(Me.panリニア車両編成)
        Me.Controls.Add(Me.rad保線編成)
        Me.Controls.Add(Me.rad機関車牽引編成)
        Me.Controls.Add(Me.pan機関車牽引車両編成)
        Me.Controls.Add(Me.pan新幹線車両編成)
        Me.Controls.Add(Me.panこだま車両編成)
        Me.Controls.Add(Me.pan保線車両編成)
        Me.Controls.Add(Me.lblユーザー車両Ｂなし)
        Me.Controls.Add(Me.lblユーザー車両Ｃなし)
        Me.Controls.Add(Me.lblユーザー車両Ａなし)
        Me.Controls.Add(Me.lblコンテナ車１)
        Me.Controls.Add(Me.cmd編成)
        Me.Controls.Add(Me.cmdキャンセル)
        Me.Controls.Add(Me.nudユーザー車両Ｃ編成)
        Me.Controls.Add(Me.nudユーザー車両Ｂ編成)
        Me.Controls.Add(Me.nudユーザー車両Ａ編成)
        Me.Controls.Add(Me.lblコンテナ車２)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblＭａｘ合計編成車両数)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSyaryoHensei"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Locomo70 車両編成画面"
        CType(Me.pic機関車_蒸気_日本, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picブルトレＡ電源車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picブルトレＢ前寝台, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picブルトレＣ食堂車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picブルトレＤ後寝台, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud機関車Ａ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudブルトレＡ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudブルトレＢ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudブルトレＣ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudブルトレＤ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud客車Ａ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic客車Ａ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud客車Ｂ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic客車Ｂ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud客車Ｃ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic客車Ｃ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud客車Ｄ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic客車Ｄ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud客車Ｅ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic客車Ｅ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud貨車Ａ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ａ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud貨車Ｂ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｂ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud貨車Ｃ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｃ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud貨車Ｄ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｄ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud貨車Ｅ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｅ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud貨車Ｆ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｆ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud貨車Ｇ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｇ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud貨車Ｈ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｈ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud貨車Ｉ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｉ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud貨車Ｊ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic貨車Ｊ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud客車Ｆ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic客車Ｆ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud客車Ｇ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic客車Ｇ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud客車Ｈ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic客車Ｈ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudユーザー車両Ｃ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudユーザー車両Ｂ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudユーザー車両Ａ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud機関車Ｂ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic機関車_蒸気_英国, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud機関車Ｃ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic機関車_蒸気_米国, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud保線車Ｃ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic保線車Ｃ軌条台車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud保線車Ｂ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic保線車Ｂ汎用台車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud保線車Ａ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic保線車Ａ動力車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic機関車_電気Ｒ_日本, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud機関車Ｅ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic機関車_気動_日本, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud機関車Ｄ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic新幹線Ｅ後尾車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud新幹線Ｅ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic新幹線Ｄ後客車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud新幹線Ｄ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic新幹線Ａ先頭車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud新幹線Ａ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic新幹線Ｂ前客車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud新幹線Ｂ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic新幹線Ｃ食堂車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud新幹線Ｃ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picこだまＥ後尾車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudこだまＥ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picこだまＤ後客車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudこだまＤ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picこだまＡ先頭車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudこだまＡ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picこだまＢ前客車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudこだまＢ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picこだまＣ食堂車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudこだまＣ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picブルトレＥ最後尾, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudブルトレＥ編成, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan保線車両編成.ResumeLayout(False)
        CType(Me.nud保線車Ｅ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud保線車Ｄ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panこだま車両編成.ResumeLayout(False)
        Me.pan新幹線車両編成.ResumeLayout(False)
        Me.pan機関車牽引車両編成.ResumeLayout(False)
        Me.pan機関車牽引車両編成.PerformLayout()
        Me.pan車両編成ルール.ResumeLayout(False)
        Me.pan車両編成ルール.PerformLayout()
        CType(Me.pic機関車_電気Ｂ_日本, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic機関車_電気Ｇ_日本, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panリニア車両編成.ResumeLayout(False)
        CType(Me.nudリニアＣ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picリニアＣ後尾車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudリニアＢ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picリニアＢ前客車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudリニアＡ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picリニアＡ先頭車, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panゆふいんの森車両編成.ResumeLayout(False)
        CType(Me.nudゆふいんの森Ｃ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picゆふいんの森Ｃ後客車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudゆふいんの森Ｂ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picゆふいんの森Ｂ前客車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudゆふいんの森Ａ編成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picゆふいんの森Ｄ後尾車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picゆふいんの森Ａ先頭車, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudゆふいんの森Ｄ編成, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
