Partial Class frmTrain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTrain))
        CType(Me.pic乗客右23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic乗客右22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic乗客右21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic乗客右20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic乗客左24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic乗客右24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車掌, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic車掌_白, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic隧道出口排煙, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic隧道出口排煙00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic隧道出口排煙01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic隧道出口排煙02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic隧道出口排煙03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic隧道出口排煙04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic隧道出口排煙05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic寝台車後部, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic改札左L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic改札左R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic改札左U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic改札中U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic改札中R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic改札中L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic改札右U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic改札右R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic改札右L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picSLa
        '
        Me.picSLa.BackColor = System.Drawing.Color.White
        Me.picSLa.Image = CType(resources.GetObject("picSLa.Image"), System.Drawing.Image)
        Me.picSLa.Location = New System.Drawing.Point(0, 491)
        Me.picSLa.Name = "picSLa"
        Me.picSLa.Size = New System.Drawing.Size(375, 100)
        Me.picSLa.TabIndex = 0
        Me.picSLa.TabStop = False
        '
        'picSLa01
        '
        Me.picSLa01.Location = New System.Drawing.Point(10, 491)
        Me.picSLa01.Name = "picSLa01"
        Me.picSLa01.Size = New System.Drawing.Size(375, 100)
        Me.picSLa01.TabIndex = 1
        Me.picSLa01.TabStop = False
        '
        'picSLa02
        '
        Me.picSLa02.Location = New System.Drawing.Point(32, 491)
        Me.picSLa02.Name = "picSLa02"
        Me.picSLa02.Size = New System.Drawing.Size(375, 100)
        Me.picSLa02.TabIndex = 2
        Me.picSLa02.TabStop = False
        '
        'picSLa03
        '
        Me.picSLa03.Location = New System.Drawing.Point(57, 491)
        Me.picSLa03.Name = "picSLa03"
        Me.picSLa03.Size = New System.Drawing.Size(375, 100)
        Me.picSLa03.TabIndex = 3
        Me.picSLa03.TabStop = False
        '
        'picSLa04
        '
        Me.picSLa04.Location = New System.Drawing.Point(82, 491)
        Me.picSLa04.Name = "picSLa04"
        Me.picSLa04.Size = New System.Drawing.Size(375, 100)
        Me.picSLa04.TabIndex = 4
        Me.picSLa04.TabStop = False
        '
        'picSLa05
        '
        Me.picSLa05.Location = New System.Drawing.Point(101, 491)
        Me.picSLa05.Name = "picSLa05"
        Me.picSLa05.Size = New System.Drawing.Size(375, 100)
        Me.picSLa05.TabIndex = 5
        Me.picSLa05.TabStop = False
        '
        'picSLa06
        '
        Me.picSLa06.Location = New System.Drawing.Point(125, 491)
        Me.picSLa06.Name = "picSLa06"
        Me.picSLa06.Size = New System.Drawing.Size(375, 100)
        Me.picSLa06.TabIndex = 6
        Me.picSLa06.TabStop = False
        '
        'picSLa07
        '
        Me.picSLa07.Location = New System.Drawing.Point(149, 491)
        Me.picSLa07.Name = "picSLa07"
        Me.picSLa07.Size = New System.Drawing.Size(375, 100)
        Me.picSLa07.TabIndex = 7
        Me.picSLa07.TabStop = False
        '
        'picSLa08
        '
        Me.picSLa08.Location = New System.Drawing.Point(171, 491)
        Me.picSLa08.Name = "picSLa08"
        Me.picSLa08.Size = New System.Drawing.Size(375, 100)
        Me.picSLa08.TabIndex = 8
        Me.picSLa08.TabStop = False
        '
        'picSLa09
        '
        Me.picSLa09.Location = New System.Drawing.Point(191, 491)
        Me.picSLa09.Name = "picSLa09"
        Me.picSLa09.Size = New System.Drawing.Size(375, 100)
        Me.picSLa09.TabIndex = 9
        Me.picSLa09.TabStop = False
        '
        'picSLa10
        '
        Me.picSLa10.Location = New System.Drawing.Point(217, 491)
        Me.picSLa10.Name = "picSLa10"
        Me.picSLa10.Size = New System.Drawing.Size(375, 100)
        Me.picSLa10.TabIndex = 10
        Me.picSLa10.TabStop = False
        '
        'picSLa11
        '
        Me.picSLa11.Location = New System.Drawing.Point(239, 491)
        Me.picSLa11.Name = "picSLa11"
        Me.picSLa11.Size = New System.Drawing.Size(375, 100)
        Me.picSLa11.TabIndex = 11
        Me.picSLa11.TabStop = False
        '
        'picSLa12
        '
        Me.picSLa12.Location = New System.Drawing.Point(266, 491)
        Me.picSLa12.Name = "picSLa12"
        Me.picSLa12.Size = New System.Drawing.Size(375, 100)
        Me.picSLa12.TabIndex = 12
        Me.picSLa12.TabStop = False
        '
        'tim列車走行
        '
        Me.tim列車走行.Interval = 100000
        '
        'pic機関車a
        '
        Me.pic機関車a.BackColor = System.Drawing.Color.White
        Me.pic機関車a.Location = New System.Drawing.Point(301, 491)
        Me.pic機関車a.Name = "pic機関車a"
        Me.pic機関車a.Size = New System.Drawing.Size(375, 100)
        Me.pic機関車a.TabIndex = 14
        Me.pic機関車a.TabStop = False
        '
        'pic電源車
        '
        Me.pic電源車.BackColor = System.Drawing.Color.White
        Me.pic電源車.Image = CType(resources.GetObject("pic電源車.Image"), System.Drawing.Image)
        Me.pic電源車.Location = New System.Drawing.Point(0, 603)
        Me.pic電源車.Name = "pic電源車"
        Me.pic電源車.Size = New System.Drawing.Size(476, 100)
        Me.pic電源車.TabIndex = 16
        Me.pic電源車.TabStop = False
        '
        'pic寝台車前部
        '
        Me.pic寝台車前部.BackColor = System.Drawing.Color.White
        Me.pic寝台車前部.Image = CType(resources.GetObject("pic寝台車前部.Image"), System.Drawing.Image)
        Me.pic寝台車前部.Location = New System.Drawing.Point(80, 603)
        Me.pic寝台車前部.Name = "pic寝台車前部"
        Me.pic寝台車前部.Size = New System.Drawing.Size(476, 100)
        Me.pic寝台車前部.TabIndex = 17
        Me.pic寝台車前部.TabStop = False
        '
        'pic食堂車
        '
        Me.pic食堂車.BackColor = System.Drawing.Color.White
        Me.pic食堂車.Image = CType(resources.GetObject("pic食堂車.Image"), System.Drawing.Image)
        Me.pic食堂車.Location = New System.Drawing.Point(128, 603)
        Me.pic食堂車.Name = "pic食堂車"
        Me.pic食堂車.Size = New System.Drawing.Size(476, 100)
        Me.pic食堂車.TabIndex = 18
        Me.pic食堂車.TabStop = False
        '
        'pic最後尾
        '
        Me.pic最後尾.BackColor = System.Drawing.Color.White
        Me.pic最後尾.Image = CType(resources.GetObject("pic最後尾.Image"), System.Drawing.Image)
        Me.pic最後尾.Location = New System.Drawing.Point(183, 603)
        Me.pic最後尾.Name = "pic最後尾"
        Me.pic最後尾.Size = New System.Drawing.Size(476, 100)
        Me.pic最後尾.TabIndex = 19
        Me.pic最後尾.TabStop = False
        '
        'picＳＬポッポ
        '
        Me.picＳＬポッポ.BackColor = System.Drawing.Color.White
        Me.picＳＬポッポ.Location = New System.Drawing.Point(555, 737)
        Me.picＳＬポッポ.Name = "picＳＬポッポ"
        Me.picＳＬポッポ.Size = New System.Drawing.Size(121, 100)
        Me.picＳＬポッポ.TabIndex = 20
        Me.picＳＬポッポ.TabStop = False
        '
        'picバラストセット
        '
        Me.picバラストセット.BackColor = System.Drawing.Color.White
        Me.picバラストセット.Image = CType(resources.GetObject("picバラストセット.Image"), System.Drawing.Image)
        Me.picバラストセット.Location = New System.Drawing.Point(869, 671)
        Me.picバラストセット.Name = "picバラストセット"
        Me.picバラストセット.Size = New System.Drawing.Size(2048, 15)
        Me.picバラストセット.TabIndex = 21
        Me.picバラストセット.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picバラストセット, "ドラッグできます")
        '
        'picレールセット
        '
        Me.picレールセット.Image = CType(resources.GetObject("picレールセット.Image"), System.Drawing.Image)
        Me.picレールセット.Location = New System.Drawing.Point(869, 653)
        Me.picレールセット.Name = "picレールセット"
        Me.picレールセット.Size = New System.Drawing.Size(2048, 10)
        Me.picレールセット.TabIndex = 23
        Me.picレールセット.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picレールセット, "ドラッグできます")
        '
        'pic盛土Ａ
        '
        Me.pic盛土Ａ.Image = CType(resources.GetObject("pic盛土Ａ.Image"), System.Drawing.Image)
        Me.pic盛土Ａ.Location = New System.Drawing.Point(181, 701)
        Me.pic盛土Ａ.Name = "pic盛土Ａ"
        Me.pic盛土Ａ.Size = New System.Drawing.Size(2048, 85)
        Me.pic盛土Ａ.TabIndex = 28
        Me.pic盛土Ａ.TabStop = False
        '
        'pic駅舎ホーム１
        '
        Me.pic駅舎ホーム１.Image = CType(resources.GetObject("pic駅舎ホーム１.Image"), System.Drawing.Image)
        Me.pic駅舎ホーム１.Location = New System.Drawing.Point(890, 792)
        Me.pic駅舎ホーム１.Name = "pic駅舎ホーム１"
        Me.pic駅舎ホーム１.Size = New System.Drawing.Size(2048, 20)
        Me.pic駅舎ホーム１.TabIndex = 32
        Me.pic駅舎ホーム１.TabStop = False
        '
        'pic駅舎ホーム２
        '
        Me.pic駅舎ホーム２.Image = CType(resources.GetObject("pic駅舎ホーム２.Image"), System.Drawing.Image)
        Me.pic駅舎ホーム２.Location = New System.Drawing.Point(771, 809)
        Me.pic駅舎ホーム２.Name = "pic駅舎ホーム２"
        Me.pic駅舎ホーム２.Size = New System.Drawing.Size(2248, 15)
        Me.pic駅舎ホーム２.TabIndex = 33
        Me.pic駅舎ホーム２.TabStop = False
        '
        'pic駅舎案内板２左足
        '
        Me.pic駅舎案内板２左足.Image = CType(resources.GetObject("pic駅舎案内板２左足.Image"), System.Drawing.Image)
        Me.pic駅舎案内板２左足.Location = New System.Drawing.Point(746, 685)
        Me.pic駅舎案内板２左足.Name = "pic駅舎案内板２左足"
        Me.pic駅舎案内板２左足.Size = New System.Drawing.Size(3, 10)
        Me.pic駅舎案内板２左足.TabIndex = 40
        Me.pic駅舎案内板２左足.TabStop = False
        '
        'pic駅舎案内板２右足
        '
        Me.pic駅舎案内板２右足.Image = CType(resources.GetObject("pic駅舎案内板２右足.Image"), System.Drawing.Image)
        Me.pic駅舎案内板２右足.Location = New System.Drawing.Point(792, 685)
        Me.pic駅舎案内板２右足.Name = "pic駅舎案内板２右足"
        Me.pic駅舎案内板２右足.Size = New System.Drawing.Size(3, 10)
        Me.pic駅舎案内板２右足.TabIndex = 41
        Me.pic駅舎案内板２右足.TabStop = False
        '
        'pic駅舎案内板１
        '
        Me.pic駅舎案内板１.Image = CType(resources.GetObject("pic駅舎案内板１.Image"), System.Drawing.Image)
        Me.pic駅舎案内板１.Location = New System.Drawing.Point(746, 653)
        Me.pic駅舎案内板１.Name = "pic駅舎案内板１"
        Me.pic駅舎案内板１.Size = New System.Drawing.Size(49, 32)
        Me.pic駅舎案内板１.TabIndex = 42
        Me.pic駅舎案内板１.TabStop = False
        '
        'pic通路Ａ
        '
        Me.pic通路Ａ.Image = CType(resources.GetObject("pic通路Ａ.Image"), System.Drawing.Image)
        Me.pic通路Ａ.Location = New System.Drawing.Point(568, 710)
        Me.pic通路Ａ.Name = "pic通路Ａ"
        Me.pic通路Ａ.Size = New System.Drawing.Size(115, 85)
        Me.pic通路Ａ.TabIndex = 48
        Me.pic通路Ａ.TabStop = False
        '
        'pic通路Ｂ
        '
        Me.pic通路Ｂ.Image = CType(resources.GetObject("pic通路Ｂ.Image"), System.Drawing.Image)
        Me.pic通路Ｂ.Location = New System.Drawing.Point(653, 709)
        Me.pic通路Ｂ.Name = "pic通路Ｂ"
        Me.pic通路Ｂ.Size = New System.Drawing.Size(120, 85)
        Me.pic通路Ｂ.TabIndex = 49
        Me.pic通路Ｂ.TabStop = False
        '
        'pic通路Ｃ
        '
        Me.pic通路Ｃ.Image = CType(resources.GetObject("pic通路Ｃ.Image"), System.Drawing.Image)
        Me.pic通路Ｃ.Location = New System.Drawing.Point(728, 710)
        Me.pic通路Ｃ.Name = "pic通路Ｃ"
        Me.pic通路Ｃ.Size = New System.Drawing.Size(194, 85)
        Me.pic通路Ｃ.TabIndex = 50
        Me.pic通路Ｃ.TabStop = False
        '
        'pic盛土Ｂ
        '
        Me.pic盛土Ｂ.Image = CType(resources.GetObject("pic盛土Ｂ.Image"), System.Drawing.Image)
        Me.pic盛土Ｂ.Location = New System.Drawing.Point(215, 701)
        Me.pic盛土Ｂ.Name = "pic盛土Ｂ"
        Me.pic盛土Ｂ.Size = New System.Drawing.Size(2048, 85)
        Me.pic盛土Ｂ.TabIndex = 51
        Me.pic盛土Ｂ.TabStop = False
        '
        'pic盛土Ｃ
        '
        Me.pic盛土Ｃ.Image = CType(resources.GetObject("pic盛土Ｃ.Image"), System.Drawing.Image)
        Me.pic盛土Ｃ.Location = New System.Drawing.Point(246, 701)
        Me.pic盛土Ｃ.Name = "pic盛土Ｃ"
        Me.pic盛土Ｃ.Size = New System.Drawing.Size(2048, 85)
        Me.pic盛土Ｃ.TabIndex = 52
        Me.pic盛土Ｃ.TabStop = False
        '
        'pic盛土Ｄ
        '
        Me.pic盛土Ｄ.Image = CType(resources.GetObject("pic盛土Ｄ.Image"), System.Drawing.Image)
        Me.pic盛土Ｄ.Location = New System.Drawing.Point(281, 701)
        Me.pic盛土Ｄ.Name = "pic盛土Ｄ"
        Me.pic盛土Ｄ.Size = New System.Drawing.Size(2048, 85)
        Me.pic盛土Ｄ.TabIndex = 53
        Me.pic盛土Ｄ.TabStop = False
        '
        'pic盛土Ｅ
        '
        Me.pic盛土Ｅ.Image = CType(resources.GetObject("pic盛土Ｅ.Image"), System.Drawing.Image)
        Me.pic盛土Ｅ.Location = New System.Drawing.Point(305, 701)
        Me.pic盛土Ｅ.Name = "pic盛土Ｅ"
        Me.pic盛土Ｅ.Size = New System.Drawing.Size(2048, 85)
        Me.pic盛土Ｅ.TabIndex = 54
        Me.pic盛土Ｅ.TabStop = False
        '
        'pic盛土Ｆ
        '
        Me.pic盛土Ｆ.Image = CType(resources.GetObject("pic盛土Ｆ.Image"), System.Drawing.Image)
        Me.pic盛土Ｆ.Location = New System.Drawing.Point(338, 701)
        Me.pic盛土Ｆ.Name = "pic盛土Ｆ"
        Me.pic盛土Ｆ.Size = New System.Drawing.Size(2048, 85)
        Me.pic盛土Ｆ.TabIndex = 55
        Me.pic盛土Ｆ.TabStop = False
        '
        'pic盛土Ｇ
        '
        Me.pic盛土Ｇ.Image = CType(resources.GetObject("pic盛土Ｇ.Image"), System.Drawing.Image)
        Me.pic盛土Ｇ.Location = New System.Drawing.Point(369, 701)
        Me.pic盛土Ｇ.Name = "pic盛土Ｇ"
        Me.pic盛土Ｇ.Size = New System.Drawing.Size(2048, 85)
        Me.pic盛土Ｇ.TabIndex = 56
        Me.pic盛土Ｇ.TabStop = False
        '
        'pic盛土Ｈ
        '
        Me.pic盛土Ｈ.Image = CType(resources.GetObject("pic盛土Ｈ.Image"), System.Drawing.Image)
        Me.pic盛土Ｈ.Location = New System.Drawing.Point(404, 701)
        Me.pic盛土Ｈ.Name = "pic盛土Ｈ"
        Me.pic盛土Ｈ.Size = New System.Drawing.Size(2048, 85)
        Me.pic盛土Ｈ.TabIndex = 57
        Me.pic盛土Ｈ.TabStop = False
        '
        'pic盛土Ｉ
        '
        Me.pic盛土Ｉ.Image = CType(resources.GetObject("pic盛土Ｉ.Image"), System.Drawing.Image)
        Me.pic盛土Ｉ.Location = New System.Drawing.Point(436, 701)
        Me.pic盛土Ｉ.Name = "pic盛土Ｉ"
        Me.pic盛土Ｉ.Size = New System.Drawing.Size(2048, 85)
        Me.pic盛土Ｉ.TabIndex = 58
        Me.pic盛土Ｉ.TabStop = False
        '
        'pic盛土Ｊ
        '
        Me.pic盛土Ｊ.Image = CType(resources.GetObject("pic盛土Ｊ.Image"), System.Drawing.Image)
        Me.pic盛土Ｊ.Location = New System.Drawing.Point(471, 701)
        Me.pic盛土Ｊ.Name = "pic盛土Ｊ"
        Me.pic盛土Ｊ.Size = New System.Drawing.Size(2048, 85)
        Me.pic盛土Ｊ.TabIndex = 59
        Me.pic盛土Ｊ.TabStop = False
        '
        'pic盛土Ｋ
        '
        Me.pic盛土Ｋ.Image = CType(resources.GetObject("pic盛土Ｋ.Image"), System.Drawing.Image)
        Me.pic盛土Ｋ.Location = New System.Drawing.Point(542, 701)
        Me.pic盛土Ｋ.Name = "pic盛土Ｋ"
        Me.pic盛土Ｋ.Size = New System.Drawing.Size(2048, 85)
        Me.pic盛土Ｋ.TabIndex = 60
        Me.pic盛土Ｋ.TabStop = False
        '
        'pic隧道出口機関車正面
        '
        Me.pic隧道出口機関車正面.Location = New System.Drawing.Point(1063, 564)
        Me.pic隧道出口機関車正面.Name = "pic隧道出口機関車正面"
        Me.pic隧道出口機関車正面.Size = New System.Drawing.Size(57, 81)
        Me.pic隧道出口機関車正面.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic隧道出口機関車正面.TabIndex = 84
        Me.pic隧道出口機関車正面.TabStop = False
        '
        'pic駅舎阿波池田１
        '
        Me.pic駅舎阿波池田１.Image = CType(resources.GetObject("pic駅舎阿波池田１.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田１.Location = New System.Drawing.Point(272, 5)
        Me.pic駅舎阿波池田１.Name = "pic駅舎阿波池田１"
        Me.pic駅舎阿波池田１.Size = New System.Drawing.Size(149, 74)
        Me.pic駅舎阿波池田１.TabIndex = 87
        Me.pic駅舎阿波池田１.TabStop = False
        '
        'pic駅舎阿波池田３中上
        '
        Me.pic駅舎阿波池田３中上.Image = CType(resources.GetObject("pic駅舎阿波池田３中上.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田３中上.Location = New System.Drawing.Point(322, 142)
        Me.pic駅舎阿波池田３中上.Name = "pic駅舎阿波池田３中上"
        Me.pic駅舎阿波池田３中上.Size = New System.Drawing.Size(59, 35)
        Me.pic駅舎阿波池田３中上.TabIndex = 88
        Me.pic駅舎阿波池田３中上.TabStop = False
        '
        'pic駅舎阿波池田２中
        '
        Me.pic駅舎阿波池田２中.Image = CType(resources.GetObject("pic駅舎阿波池田２中.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田２中.Location = New System.Drawing.Point(50, 79)
        Me.pic駅舎阿波池田２中.Name = "pic駅舎阿波池田２中"
        Me.pic駅舎阿波池田２中.Size = New System.Drawing.Size(597, 69)
        Me.pic駅舎阿波池田２中.TabIndex = 89
        Me.pic駅舎阿波池田２中.TabStop = False
        '
        'pic駅舎阿波池田３左
        '
        Me.pic駅舎阿波池田３左.Image = CType(resources.GetObject("pic駅舎阿波池田３左.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田３左.Location = New System.Drawing.Point(19, 148)
        Me.pic駅舎阿波池田３左.Name = "pic駅舎阿波池田３左"
        Me.pic駅舎阿波池田３左.Size = New System.Drawing.Size(303, 115)
        Me.pic駅舎阿波池田３左.TabIndex = 90
        Me.pic駅舎阿波池田３左.TabStop = False
        '
        'pic駅舎阿波池田３中下
        '
        Me.pic駅舎阿波池田３中下.Image = CType(resources.GetObject("pic駅舎阿波池田３中下.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田３中下.Location = New System.Drawing.Point(322, 234)
        Me.pic駅舎阿波池田３中下.Name = "pic駅舎阿波池田３中下"
        Me.pic駅舎阿波池田３中下.Size = New System.Drawing.Size(59, 23)
        Me.pic駅舎阿波池田３中下.TabIndex = 91
        Me.pic駅舎阿波池田３中下.TabStop = False
        '
        'pic駅舎阿波池田３右
        '
        Me.pic駅舎阿波池田３右.Image = CType(resources.GetObject("pic駅舎阿波池田３右.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田３右.Location = New System.Drawing.Point(381, 147)
        Me.pic駅舎阿波池田３右.Name = "pic駅舎阿波池田３右"
        Me.pic駅舎阿波池田３右.Size = New System.Drawing.Size(295, 115)
        Me.pic駅舎阿波池田３右.TabIndex = 92
        Me.pic駅舎阿波池田３右.TabStop = False
        '
        'pic駅舎阿波池田４
        '
        Me.pic駅舎阿波池田４.Image = CType(resources.GetObject("pic駅舎阿波池田４.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田４.Location = New System.Drawing.Point(19, 256)
        Me.pic駅舎阿波池田４.Name = "pic駅舎阿波池田４"
        Me.pic駅舎阿波池田４.Size = New System.Drawing.Size(657, 85)
        Me.pic駅舎阿波池田４.TabIndex = 93
        Me.pic駅舎阿波池田４.TabStop = False
        '
        'pic駅舎直方１左
        '
        Me.pic駅舎直方１左.Image = CType(resources.GetObject("pic駅舎直方１左.Image"), System.Drawing.Image)
        Me.pic駅舎直方１左.Location = New System.Drawing.Point(0, 298)
        Me.pic駅舎直方１左.Name = "pic駅舎直方１左"
        Me.pic駅舎直方１左.Size = New System.Drawing.Size(53, 120)
        Me.pic駅舎直方１左.TabIndex = 94
        Me.pic駅舎直方１左.TabStop = False
        '
        'pic駅舎直方１中
        '
        Me.pic駅舎直方１中.Image = CType(resources.GetObject("pic駅舎直方１中.Image"), System.Drawing.Image)
        Me.pic駅舎直方１中.Location = New System.Drawing.Point(53, 298)
        Me.pic駅舎直方１中.Name = "pic駅舎直方１中"
        Me.pic駅舎直方１中.Size = New System.Drawing.Size(594, 120)
        Me.pic駅舎直方１中.TabIndex = 95
        Me.pic駅舎直方１中.TabStop = False
        '
        'pic駅舎直方１右
        '
        Me.pic駅舎直方１右.Image = CType(resources.GetObject("pic駅舎直方１右.Image"), System.Drawing.Image)
        Me.pic駅舎直方１右.Location = New System.Drawing.Point(647, 298)
        Me.pic駅舎直方１右.Name = "pic駅舎直方１右"
        Me.pic駅舎直方１右.Size = New System.Drawing.Size(53, 120)
        Me.pic駅舎直方１右.TabIndex = 96
        Me.pic駅舎直方１右.TabStop = False
        '
        'pic駅舎直方２左
        '
        Me.pic駅舎直方２左.Image = CType(resources.GetObject("pic駅舎直方２左.Image"), System.Drawing.Image)
        Me.pic駅舎直方２左.Location = New System.Drawing.Point(34, 418)
        Me.pic駅舎直方２左.Name = "pic駅舎直方２左"
        Me.pic駅舎直方２左.Size = New System.Drawing.Size(297, 95)
        Me.pic駅舎直方２左.TabIndex = 97
        Me.pic駅舎直方２左.TabStop = False
        '
        'pic駅舎直方２中
        '
        Me.pic駅舎直方２中.Image = CType(resources.GetObject("pic駅舎直方２中.Image"), System.Drawing.Image)
        Me.pic駅舎直方２中.Location = New System.Drawing.Point(331, 478)
        Me.pic駅舎直方２中.Name = "pic駅舎直方２中"
        Me.pic駅舎直方２中.Size = New System.Drawing.Size(73, 35)
        Me.pic駅舎直方２中.TabIndex = 98
        Me.pic駅舎直方２中.TabStop = False
        '
        'pic駅舎阿波池田２右
        '
        Me.pic駅舎阿波池田２右.Image = CType(resources.GetObject("pic駅舎阿波池田２右.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田２右.Location = New System.Drawing.Point(647, 79)
        Me.pic駅舎阿波池田２右.Name = "pic駅舎阿波池田２右"
        Me.pic駅舎阿波池田２右.Size = New System.Drawing.Size(53, 69)
        Me.pic駅舎阿波池田２右.TabIndex = 99
        Me.pic駅舎阿波池田２右.TabStop = False
        '
        'pic駅舎阿波池田２左
        '
        Me.pic駅舎阿波池田２左.Image = CType(resources.GetObject("pic駅舎阿波池田２左.Image"), System.Drawing.Image)
        Me.pic駅舎阿波池田２左.Location = New System.Drawing.Point(0, 79)
        Me.pic駅舎阿波池田２左.Name = "pic駅舎阿波池田２左"
        Me.pic駅舎阿波池田２左.Size = New System.Drawing.Size(50, 69)
        Me.pic駅舎阿波池田２左.TabIndex = 100
        Me.pic駅舎阿波池田２左.TabStop = False
        '
        'pic駅舎直方２右
        '
        Me.pic駅舎直方２右.Image = CType(resources.GetObject("pic駅舎直方２右.Image"), System.Drawing.Image)
        Me.pic駅舎直方２右.Location = New System.Drawing.Point(404, 418)
        Me.pic駅舎直方２右.Name = "pic駅舎直方２右"
        Me.pic駅舎直方２右.Size = New System.Drawing.Size(263, 95)
        Me.pic駅舎直方２右.TabIndex = 101
        Me.pic駅舎直方２右.TabStop = False
        '
        'pic駅舎直方３
        '
        Me.pic駅舎直方３.Image = CType(resources.GetObject("pic駅舎直方３.Image"), System.Drawing.Image)
        Me.pic駅舎直方３.Location = New System.Drawing.Point(34, 513)
        Me.pic駅舎直方３.Name = "pic駅舎直方３"
        Me.pic駅舎直方３.Size = New System.Drawing.Size(633, 85)
        Me.pic駅舎直方３.TabIndex = 102
        Me.pic駅舎直方３.TabStop = False
        '
        'pic駅舎田舎１
        '
        Me.pic駅舎田舎１.Image = CType(resources.GetObject("pic駅舎田舎１.Image"), System.Drawing.Image)
        Me.pic駅舎田舎１.Location = New System.Drawing.Point(0, 196)
        Me.pic駅舎田舎１.Name = "pic駅舎田舎１"
        Me.pic駅舎田舎１.Size = New System.Drawing.Size(550, 65)
        Me.pic駅舎田舎１.TabIndex = 103
        Me.pic駅舎田舎１.TabStop = False
        '
        'pic駅舎田舎２左
        '
        Me.pic駅舎田舎２左.Image = CType(resources.GetObject("pic駅舎田舎２左.Image"), System.Drawing.Image)
        Me.pic駅舎田舎２左.Location = New System.Drawing.Point(31, 259)
        Me.pic駅舎田舎２左.Name = "pic駅舎田舎２左"
        Me.pic駅舎田舎２左.Size = New System.Drawing.Size(169, 95)
        Me.pic駅舎田舎２左.TabIndex = 104
        Me.pic駅舎田舎２左.TabStop = False
        '
        'pic駅舎田舎２中上
        '
        Me.pic駅舎田舎２中上.Image = CType(resources.GetObject("pic駅舎田舎２中上.Image"), System.Drawing.Image)
        Me.pic駅舎田舎２中上.Location = New System.Drawing.Point(200, 259)
        Me.pic駅舎田舎２中上.Name = "pic駅舎田舎２中上"
        Me.pic駅舎田舎２中上.Size = New System.Drawing.Size(99, 17)
        Me.pic駅舎田舎２中上.TabIndex = 105
        Me.pic駅舎田舎２中上.TabStop = False
        '
        'pic駅舎田舎２中下
        '
        Me.pic駅舎田舎２中下.Image = CType(resources.GetObject("pic駅舎田舎２中下.Image"), System.Drawing.Image)
        Me.pic駅舎田舎２中下.Location = New System.Drawing.Point(200, 320)
        Me.pic駅舎田舎２中下.Name = "pic駅舎田舎２中下"
        Me.pic駅舎田舎２中下.Size = New System.Drawing.Size(99, 34)
        Me.pic駅舎田舎２中下.TabIndex = 106
        Me.pic駅舎田舎２中下.TabStop = False
        '
        'pic駅舎田舎２右
        '
        Me.pic駅舎田舎２右.Image = CType(resources.GetObject("pic駅舎田舎２右.Image"), System.Drawing.Image)
        Me.pic駅舎田舎２右.Location = New System.Drawing.Point(299, 259)
        Me.pic駅舎田舎２右.Name = "pic駅舎田舎２右"
        Me.pic駅舎田舎２右.Size = New System.Drawing.Size(212, 95)
        Me.pic駅舎田舎２右.TabIndex = 107
        Me.pic駅舎田舎２右.TabStop = False
        '
        'pic駅舎田舎３
        '
        Me.pic駅舎田舎３.Image = CType(resources.GetObject("pic駅舎田舎３.Image"), System.Drawing.Image)
        Me.pic駅舎田舎３.Location = New System.Drawing.Point(31, 354)
        Me.pic駅舎田舎３.Name = "pic駅舎田舎３"
        Me.pic駅舎田舎３.Size = New System.Drawing.Size(438, 85)
        Me.pic駅舎田舎３.TabIndex = 108
        Me.pic駅舎田舎３.TabStop = False
        '
        'pic駅舎東京１左
        '
        Me.pic駅舎東京１左.Image = CType(resources.GetObject("pic駅舎東京１左.Image"), System.Drawing.Image)
        Me.pic駅舎東京１左.Location = New System.Drawing.Point(700, 5)
        Me.pic駅舎東京１左.Name = "pic駅舎東京１左"
        Me.pic駅舎東京１左.Size = New System.Drawing.Size(251, 130)
        Me.pic駅舎東京１左.TabIndex = 109
        Me.pic駅舎東京１左.TabStop = False
        '
        'pic駅舎東京１中
        '
        Me.pic駅舎東京１中.Image = CType(resources.GetObject("pic駅舎東京１中.Image"), System.Drawing.Image)
        Me.pic駅舎東京１中.Location = New System.Drawing.Point(951, 5)
        Me.pic駅舎東京１中.Name = "pic駅舎東京１中"
        Me.pic駅舎東京１中.Size = New System.Drawing.Size(197, 130)
        Me.pic駅舎東京１中.TabIndex = 110
        Me.pic駅舎東京１中.TabStop = False
        '
        'pic駅舎門司港１右
        '
        Me.pic駅舎門司港１右.Image = CType(resources.GetObject("pic駅舎門司港１右.Image"), System.Drawing.Image)
        Me.pic駅舎門司港１右.Location = New System.Drawing.Point(1216, 263)
        Me.pic駅舎門司港１右.Name = "pic駅舎門司港１右"
        Me.pic駅舎門司港１右.Size = New System.Drawing.Size(32, 112)
        Me.pic駅舎門司港１右.TabIndex = 118
        Me.pic駅舎門司港１右.TabStop = False
        '
        'pic駅舎門司港３左
        '
        Me.pic駅舎門司港３左.Image = CType(resources.GetObject("pic駅舎門司港３左.Image"), System.Drawing.Image)
        Me.pic駅舎門司港３左.Location = New System.Drawing.Point(709, 450)
        Me.pic駅舎門司港３左.Name = "pic駅舎門司港３左"
        Me.pic駅舎門司港３左.Size = New System.Drawing.Size(307, 115)
        Me.pic駅舎門司港３左.TabIndex = 117
        Me.pic駅舎門司港３左.TabStop = False
        '
        'pic駅舎門司港１中下
        '
        Me.pic駅舎門司港１中下.Image = CType(resources.GetObject("pic駅舎門司港１中下.Image"), System.Drawing.Image)
        Me.pic駅舎門司港１中下.Location = New System.Drawing.Point(922, 288)
        Me.pic駅舎門司港１中下.Name = "pic駅舎門司港１中下"
        Me.pic駅舎門司港１中下.Size = New System.Drawing.Size(294, 87)
        Me.pic駅舎門司港１中下.TabIndex = 116
        Me.pic駅舎門司港１中下.TabStop = False
        '
        'pic駅舎東京３
        '
        Me.pic駅舎東京３.Image = CType(resources.GetObject("pic駅舎東京３.Image"), System.Drawing.Image)
        Me.pic駅舎東京３.Location = New System.Drawing.Point(706, 256)
        Me.pic駅舎東京３.Name = "pic駅舎東京３"
        Me.pic駅舎東京３.Size = New System.Drawing.Size(677, 85)
        Me.pic駅舎東京３.TabIndex = 115
        Me.pic駅舎東京３.TabStop = False
        '
        'pic駅舎東京２右
        '
        Me.pic駅舎東京２右.Image = CType(resources.GetObject("pic駅舎東京２右.Image"), System.Drawing.Image)
        Me.pic駅舎東京２右.Location = New System.Drawing.Point(1112, 130)
        Me.pic駅舎東京２右.Name = "pic駅舎東京２右"
        Me.pic駅舎東京２右.Size = New System.Drawing.Size(278, 126)
        Me.pic駅舎東京２右.TabIndex = 114
        Me.pic駅舎東京２右.TabStop = False
        '
        'pic駅舎東京２中上
        '
        Me.pic駅舎東京２中上.Image = CType(resources.GetObject("pic駅舎東京２中上.Image"), System.Drawing.Image)
        Me.pic駅舎東京２中上.Location = New System.Drawing.Point(990, 130)
        Me.pic駅舎東京２中上.Name = "pic駅舎東京２中上"
        Me.pic駅舎東京２中上.Size = New System.Drawing.Size(122, 21)
        Me.pic駅舎東京２中上.TabIndex = 113
        Me.pic駅舎東京２中上.TabStop = False
        '
        'pic駅舎東京２左
        '
        Me.pic駅舎東京２左.Image = CType(resources.GetObject("pic駅舎東京２左.Image"), System.Drawing.Image)
        Me.pic駅舎東京２左.Location = New System.Drawing.Point(710, 130)
        Me.pic駅舎東京２左.Name = "pic駅舎東京２左"
        Me.pic駅舎東京２左.Size = New System.Drawing.Size(280, 126)
        Me.pic駅舎東京２左.TabIndex = 112
        Me.pic駅舎東京２左.TabStop = False
        '
        'pic駅舎東京１右
        '
        Me.pic駅舎東京１右.Image = CType(resources.GetObject("pic駅舎東京１右.Image"), System.Drawing.Image)
        Me.pic駅舎東京１右.Location = New System.Drawing.Point(1148, 5)
        Me.pic駅舎東京１右.Name = "pic駅舎東京１右"
        Me.pic駅舎東京１右.Size = New System.Drawing.Size(252, 130)
        Me.pic駅舎東京１右.TabIndex = 111
        Me.pic駅舎東京１右.TabStop = False
        '
        'pic駅舎美瑛２
        '
        Me.pic駅舎美瑛２.Image = CType(resources.GetObject("pic駅舎美瑛２.Image"), System.Drawing.Image)
        Me.pic駅舎美瑛２.Location = New System.Drawing.Point(718, 167)
        Me.pic駅舎美瑛２.Name = "pic駅舎美瑛２"
        Me.pic駅舎美瑛２.Size = New System.Drawing.Size(666, 202)
        Me.pic駅舎美瑛２.TabIndex = 126
        Me.pic駅舎美瑛２.TabStop = False
        '
        'pic駅舎美瑛１
        '
        Me.pic駅舎美瑛１.Image = CType(resources.GetObject("pic駅舎美瑛１.Image"), System.Drawing.Image)
        Me.pic駅舎美瑛１.Location = New System.Drawing.Point(700, 87)
        Me.pic駅舎美瑛１.Name = "pic駅舎美瑛１"
        Me.pic駅舎美瑛１.Size = New System.Drawing.Size(700, 80)
        Me.pic駅舎美瑛１.TabIndex = 125
        Me.pic駅舎美瑛１.TabStop = False
        '
        'pic駅舎門司港３右
        '
        Me.pic駅舎門司港３右.Image = CType(resources.GetObject("pic駅舎門司港３右.Image"), System.Drawing.Image)
        Me.pic駅舎門司港３右.Location = New System.Drawing.Point(1124, 450)
        Me.pic駅舎門司港３右.Name = "pic駅舎門司港３右"
        Me.pic駅舎門司港３右.Size = New System.Drawing.Size(254, 115)
        Me.pic駅舎門司港３右.TabIndex = 124
        Me.pic駅舎門司港３右.TabStop = False
        '
        'pic駅舎門司港３中上
        '
        Me.pic駅舎門司港３中上.Image = CType(resources.GetObject("pic駅舎門司港３中上.Image"), System.Drawing.Image)
        Me.pic駅舎門司港３中上.Location = New System.Drawing.Point(1016, 450)
        Me.pic駅舎門司港３中上.Name = "pic駅舎門司港３中上"
        Me.pic駅舎門司港３中上.Size = New System.Drawing.Size(108, 48)
        Me.pic駅舎門司港３中上.TabIndex = 123
        Me.pic駅舎門司港３中上.TabStop = False
        '
        'pic駅舎門司港３中下
        '
        Me.pic駅舎門司港３中下.Image = CType(resources.GetObject("pic駅舎門司港３中下.Image"), System.Drawing.Image)
        Me.pic駅舎門司港３中下.Location = New System.Drawing.Point(1016, 529)
        Me.pic駅舎門司港３中下.Name = "pic駅舎門司港３中下"
        Me.pic駅舎門司港３中下.Size = New System.Drawing.Size(108, 36)
        Me.pic駅舎門司港３中下.TabIndex = 122
        Me.pic駅舎門司港３中下.TabStop = False
        '
        'pic駅舎門司港２
        '
        Me.pic駅舎門司港２.Image = CType(resources.GetObject("pic駅舎門司港２.Image"), System.Drawing.Image)
        Me.pic駅舎門司港２.Location = New System.Drawing.Point(700, 375)
        Me.pic駅舎門司港２.Name = "pic駅舎門司港２"
        Me.pic駅舎門司港２.Size = New System.Drawing.Size(700, 75)
        Me.pic駅舎門司港２.TabIndex = 121
        Me.pic駅舎門司港２.TabStop = False
        '
        'pic駅舎東京２中下
        '
        Me.pic駅舎東京２中下.Image = CType(resources.GetObject("pic駅舎東京２中下.Image"), System.Drawing.Image)
        Me.pic駅舎東京２中下.Location = New System.Drawing.Point(990, 221)
        Me.pic駅舎東京２中下.Name = "pic駅舎東京２中下"
        Me.pic駅舎東京２中下.Size = New System.Drawing.Size(122, 35)
        Me.pic駅舎東京２中下.TabIndex = 119
        Me.pic駅舎東京２中下.TabStop = False
        '
        'pic駅舎門司港１中上
        '
        Me.pic駅舎門司港１中上.Image = CType(resources.GetObject("pic駅舎門司港１中上.Image"), System.Drawing.Image)
        Me.pic駅舎門司港１中上.Location = New System.Drawing.Point(922, 263)
        Me.pic駅舎門司港１中上.Name = "pic駅舎門司港１中上"
        Me.pic駅舎門司港１中上.Size = New System.Drawing.Size(294, 25)
        Me.pic駅舎門司港１中上.TabIndex = 134
        Me.pic駅舎門司港１中上.TabStop = False
        '
        'pic駅舎門司港１左
        '
        Me.pic駅舎門司港１左.Image = CType(resources.GetObject("pic駅舎門司港１左.Image"), System.Drawing.Image)
        Me.pic駅舎門司港１左.Location = New System.Drawing.Point(890, 263)
        Me.pic駅舎門司港１左.Name = "pic駅舎門司港１左"
        Me.pic駅舎門司港１左.Size = New System.Drawing.Size(32, 112)
        Me.pic駅舎門司港１左.TabIndex = 133
        Me.pic駅舎門司港１左.TabStop = False
        '
        'pic駅舎門司港４
        '
        Me.pic駅舎門司港４.Image = CType(resources.GetObject("pic駅舎門司港４.Image"), System.Drawing.Image)
        Me.pic駅舎門司港４.Location = New System.Drawing.Point(709, 565)
        Me.pic駅舎門司港４.Name = "pic駅舎門司港４"
        Me.pic駅舎門司港４.Size = New System.Drawing.Size(668, 85)
        Me.pic駅舎門司港４.TabIndex = 135
        Me.pic駅舎門司港４.TabStop = False
        '
        'pic駅舎門司港ダミー
        '
        Me.pic駅舎門司港ダミー.Location = New System.Drawing.Point(700, 263)
        Me.pic駅舎門司港ダミー.Name = "pic駅舎門司港ダミー"
        Me.pic駅舎門司港ダミー.Size = New System.Drawing.Size(190, 112)
        Me.pic駅舎門司港ダミー.TabIndex = 136
        Me.pic駅舎門司港ダミー.TabStop = False
        '
        'pic駅舎阿波池田ダミー
        '
        Me.pic駅舎阿波池田ダミー.Location = New System.Drawing.Point(0, 5)
        Me.pic駅舎阿波池田ダミー.Name = "pic駅舎阿波池田ダミー"
        Me.pic駅舎阿波池田ダミー.Size = New System.Drawing.Size(272, 74)
        Me.pic駅舎阿波池田ダミー.TabIndex = 137
        Me.pic駅舎阿波池田ダミー.TabStop = False
        '
        'pic隧道入口左上
        '
        Me.pic隧道入口左上.Image = CType(resources.GetObject("pic隧道入口左上.Image"), System.Drawing.Image)
        Me.pic隧道入口左上.Location = New System.Drawing.Point(377, 517)
        Me.pic隧道入口左上.Name = "pic隧道入口左上"
        Me.pic隧道入口左上.Size = New System.Drawing.Size(26, 30)
        Me.pic隧道入口左上.TabIndex = 157
        Me.pic隧道入口左上.TabStop = False
        '
        'pic隧道入口中
        '
        Me.pic隧道入口中.Image = CType(resources.GetObject("pic隧道入口中.Image"), System.Drawing.Image)
        Me.pic隧道入口中.Location = New System.Drawing.Point(377, 547)
        Me.pic隧道入口中.Name = "pic隧道入口中"
        Me.pic隧道入口中.Size = New System.Drawing.Size(122, 220)
        Me.pic隧道入口中.TabIndex = 158
        Me.pic隧道入口中.TabStop = False
        '
        'pic隧道入口右下
        '
        Me.pic隧道入口右下.Image = CType(resources.GetObject("pic隧道入口右下.Image"), System.Drawing.Image)
        Me.pic隧道入口右下.Location = New System.Drawing.Point(499, 682)
        Me.pic隧道入口右下.Name = "pic隧道入口右下"
        Me.pic隧道入口右下.Size = New System.Drawing.Size(57, 85)
        Me.pic隧道入口右下.TabIndex = 159
        Me.pic隧道入口右下.TabStop = False
        '
        'pic隧道出口右上
        '
        Me.pic隧道出口右上.Image = CType(resources.GetObject("pic隧道出口右上.Image"), System.Drawing.Image)
        Me.pic隧道出口右上.Location = New System.Drawing.Point(345, 517)
        Me.pic隧道出口右上.Name = "pic隧道出口右上"
        Me.pic隧道出口右上.Size = New System.Drawing.Size(29, 30)
        Me.pic隧道出口右上.TabIndex = 160
        Me.pic隧道出口右上.TabStop = False
        '
        'pic隧道出口左下
        '
        Me.pic隧道出口左下.Image = CType(resources.GetObject("pic隧道出口左下.Image"), System.Drawing.Image)
        Me.pic隧道出口左下.Location = New System.Drawing.Point(132, 682)
        Me.pic隧道出口左下.Name = "pic隧道出口左下"
        Me.pic隧道出口左下.Size = New System.Drawing.Size(69, 85)
        Me.pic隧道出口左下.TabIndex = 161
        Me.pic隧道出口左下.TabStop = False
        '
        'pic隧道出口中
        '
        Me.pic隧道出口中.Image = CType(resources.GetObject("pic隧道出口中.Image"), System.Drawing.Image)
        Me.pic隧道出口中.Location = New System.Drawing.Point(201, 547)
        Me.pic隧道出口中.Name = "pic隧道出口中"
        Me.pic隧道出口中.Size = New System.Drawing.Size(173, 220)
        Me.pic隧道出口中.TabIndex = 162
        Me.pic隧道出口中.TabStop = False
        '
        'pic隧道正面
        '
        Me.pic隧道正面.Image = CType(resources.GetObject("pic隧道正面.Image"), System.Drawing.Image)
        Me.pic隧道正面.Location = New System.Drawing.Point(890, 447)
        Me.pic隧道正面.Name = "pic隧道正面"
        Me.pic隧道正面.Size = New System.Drawing.Size(400, 300)
        Me.pic隧道正面.TabIndex = 163
        Me.pic隧道正面.TabStop = False
        '
        'pic信号機_青
        '
        Me.pic信号機_青.Image = CType(resources.GetObject("pic信号機_青.Image"), System.Drawing.Image)
        Me.pic信号機_青.Location = New System.Drawing.Point(0, 572)
        Me.pic信号機_青.Name = "pic信号機_青"
        Me.pic信号機_青.Size = New System.Drawing.Size(33, 61)
        Me.pic信号機_青.TabIndex = 164
        Me.pic信号機_青.TabStop = False
        '
        'pic信号機_黄
        '
        Me.pic信号機_黄.Image = CType(resources.GetObject("pic信号機_黄.Image"), System.Drawing.Image)
        Me.pic信号機_黄.Location = New System.Drawing.Point(-1, 588)
        Me.pic信号機_黄.Name = "pic信号機_黄"
        Me.pic信号機_黄.Size = New System.Drawing.Size(33, 61)
        Me.pic信号機_黄.TabIndex = 165
        Me.pic信号機_黄.TabStop = False
        '
        'pic信号機_赤
        '
        Me.pic信号機_赤.Image = CType(resources.GetObject("pic信号機_赤.Image"), System.Drawing.Image)
        Me.pic信号機_赤.Location = New System.Drawing.Point(0, 602)
        Me.pic信号機_赤.Name = "pic信号機_赤"
        Me.pic信号機_赤.Size = New System.Drawing.Size(33, 61)
        Me.pic信号機_赤.TabIndex = 166
        Me.pic信号機_赤.TabStop = False
        '
        'picクリア削除候補
        '
        Me.picクリア削除候補.Location = New System.Drawing.Point(668, 653)
        Me.picクリア削除候補.Name = "picクリア削除候補"
        Me.picクリア削除候補.Size = New System.Drawing.Size(35, 23)
        Me.picクリア削除候補.TabIndex = 170
        Me.picクリア削除候補.TabStop = False
        '
        'pic客車Ａ
        '
        Me.pic客車Ａ.BackColor = System.Drawing.Color.White
        Me.pic客車Ａ.Image = CType(resources.GetObject("pic客車Ａ.Image"), System.Drawing.Image)
        Me.pic客車Ａ.Location = New System.Drawing.Point(32, 788)
        Me.pic客車Ａ.Name = "pic客車Ａ"
        Me.pic客車Ａ.Size = New System.Drawing.Size(486, 100)
        Me.pic客車Ａ.TabIndex = 187
        Me.pic客車Ａ.TabStop = False
        '
        'pic客車Ｂ
        '
        Me.pic客車Ｂ.BackColor = System.Drawing.Color.White
        Me.pic客車Ｂ.Image = CType(resources.GetObject("pic客車Ｂ.Image"), System.Drawing.Image)
        Me.pic客車Ｂ.Location = New System.Drawing.Point(32, 814)
        Me.pic客車Ｂ.Name = "pic客車Ｂ"
        Me.pic客車Ｂ.Size = New System.Drawing.Size(486, 100)
        Me.pic客車Ｂ.TabIndex = 188
        Me.pic客車Ｂ.TabStop = False
        '
        'pic客車Ｃ
        '
        Me.pic客車Ｃ.BackColor = System.Drawing.Color.White
        Me.pic客車Ｃ.Image = CType(resources.GetObject("pic客車Ｃ.Image"), System.Drawing.Image)
        Me.pic客車Ｃ.Location = New System.Drawing.Point(73, 843)
        Me.pic客車Ｃ.Name = "pic客車Ｃ"
        Me.pic客車Ｃ.Size = New System.Drawing.Size(486, 100)
        Me.pic客車Ｃ.TabIndex = 189
        Me.pic客車Ｃ.TabStop = False
        '
        'pic客車Ｄ
        '
        Me.pic客車Ｄ.BackColor = System.Drawing.Color.White
        Me.pic客車Ｄ.Image = CType(resources.GetObject("pic客車Ｄ.Image"), System.Drawing.Image)
        Me.pic客車Ｄ.Location = New System.Drawing.Point(72, 868)
        Me.pic客車Ｄ.Name = "pic客車Ｄ"
        Me.pic客車Ｄ.Size = New System.Drawing.Size(486, 100)
        Me.pic客車Ｄ.TabIndex = 190
        Me.pic客車Ｄ.TabStop = False
        '
        'pic客車Ｅ
        '
        Me.pic客車Ｅ.BackColor = System.Drawing.Color.White
        Me.pic客車Ｅ.Image = CType(resources.GetObject("pic客車Ｅ.Image"), System.Drawing.Image)
        Me.pic客車Ｅ.Location = New System.Drawing.Point(72, 900)
        Me.pic客車Ｅ.Name = "pic客車Ｅ"
        Me.pic客車Ｅ.Size = New System.Drawing.Size(486, 100)
        Me.pic客車Ｅ.TabIndex = 191
        Me.pic客車Ｅ.TabStop = False
        '
        'pic貨車Ａ
        '
        Me.pic貨車Ａ.BackColor = System.Drawing.Color.White
        Me.pic貨車Ａ.Image = CType(resources.GetObject("pic貨車Ａ.Image"), System.Drawing.Image)
        Me.pic貨車Ａ.Location = New System.Drawing.Point(653, 848)
        Me.pic貨車Ａ.Name = "pic貨車Ａ"
        Me.pic貨車Ａ.Size = New System.Drawing.Size(459, 100)
        Me.pic貨車Ａ.TabIndex = 192
        Me.pic貨車Ａ.TabStop = False
        '
        'pic貨車Ｂ
        '
        Me.pic貨車Ｂ.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｂ.Image = CType(resources.GetObject("pic貨車Ｂ.Image"), System.Drawing.Image)
        Me.pic貨車Ｂ.Location = New System.Drawing.Point(639, 909)
        Me.pic貨車Ｂ.Name = "pic貨車Ｂ"
        Me.pic貨車Ｂ.Size = New System.Drawing.Size(458, 100)
        Me.pic貨車Ｂ.TabIndex = 193
        Me.pic貨車Ｂ.TabStop = False
        '
        'pic貨車Ｃ
        '
        Me.pic貨車Ｃ.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｃ.Image = CType(resources.GetObject("pic貨車Ｃ.Image"), System.Drawing.Image)
        Me.pic貨車Ｃ.Location = New System.Drawing.Point(608, 931)
        Me.pic貨車Ｃ.Name = "pic貨車Ｃ"
        Me.pic貨車Ｃ.Size = New System.Drawing.Size(248, 100)
        Me.pic貨車Ｃ.TabIndex = 194
        Me.pic貨車Ｃ.TabStop = False
        '
        'pic貨車Ｄ
        '
        Me.pic貨車Ｄ.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｄ.Image = CType(resources.GetObject("pic貨車Ｄ.Image"), System.Drawing.Image)
        Me.pic貨車Ｄ.Location = New System.Drawing.Point(874, 801)
        Me.pic貨車Ｄ.Name = "pic貨車Ｄ"
        Me.pic貨車Ｄ.Size = New System.Drawing.Size(175, 100)
        Me.pic貨車Ｄ.TabIndex = 195
        Me.pic貨車Ｄ.TabStop = False
        '
        'pic貨車Ｅ
        '
        Me.pic貨車Ｅ.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｅ.Image = CType(resources.GetObject("pic貨車Ｅ.Image"), System.Drawing.Image)
        Me.pic貨車Ｅ.Location = New System.Drawing.Point(951, 801)
        Me.pic貨車Ｅ.Name = "pic貨車Ｅ"
        Me.pic貨車Ｅ.Size = New System.Drawing.Size(215, 100)
        Me.pic貨車Ｅ.TabIndex = 196
        Me.pic貨車Ｅ.TabStop = False
        '
        'pic貨車Ｆ
        '
        Me.pic貨車Ｆ.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｆ.Image = CType(resources.GetObject("pic貨車Ｆ.Image"), System.Drawing.Image)
        Me.pic貨車Ｆ.Location = New System.Drawing.Point(808, 939)
        Me.pic貨車Ｆ.Name = "pic貨車Ｆ"
        Me.pic貨車Ｆ.Size = New System.Drawing.Size(276, 100)
        Me.pic貨車Ｆ.TabIndex = 197
        Me.pic貨車Ｆ.TabStop = False
        '
        'pic貨車Ｇ
        '
        Me.pic貨車Ｇ.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｇ.Image = CType(resources.GetObject("pic貨車Ｇ.Image"), System.Drawing.Image)
        Me.pic貨車Ｇ.Location = New System.Drawing.Point(700, 939)
        Me.pic貨車Ｇ.Name = "pic貨車Ｇ"
        Me.pic貨車Ｇ.Size = New System.Drawing.Size(297, 100)
        Me.pic貨車Ｇ.TabIndex = 198
        Me.pic貨車Ｇ.TabStop = False
        '
        'pic貨車Ｈ
        '
        Me.pic貨車Ｈ.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｈ.Image = CType(resources.GetObject("pic貨車Ｈ.Image"), System.Drawing.Image)
        Me.pic貨車Ｈ.Location = New System.Drawing.Point(568, 993)
        Me.pic貨車Ｈ.Name = "pic貨車Ｈ"
        Me.pic貨車Ｈ.Size = New System.Drawing.Size(187, 100)
        Me.pic貨車Ｈ.TabIndex = 199
        Me.pic貨車Ｈ.TabStop = False
        '
        'pic貨車Ｉ
        '
        Me.pic貨車Ｉ.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｉ.Image = CType(resources.GetObject("pic貨車Ｉ.Image"), System.Drawing.Image)
        Me.pic貨車Ｉ.Location = New System.Drawing.Point(761, 988)
        Me.pic貨車Ｉ.Name = "pic貨車Ｉ"
        Me.pic貨車Ｉ.Size = New System.Drawing.Size(224, 100)
        Me.pic貨車Ｉ.TabIndex = 200
        Me.pic貨車Ｉ.TabStop = False
        '
        'pic貨車Ｊ
        '
        Me.pic貨車Ｊ.BackColor = System.Drawing.Color.White
        Me.pic貨車Ｊ.Image = CType(resources.GetObject("pic貨車Ｊ.Image"), System.Drawing.Image)
        Me.pic貨車Ｊ.Location = New System.Drawing.Point(903, 988)
        Me.pic貨車Ｊ.Name = "pic貨車Ｊ"
        Me.pic貨車Ｊ.Size = New System.Drawing.Size(194, 100)
        Me.pic貨車Ｊ.TabIndex = 201
        Me.pic貨車Ｊ.TabStop = False
        '
        'pic踏切_信号機１上部
        '
        Me.pic踏切_信号機１上部.Image = CType(resources.GetObject("pic踏切_信号機１上部.Image"), System.Drawing.Image)
        Me.pic踏切_信号機１上部.Location = New System.Drawing.Point(1424, 10)
        Me.pic踏切_信号機１上部.Name = "pic踏切_信号機１上部"
        Me.pic踏切_信号機１上部.Size = New System.Drawing.Size(29, 28)
        Me.pic踏切_信号機１上部.TabIndex = 203
        Me.pic踏切_信号機１上部.TabStop = False
        '
        'pic踏切_信号機２ポール
        '
        Me.pic踏切_信号機２ポール.Image = CType(resources.GetObject("pic踏切_信号機２ポール.Image"), System.Drawing.Image)
        Me.pic踏切_信号機２ポール.Location = New System.Drawing.Point(1437, 38)
        Me.pic踏切_信号機２ポール.Name = "pic踏切_信号機２ポール"
        Me.pic踏切_信号機２ポール.Size = New System.Drawing.Size(4, 62)
        Me.pic踏切_信号機２ポール.TabIndex = 204
        Me.pic踏切_信号機２ポール.TabStop = False
        '
        'pic踏切_信号機３制御函
        '
        Me.pic踏切_信号機３制御函.Image = CType(resources.GetObject("pic踏切_信号機３制御函.Image"), System.Drawing.Image)
        Me.pic踏切_信号機３制御函.Location = New System.Drawing.Point(1434, 100)
        Me.pic踏切_信号機３制御函.Name = "pic踏切_信号機３制御函"
        Me.pic踏切_信号機３制御函.Size = New System.Drawing.Size(29, 33)
        Me.pic踏切_信号機３制御函.TabIndex = 205
        Me.pic踏切_信号機３制御函.TabStop = False
        '
        'pic踏切_信号機４土台
        '
        Me.pic踏切_信号機４土台.Image = CType(resources.GetObject("pic踏切_信号機４土台.Image"), System.Drawing.Image)
        Me.pic踏切_信号機４土台.Location = New System.Drawing.Point(1429, 132)
        Me.pic踏切_信号機４土台.Name = "pic踏切_信号機４土台"
    End Sub

End Class
