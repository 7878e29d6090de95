Partial Class frmTrain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTrain))
        'pic踏切_信号機４土台
        '
        Me.pic踏切_信号機４土台.Size = New System.Drawing.Size(52, 7)
        Me.pic踏切_信号機４土台.TabIndex = 206
        Me.pic踏切_信号機４土台.TabStop = False
        '
        'pic踏切_信号灯_腕左
        '
        Me.pic踏切_信号灯_腕左.Image = CType(resources.GetObject("pic踏切_信号灯_腕左.Image"), System.Drawing.Image)
        Me.pic踏切_信号灯_腕左.Location = New System.Drawing.Point(1434, 48)
        Me.pic踏切_信号灯_腕左.Name = "pic踏切_信号灯_腕左"
        Me.pic踏切_信号灯_腕左.Size = New System.Drawing.Size(3, 3)
        Me.pic踏切_信号灯_腕左.TabIndex = 207
        Me.pic踏切_信号灯_腕左.TabStop = False
        '
        'pic踏切_信号灯_左点灯
        '
        Me.pic踏切_信号灯_左点灯.Image = CType(resources.GetObject("pic踏切_信号灯_左点灯.Image"), System.Drawing.Image)
        Me.pic踏切_信号灯_左点灯.Location = New System.Drawing.Point(1423, 48)
        Me.pic踏切_信号灯_左点灯.Name = "pic踏切_信号灯_左点灯"
        Me.pic踏切_信号灯_左点灯.Size = New System.Drawing.Size(11, 11)
        Me.pic踏切_信号灯_左点灯.TabIndex = 208
        Me.pic踏切_信号灯_左点灯.TabStop = False
        '
        'pic踏切_信号灯_腕右
        '
        Me.pic踏切_信号灯_腕右.Image = CType(resources.GetObject("pic踏切_信号灯_腕右.Image"), System.Drawing.Image)
        Me.pic踏切_信号灯_腕右.Location = New System.Drawing.Point(1441, 48)
        Me.pic踏切_信号灯_腕右.Name = "pic踏切_信号灯_腕右"
        Me.pic踏切_信号灯_腕右.Size = New System.Drawing.Size(3, 3)
        Me.pic踏切_信号灯_腕右.TabIndex = 209
        Me.pic踏切_信号灯_腕右.TabStop = False
        '
        'pic踏切_信号灯_右点灯
        '
        Me.pic踏切_信号灯_右点灯.Image = CType(resources.GetObject("pic踏切_信号灯_右点灯.Image"), System.Drawing.Image)
        Me.pic踏切_信号灯_右点灯.Location = New System.Drawing.Point(1444, 48)
        Me.pic踏切_信号灯_右点灯.Name = "pic踏切_信号灯_右点灯"
        Me.pic踏切_信号灯_右点灯.Size = New System.Drawing.Size(11, 11)
        Me.pic踏切_信号灯_右点灯.TabIndex = 209
        Me.pic踏切_信号灯_右点灯.TabStop = False
        '
        'pic踏切_遮断機１a
        '
        Me.pic踏切_遮断機１a.Image = CType(resources.GetObject("pic踏切_遮断機１a.Image"), System.Drawing.Image)
        Me.pic踏切_遮断機１a.Location = New System.Drawing.Point(1463, 100)
        Me.pic踏切_遮断機１a.Name = "pic踏切_遮断機１a"
        Me.pic踏切_遮断機１a.Size = New System.Drawing.Size(17, 33)
        Me.pic踏切_遮断機１a.TabIndex = 210
        Me.pic踏切_遮断機１a.TabStop = False
        '
        'pic踏切_遮断機２
        '
        Me.pic踏切_遮断機２.Image = CType(resources.GetObject("pic踏切_遮断機２.Image"), System.Drawing.Image)
        Me.pic踏切_遮断機２.Location = New System.Drawing.Point(1507, 81)
        Me.pic踏切_遮断機２.Name = "pic踏切_遮断機２"
        Me.pic踏切_遮断機２.Size = New System.Drawing.Size(172, 58)
        Me.pic踏切_遮断機２.TabIndex = 211
        Me.pic踏切_遮断機２.TabStop = False
        '
        'pic踏切_遮断機３
        '
        Me.pic踏切_遮断機３.Image = CType(resources.GetObject("pic踏切_遮断機３.Image"), System.Drawing.Image)
        Me.pic踏切_遮断機３.Location = New System.Drawing.Point(1550, 35)
        Me.pic踏切_遮断機３.Name = "pic踏切_遮断機３"
        Me.pic踏切_遮断機３.Size = New System.Drawing.Size(156, 104)
        Me.pic踏切_遮断機３.TabIndex = 212
        Me.pic踏切_遮断機３.TabStop = False
        '
        'pic踏切_遮断機４
        '
        Me.pic踏切_遮断機４.Image = CType(resources.GetObject("pic踏切_遮断機４.Image"), System.Drawing.Image)
        Me.pic踏切_遮断機４.Location = New System.Drawing.Point(1585, -3)
        Me.pic踏切_遮断機４.Name = "pic踏切_遮断機４"
        Me.pic踏切_遮断機４.Size = New System.Drawing.Size(133, 140)
        Me.pic踏切_遮断機４.TabIndex = 213
        Me.pic踏切_遮断機４.TabStop = False
        '
        'pic踏切_信号灯_右消灯
        '
        Me.pic踏切_信号灯_右消灯.Image = CType(resources.GetObject("pic踏切_信号灯_右消灯.Image"), System.Drawing.Image)
        Me.pic踏切_信号灯_右消灯.Location = New System.Drawing.Point(1444, 64)
        Me.pic踏切_信号灯_右消灯.Name = "pic踏切_信号灯_右消灯"
        Me.pic踏切_信号灯_右消灯.Size = New System.Drawing.Size(11, 11)
        Me.pic踏切_信号灯_右消灯.TabIndex = 216
        Me.pic踏切_信号灯_右消灯.TabStop = False
        '
        'pic踏切_信号灯_左消灯
        '
        Me.pic踏切_信号灯_左消灯.Image = CType(resources.GetObject("pic踏切_信号灯_左消灯.Image"), System.Drawing.Image)
        Me.pic踏切_信号灯_左消灯.Location = New System.Drawing.Point(1423, 64)
        Me.pic踏切_信号灯_左消灯.Name = "pic踏切_信号灯_左消灯"
        Me.pic踏切_信号灯_左消灯.Size = New System.Drawing.Size(11, 11)
        Me.pic踏切_信号灯_左消灯.TabIndex = 215
        Me.pic踏切_信号灯_左消灯.TabStop = False
        '
        'pic踏切_遮断機５
        '
        Me.pic踏切_遮断機５.Image = CType(resources.GetObject("pic踏切_遮断機５.Image"), System.Drawing.Image)
        Me.pic踏切_遮断機５.Location = New System.Drawing.Point(1622, -28)
        Me.pic踏切_遮断機５.Name = "pic踏切_遮断機５"
        Me.pic踏切_遮断機５.Size = New System.Drawing.Size(96, 168)
        Me.pic踏切_遮断機５.TabIndex = 217
        Me.pic踏切_遮断機５.TabStop = False
        '
        'pic踏切_遮断機６
        '
        Me.pic踏切_遮断機６.Image = CType(resources.GetObject("pic踏切_遮断機６.Image"), System.Drawing.Image)
        Me.pic踏切_遮断機６.Location = New System.Drawing.Point(1664, -47)
        Me.pic踏切_遮断機６.Name = "pic踏切_遮断機６"
        Me.pic踏切_遮断機６.Size = New System.Drawing.Size(54, 187)
        Me.pic踏切_遮断機６.TabIndex = 218
        Me.pic踏切_遮断機６.TabStop = False
        '
        'pic踏切_遮断機７
        '
        Me.pic踏切_遮断機７.Image = CType(resources.GetObject("pic踏切_遮断機７.Image"), System.Drawing.Image)
        Me.pic踏切_遮断機７.Location = New System.Drawing.Point(1733, -47)
        Me.pic踏切_遮断機７.Name = "pic踏切_遮断機７"
        Me.pic踏切_遮断機７.Size = New System.Drawing.Size(20, 189)
        Me.pic踏切_遮断機７.TabIndex = 219
        Me.pic踏切_遮断機７.TabStop = False
        '
        'pic踏切_道路_盛土Ｄ
        '
        Me.pic踏切_道路_盛土Ｄ.Image = CType(resources.GetObject("pic踏切_道路_盛土Ｄ.Image"), System.Drawing.Image)
        Me.pic踏切_道路_盛土Ｄ.Location = New System.Drawing.Point(740, 491)
        Me.pic踏切_道路_盛土Ｄ.Name = "pic踏切_道路_盛土Ｄ"
        Me.pic踏切_道路_盛土Ｄ.Size = New System.Drawing.Size(250, 100)
        Me.pic踏切_道路_盛土Ｄ.TabIndex = 220
        Me.pic踏切_道路_盛土Ｄ.TabStop = False
        '
        'pic踏切_遮断機１b
        '
        Me.pic踏切_遮断機１b.Image = CType(resources.GetObject("pic踏切_遮断機１b.Image"), System.Drawing.Image)
        Me.pic踏切_遮断機１b.Location = New System.Drawing.Point(1480, 108)
        Me.pic踏切_遮断機１b.Name = "pic踏切_遮断機１b"
        Me.pic踏切_遮断機１b.Size = New System.Drawing.Size(158, 5)
        Me.pic踏切_遮断機１b.TabIndex = 221
        Me.pic踏切_遮断機１b.TabStop = False
        '
        'tim踏切信号灯
        '
        Me.tim踏切信号灯.Interval = 500
        '
        'pic客車Ｆ
        '
        Me.pic客車Ｆ.BackColor = System.Drawing.Color.White
        Me.pic客車Ｆ.Image = CType(resources.GetObject("pic客車Ｆ.Image"), System.Drawing.Image)
        Me.pic客車Ｆ.Location = New System.Drawing.Point(72, 931)
        Me.pic客車Ｆ.Name = "pic客車Ｆ"
        Me.pic客車Ｆ.Size = New System.Drawing.Size(486, 100)
        Me.pic客車Ｆ.TabIndex = 230
        Me.pic客車Ｆ.TabStop = False
        '
        'pic客車Ｇ
        '
        Me.pic客車Ｇ.BackColor = System.Drawing.Color.White
        Me.pic客車Ｇ.Image = CType(resources.GetObject("pic客車Ｇ.Image"), System.Drawing.Image)
        Me.pic客車Ｇ.Location = New System.Drawing.Point(72, 961)
        Me.pic客車Ｇ.Name = "pic客車Ｇ"
        Me.pic客車Ｇ.Size = New System.Drawing.Size(486, 100)
        Me.pic客車Ｇ.TabIndex = 232
        Me.pic客車Ｇ.TabStop = False
        '
        'pic踏切_道路_盛土Ｉ
        '
        Me.pic踏切_道路_盛土Ｉ.Image = CType(resources.GetObject("pic踏切_道路_盛土Ｉ.Image"), System.Drawing.Image)
        Me.pic踏切_道路_盛土Ｉ.Location = New System.Drawing.Point(766, 529)
        Me.pic踏切_道路_盛土Ｉ.Name = "pic踏切_道路_盛土Ｉ"
        Me.pic踏切_道路_盛土Ｉ.Size = New System.Drawing.Size(250, 100)
        Me.pic踏切_道路_盛土Ｉ.TabIndex = 234
        Me.pic踏切_道路_盛土Ｉ.TabStop = False
        '
        'pan鉄橋Ｄ
        '
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁15)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁14)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁13)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ台05)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ台04)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ台03)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ台02)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ台01)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ台00)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ右)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁12)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁11)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁10)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁09)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁08)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁07)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁06)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁05)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁04)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁03)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁02)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁01)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ桁00)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ左)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ線路02)
        Me.pan鉄橋Ｄ.Controls.Add(Me.pic鉄橋Ｄ線路01)
        Me.pan鉄橋Ｄ.Location = New System.Drawing.Point(1244, 835)
        Me.pan鉄橋Ｄ.Name = "pan鉄橋Ｄ"
        Me.pan鉄橋Ｄ.Size = New System.Drawing.Size(2874, 100)
        Me.pan鉄橋Ｄ.TabIndex = 239
        '
        'pic鉄橋Ｄ桁15
        '
        Me.pic鉄橋Ｄ桁15.Location = New System.Drawing.Point(2518, 8)
        Me.pic鉄橋Ｄ桁15.Name = "pic鉄橋Ｄ桁15"
        Me.pic鉄橋Ｄ桁15.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁15.TabIndex = 239
        Me.pic鉄橋Ｄ桁15.TabStop = False
        '
        'pic鉄橋Ｄ桁14
        '
        Me.pic鉄橋Ｄ桁14.Location = New System.Drawing.Point(2360, 8)
        Me.pic鉄橋Ｄ桁14.Name = "pic鉄橋Ｄ桁14"
        Me.pic鉄橋Ｄ桁14.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁14.TabIndex = 238
        Me.pic鉄橋Ｄ桁14.TabStop = False
        '
        'pic鉄橋Ｄ桁13
        '
        Me.pic鉄橋Ｄ桁13.Location = New System.Drawing.Point(2202, 8)
        Me.pic鉄橋Ｄ桁13.Name = "pic鉄橋Ｄ桁13"
        Me.pic鉄橋Ｄ桁13.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁13.TabIndex = 237
        Me.pic鉄橋Ｄ桁13.TabStop = False
        '
        'pic鉄橋Ｄ台05
        '
        Me.pic鉄橋Ｄ台05.Location = New System.Drawing.Point(2647, 89)
        Me.pic鉄橋Ｄ台05.Name = "pic鉄橋Ｄ台05"
        Me.pic鉄橋Ｄ台05.Size = New System.Drawing.Size(71, 11)
        Me.pic鉄橋Ｄ台05.TabIndex = 236
        Me.pic鉄橋Ｄ台05.TabStop = False
        '
        'pic鉄橋Ｄ台04
        '
        Me.pic鉄橋Ｄ台04.Location = New System.Drawing.Point(2172, 89)
        Me.pic鉄橋Ｄ台04.Name = "pic鉄橋Ｄ台04"
        Me.pic鉄橋Ｄ台04.Size = New System.Drawing.Size(71, 11)
        Me.pic鉄橋Ｄ台04.TabIndex = 235
        Me.pic鉄橋Ｄ台04.TabStop = False
        '
        'pic鉄橋Ｄ台03
        '
        Me.pic鉄橋Ｄ台03.Location = New System.Drawing.Point(1700, 89)
        Me.pic鉄橋Ｄ台03.Name = "pic鉄橋Ｄ台03"
        Me.pic鉄橋Ｄ台03.Size = New System.Drawing.Size(71, 11)
        Me.pic鉄橋Ｄ台03.TabIndex = 234
        Me.pic鉄橋Ｄ台03.TabStop = False
        '
        'pic鉄橋Ｄ台02
        '
        Me.pic鉄橋Ｄ台02.Location = New System.Drawing.Point(1225, 89)
        Me.pic鉄橋Ｄ台02.Name = "pic鉄橋Ｄ台02"
        Me.pic鉄橋Ｄ台02.Size = New System.Drawing.Size(71, 11)
        Me.pic鉄橋Ｄ台02.TabIndex = 233
        Me.pic鉄橋Ｄ台02.TabStop = False
        '
        'pic鉄橋Ｄ台01
        '
        Me.pic鉄橋Ｄ台01.Location = New System.Drawing.Point(751, 89)
        Me.pic鉄橋Ｄ台01.Name = "pic鉄橋Ｄ台01"
        Me.pic鉄橋Ｄ台01.Size = New System.Drawing.Size(71, 11)
        Me.pic鉄橋Ｄ台01.TabIndex = 232
        Me.pic鉄橋Ｄ台01.TabStop = False
        '
        'pic鉄橋Ｄ台00
        '
        Me.pic鉄橋Ｄ台00.Image = CType(resources.GetObject("pic鉄橋Ｄ台00.Image"), System.Drawing.Image)
        Me.pic鉄橋Ｄ台00.Location = New System.Drawing.Point(276, 89)
        Me.pic鉄橋Ｄ台00.Name = "pic鉄橋Ｄ台00"
        Me.pic鉄橋Ｄ台00.Size = New System.Drawing.Size(71, 11)
        Me.pic鉄橋Ｄ台00.TabIndex = 231
        Me.pic鉄橋Ｄ台00.TabStop = False
        '
        'pic鉄橋Ｄ右
        '
        Me.pic鉄橋Ｄ右.Image = CType(resources.GetObject("pic鉄橋Ｄ右.Image"), System.Drawing.Image)
        Me.pic鉄橋Ｄ右.Location = New System.Drawing.Point(2675, 8)
        Me.pic鉄橋Ｄ右.Name = "pic鉄橋Ｄ右"
        Me.pic鉄橋Ｄ右.Size = New System.Drawing.Size(198, 92)
        Me.pic鉄橋Ｄ右.TabIndex = 16
        Me.pic鉄橋Ｄ右.TabStop = False
        '
        'pic鉄橋Ｄ桁12
        '
        Me.pic鉄橋Ｄ桁12.Location = New System.Drawing.Point(2044, 8)
        Me.pic鉄橋Ｄ桁12.Name = "pic鉄橋Ｄ桁12"
        Me.pic鉄橋Ｄ桁12.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁12.TabIndex = 15
        Me.pic鉄橋Ｄ桁12.TabStop = False
        '
        'pic鉄橋Ｄ桁11
        '
        Me.pic鉄橋Ｄ桁11.Location = New System.Drawing.Point(1886, 8)
        Me.pic鉄橋Ｄ桁11.Name = "pic鉄橋Ｄ桁11"
        Me.pic鉄橋Ｄ桁11.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁11.TabIndex = 14
        Me.pic鉄橋Ｄ桁11.TabStop = False
        '
        'pic鉄橋Ｄ桁10
        '
        Me.pic鉄橋Ｄ桁10.Location = New System.Drawing.Point(1728, 8)
        Me.pic鉄橋Ｄ桁10.Name = "pic鉄橋Ｄ桁10"
        Me.pic鉄橋Ｄ桁10.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁10.TabIndex = 13
        Me.pic鉄橋Ｄ桁10.TabStop = False
        '
        'pic鉄橋Ｄ桁09
        '
        Me.pic鉄橋Ｄ桁09.Location = New System.Drawing.Point(1570, 8)
        Me.pic鉄橋Ｄ桁09.Name = "pic鉄橋Ｄ桁09"
        Me.pic鉄橋Ｄ桁09.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁09.TabIndex = 12
        Me.pic鉄橋Ｄ桁09.TabStop = False
        '
        'pic鉄橋Ｄ桁08
        '
        Me.pic鉄橋Ｄ桁08.Location = New System.Drawing.Point(1412, 8)
        Me.pic鉄橋Ｄ桁08.Name = "pic鉄橋Ｄ桁08"
        Me.pic鉄橋Ｄ桁08.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁08.TabIndex = 11
        Me.pic鉄橋Ｄ桁08.TabStop = False
        '
        'pic鉄橋Ｄ桁07
        '
        Me.pic鉄橋Ｄ桁07.Location = New System.Drawing.Point(1254, 8)
        Me.pic鉄橋Ｄ桁07.Name = "pic鉄橋Ｄ桁07"
        Me.pic鉄橋Ｄ桁07.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁07.TabIndex = 10
        Me.pic鉄橋Ｄ桁07.TabStop = False
        '
        'pic鉄橋Ｄ桁06
        '
        Me.pic鉄橋Ｄ桁06.Location = New System.Drawing.Point(1096, 8)
        Me.pic鉄橋Ｄ桁06.Name = "pic鉄橋Ｄ桁06"
        Me.pic鉄橋Ｄ桁06.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁06.TabIndex = 9
        Me.pic鉄橋Ｄ桁06.TabStop = False
        '
        'pic鉄橋Ｄ桁05
        '
        Me.pic鉄橋Ｄ桁05.Location = New System.Drawing.Point(938, 8)
        Me.pic鉄橋Ｄ桁05.Name = "pic鉄橋Ｄ桁05"
        Me.pic鉄橋Ｄ桁05.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁05.TabIndex = 8
        Me.pic鉄橋Ｄ桁05.TabStop = False
        '
        'pic鉄橋Ｄ桁04
        '
        Me.pic鉄橋Ｄ桁04.Location = New System.Drawing.Point(780, 8)
        Me.pic鉄橋Ｄ桁04.Name = "pic鉄橋Ｄ桁04"
        Me.pic鉄橋Ｄ桁04.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁04.TabIndex = 7
        Me.pic鉄橋Ｄ桁04.TabStop = False
        '
        'pic鉄橋Ｄ桁03
        '
        Me.pic鉄橋Ｄ桁03.Location = New System.Drawing.Point(622, 8)
        Me.pic鉄橋Ｄ桁03.Name = "pic鉄橋Ｄ桁03"
        Me.pic鉄橋Ｄ桁03.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁03.TabIndex = 6
        Me.pic鉄橋Ｄ桁03.TabStop = False
        '
        'pic鉄橋Ｄ桁02
        '
        Me.pic鉄橋Ｄ桁02.Location = New System.Drawing.Point(464, 8)
        Me.pic鉄橋Ｄ桁02.Name = "pic鉄橋Ｄ桁02"
        Me.pic鉄橋Ｄ桁02.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁02.TabIndex = 5
        Me.pic鉄橋Ｄ桁02.TabStop = False
        '
        'pic鉄橋Ｄ桁01
        '
        Me.pic鉄橋Ｄ桁01.Location = New System.Drawing.Point(306, 8)
        Me.pic鉄橋Ｄ桁01.Name = "pic鉄橋Ｄ桁01"
        Me.pic鉄橋Ｄ桁01.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁01.TabIndex = 4
        Me.pic鉄橋Ｄ桁01.TabStop = False
        '
        'pic鉄橋Ｄ桁00
        '
        Me.pic鉄橋Ｄ桁00.Image = CType(resources.GetObject("pic鉄橋Ｄ桁00.Image"), System.Drawing.Image)
        Me.pic鉄橋Ｄ桁00.Location = New System.Drawing.Point(148, 8)
        Me.pic鉄橋Ｄ桁00.Name = "pic鉄橋Ｄ桁00"
        Me.pic鉄橋Ｄ桁00.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｄ桁00.TabIndex = 3
        Me.pic鉄橋Ｄ桁00.TabStop = False
        '
        'pic鉄橋Ｄ左
        '
        Me.pic鉄橋Ｄ左.Image = CType(resources.GetObject("pic鉄橋Ｄ左.Image"), System.Drawing.Image)
        Me.pic鉄橋Ｄ左.Location = New System.Drawing.Point(0, 8)
        Me.pic鉄橋Ｄ左.Name = "pic鉄橋Ｄ左"
        Me.pic鉄橋Ｄ左.Size = New System.Drawing.Size(148, 92)
        Me.pic鉄橋Ｄ左.TabIndex = 2
        Me.pic鉄橋Ｄ左.TabStop = False
        '
        'pic鉄橋Ｄ線路02
        '
        Me.pic鉄橋Ｄ線路02.Location = New System.Drawing.Point(986, 0)
        Me.pic鉄橋Ｄ線路02.Name = "pic鉄橋Ｄ線路02"
        Me.pic鉄橋Ｄ線路02.Size = New System.Drawing.Size(1888, 8)
        Me.pic鉄橋Ｄ線路02.TabIndex = 1
        Me.pic鉄橋Ｄ線路02.TabStop = False
        '
        'pic鉄橋Ｄ線路01
        '
        Me.pic鉄橋Ｄ線路01.Location = New System.Drawing.Point(0, 0)
        Me.pic鉄橋Ｄ線路01.Name = "pic鉄橋Ｄ線路01"
        Me.pic鉄橋Ｄ線路01.Size = New System.Drawing.Size(1000, 8)
        Me.pic鉄橋Ｄ線路01.TabIndex = 0
        Me.pic鉄橋Ｄ線路01.TabStop = False
        '
        'pic機関車正面_電気G
        '
        Me.pic機関車正面_電気G.Image = CType(resources.GetObject("pic機関車正面_電気G.Image"), System.Drawing.Image)
        Me.pic機関車正面_電気G.Location = New System.Drawing.Point(1591, 701)
        Me.pic機関車正面_電気G.Name = "pic機関車正面_電気G"
        Me.pic機関車正面_電気G.Size = New System.Drawing.Size(57, 81)
        Me.pic機関車正面_電気G.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic機関車正面_電気G.TabIndex = 377
        Me.pic機関車正面_電気G.TabStop = False
        '
        'pan鉄橋Ａ
        '
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ線路01)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ右)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ海面05)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ台06)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ桁05)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ海面04)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ台05)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ桁04)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ海面03)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ台04)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ桁03)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ海面02)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ台03)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ桁02)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ海面01)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ台02)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ桁01)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ台00)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ海面00)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ台01)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ桁00)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ左)
        Me.pan鉄橋Ａ.Controls.Add(Me.pic鉄橋Ａ線路02)
        Me.pan鉄橋Ａ.Location = New System.Drawing.Point(1112, 993)
        Me.pan鉄橋Ａ.Name = "pan鉄橋Ａ"
        Me.pan鉄橋Ａ.Size = New System.Drawing.Size(2813, 100)
        Me.pan鉄橋Ａ.TabIndex = 240
        '
        'pic鉄橋Ａ線路01
        '
        Me.pic鉄橋Ａ線路01.Location = New System.Drawing.Point(0, 0)
        Me.pic鉄橋Ａ線路01.Name = "pic鉄橋Ａ線路01"
        Me.pic鉄橋Ａ線路01.Size = New System.Drawing.Size(1000, 8)
        Me.pic鉄橋Ａ線路01.TabIndex = 24
        Me.pic鉄橋Ａ線路01.TabStop = False
        '
        'pic鉄橋Ａ右
        '
        Me.pic鉄橋Ａ右.Image = CType(resources.GetObject("pic鉄橋Ａ右.Image"), System.Drawing.Image)
        Me.pic鉄橋Ａ右.Location = New System.Drawing.Point(2653, 8)
        Me.pic鉄橋Ａ右.Name = "pic鉄橋Ａ右"
        Me.pic鉄橋Ａ右.Size = New System.Drawing.Size(163, 92)
        Me.pic鉄橋Ａ右.TabIndex = 23
        Me.pic鉄橋Ａ右.TabStop = False
        '
        'pic鉄橋Ａ海面05
        '
        Me.pic鉄橋Ａ海面05.Location = New System.Drawing.Point(2240, 86)
        Me.pic鉄橋Ａ海面05.Name = "pic鉄橋Ａ海面05"
        Me.pic鉄橋Ａ海面05.Size = New System.Drawing.Size(413, 14)
        Me.pic鉄橋Ａ海面05.TabIndex = 22
        Me.pic鉄橋Ａ海面05.TabStop = False
        '
        'pic鉄橋Ａ台06
        '
        Me.pic鉄橋Ａ台06.Location = New System.Drawing.Point(2620, 33)
        Me.pic鉄橋Ａ台06.Name = "pic鉄橋Ａ台06"
        Me.pic鉄橋Ａ台06.Size = New System.Drawing.Size(64, 53)
        Me.pic鉄橋Ａ台06.TabIndex = 21
        Me.pic鉄橋Ａ台06.TabStop = False
        '
        'pic鉄橋Ａ桁05
        '
        Me.pic鉄橋Ａ桁05.Location = New System.Drawing.Point(2240, 8)
        Me.pic鉄橋Ａ桁05.Name = "pic鉄橋Ａ桁05"
        Me.pic鉄橋Ａ桁05.Size = New System.Drawing.Size(413, 25)
        Me.pic鉄橋Ａ桁05.TabIndex = 20
        Me.pic鉄橋Ａ桁05.TabStop = False
        '
        'pic鉄橋Ａ海面04
        '
        Me.pic鉄橋Ａ海面04.Location = New System.Drawing.Point(1827, 86)
        Me.pic鉄橋Ａ海面04.Name = "pic鉄橋Ａ海面04"
        Me.pic鉄橋Ａ海面04.Size = New System.Drawing.Size(413, 14)
        Me.pic鉄橋Ａ海面04.TabIndex = 19
        Me.pic鉄橋Ａ海面04.TabStop = False
        '
        'pic鉄橋Ａ台05
        '
        Me.pic鉄橋Ａ台05.Location = New System.Drawing.Point(2207, 33)
        Me.pic鉄橋Ａ台05.Name = "pic鉄橋Ａ台05"
        Me.pic鉄橋Ａ台05.Size = New System.Drawing.Size(64, 53)
        Me.pic鉄橋Ａ台05.TabIndex = 18
        Me.pic鉄橋Ａ台05.TabStop = False
        '
        'pic鉄橋Ａ桁04
        '
        Me.pic鉄橋Ａ桁04.Location = New System.Drawing.Point(1827, 8)
        Me.pic鉄橋Ａ桁04.Name = "pic鉄橋Ａ桁04"
        Me.pic鉄橋Ａ桁04.Size = New System.Drawing.Size(413, 25)
        Me.pic鉄橋Ａ桁04.TabIndex = 17
        Me.pic鉄橋Ａ桁04.TabStop = False
        '
        'pic鉄橋Ａ海面03
        '
        Me.pic鉄橋Ａ海面03.Location = New System.Drawing.Point(1414, 86)
        Me.pic鉄橋Ａ海面03.Name = "pic鉄橋Ａ海面03"
        Me.pic鉄橋Ａ海面03.Size = New System.Drawing.Size(413, 14)
        Me.pic鉄橋Ａ海面03.TabIndex = 16
        Me.pic鉄橋Ａ海面03.TabStop = False
        '
        'pic鉄橋Ａ台04
        '
        Me.pic鉄橋Ａ台04.Location = New System.Drawing.Point(1794, 33)
        Me.pic鉄橋Ａ台04.Name = "pic鉄橋Ａ台04"
        Me.pic鉄橋Ａ台04.Size = New System.Drawing.Size(64, 53)
        Me.pic鉄橋Ａ台04.TabIndex = 15
        Me.pic鉄橋Ａ台04.TabStop = False
        '
        'pic鉄橋Ａ桁03
        '
        Me.pic鉄橋Ａ桁03.Location = New System.Drawing.Point(1414, 8)
        Me.pic鉄橋Ａ桁03.Name = "pic鉄橋Ａ桁03"
        Me.pic鉄橋Ａ桁03.Size = New System.Drawing.Size(413, 25)
        Me.pic鉄橋Ａ桁03.TabIndex = 14
        Me.pic鉄橋Ａ桁03.TabStop = False
        '
        'pic鉄橋Ａ海面02
        '
        Me.pic鉄橋Ａ海面02.Location = New System.Drawing.Point(1001, 86)
        Me.pic鉄橋Ａ海面02.Name = "pic鉄橋Ａ海面02"
        Me.pic鉄橋Ａ海面02.Size = New System.Drawing.Size(413, 14)
        Me.pic鉄橋Ａ海面02.TabIndex = 13
        Me.pic鉄橋Ａ海面02.TabStop = False
        '
        'pic鉄橋Ａ台03
        '
        Me.pic鉄橋Ａ台03.Location = New System.Drawing.Point(1381, 33)
        Me.pic鉄橋Ａ台03.Name = "pic鉄橋Ａ台03"
        Me.pic鉄橋Ａ台03.Size = New System.Drawing.Size(64, 53)
        Me.pic鉄橋Ａ台03.TabIndex = 12
        Me.pic鉄橋Ａ台03.TabStop = False
        '
        'pic鉄橋Ａ桁02
        '
        Me.pic鉄橋Ａ桁02.Location = New System.Drawing.Point(1001, 8)
        Me.pic鉄橋Ａ桁02.Name = "pic鉄橋Ａ桁02"
        Me.pic鉄橋Ａ桁02.Size = New System.Drawing.Size(413, 25)
        Me.pic鉄橋Ａ桁02.TabIndex = 11
        Me.pic鉄橋Ａ桁02.TabStop = False
        '
        'pic鉄橋Ａ海面01
        '
        Me.pic鉄橋Ａ海面01.Location = New System.Drawing.Point(588, 86)
        Me.pic鉄橋Ａ海面01.Name = "pic鉄橋Ａ海面01"
        Me.pic鉄橋Ａ海面01.Size = New System.Drawing.Size(413, 14)
        Me.pic鉄橋Ａ海面01.TabIndex = 10
        Me.pic鉄橋Ａ海面01.TabStop = False
        '
        'pic鉄橋Ａ台02
        '
        Me.pic鉄橋Ａ台02.Location = New System.Drawing.Point(968, 33)
        Me.pic鉄橋Ａ台02.Name = "pic鉄橋Ａ台02"
        Me.pic鉄橋Ａ台02.Size = New System.Drawing.Size(64, 53)
        Me.pic鉄橋Ａ台02.TabIndex = 9
        Me.pic鉄橋Ａ台02.TabStop = False
        '
        'pic鉄橋Ａ桁01
        '
        Me.pic鉄橋Ａ桁01.Location = New System.Drawing.Point(588, 8)
        Me.pic鉄橋Ａ桁01.Name = "pic鉄橋Ａ桁01"
        Me.pic鉄橋Ａ桁01.Size = New System.Drawing.Size(413, 25)
        Me.pic鉄橋Ａ桁01.TabIndex = 8
        Me.pic鉄橋Ａ桁01.TabStop = False
        '
        'pic鉄橋Ａ台00
        '
        Me.pic鉄橋Ａ台00.Image = CType(resources.GetObject("pic鉄橋Ａ台00.Image"), System.Drawing.Image)
        Me.pic鉄橋Ａ台00.Location = New System.Drawing.Point(143, 33)
        Me.pic鉄橋Ａ台00.Name = "pic鉄橋Ａ台00"
        Me.pic鉄橋Ａ台00.Size = New System.Drawing.Size(64, 53)
        Me.pic鉄橋Ａ台00.TabIndex = 7
        Me.pic鉄橋Ａ台00.TabStop = False
        '
        'pic鉄橋Ａ海面00
        '
        Me.pic鉄橋Ａ海面00.Image = CType(resources.GetObject("pic鉄橋Ａ海面00.Image"), System.Drawing.Image)
        Me.pic鉄橋Ａ海面00.Location = New System.Drawing.Point(175, 86)
        Me.pic鉄橋Ａ海面00.Name = "pic鉄橋Ａ海面00"
        Me.pic鉄橋Ａ海面00.Size = New System.Drawing.Size(413, 14)
        Me.pic鉄橋Ａ海面00.TabIndex = 6
        Me.pic鉄橋Ａ海面00.TabStop = False
        '
        'pic鉄橋Ａ台01
        '
        Me.pic鉄橋Ａ台01.Location = New System.Drawing.Point(555, 33)
        Me.pic鉄橋Ａ台01.Name = "pic鉄橋Ａ台01"
        Me.pic鉄橋Ａ台01.Size = New System.Drawing.Size(64, 53)
        Me.pic鉄橋Ａ台01.TabIndex = 5
        Me.pic鉄橋Ａ台01.TabStop = False
        '
        'pic鉄橋Ａ桁00
        '
        Me.pic鉄橋Ａ桁00.Image = CType(resources.GetObject("pic鉄橋Ａ桁00.Image"), System.Drawing.Image)
        Me.pic鉄橋Ａ桁00.Location = New System.Drawing.Point(175, 8)
        Me.pic鉄橋Ａ桁00.Name = "pic鉄橋Ａ桁00"
        Me.pic鉄橋Ａ桁00.Size = New System.Drawing.Size(413, 25)
        Me.pic鉄橋Ａ桁00.TabIndex = 4
        Me.pic鉄橋Ａ桁00.TabStop = False
        '
        'pic鉄橋Ａ左
        '
        Me.pic鉄橋Ａ左.Image = CType(resources.GetObject("pic鉄橋Ａ左.Image"), System.Drawing.Image)
        Me.pic鉄橋Ａ左.Location = New System.Drawing.Point(0, 8)
        Me.pic鉄橋Ａ左.Name = "pic鉄橋Ａ左"
        Me.pic鉄橋Ａ左.Size = New System.Drawing.Size(175, 92)
        Me.pic鉄橋Ａ左.TabIndex = 3
        Me.pic鉄橋Ａ左.TabStop = False
        '
        'pic鉄橋Ａ線路02
        '
        Me.pic鉄橋Ａ線路02.Location = New System.Drawing.Point(1000, 0)
        Me.pic鉄橋Ａ線路02.Name = "pic鉄橋Ａ線路02"
        Me.pic鉄橋Ａ線路02.Size = New System.Drawing.Size(1813, 8)
        Me.pic鉄橋Ａ線路02.TabIndex = 2
        Me.pic鉄橋Ａ線路02.TabStop = False
        '
        'pan鉄橋Ｂ
        '
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ右)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ台05)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁15)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ台04)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁14)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁13)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁12)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ台03)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁11)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁10)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁09)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁08)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ台02)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ台01)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ台00)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁07)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁06)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁05)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁04)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁03)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁02)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁01)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ桁00)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ左)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ線路02)
        Me.pan鉄橋Ｂ.Controls.Add(Me.pic鉄橋Ｂ線路01)
        Me.pan鉄橋Ｂ.Location = New System.Drawing.Point(1148, 941)
        Me.pan鉄橋Ｂ.Name = "pan鉄橋Ｂ"
        Me.pan鉄橋Ｂ.Size = New System.Drawing.Size(2874, 100)
        Me.pan鉄橋Ｂ.TabIndex = 240
        '
        'pic鉄橋Ｂ右
        '
        Me.pic鉄橋Ｂ右.Image = CType(resources.GetObject("pic鉄橋Ｂ右.Image"), System.Drawing.Image)
        Me.pic鉄橋Ｂ右.Location = New System.Drawing.Point(2676, 7)
        Me.pic鉄橋Ｂ右.Name = "pic鉄橋Ｂ右"
        Me.pic鉄橋Ｂ右.Size = New System.Drawing.Size(198, 92)
        Me.pic鉄橋Ｂ右.TabIndex = 260
        Me.pic鉄橋Ｂ右.TabStop = False
        '
        'pic鉄橋Ｂ台05
        '
        Me.pic鉄橋Ｂ台05.Location = New System.Drawing.Point(2640, 88)
        Me.pic鉄橋Ｂ台05.Name = "pic鉄橋Ｂ台05"
        Me.pic鉄橋Ｂ台05.Size = New System.Drawing.Size(84, 11)
        Me.pic鉄橋Ｂ台05.TabIndex = 259
        Me.pic鉄橋Ｂ台05.TabStop = False
        '
        'pic鉄橋Ｂ桁15
        '
        Me.pic鉄橋Ｂ桁15.Location = New System.Drawing.Point(2518, 8)
        Me.pic鉄橋Ｂ桁15.Name = "pic鉄橋Ｂ桁15"
        Me.pic鉄橋Ｂ桁15.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁15.TabIndex = 257
        Me.pic鉄橋Ｂ桁15.TabStop = False
        '
        'pic鉄橋Ｂ台04
        '
        Me.pic鉄橋Ｂ台04.Location = New System.Drawing.Point(2166, 89)
        Me.pic鉄橋Ｂ台04.Name = "pic鉄橋Ｂ台04"
        Me.pic鉄橋Ｂ台04.Size = New System.Drawing.Size(84, 11)
        Me.pic鉄橋Ｂ台04.TabIndex = 256
        Me.pic鉄橋Ｂ台04.TabStop = False
        '
        'pic鉄橋Ｂ桁14
        '
        Me.pic鉄橋Ｂ桁14.Location = New System.Drawing.Point(2360, 8)
        Me.pic鉄橋Ｂ桁14.Name = "pic鉄橋Ｂ桁14"
        Me.pic鉄橋Ｂ桁14.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁14.TabIndex = 255
        Me.pic鉄橋Ｂ桁14.TabStop = False
        '
        'pic鉄橋Ｂ桁13
        '
        Me.pic鉄橋Ｂ桁13.Location = New System.Drawing.Point(2202, 8)
        Me.pic鉄橋Ｂ桁13.Name = "pic鉄橋Ｂ桁13"
        Me.pic鉄橋Ｂ桁13.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁13.TabIndex = 254
        Me.pic鉄橋Ｂ桁13.TabStop = False
        '
        'pic鉄橋Ｂ桁12
        '
        Me.pic鉄橋Ｂ桁12.Location = New System.Drawing.Point(2044, 8)
        Me.pic鉄橋Ｂ桁12.Name = "pic鉄橋Ｂ桁12"
        Me.pic鉄橋Ｂ桁12.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁12.TabIndex = 253
        Me.pic鉄橋Ｂ桁12.TabStop = False
        '
        'pic鉄橋Ｂ台03
        '
        Me.pic鉄橋Ｂ台03.Location = New System.Drawing.Point(1692, 88)
        Me.pic鉄橋Ｂ台03.Name = "pic鉄橋Ｂ台03"
        Me.pic鉄橋Ｂ台03.Size = New System.Drawing.Size(84, 11)
        Me.pic鉄橋Ｂ台03.TabIndex = 252
        Me.pic鉄橋Ｂ台03.TabStop = False
        '
        'pic鉄橋Ｂ桁11
        '
        Me.pic鉄橋Ｂ桁11.Location = New System.Drawing.Point(1886, 8)
        Me.pic鉄橋Ｂ桁11.Name = "pic鉄橋Ｂ桁11"
        Me.pic鉄橋Ｂ桁11.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁11.TabIndex = 251
        Me.pic鉄橋Ｂ桁11.TabStop = False
        '
        'pic鉄橋Ｂ桁10
        '
        Me.pic鉄橋Ｂ桁10.Location = New System.Drawing.Point(1728, 8)
        Me.pic鉄橋Ｂ桁10.Name = "pic鉄橋Ｂ桁10"
        Me.pic鉄橋Ｂ桁10.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁10.TabIndex = 250
        Me.pic鉄橋Ｂ桁10.TabStop = False
        '
        'pic鉄橋Ｂ桁09
        '
        Me.pic鉄橋Ｂ桁09.Location = New System.Drawing.Point(1570, 8)
        Me.pic鉄橋Ｂ桁09.Name = "pic鉄橋Ｂ桁09"
        Me.pic鉄橋Ｂ桁09.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁09.TabIndex = 249
        Me.pic鉄橋Ｂ桁09.TabStop = False
        '
        'pic鉄橋Ｂ桁08
        '
        Me.pic鉄橋Ｂ桁08.Location = New System.Drawing.Point(1412, 8)
        Me.pic鉄橋Ｂ桁08.Name = "pic鉄橋Ｂ桁08"
        Me.pic鉄橋Ｂ桁08.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁08.TabIndex = 248
        Me.pic鉄橋Ｂ桁08.TabStop = False
        '
        'pic鉄橋Ｂ台02
        '
        Me.pic鉄橋Ｂ台02.Location = New System.Drawing.Point(1218, 88)
        Me.pic鉄橋Ｂ台02.Name = "pic鉄橋Ｂ台02"
        Me.pic鉄橋Ｂ台02.Size = New System.Drawing.Size(84, 11)
        Me.pic鉄橋Ｂ台02.TabIndex = 247
        Me.pic鉄橋Ｂ台02.TabStop = False
        '
        'pic鉄橋Ｂ台01
        '
        Me.pic鉄橋Ｂ台01.Location = New System.Drawing.Point(744, 88)
        Me.pic鉄橋Ｂ台01.Name = "pic鉄橋Ｂ台01"
        Me.pic鉄橋Ｂ台01.Size = New System.Drawing.Size(84, 11)
        Me.pic鉄橋Ｂ台01.TabIndex = 246
        Me.pic鉄橋Ｂ台01.TabStop = False
        '
        'pic鉄橋Ｂ台00
        '
        Me.pic鉄橋Ｂ台00.Image = CType(resources.GetObject("pic鉄橋Ｂ台00.Image"), System.Drawing.Image)
        Me.pic鉄橋Ｂ台00.Location = New System.Drawing.Point(270, 89)
        Me.pic鉄橋Ｂ台00.Name = "pic鉄橋Ｂ台00"
        Me.pic鉄橋Ｂ台00.Size = New System.Drawing.Size(84, 11)
        Me.pic鉄橋Ｂ台00.TabIndex = 245
        Me.pic鉄橋Ｂ台00.TabStop = False
        '
        'pic鉄橋Ｂ桁07
        '
        Me.pic鉄橋Ｂ桁07.Location = New System.Drawing.Point(1254, 8)
        Me.pic鉄橋Ｂ桁07.Name = "pic鉄橋Ｂ桁07"
        Me.pic鉄橋Ｂ桁07.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁07.TabIndex = 244
        Me.pic鉄橋Ｂ桁07.TabStop = False
        '
        'pic鉄橋Ｂ桁06
        '
        Me.pic鉄橋Ｂ桁06.Location = New System.Drawing.Point(1096, 8)
        Me.pic鉄橋Ｂ桁06.Name = "pic鉄橋Ｂ桁06"
        Me.pic鉄橋Ｂ桁06.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁06.TabIndex = 243
        Me.pic鉄橋Ｂ桁06.TabStop = False
        '
        'pic鉄橋Ｂ桁05
        '
        Me.pic鉄橋Ｂ桁05.Location = New System.Drawing.Point(938, 8)
        Me.pic鉄橋Ｂ桁05.Name = "pic鉄橋Ｂ桁05"
        Me.pic鉄橋Ｂ桁05.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁05.TabIndex = 242
        Me.pic鉄橋Ｂ桁05.TabStop = False
        '
        'pic鉄橋Ｂ桁04
        '
        Me.pic鉄橋Ｂ桁04.Location = New System.Drawing.Point(780, 8)
        Me.pic鉄橋Ｂ桁04.Name = "pic鉄橋Ｂ桁04"
        Me.pic鉄橋Ｂ桁04.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁04.TabIndex = 241
        Me.pic鉄橋Ｂ桁04.TabStop = False
        '
        'pic鉄橋Ｂ桁03
        '
        Me.pic鉄橋Ｂ桁03.Location = New System.Drawing.Point(622, 8)
        Me.pic鉄橋Ｂ桁03.Name = "pic鉄橋Ｂ桁03"
        Me.pic鉄橋Ｂ桁03.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁03.TabIndex = 240
        Me.pic鉄橋Ｂ桁03.TabStop = False
        '
        'pic鉄橋Ｂ桁02
        '
        Me.pic鉄橋Ｂ桁02.Location = New System.Drawing.Point(464, 8)
        Me.pic鉄橋Ｂ桁02.Name = "pic鉄橋Ｂ桁02"
        Me.pic鉄橋Ｂ桁02.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁02.TabIndex = 239
        Me.pic鉄橋Ｂ桁02.TabStop = False
        '
        'pic鉄橋Ｂ桁01
        '
        Me.pic鉄橋Ｂ桁01.Location = New System.Drawing.Point(306, 8)
        Me.pic鉄橋Ｂ桁01.Name = "pic鉄橋Ｂ桁01"
        Me.pic鉄橋Ｂ桁01.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁01.TabIndex = 238
        Me.pic鉄橋Ｂ桁01.TabStop = False
        '
        'pic鉄橋Ｂ桁00
        '
        Me.pic鉄橋Ｂ桁00.Image = CType(resources.GetObject("pic鉄橋Ｂ桁00.Image"), System.Drawing.Image)
        Me.pic鉄橋Ｂ桁00.Location = New System.Drawing.Point(148, 8)
        Me.pic鉄橋Ｂ桁00.Name = "pic鉄橋Ｂ桁00"
        Me.pic鉄橋Ｂ桁00.Size = New System.Drawing.Size(158, 81)
        Me.pic鉄橋Ｂ桁00.TabIndex = 237
        Me.pic鉄橋Ｂ桁00.TabStop = False
        '
        'pic鉄橋Ｂ左
        '
        Me.pic鉄橋Ｂ左.Image = CType(resources.GetObject("pic鉄橋Ｂ左.Image"), System.Drawing.Image)
        Me.pic鉄橋Ｂ左.Location = New System.Drawing.Point(0, 8)
        Me.pic鉄橋Ｂ左.Name = "pic鉄橋Ｂ左"
        Me.pic鉄橋Ｂ左.Size = New System.Drawing.Size(148, 92)
        Me.pic鉄橋Ｂ左.TabIndex = 236
        Me.pic鉄橋Ｂ左.TabStop = False
        '
        'pic鉄橋Ｂ線路02
        '
        Me.pic鉄橋Ｂ線路02.Location = New System.Drawing.Point(986, 0)
        Me.pic鉄橋Ｂ線路02.Name = "pic鉄橋Ｂ線路02"
        Me.pic鉄橋Ｂ線路02.Size = New System.Drawing.Size(1888, 8)
        Me.pic鉄橋Ｂ線路02.TabIndex = 235
        Me.pic鉄橋Ｂ線路02.TabStop = False
        '
        'pic鉄橋Ｂ線路01
        '
        Me.pic鉄橋Ｂ線路01.Location = New System.Drawing.Point(0, 0)
        Me.pic鉄橋Ｂ線路01.Name = "pic鉄橋Ｂ線路01"
        Me.pic鉄橋Ｂ線路01.Size = New System.Drawing.Size(1000, 8)
        Me.pic鉄橋Ｂ線路01.TabIndex = 234
        Me.pic鉄橋Ｂ線路01.TabStop = False
        '
        'pan鉄橋Ｃ
        '
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ台06)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ右)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ台05)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ桁05)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ台04)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ桁04)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ台03)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ桁03)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ台02)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ桁02)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ台01)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ桁01)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ台00)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ桁00)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ左)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ線路01)
        Me.pan鉄橋Ｃ.Controls.Add(Me.pic鉄橋Ｃ線路02)
        Me.pan鉄橋Ｃ.Location = New System.Drawing.Point(1187, 873)
        Me.pan鉄橋Ｃ.Name = "pan鉄橋Ｃ"
        Me.pan鉄橋Ｃ.Size = New System.Drawing.Size(2811, 100)
        Me.pan鉄橋Ｃ.TabIndex = 243
        '
        'pic鉄橋Ｃ台06
        '
        Me.pic鉄橋Ｃ台06.Location = New System.Drawing.Point(2644, 44)
        Me.pic鉄橋Ｃ台06.Name = "pic鉄橋Ｃ台06"
        Me.pic鉄橋Ｃ台06.Size = New System.Drawing.Size(74, 56)
        Me.pic鉄橋Ｃ台06.TabIndex = 41
        Me.pic鉄橋Ｃ台06.TabStop = False
        '
        'pic鉄橋Ｃ右
        '
        Me.pic鉄橋Ｃ右.Image = CType(resources.GetObject("pic鉄橋Ｃ右.Image"), System.Drawing.Image)
        Me.pic鉄橋Ｃ右.Location = New System.Drawing.Point(2680, 8)
        Me.pic鉄橋Ｃ右.Name = "pic鉄橋Ｃ右"
        Me.pic鉄橋Ｃ右.Size = New System.Drawing.Size(130, 92)
        Me.pic鉄橋Ｃ右.TabIndex = 40
        Me.pic鉄橋Ｃ右.TabStop = False
        '
        'pic鉄橋Ｃ台05
        '
        Me.pic鉄橋Ｃ台05.Location = New System.Drawing.Point(2231, 44)
        Me.pic鉄橋Ｃ台05.Name = "pic鉄橋Ｃ台05"
        Me.pic鉄橋Ｃ台05.Size = New System.Drawing.Size(74, 56)
        Me.pic鉄橋Ｃ台05.TabIndex = 39
        Me.pic鉄橋Ｃ台05.TabStop = False
        '
        'pic鉄橋Ｃ桁05
        '
        Me.pic鉄橋Ｃ桁05.Location = New System.Drawing.Point(2268, 8)
        Me.pic鉄橋Ｃ桁05.Name = "pic鉄橋Ｃ桁05"
        Me.pic鉄橋Ｃ桁05.Size = New System.Drawing.Size(412, 36)
        Me.pic鉄橋Ｃ桁05.TabIndex = 38
        Me.pic鉄橋Ｃ桁05.TabStop = False
        '
        'pic鉄橋Ｃ台04
        '
        Me.pic鉄橋Ｃ台04.Location = New System.Drawing.Point(1819, 44)
        Me.pic鉄橋Ｃ台04.Name = "pic鉄橋Ｃ台04"
        Me.pic鉄橋Ｃ台04.Size = New System.Drawing.Size(74, 56)
        Me.pic鉄橋Ｃ台04.TabIndex = 37
        Me.pic鉄橋Ｃ台04.TabStop = False
        '
        'pic鉄橋Ｃ桁04
        '
        Me.pic鉄橋Ｃ桁04.Location = New System.Drawing.Point(1856, 8)
        Me.pic鉄橋Ｃ桁04.Name = "pic鉄橋Ｃ桁04"
        Me.pic鉄橋Ｃ桁04.Size = New System.Drawing.Size(412, 36)
        Me.pic鉄橋Ｃ桁04.TabIndex = 36
        Me.pic鉄橋Ｃ桁04.TabStop = False
        '
        'pic鉄橋Ｃ台03
        '
        Me.pic鉄橋Ｃ台03.Location = New System.Drawing.Point(1407, 44)
        Me.pic鉄橋Ｃ台03.Name = "pic鉄橋Ｃ台03"
        Me.pic鉄橋Ｃ台03.Size = New System.Drawing.Size(74, 56)
        Me.pic鉄橋Ｃ台03.TabIndex = 35
        Me.pic鉄橋Ｃ台03.TabStop = False
        '
        'pic鉄橋Ｃ桁03
        '
        Me.pic鉄橋Ｃ桁03.Location = New System.Drawing.Point(1444, 8)
        Me.pic鉄橋Ｃ桁03.Name = "pic鉄橋Ｃ桁03"
        Me.pic鉄橋Ｃ桁03.Size = New System.Drawing.Size(412, 36)
        Me.pic鉄橋Ｃ桁03.TabIndex = 34
        Me.pic鉄橋Ｃ桁03.TabStop = False
        '
        'pic鉄橋Ｃ台02
        '
        Me.pic鉄橋Ｃ台02.Location = New System.Drawing.Point(995, 44)
        Me.pic鉄橋Ｃ台02.Name = "pic鉄橋Ｃ台02"
        Me.pic鉄橋Ｃ台02.Size = New System.Drawing.Size(74, 56)
        Me.pic鉄橋Ｃ台02.TabIndex = 33
        Me.pic鉄橋Ｃ台02.TabStop = False
        '
        'pic鉄橋Ｃ桁02
        '
        Me.pic鉄橋Ｃ桁02.Location = New System.Drawing.Point(1032, 8)
        Me.pic鉄橋Ｃ桁02.Name = "pic鉄橋Ｃ桁02"
        Me.pic鉄橋Ｃ桁02.Size = New System.Drawing.Size(412, 36)
        Me.pic鉄橋Ｃ桁02.TabIndex = 32
        Me.pic鉄橋Ｃ桁02.TabStop = False
        '
        'pic鉄橋Ｃ台01
        '
        Me.pic鉄橋Ｃ台01.Location = New System.Drawing.Point(583, 44)
        Me.pic鉄橋Ｃ台01.Name = "pic鉄橋Ｃ台01"
        Me.pic鉄橋Ｃ台01.Size = New System.Drawing.Size(74, 56)
        Me.pic鉄橋Ｃ台01.TabIndex = 31
        Me.pic鉄橋Ｃ台01.TabStop = False
        '
        'pic鉄橋Ｃ桁01
        '
        Me.pic鉄橋Ｃ桁01.Location = New System.Drawing.Point(620, 8)
        Me.pic鉄橋Ｃ桁01.Name = "pic鉄橋Ｃ桁01"
        Me.pic鉄橋Ｃ桁01.Size = New System.Drawing.Size(412, 36)
        Me.pic鉄橋Ｃ桁01.TabIndex = 30
        Me.pic鉄橋Ｃ桁01.TabStop = False
        '
        'pic鉄橋Ｃ台00
        '
        Me.pic鉄橋Ｃ台00.Image = CType(resources.GetObject("pic鉄橋Ｃ台00.Image"), System.Drawing.Image)
        Me.pic鉄橋Ｃ台00.Location = New System.Drawing.Point(171, 44)
        Me.pic鉄橋Ｃ台00.Name = "pic鉄橋Ｃ台00"
        Me.pic鉄橋Ｃ台00.Size = New System.Drawing.Size(74, 56)
        Me.pic鉄橋Ｃ台00.TabIndex = 29
        Me.pic鉄橋Ｃ台00.TabStop = False
        '
        'pic鉄橋Ｃ桁00
        '
        Me.pic鉄橋Ｃ桁00.Image = CType(resources.GetObject("pic鉄橋Ｃ桁00.Image"), System.Drawing.Image)
        Me.pic鉄橋Ｃ桁00.Location = New System.Drawing.Point(208, 8)
        Me.pic鉄橋Ｃ桁00.Name = "pic鉄橋Ｃ桁00"
        Me.pic鉄橋Ｃ桁00.Size = New System.Drawing.Size(412, 36)
        Me.pic鉄橋Ｃ桁00.TabIndex = 28
        Me.pic鉄橋Ｃ桁00.TabStop = False
        '
        'pic鉄橋Ｃ左
        '
        Me.pic鉄橋Ｃ左.Image = CType(resources.GetObject("pic鉄橋Ｃ左.Image"), System.Drawing.Image)
        Me.pic鉄橋Ｃ左.Location = New System.Drawing.Point(0, 8)
        Me.pic鉄橋Ｃ左.Name = "pic鉄橋Ｃ左"
        Me.pic鉄橋Ｃ左.Size = New System.Drawing.Size(208, 92)
        Me.pic鉄橋Ｃ左.TabIndex = 27
        Me.pic鉄橋Ｃ左.TabStop = False
        '
        'pic鉄橋Ｃ線路01
        '
        Me.pic鉄橋Ｃ線路01.Location = New System.Drawing.Point(0, 0)
        Me.pic鉄橋Ｃ線路01.Name = "pic鉄橋Ｃ線路01"
        Me.pic鉄橋Ｃ線路01.Size = New System.Drawing.Size(1000, 8)
        Me.pic鉄橋Ｃ線路01.TabIndex = 26
        Me.pic鉄橋Ｃ線路01.TabStop = False
        '
        'pic鉄橋Ｃ線路02
        '
        Me.pic鉄橋Ｃ線路02.Location = New System.Drawing.Point(1000, 0)
        Me.pic鉄橋Ｃ線路02.Name = "pic鉄橋Ｃ線路02"
        Me.pic鉄橋Ｃ線路02.Size = New System.Drawing.Size(1811, 8)
        Me.pic鉄橋Ｃ線路02.TabIndex = 25
        Me.pic鉄橋Ｃ線路02.TabStop = False
        '
        'pic機関車正面_電気B
        '
        Me.pic機関車正面_電気B.Image = CType(resources.GetObject("pic機関車正面_電気B.Image"), System.Drawing.Image)
        Me.pic機関車正面_電気B.Location = New System.Drawing.Point(1520, 666)
        Me.pic機関車正面_電気B.Name = "pic機関車正面_電気B"
        Me.pic機関車正面_電気B.Size = New System.Drawing.Size(57, 81)
        Me.pic機関車正面_電気B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic機関車正面_電気B.TabIndex = 377
        Me.pic機関車正面_電気B.TabStop = False
        '
        'pic客車Ｈ
        '
        Me.pic客車Ｈ.Image = CType(resources.GetObject("pic客車Ｈ.Image"), System.Drawing.Image)
        Me.pic客車Ｈ.Location = New System.Drawing.Point(83, 1009)
        Me.pic客車Ｈ.Name = "pic客車Ｈ"
        Me.pic客車Ｈ.Size = New System.Drawing.Size(206, 100)
        Me.pic客車Ｈ.TabIndex = 252
        Me.pic客車Ｈ.TabStop = False
    End Sub

End Class
