Partial Class frmTrain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()


        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTrain))


        '
        'pic客車_幌連結
        '
        Me.pic客車_幌連結.Image = CType(resources.GetObject("pic客車_幌連結.Image"), System.Drawing.Image)
        Me.pic客車_幌連結.Location = New System.Drawing.Point(18, 788)
        Me.pic客車_幌連結.Name = "pic客車_幌連結"
        Me.pic客車_幌連結.Size = New System.Drawing.Size(8, 48)
        Me.pic客車_幌連結.TabIndex = 253
        Me.pic客車_幌連結.TabStop = False
        '
        'pic盛土０
        '
        Me.pic盛土０.Location = New System.Drawing.Point(1333, 701)
        Me.pic盛土０.Name = "pic盛土０"
        Me.pic盛土０.Size = New System.Drawing.Size(2048, 85)
        Me.pic盛土０.TabIndex = 254
        Me.pic盛土０.TabStop = False
        '
        'picSL00a
        '
        Me.picSL00a.Image = CType(resources.GetObject("picSL00a.Image"), System.Drawing.Image)
        Me.picSL00a.Location = New System.Drawing.Point(0, 695)
        Me.picSL00a.Name = "picSL00a"
        Me.picSL00a.Size = New System.Drawing.Size(375, 100)
        Me.picSL00a.TabIndex = 255
        Me.picSL00a.TabStop = False
        '
        'picSL00b
        '
        Me.picSL00b.Image = CType(resources.GetObject("picSL00b.Image"), System.Drawing.Image)
        Me.picSL00b.Location = New System.Drawing.Point(58, 696)
        Me.picSL00b.Name = "picSL00b"
        Me.picSL00b.Size = New System.Drawing.Size(375, 100)
        Me.picSL00b.TabIndex = 256
        Me.picSL00b.TabStop = False
        '
        'picSL00c
        '
        Me.picSL00c.Image = CType(resources.GetObject("picSL00c.Image"), System.Drawing.Image)
        Me.picSL00c.Location = New System.Drawing.Point(128, 695)
        Me.picSL00c.Name = "picSL00c"
        Me.picSL00c.Size = New System.Drawing.Size(375, 100)
        Me.picSL00c.TabIndex = 257
        Me.picSL00c.TabStop = False
        '
        'picSL001_p2
        '
        Me.picSL001_p2.Image = CType(resources.GetObject("picSL001_p2.Image"), System.Drawing.Image)
        Me.picSL001_p2.Location = New System.Drawing.Point(0, 848)
        Me.picSL001_p2.Name = "picSL001_p2"
        Me.picSL001_p2.Size = New System.Drawing.Size(115, 31)
        Me.picSL001_p2.TabIndex = 258
        Me.picSL001_p2.TabStop = False
        '
        'picSL002_p2
        '
        Me.picSL002_p2.Image = CType(resources.GetObject("picSL002_p2.Image"), System.Drawing.Image)
        Me.picSL002_p2.Location = New System.Drawing.Point(121, 848)
        Me.picSL002_p2.Name = "picSL002_p2"
        Me.picSL002_p2.Size = New System.Drawing.Size(115, 31)
        Me.picSL002_p2.TabIndex = 259
        Me.picSL002_p2.TabStop = False
        '
        'picSL003_p2
        '
        Me.picSL003_p2.Image = CType(resources.GetObject("picSL003_p2.Image"), System.Drawing.Image)
        Me.picSL003_p2.Location = New System.Drawing.Point(242, 848)
        Me.picSL003_p2.Name = "picSL003_p2"
        Me.picSL003_p2.Size = New System.Drawing.Size(115, 31)
        Me.picSL003_p2.TabIndex = 260
        Me.picSL003_p2.TabStop = False
        '
        'picSL004_p2
        '
        Me.picSL004_p2.Image = CType(resources.GetObject("picSL004_p2.Image"), System.Drawing.Image)
        Me.picSL004_p2.Location = New System.Drawing.Point(362, 848)
        Me.picSL004_p2.Name = "picSL004_p2"
        Me.picSL004_p2.Size = New System.Drawing.Size(115, 31)
        Me.picSL004_p2.TabIndex = 261
        Me.picSL004_p2.TabStop = False
        '
        'picSL005_p2
        '
        Me.picSL005_p2.Image = CType(resources.GetObject("picSL005_p2.Image"), System.Drawing.Image)
        Me.picSL005_p2.Location = New System.Drawing.Point(482, 848)
        Me.picSL005_p2.Name = "picSL005_p2"
        Me.picSL005_p2.Size = New System.Drawing.Size(115, 31)
        Me.picSL005_p2.TabIndex = 262
        Me.picSL005_p2.TabStop = False
        '
        'picSL006_p2
        '
        Me.picSL006_p2.Image = CType(resources.GetObject("picSL006_p2.Image"), System.Drawing.Image)
        Me.picSL006_p2.Location = New System.Drawing.Point(603, 848)
        Me.picSL006_p2.Name = "picSL006_p2"
        Me.picSL006_p2.Size = New System.Drawing.Size(115, 31)
        Me.picSL006_p2.TabIndex = 263
        Me.picSL006_p2.TabStop = False
        '
        'picSL007_p2
        '
        Me.picSL007_p2.Image = CType(resources.GetObject("picSL007_p2.Image"), System.Drawing.Image)
        Me.picSL007_p2.Location = New System.Drawing.Point(0, 881)
        Me.picSL007_p2.Name = "picSL007_p2"
        Me.picSL007_p2.Size = New System.Drawing.Size(115, 31)
        Me.picSL007_p2.TabIndex = 264
        Me.picSL007_p2.TabStop = False
        '
        'picSL008_p2
        '
        Me.picSL008_p2.Image = CType(resources.GetObject("picSL008_p2.Image"), System.Drawing.Image)
        Me.picSL008_p2.Location = New System.Drawing.Point(121, 881)
        Me.picSL008_p2.Name = "picSL008_p2"
        Me.picSL008_p2.Size = New System.Drawing.Size(115, 31)
        Me.picSL008_p2.TabIndex = 265
        Me.picSL008_p2.TabStop = False
        '
        'picSL009_p2
        '
        Me.picSL009_p2.Image = CType(resources.GetObject("picSL009_p2.Image"), System.Drawing.Image)
        Me.picSL009_p2.Location = New System.Drawing.Point(242, 881)
        Me.picSL009_p2.Name = "picSL009_p2"
        Me.picSL009_p2.Size = New System.Drawing.Size(115, 31)
        Me.picSL009_p2.TabIndex = 266
        Me.picSL009_p2.TabStop = False
        '
        'picSL010_p2
        '
        Me.picSL010_p2.Image = CType(resources.GetObject("picSL010_p2.Image"), System.Drawing.Image)
        Me.picSL010_p2.Location = New System.Drawing.Point(361, 881)
        Me.picSL010_p2.Name = "picSL010_p2"
        Me.picSL010_p2.Size = New System.Drawing.Size(115, 31)
        Me.picSL010_p2.TabIndex = 267
        Me.picSL010_p2.TabStop = False
        '
        'picSL011_p2
        '
        Me.picSL011_p2.Image = CType(resources.GetObject("picSL011_p2.Image"), System.Drawing.Image)
        Me.picSL011_p2.Location = New System.Drawing.Point(482, 881)
        Me.picSL011_p2.Name = "picSL011_p2"
        Me.picSL011_p2.Size = New System.Drawing.Size(115, 31)
        Me.picSL011_p2.TabIndex = 268
        Me.picSL011_p2.TabStop = False
        '
        'picSL012_p2
        '
        Me.picSL012_p2.Image = CType(resources.GetObject("picSL012_p2.Image"), System.Drawing.Image)
        Me.picSL012_p2.Location = New System.Drawing.Point(603, 881)
        Me.picSL012_p2.Name = "picSL012_p2"
        Me.picSL012_p2.Size = New System.Drawing.Size(115, 31)
        Me.picSL012_p2.TabIndex = 269
        Me.picSL012_p2.TabStop = False
        '
        'picSL001_p1a
        '
        Me.picSL001_p1a.Image = CType(resources.GetObject("picSL001_p1a.Image"), System.Drawing.Image)
        Me.picSL001_p1a.Location = New System.Drawing.Point(0, 929)
        Me.picSL001_p1a.Name = "picSL001_p1a"
        Me.picSL001_p1a.Size = New System.Drawing.Size(25, 4)
        Me.picSL001_p1a.TabIndex = 270
        Me.picSL001_p1a.TabStop = False
        '
        'picSL001_p1c
        '
        Me.picSL001_p1c.Image = CType(resources.GetObject("picSL001_p1c.Image"), System.Drawing.Image)
        Me.picSL001_p1c.Location = New System.Drawing.Point(33, 929)
        Me.picSL001_p1c.Name = "picSL001_p1c"
        Me.picSL001_p1c.Size = New System.Drawing.Size(25, 4)
        Me.picSL001_p1c.TabIndex = 271
        Me.picSL001_p1c.TabStop = False
        '
        'picSL002_p1c
        '
        Me.picSL002_p1c.Image = CType(resources.GetObject("picSL002_p1c.Image"), System.Drawing.Image)
        Me.picSL002_p1c.Location = New System.Drawing.Point(33, 937)
        Me.picSL002_p1c.Name = "picSL002_p1c"
        Me.picSL002_p1c.Size = New System.Drawing.Size(25, 4)
        Me.picSL002_p1c.TabIndex = 273
        Me.picSL002_p1c.TabStop = False
        '
        'picSL002_p1a
        '
        Me.picSL002_p1a.Image = CType(resources.GetObject("picSL002_p1a.Image"), System.Drawing.Image)
        Me.picSL002_p1a.Location = New System.Drawing.Point(0, 937)
        Me.picSL002_p1a.Name = "picSL002_p1a"
        Me.picSL002_p1a.Size = New System.Drawing.Size(25, 4)
        Me.picSL002_p1a.TabIndex = 272
        Me.picSL002_p1a.TabStop = False
        '
        'picSL003_p1c
        '
        Me.picSL003_p1c.Image = CType(resources.GetObject("picSL003_p1c.Image"), System.Drawing.Image)
        Me.picSL003_p1c.Location = New System.Drawing.Point(33, 945)
        Me.picSL003_p1c.Name = "picSL003_p1c"
        Me.picSL003_p1c.Size = New System.Drawing.Size(25, 4)
        Me.picSL003_p1c.TabIndex = 275
        Me.picSL003_p1c.TabStop = False
        '
        'picSL003_p1a
        '
        Me.picSL003_p1a.Image = CType(resources.GetObject("picSL003_p1a.Image"), System.Drawing.Image)
        Me.picSL003_p1a.Location = New System.Drawing.Point(0, 945)
        Me.picSL003_p1a.Name = "picSL003_p1a"
        Me.picSL003_p1a.Size = New System.Drawing.Size(25, 4)
        Me.picSL003_p1a.TabIndex = 274
        Me.picSL003_p1a.TabStop = False
        '
        'picSL004_p1c
        '
        Me.picSL004_p1c.Image = CType(resources.GetObject("picSL004_p1c.Image"), System.Drawing.Image)
        Me.picSL004_p1c.Location = New System.Drawing.Point(33, 953)
        Me.picSL004_p1c.Name = "picSL004_p1c"
        Me.picSL004_p1c.Size = New System.Drawing.Size(25, 4)
        Me.picSL004_p1c.TabIndex = 277
        Me.picSL004_p1c.TabStop = False
        '
        'picSL004_p1a
        '
        Me.picSL004_p1a.Image = CType(resources.GetObject("picSL004_p1a.Image"), System.Drawing.Image)
        Me.picSL004_p1a.Location = New System.Drawing.Point(0, 953)
        Me.picSL004_p1a.Name = "picSL004_p1a"
        Me.picSL004_p1a.Size = New System.Drawing.Size(25, 4)
        Me.picSL004_p1a.TabIndex = 276
        Me.picSL004_p1a.TabStop = False
        '
        'picSL008_p1c
        '
        Me.picSL008_p1c.Image = CType(resources.GetObject("picSL008_p1c.Image"), System.Drawing.Image)
        Me.picSL008_p1c.Location = New System.Drawing.Point(33, 985)
        Me.picSL008_p1c.Name = "picSL008_p1c"
        Me.picSL008_p1c.Size = New System.Drawing.Size(25, 4)
        Me.picSL008_p1c.TabIndex = 285
        Me.picSL008_p1c.TabStop = False
        '
        'picSL008_p1a
        '
        Me.picSL008_p1a.Image = CType(resources.GetObject("picSL008_p1a.Image"), System.Drawing.Image)
        Me.picSL008_p1a.Location = New System.Drawing.Point(-1, 985)
        Me.picSL008_p1a.Name = "picSL008_p1a"
        Me.picSL008_p1a.Size = New System.Drawing.Size(25, 4)
        Me.picSL008_p1a.TabIndex = 284
        Me.picSL008_p1a.TabStop = False
        '
        'picSL007_p1c
        '
        Me.picSL007_p1c.Image = CType(resources.GetObject("picSL007_p1c.Image"), System.Drawing.Image)
        Me.picSL007_p1c.Location = New System.Drawing.Point(33, 977)
        Me.picSL007_p1c.Name = "picSL007_p1c"
        Me.picSL007_p1c.Size = New System.Drawing.Size(25, 4)
        Me.picSL007_p1c.TabIndex = 283
        Me.picSL007_p1c.TabStop = False
        '
        'picSL007_p1a
        '
        Me.picSL007_p1a.Image = CType(resources.GetObject("picSL007_p1a.Image"), System.Drawing.Image)
        Me.picSL007_p1a.Location = New System.Drawing.Point(-1, 977)
        Me.picSL007_p1a.Name = "picSL007_p1a"
        Me.picSL007_p1a.Size = New System.Drawing.Size(25, 4)
        Me.picSL007_p1a.TabIndex = 282
        Me.picSL007_p1a.TabStop = False
        '
        'picSL006_p1c
        '
        Me.picSL006_p1c.Image = CType(resources.GetObject("picSL006_p1c.Image"), System.Drawing.Image)
        Me.picSL006_p1c.Location = New System.Drawing.Point(33, 969)
        Me.picSL006_p1c.Name = "picSL006_p1c"
        Me.picSL006_p1c.Size = New System.Drawing.Size(25, 4)
        Me.picSL006_p1c.TabIndex = 281
        Me.picSL006_p1c.TabStop = False
        '
        'picSL006_p1a
        '
        Me.picSL006_p1a.Image = CType(resources.GetObject("picSL006_p1a.Image"), System.Drawing.Image)
        Me.picSL006_p1a.Location = New System.Drawing.Point(-1, 969)
        Me.picSL006_p1a.Name = "picSL006_p1a"
        Me.picSL006_p1a.Size = New System.Drawing.Size(25, 4)
        Me.picSL006_p1a.TabIndex = 280
        Me.picSL006_p1a.TabStop = False
        '
        'picSL005_p1c
        '
        Me.picSL005_p1c.Image = CType(resources.GetObject("picSL005_p1c.Image"), System.Drawing.Image)
        Me.picSL005_p1c.Location = New System.Drawing.Point(33, 961)
        Me.picSL005_p1c.Name = "picSL005_p1c"
        Me.picSL005_p1c.Size = New System.Drawing.Size(25, 4)
        Me.picSL005_p1c.TabIndex = 279
        Me.picSL005_p1c.TabStop = False
        '
        'picSL005_p1a
        '
        Me.picSL005_p1a.Image = CType(resources.GetObject("picSL005_p1a.Image"), System.Drawing.Image)
        Me.picSL005_p1a.Location = New System.Drawing.Point(-1, 961)
        Me.picSL005_p1a.Name = "picSL005_p1a"
        Me.picSL005_p1a.Size = New System.Drawing.Size(25, 4)
        Me.picSL005_p1a.TabIndex = 278
        Me.picSL005_p1a.TabStop = False
        '
        'picSL012_p1c
        '
        Me.picSL012_p1c.Image = CType(resources.GetObject("picSL012_p1c.Image"), System.Drawing.Image)
        Me.picSL012_p1c.Location = New System.Drawing.Point(33, 1017)
        Me.picSL012_p1c.Name = "picSL012_p1c"
        Me.picSL012_p1c.Size = New System.Drawing.Size(25, 4)
        Me.picSL012_p1c.TabIndex = 293
        Me.picSL012_p1c.TabStop = False
        '
        'picSL012_p1a
        '
        Me.picSL012_p1a.Image = CType(resources.GetObject("picSL012_p1a.Image"), System.Drawing.Image)
        Me.picSL012_p1a.Location = New System.Drawing.Point(-1, 1017)
        Me.picSL012_p1a.Name = "picSL012_p1a"
        Me.picSL012_p1a.Size = New System.Drawing.Size(25, 4)
        Me.picSL012_p1a.TabIndex = 292
        Me.picSL012_p1a.TabStop = False
        '
        'picSL011_p1c
        '
        Me.picSL011_p1c.Image = CType(resources.GetObject("picSL011_p1c.Image"), System.Drawing.Image)
        Me.picSL011_p1c.Location = New System.Drawing.Point(33, 1009)
        Me.picSL011_p1c.Name = "picSL011_p1c"
        Me.picSL011_p1c.Size = New System.Drawing.Size(25, 4)
        Me.picSL011_p1c.TabIndex = 291
        Me.picSL011_p1c.TabStop = False
        '
        'picSL011_p1a
        '
        Me.picSL011_p1a.Image = CType(resources.GetObject("picSL011_p1a.Image"), System.Drawing.Image)
        Me.picSL011_p1a.Location = New System.Drawing.Point(-1, 1009)
        Me.picSL011_p1a.Name = "picSL011_p1a"
        Me.picSL011_p1a.Size = New System.Drawing.Size(25, 4)
        Me.picSL011_p1a.TabIndex = 290
        Me.picSL011_p1a.TabStop = False
        '
        'picSL010_p1c
        '
        Me.picSL010_p1c.Image = CType(resources.GetObject("picSL010_p1c.Image"), System.Drawing.Image)
        Me.picSL010_p1c.Location = New System.Drawing.Point(33, 1001)
        Me.picSL010_p1c.Name = "picSL010_p1c"
        Me.picSL010_p1c.Size = New System.Drawing.Size(25, 4)
        Me.picSL010_p1c.TabIndex = 289
        Me.picSL010_p1c.TabStop = False
        '
        'picSL010_p1a
        '
        Me.picSL010_p1a.Image = CType(resources.GetObject("picSL010_p1a.Image"), System.Drawing.Image)
        Me.picSL010_p1a.Location = New System.Drawing.Point(-1, 1001)
        Me.picSL010_p1a.Name = "picSL010_p1a"
        Me.picSL010_p1a.Size = New System.Drawing.Size(25, 4)
        Me.picSL010_p1a.TabIndex = 288
        Me.picSL010_p1a.TabStop = False
        '
        'picSL009_p1c
        '
        Me.picSL009_p1c.Image = CType(resources.GetObject("picSL009_p1c.Image"), System.Drawing.Image)
        Me.picSL009_p1c.Location = New System.Drawing.Point(33, 993)
        Me.picSL009_p1c.Name = "picSL009_p1c"
        Me.picSL009_p1c.Size = New System.Drawing.Size(25, 4)
        Me.picSL009_p1c.TabIndex = 287
        Me.picSL009_p1c.TabStop = False
        '
        'picSL009_p1a
        '
        Me.picSL009_p1a.Image = CType(resources.GetObject("picSL009_p1a.Image"), System.Drawing.Image)
        Me.picSL009_p1a.Location = New System.Drawing.Point(-1, 993)
        Me.picSL009_p1a.Name = "picSL009_p1a"
        Me.picSL009_p1a.Size = New System.Drawing.Size(25, 4)
        Me.picSL009_p1a.TabIndex = 286
        Me.picSL009_p1a.TabStop = False
        '
        'pic機関車c
        '
        Me.pic機関車c.BackColor = System.Drawing.Color.White
        Me.pic機関車c.Location = New System.Drawing.Point(301, 417)
        Me.pic機関車c.Name = "pic機関車c"
        Me.pic機関車c.Size = New System.Drawing.Size(375, 100)
        Me.pic機関車c.TabIndex = 321
        Me.pic機関車c.TabStop = False
        '
        'picSLc12
        '
        Me.picSLc12.Location = New System.Drawing.Point(266, 416)
        Me.picSLc12.Name = "picSLc12"
        Me.picSLc12.Size = New System.Drawing.Size(375, 100)
        Me.picSLc12.TabIndex = 320
        Me.picSLc12.TabStop = False
        '
        'picSLc11
        '
        Me.picSLc11.Location = New System.Drawing.Point(239, 416)
        Me.picSLc11.Name = "picSLc11"
        Me.picSLc11.Size = New System.Drawing.Size(375, 100)
        Me.picSLc11.TabIndex = 319
        Me.picSLc11.TabStop = False
        '
        'picSLc10
        '
        Me.picSLc10.Location = New System.Drawing.Point(217, 416)
        Me.picSLc10.Name = "picSLc10"
        Me.picSLc10.Size = New System.Drawing.Size(375, 100)
        Me.picSLc10.TabIndex = 318
        Me.picSLc10.TabStop = False
        '
        'picSLc09
        '
        Me.picSLc09.Location = New System.Drawing.Point(191, 416)
        Me.picSLc09.Name = "picSLc09"
        Me.picSLc09.Size = New System.Drawing.Size(375, 100)
        Me.picSLc09.TabIndex = 317
        Me.picSLc09.TabStop = False
        '
        'picSLc08
        '
        Me.picSLc08.Location = New System.Drawing.Point(171, 416)
        Me.picSLc08.Name = "picSLc08"
        Me.picSLc08.Size = New System.Drawing.Size(375, 100)
        Me.picSLc08.TabIndex = 316
        Me.picSLc08.TabStop = False
        '
        'picSLc07
        '
        Me.picSLc07.Location = New System.Drawing.Point(149, 416)
        Me.picSLc07.Name = "picSLc07"
        Me.picSLc07.Size = New System.Drawing.Size(375, 100)
        Me.picSLc07.TabIndex = 315
        Me.picSLc07.TabStop = False
        '
        'picSLc06
        '
        Me.picSLc06.Location = New System.Drawing.Point(125, 416)
        Me.picSLc06.Name = "picSLc06"
        Me.picSLc06.Size = New System.Drawing.Size(375, 100)
        Me.picSLc06.TabIndex = 314
        Me.picSLc06.TabStop = False
        '
        'picSLc05
        '
        Me.picSLc05.Location = New System.Drawing.Point(101, 416)
        Me.picSLc05.Name = "picSLc05"
        Me.picSLc05.Size = New System.Drawing.Size(375, 100)
        Me.picSLc05.TabIndex = 313
        Me.picSLc05.TabStop = False
        '
        'picSLc04
        '
        Me.picSLc04.Location = New System.Drawing.Point(82, 416)
        Me.picSLc04.Name = "picSLc04"
        Me.picSLc04.Size = New System.Drawing.Size(375, 100)
        Me.picSLc04.TabIndex = 312
        Me.picSLc04.TabStop = False
        '
        'picSLc03
        '
        Me.picSLc03.Location = New System.Drawing.Point(57, 416)
        Me.picSLc03.Name = "picSLc03"
        Me.picSLc03.Size = New System.Drawing.Size(375, 100)
        Me.picSLc03.TabIndex = 311
        Me.picSLc03.TabStop = False
        '
        'picSLc02
        '
        Me.picSLc02.Location = New System.Drawing.Point(32, 416)
        Me.picSLc02.Name = "picSLc02"
        Me.picSLc02.Size = New System.Drawing.Size(375, 100)
        Me.picSLc02.TabIndex = 310
        Me.picSLc02.TabStop = False
        '
        'picSLc01
        '
        Me.picSLc01.Location = New System.Drawing.Point(10, 416)
        Me.picSLc01.Name = "picSLc01"
        Me.picSLc01.Size = New System.Drawing.Size(375, 100)
        Me.picSLc01.TabIndex = 309
        Me.picSLc01.TabStop = False
        '
        'picSLc
        '
        Me.picSLc.BackColor = System.Drawing.Color.White
        Me.picSLc.Image = CType(resources.GetObject("picSLc.Image"), System.Drawing.Image)
        Me.picSLc.Location = New System.Drawing.Point(0, 416)
        Me.picSLc.Name = "picSLc"
        Me.picSLc.Size = New System.Drawing.Size(375, 100)
        Me.picSLc.TabIndex = 308
        Me.picSLc.TabStop = False
        '
        'pic機関車b
        '
        Me.pic機関車b.BackColor = System.Drawing.Color.White
        Me.pic機関車b.Location = New System.Drawing.Point(301, 448)
        Me.pic機関車b.Name = "pic機関車b"
        Me.pic機関車b.Size = New System.Drawing.Size(375, 100)
        Me.pic機関車b.TabIndex = 335
        Me.pic機関車b.TabStop = False
        '
        'picSLb12
        '
        Me.picSLb12.Location = New System.Drawing.Point(266, 448)
        Me.picSLb12.Name = "picSLb12"
        Me.picSLb12.Size = New System.Drawing.Size(375, 100)
        Me.picSLb12.TabIndex = 334
        Me.picSLb12.TabStop = False
        '
        'picSLb11
        '
        Me.picSLb11.Location = New System.Drawing.Point(239, 448)
        Me.picSLb11.Name = "picSLb11"
        Me.picSLb11.Size = New System.Drawing.Size(375, 100)
        Me.picSLb11.TabIndex = 333
        Me.picSLb11.TabStop = False
        '
        'picSLb10
        '
        Me.picSLb10.Location = New System.Drawing.Point(217, 448)
        Me.picSLb10.Name = "picSLb10"
        Me.picSLb10.Size = New System.Drawing.Size(375, 100)
        Me.picSLb10.TabIndex = 332
        Me.picSLb10.TabStop = False
        '
        'picSLb09
        '
        Me.picSLb09.Location = New System.Drawing.Point(191, 448)
        Me.picSLb09.Name = "picSLb09"
        Me.picSLb09.Size = New System.Drawing.Size(375, 100)
        Me.picSLb09.TabIndex = 331
        Me.picSLb09.TabStop = False
        '
        'picSLb08
        '
        Me.picSLb08.Location = New System.Drawing.Point(171, 448)
        Me.picSLb08.Name = "picSLb08"
        Me.picSLb08.Size = New System.Drawing.Size(375, 100)
        Me.picSLb08.TabIndex = 330
        Me.picSLb08.TabStop = False
        '
        'picSLb07
        '
        Me.picSLb07.Location = New System.Drawing.Point(149, 448)
        Me.picSLb07.Name = "picSLb07"
        Me.picSLb07.Size = New System.Drawing.Size(375, 100)
        Me.picSLb07.TabIndex = 329
        Me.picSLb07.TabStop = False
        '
        'picSLb06
        '
        Me.picSLb06.Location = New System.Drawing.Point(125, 448)
        Me.picSLb06.Name = "picSLb06"
        Me.picSLb06.Size = New System.Drawing.Size(375, 100)
        Me.picSLb06.TabIndex = 328
        Me.picSLb06.TabStop = False
        '
        'picSLb05
        '
        Me.picSLb05.Location = New System.Drawing.Point(101, 448)
        Me.picSLb05.Name = "picSLb05"
        Me.picSLb05.Size = New System.Drawing.Size(375, 100)
        Me.picSLb05.TabIndex = 327
        Me.picSLb05.TabStop = False
        '
        'picSLb04
        '
        Me.picSLb04.Location = New System.Drawing.Point(82, 448)
        Me.picSLb04.Name = "picSLb04"
        Me.picSLb04.Size = New System.Drawing.Size(375, 100)
        Me.picSLb04.TabIndex = 326
        Me.picSLb04.TabStop = False
        '
        'picSLb03
        '
        Me.picSLb03.Location = New System.Drawing.Point(57, 448)
        Me.picSLb03.Name = "picSLb03"
        Me.picSLb03.Size = New System.Drawing.Size(375, 100)
        Me.picSLb03.TabIndex = 325
        Me.picSLb03.TabStop = False
        '
        'picSLb02
        '
        Me.picSLb02.Location = New System.Drawing.Point(32, 448)
        Me.picSLb02.Name = "picSLb02"
        Me.picSLb02.Size = New System.Drawing.Size(375, 100)
        Me.picSLb02.TabIndex = 324
        Me.picSLb02.TabStop = False
        '
        'picSLb01
        '
        Me.picSLb01.Location = New System.Drawing.Point(10, 448)
        Me.picSLb01.Name = "picSLb01"
        Me.picSLb01.Size = New System.Drawing.Size(375, 100)
        Me.picSLb01.TabIndex = 323
        Me.picSLb01.TabStop = False
        '
        'picSLb
        '
        Me.picSLb.BackColor = System.Drawing.Color.White
        Me.picSLb.Image = CType(resources.GetObject("picSLb.Image"), System.Drawing.Image)
        Me.picSLb.Location = New System.Drawing.Point(0, 448)
        Me.picSLb.Name = "picSLb"
        Me.picSLb.Size = New System.Drawing.Size(375, 100)
        Me.picSLb.TabIndex = 322
        Me.picSLb.TabStop = False
        '
        'picSL000_p1c
        '
        Me.picSL000_p1c.Location = New System.Drawing.Point(33, 920)
        Me.picSL000_p1c.Name = "picSL000_p1c"
        Me.picSL000_p1c.Size = New System.Drawing.Size(25, 4)
        Me.picSL000_p1c.TabIndex = 337
        Me.picSL000_p1c.TabStop = False
        '
        'picSL000_p1a
        '
        Me.picSL000_p1a.Location = New System.Drawing.Point(0, 920)
        Me.picSL000_p1a.Name = "picSL000_p1a"
        Me.picSL000_p1a.Size = New System.Drawing.Size(25, 4)
        Me.picSL000_p1a.TabIndex = 336
        Me.picSL000_p1a.TabStop = False
        '
        'picSL000_p2
        '
        Me.picSL000_p2.Location = New System.Drawing.Point(0, 814)
        Me.picSL000_p2.Name = "picSL000_p2"
        Me.picSL000_p2.Size = New System.Drawing.Size(115, 31)
        Me.picSL000_p2.TabIndex = 338
        Me.picSL000_p2.TabStop = False
        '
        'pic機関車正面_Ｃ６２
        '
        Me.pic機関車正面_Ｃ６２.Image = CType(resources.GetObject("pic機関車正面_Ｃ６２.Image"), System.Drawing.Image)
        Me.pic機関車正面_Ｃ６２.Location = New System.Drawing.Point(1313, 694)
        Me.pic機関車正面_Ｃ６２.Name = "pic機関車正面_Ｃ６２"
        Me.pic機関車正面_Ｃ６２.Size = New System.Drawing.Size(57, 81)
        Me.pic機関車正面_Ｃ６２.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic機関車正面_Ｃ６２.TabIndex = 339
        Me.pic機関車正面_Ｃ６２.TabStop = False
        '
        'pic機関車正面_英国型
        '
        Me.pic機関車正面_英国型.Image = CType(resources.GetObject("pic機関車正面_英国型.Image"), System.Drawing.Image)
        Me.pic機関車正面_英国型.Location = New System.Drawing.Point(1376, 694)
        Me.pic機関車正面_英国型.Name = "pic機関車正面_英国型"
        Me.pic機関車正面_英国型.Size = New System.Drawing.Size(57, 81)
        Me.pic機関車正面_英国型.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic機関車正面_英国型.TabIndex = 340
        Me.pic機関車正面_英国型.TabStop = False
        '
        'pic機関車正面_米国型
        '
        Me.pic機関車正面_米国型.Image = CType(resources.GetObject("pic機関車正面_米国型.Image"), System.Drawing.Image)
        Me.pic機関車正面_米国型.Location = New System.Drawing.Point(1439, 694)
        Me.pic機関車正面_米国型.Name = "pic機関車正面_米国型"
        Me.pic機関車正面_米国型.Size = New System.Drawing.Size(57, 81)
        Me.pic機関車正面_米国型.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic機関車正面_米国型.TabIndex = 341
        Me.pic機関車正面_米国型.TabStop = False
        '
        'pic保線車Ｅ
        '
        Me.pic保線車Ｅ.BackColor = System.Drawing.Color.White
        Me.pic保線車Ｅ.Image = CType(resources.GetObject("pic保線車Ｅ.Image"), System.Drawing.Image)
        Me.pic保線車Ｅ.Location = New System.Drawing.Point(653, 1009)
        Me.pic保線車Ｅ.Name = "pic保線車Ｅ"
        Me.pic保線車Ｅ.Size = New System.Drawing.Size(359, 100)
        Me.pic保線車Ｅ.TabIndex = 344
        Me.pic保線車Ｅ.TabStop = False
        '
        'pic保線車Ｄ
        '
        Me.pic保線車Ｄ.BackColor = System.Drawing.Color.White
        Me.pic保線車Ｄ.Image = CType(resources.GetObject("pic保線車Ｄ.Image"), System.Drawing.Image)
        Me.pic保線車Ｄ.Location = New System.Drawing.Point(559, 1009)
        Me.pic保線車Ｄ.Name = "pic保線車Ｄ"
        Me.pic保線車Ｄ.Size = New System.Drawing.Size(159, 100)
        Me.pic保線車Ｄ.TabIndex = 343
        Me.pic保線車Ｄ.TabStop = False
        '
        'pic保線車Ａ
        '
        Me.pic保線車Ａ.BackColor = System.Drawing.Color.White
        Me.pic保線車Ａ.Image = CType(resources.GetObject("pic保線車Ａ.Image"), System.Drawing.Image)
        Me.pic保線車Ａ.Location = New System.Drawing.Point(239, 1005)
        Me.pic保線車Ａ.Name = "pic保線車Ａ"
        Me.pic保線車Ａ.Size = New System.Drawing.Size(143, 100)
        Me.pic保線車Ａ.TabIndex = 342
        Me.pic保線車Ａ.TabStop = False
        '
        'pic機関車正面_保線車
        '
        Me.pic機関車正面_保線車.Image = CType(resources.GetObject("pic機関車正面_保線車.Image"), System.Drawing.Image)
        Me.pic機関車正面_保線車.Location = New System.Drawing.Point(1882, 694)
        Me.pic機関車正面_保線車.Name = "pic機関車正面_保線車"
        Me.pic機関車正面_保線車.Size = New System.Drawing.Size(57, 81)
        Me.pic機関車正面_保線車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic機関車正面_保線車.TabIndex = 345
        Me.pic機関車正面_保線車.TabStop = False
        '
        'pic機関車正面_内燃
        '
        Me.pic機関車正面_内燃.Image = CType(resources.GetObject("pic機関車正面_内燃.Image"), System.Drawing.Image)
        Me.pic機関車正面_内燃.Location = New System.Drawing.Point(1502, 694)
        Me.pic機関車正面_内燃.Name = "pic機関車正面_内燃"
        Me.pic機関車正面_内燃.Size = New System.Drawing.Size(57, 81)
        Me.pic機関車正面_内燃.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic機関車正面_内燃.TabIndex = 346
        Me.pic機関車正面_内燃.TabStop = False
        '
        'pic機関車正面_電気
        '
        Me.pic機関車正面_電気.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pic機関車正面_電気.Location = New System.Drawing.Point(1565, 694)
        Me.pic機関車正面_電気.Name = "pic機関車正面_電気"
        Me.pic機関車正面_電気.Size = New System.Drawing.Size(57, 81)
        Me.pic機関車正面_電気.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic機関車正面_電気.TabIndex = 347
        Me.pic機関車正面_電気.TabStop = False
        '
        'pic機関車正面_新幹線
        '
        Me.pic機関車正面_新幹線.Image = CType(resources.GetObject("pic機関車正面_新幹線.Image"), System.Drawing.Image)
        Me.pic機関車正面_新幹線.Location = New System.Drawing.Point(1756, 694)
        Me.pic機関車正面_新幹線.Name = "pic機関車正面_新幹線"
        Me.pic機関車正面_新幹線.Size = New System.Drawing.Size(57, 81)
        Me.pic機関車正面_新幹線.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic機関車正面_新幹線.TabIndex = 348
        Me.pic機関車正面_新幹線.TabStop = False
        '
        'pic機関車正面_こだま
        '
        Me.pic機関車正面_こだま.Image = CType(resources.GetObject("pic機関車正面_こだま.Image"), System.Drawing.Image)
        Me.pic機関車正面_こだま.Location = New System.Drawing.Point(1692, 694)
        Me.pic機関車正面_こだま.Name = "pic機関車正面_こだま"
        Me.pic機関車正面_こだま.Size = New System.Drawing.Size(57, 81)
        Me.pic機関車正面_こだま.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic機関車正面_こだま.TabIndex = 349
        Me.pic機関車正面_こだま.TabStop = False
        '
        'picDD00
        '
        Me.picDD00.Image = CType(resources.GetObject("picDD00.Image"), System.Drawing.Image)
        Me.picDD00.Location = New System.Drawing.Point(200, 694)
        Me.picDD00.Name = "picDD00"
        Me.picDD00.Size = New System.Drawing.Size(243, 100)
        Me.picDD00.TabIndex = 350
        Me.picDD00.TabStop = False
        '
        'picED00
        '
        Me.picED00.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.picED00.Location = New System.Drawing.Point(272, 694)
        Me.picED00.Name = "picED00"
        Me.picED00.Size = New System.Drawing.Size(286, 100)
        Me.picED00.TabIndex = 351
        Me.picED00.TabStop = False
        '
        'pic新幹線Ａ
        '
        Me.pic新幹線Ａ.BackColor = System.Drawing.Color.White
        Me.pic新幹線Ａ.Image = CType(resources.GetObject("pic新幹線Ａ.Image"), System.Drawing.Image)
        Me.pic新幹線Ａ.Location = New System.Drawing.Point(1187, 447)
        Me.pic新幹線Ａ.Name = "pic新幹線Ａ"
        Me.pic新幹線Ａ.Size = New System.Drawing.Size(500, 100)
        Me.pic新幹線Ａ.TabIndex = 352
        Me.pic新幹線Ａ.TabStop = False
        '
        'pic新幹線Ｂ
        '
        Me.pic新幹線Ｂ.BackColor = System.Drawing.Color.White
        Me.pic新幹線Ｂ.Image = CType(resources.GetObject("pic新幹線Ｂ.Image"), System.Drawing.Image)
        Me.pic新幹線Ｂ.Location = New System.Drawing.Point(1208, 450)
        Me.pic新幹線Ｂ.Name = "pic新幹線Ｂ"
        Me.pic新幹線Ｂ.Size = New System.Drawing.Size(500, 100)
        Me.pic新幹線Ｂ.TabIndex = 353
        Me.pic新幹線Ｂ.TabStop = False
        '
        'pic新幹線Ｃ
        '
        Me.pic新幹線Ｃ.BackColor = System.Drawing.Color.White
        Me.pic新幹線Ｃ.Image = CType(resources.GetObject("pic新幹線Ｃ.Image"), System.Drawing.Image)
        Me.pic新幹線Ｃ.Location = New System.Drawing.Point(1231, 458)
        Me.pic新幹線Ｃ.Name = "pic新幹線Ｃ"
        Me.pic新幹線Ｃ.Size = New System.Drawing.Size(500, 100)
        Me.pic新幹線Ｃ.TabIndex = 354
        Me.pic新幹線Ｃ.TabStop = False
        '
        'pic新幹線Ｄ
        '
        Me.pic新幹線Ｄ.BackColor = System.Drawing.Color.White
        Me.pic新幹線Ｄ.Image = CType(resources.GetObject("pic新幹線Ｄ.Image"), System.Drawing.Image)
        Me.pic新幹線Ｄ.Location = New System.Drawing.Point(1249, 470)
        Me.pic新幹線Ｄ.Name = "pic新幹線Ｄ"
        Me.pic新幹線Ｄ.Size = New System.Drawing.Size(500, 100)
        Me.pic新幹線Ｄ.TabIndex = 355
        Me.pic新幹線Ｄ.TabStop = False
        '
        'pic新幹線Ｅ
        '
        Me.pic新幹線Ｅ.BackColor = System.Drawing.Color.White
        Me.pic新幹線Ｅ.Image = CType(resources.GetObject("pic新幹線Ｅ.Image"), System.Drawing.Image)
        Me.pic新幹線Ｅ.Location = New System.Drawing.Point(1267, 478)
        Me.pic新幹線Ｅ.Name = "pic新幹線Ｅ"
        Me.pic新幹線Ｅ.Size = New System.Drawing.Size(500, 100)
        Me.pic新幹線Ｅ.TabIndex = 356
        Me.pic新幹線Ｅ.TabStop = False
        '
        'picこだまＡ
        '
        Me.picこだまＡ.BackColor = System.Drawing.Color.White
        Me.picこだまＡ.Image = CType(resources.GetObject("picこだまＡ.Image"), System.Drawing.Image)
        Me.picこだまＡ.Location = New System.Drawing.Point(1359, 564)
        Me.picこだまＡ.Name = "picこだまＡ"
        Me.picこだまＡ.Size = New System.Drawing.Size(504, 100)
        Me.picこだまＡ.TabIndex = 357
        Me.picこだまＡ.TabStop = False
        '
        'picこだまＢ
        '
        Me.picこだまＢ.BackColor = System.Drawing.Color.White
        Me.picこだまＢ.Image = CType(resources.GetObject("picこだまＢ.Image"), System.Drawing.Image)
        Me.picこだまＢ.Location = New System.Drawing.Point(1378, 573)
        Me.picこだまＢ.Name = "picこだまＢ"
        Me.picこだまＢ.Size = New System.Drawing.Size(508, 100)
        Me.picこだまＢ.TabIndex = 358
        Me.picこだまＢ.TabStop = False
        '
        'picこだまＣ
        '
        Me.picこだまＣ.BackColor = System.Drawing.Color.White
        Me.picこだまＣ.Image = CType(resources.GetObject("picこだまＣ.Image"), System.Drawing.Image)
        Me.picこだまＣ.Location = New System.Drawing.Point(1400, 585)
        Me.picこだまＣ.Name = "picこだまＣ"
        Me.picこだまＣ.Size = New System.Drawing.Size(507, 100)
        Me.picこだまＣ.TabIndex = 359
        Me.picこだまＣ.TabStop = False
        '
        'picこだまＤ
        '
        Me.picこだまＤ.BackColor = System.Drawing.Color.White
        Me.picこだまＤ.Image = CType(resources.GetObject("picこだまＤ.Image"), System.Drawing.Image)
        Me.picこだまＤ.Location = New System.Drawing.Point(1423, 615)
        Me.picこだまＤ.Name = "picこだまＤ"
        Me.picこだまＤ.Size = New System.Drawing.Size(508, 100)
        Me.picこだまＤ.TabIndex = 360
        Me.picこだまＤ.TabStop = False
        '
        'picこだまＥ
        '
        Me.picこだまＥ.BackColor = System.Drawing.Color.White
        Me.picこだまＥ.Image = CType(resources.GetObject("picこだまＥ.Image"), System.Drawing.Image)
        Me.picこだまＥ.Location = New System.Drawing.Point(1444, 647)
        Me.picこだまＥ.Name = "picこだまＥ"
        Me.picこだまＥ.Size = New System.Drawing.Size(504, 100)
        Me.picこだまＥ.TabIndex = 361
        Me.picこだまＥ.TabStop = False
        '
        'picリニアＣ
        '
        Me.picリニアＣ.BackColor = System.Drawing.Color.White
        Me.picリニアＣ.Image = CType(resources.GetObject("picリニアＣ.Image"), System.Drawing.Image)
        Me.picリニアＣ.Location = New System.Drawing.Point(1493, 447)
        Me.picリニアＣ.Name = "picリニアＣ"
        Me.picリニアＣ.Size = New System.Drawing.Size(700, 100)
        Me.picリニアＣ.TabIndex = 364
        Me.picリニアＣ.TabStop = False
        '
        'picリニアＢ
        '
        Me.picリニアＢ.BackColor = System.Drawing.Color.White
        Me.picリニアＢ.Image = CType(resources.GetObject("picリニアＢ.Image"), System.Drawing.Image)
        Me.picリニアＢ.InitialImage = CType(resources.GetObject("picリニアＢ.InitialImage"), System.Drawing.Image)
        Me.picリニアＢ.Location = New System.Drawing.Point(1471, 438)
        Me.picリニアＢ.Name = "picリニアＢ"
        Me.picリニアＢ.Size = New System.Drawing.Size(500, 100)
        Me.picリニアＢ.TabIndex = 363
        Me.picリニアＢ.TabStop = False
        '
        'picリニアＡ
        '
        Me.picリニアＡ.BackColor = System.Drawing.Color.White
        Me.picリニアＡ.Image = CType(resources.GetObject("picリニアＡ.Image"), System.Drawing.Image)
        Me.picリニアＡ.Location = New System.Drawing.Point(1455, 428)
        Me.picリニアＡ.Name = "picリニアＡ"
        Me.picリニアＡ.Size = New System.Drawing.Size(700, 100)
        Me.picリニアＡ.TabIndex = 362
        Me.picリニアＡ.TabStop = False
        '
        'pic保線車Ｂ
        '
        Me.pic保線車Ｂ.BackColor = System.Drawing.Color.White
        Me.pic保線車Ｂ.Image = CType(resources.GetObject("pic保線車Ｂ.Image"), System.Drawing.Image)
        Me.pic保線車Ｂ.Location = New System.Drawing.Point(345, 974)
        Me.pic保線車Ｂ.Name = "pic保線車Ｂ"
        Me.pic保線車Ｂ.Size = New System.Drawing.Size(307, 100)
        Me.pic保線車Ｂ.TabIndex = 365
        Me.pic保線車Ｂ.TabStop = False
        '
        'pic保線車Ｃ
        '
        Me.pic保線車Ｃ.BackColor = System.Drawing.Color.White
        Me.pic保線車Ｃ.Image = CType(resources.GetObject("pic保線車Ｃ.Image"), System.Drawing.Image)
        Me.pic保線車Ｃ.Location = New System.Drawing.Point(404, 993)
        Me.pic保線車Ｃ.Name = "pic保線車Ｃ"
        Me.pic保線車Ｃ.Size = New System.Drawing.Size(334, 100)
        Me.pic保線車Ｃ.TabIndex = 366
        Me.pic保線車Ｃ.TabStop = False
        '
        'pic機関車正面_リニア
        '
        Me.pic機関車正面_リニア.Image = CType(resources.GetObject("pic機関車正面_リニア.Image"), System.Drawing.Image)
        Me.pic機関車正面_リニア.Location = New System.Drawing.Point(1819, 694)
        Me.pic機関車正面_リニア.Name = "pic機関車正面_リニア"
        Me.pic機関車正面_リニア.Size = New System.Drawing.Size(57, 81)
        Me.pic機関車正面_リニア.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic機関車正面_リニア.TabIndex = 367
        Me.pic機関車正面_リニア.TabStop = False
        '
        'picゆふいんの森Ｄ
        '
        Me.picゆふいんの森Ｄ.BackColor = System.Drawing.Color.White
        Me.picゆふいんの森Ｄ.Image = CType(resources.GetObject("picゆふいんの森Ｄ.Image"), System.Drawing.Image)
        Me.picゆふいんの森Ｄ.Location = New System.Drawing.Point(1586, 498)
        Me.picゆふいんの森Ｄ.Name = "picゆふいんの森Ｄ"
        Me.picゆふいんの森Ｄ.Size = New System.Drawing.Size(537, 100)
        Me.picゆふいんの森Ｄ.TabIndex = 371
        Me.picゆふいんの森Ｄ.TabStop = False
        '
        'picゆふいんの森Ｃ
        '
        Me.picゆふいんの森Ｃ.BackColor = System.Drawing.Color.White
        Me.picゆふいんの森Ｃ.Image = CType(resources.GetObject("picゆふいんの森Ｃ.Image"), System.Drawing.Image)
        Me.picゆふいんの森Ｃ.Location = New System.Drawing.Point(1565, 491)
        Me.picゆふいんの森Ｃ.Name = "picゆふいんの森Ｃ"
        Me.picゆふいんの森Ｃ.Size = New System.Drawing.Size(543, 100)
        Me.picゆふいんの森Ｃ.TabIndex = 370
        Me.picゆふいんの森Ｃ.TabStop = False
        '
        'picゆふいんの森Ｂ
        '
        Me.picゆふいんの森Ｂ.BackColor = System.Drawing.Color.White
        Me.picゆふいんの森Ｂ.Image = CType(resources.GetObject("picゆふいんの森Ｂ.Image"), System.Drawing.Image)
        Me.picゆふいんの森Ｂ.Location = New System.Drawing.Point(1548, 483)
        Me.picゆふいんの森Ｂ.Name = "picゆふいんの森Ｂ"
        Me.picゆふいんの森Ｂ.Size = New System.Drawing.Size(543, 100)
        Me.picゆふいんの森Ｂ.TabIndex = 369
        Me.picゆふいんの森Ｂ.TabStop = False
        '
        'picゆふいんの森Ａ
        '
        Me.picゆふいんの森Ａ.BackColor = System.Drawing.Color.White
        Me.picゆふいんの森Ａ.Image = CType(resources.GetObject("picゆふいんの森Ａ.Image"), System.Drawing.Image)
        Me.picゆふいんの森Ａ.Location = New System.Drawing.Point(1529, 474)
        Me.picゆふいんの森Ａ.Name = "picゆふいんの森Ａ"
        Me.picゆふいんの森Ａ.Size = New System.Drawing.Size(543, 100)
        Me.picゆふいんの森Ａ.TabIndex = 368
        Me.picゆふいんの森Ａ.TabStop = False
        '
        'pic機関車正面_ゆふいんの森
        '
        Me.pic機関車正面_ゆふいんの森.Image = CType(resources.GetObject("pic機関車正面_ゆふいんの森.Image"), System.Drawing.Image)
        Me.pic機関車正面_ゆふいんの森.Location = New System.Drawing.Point(1628, 694)
        Me.pic機関車正面_ゆふいんの森.Name = "pic機関車正面_ゆふいんの森"
        Me.pic機関車正面_ゆふいんの森.Size = New System.Drawing.Size(57, 81)
        Me.pic機関車正面_ゆふいんの森.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic機関車正面_ゆふいんの森.TabIndex = 372
        Me.pic機関車正面_ゆふいんの森.TabStop = False
        '
        'picED0R
        '
        Me.picED0R.Image = CType(resources.GetObject("picED0R.Image"), System.Drawing.Image)
        Me.picED0R.Location = New System.Drawing.Point(338, 694)
        Me.picED0R.Name = "picED0R"
        Me.picED0R.Size = New System.Drawing.Size(286, 100)
        Me.picED0R.TabIndex = 373
        Me.picED0R.TabStop = False
        '
        'picED0G
        '
        Me.picED0G.Image = CType(resources.GetObject("picED0G.Image"), System.Drawing.Image)
        Me.picED0G.Location = New System.Drawing.Point(404, 694)
        Me.picED0G.Name = "picED0G"
        Me.picED0G.Size = New System.Drawing.Size(286, 100)
        Me.picED0G.TabIndex = 374
        Me.picED0G.TabStop = False
        '
        'picED0B
        '
        Me.picED0B.Image = CType(resources.GetObject("picED0B.Image"), System.Drawing.Image)
        Me.picED0B.Location = New System.Drawing.Point(471, 694)
        Me.picED0B.Name = "picED0B"
        Me.picED0B.Size = New System.Drawing.Size(286, 100)
        Me.picED0B.TabIndex = 375
        Me.picED0B.TabStop = False
        '
        'pic機関車正面_電気R
        '
        Me.pic機関車正面_電気R.Image = CType(resources.GetObject("pic機関車正面_電気R.Image"), System.Drawing.Image)
        Me.pic機関車正面_電気R.Location = New System.Drawing.Point(1550, 685)
        Me.pic機関車正面_電気R.Name = "pic機関車正面_電気R"
        Me.pic機関車正面_電気R.Size = New System.Drawing.Size(57, 81)
        Me.pic機関車正面_電気R.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic機関車正面_電気R.TabIndex = 376
        Me.pic機関車正面_電気R.TabStop = False
        '
        'pic乗客左00
        '
        Me.pic乗客左00.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左00.Image = CType(resources.GetObject("pic乗客左00.Image"), System.Drawing.Image)
        Me.pic乗客左00.Location = New System.Drawing.Point(1455, 406)
        Me.pic乗客左00.Name = "pic乗客左00"
        Me.pic乗客左00.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左00.TabIndex = 382
        Me.pic乗客左00.TabStop = False
        '
        'pic乗客左01
        '
        Me.pic乗客左01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左01.Image = CType(resources.GetObject("pic乗客左01.Image"), System.Drawing.Image)
        Me.pic乗客左01.Location = New System.Drawing.Point(1468, 406)
        Me.pic乗客左01.Name = "pic乗客左01"
        Me.pic乗客左01.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左01.TabIndex = 383
        Me.pic乗客左01.TabStop = False
        '
        'pic乗客左02
        '
        Me.pic乗客左02.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左02.Image = CType(resources.GetObject("pic乗客左02.Image"), System.Drawing.Image)
        Me.pic乗客左02.Location = New System.Drawing.Point(1481, 406)
        Me.pic乗客左02.Name = "pic乗客左02"
        Me.pic乗客左02.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左02.TabIndex = 384
        Me.pic乗客左02.TabStop = False
        '
        'pic乗客左03
        '
        Me.pic乗客左03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左03.Image = CType(resources.GetObject("pic乗客左03.Image"), System.Drawing.Image)
        Me.pic乗客左03.Location = New System.Drawing.Point(1494, 406)
        Me.pic乗客左03.Name = "pic乗客左03"
        Me.pic乗客左03.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左03.TabIndex = 385
        Me.pic乗客左03.TabStop = False
        '
        'pic乗客左04
        '
        Me.pic乗客左04.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左04.Image = CType(resources.GetObject("pic乗客左04.Image"), System.Drawing.Image)
        Me.pic乗客左04.Location = New System.Drawing.Point(1507, 406)
        Me.pic乗客左04.Name = "pic乗客左04"
        Me.pic乗客左04.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左04.TabIndex = 386
        Me.pic乗客左04.TabStop = False
        '
        'pic乗客左09
        '
        Me.pic乗客左09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左09.Image = CType(resources.GetObject("pic乗客左09.Image"), System.Drawing.Image)
        Me.pic乗客左09.Location = New System.Drawing.Point(1572, 406)
        Me.pic乗客左09.Name = "pic乗客左09"
        Me.pic乗客左09.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左09.TabIndex = 391

    End Sub


End Class
