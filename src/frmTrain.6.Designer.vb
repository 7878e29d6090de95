Partial Class frmTrain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTrain))
        Me.pic乗客左09.TabStop = False
        '
        'pic乗客左08
        '
        Me.pic乗客左08.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左08.Image = CType(resources.GetObject("pic乗客左08.Image"), System.Drawing.Image)
        Me.pic乗客左08.Location = New System.Drawing.Point(1559, 406)
        Me.pic乗客左08.Name = "pic乗客左08"
        Me.pic乗客左08.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左08.TabIndex = 390
        Me.pic乗客左08.TabStop = False
        '
        'pic乗客左07
        '
        Me.pic乗客左07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左07.Image = CType(resources.GetObject("pic乗客左07.Image"), System.Drawing.Image)
        Me.pic乗客左07.Location = New System.Drawing.Point(1546, 406)
        Me.pic乗客左07.Name = "pic乗客左07"
        Me.pic乗客左07.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左07.TabIndex = 389
        Me.pic乗客左07.TabStop = False
        '
        'pic乗客左06
        '
        Me.pic乗客左06.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左06.Image = CType(resources.GetObject("pic乗客左06.Image"), System.Drawing.Image)
        Me.pic乗客左06.Location = New System.Drawing.Point(1533, 406)
        Me.pic乗客左06.Name = "pic乗客左06"
        Me.pic乗客左06.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左06.TabIndex = 388
        Me.pic乗客左06.TabStop = False
        '
        'pic乗客左05
        '
        Me.pic乗客左05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左05.Image = CType(resources.GetObject("pic乗客左05.Image"), System.Drawing.Image)
        Me.pic乗客左05.Location = New System.Drawing.Point(1520, 406)
        Me.pic乗客左05.Name = "pic乗客左05"
        Me.pic乗客左05.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左05.TabIndex = 387
        Me.pic乗客左05.TabStop = False
        '
        'pic乗客左19
        '
        Me.pic乗客左19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左19.Image = CType(resources.GetObject("pic乗客左19.Image"), System.Drawing.Image)
        Me.pic乗客左19.Location = New System.Drawing.Point(1703, 406)
        Me.pic乗客左19.Name = "pic乗客左19"
        Me.pic乗客左19.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左19.TabIndex = 401
        Me.pic乗客左19.TabStop = False
        '
        'pic乗客左18
        '
        Me.pic乗客左18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左18.Image = CType(resources.GetObject("pic乗客左18.Image"), System.Drawing.Image)
        Me.pic乗客左18.Location = New System.Drawing.Point(1690, 406)
        Me.pic乗客左18.Name = "pic乗客左18"
        Me.pic乗客左18.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左18.TabIndex = 400
        Me.pic乗客左18.TabStop = False
        '
        'pic乗客左17
        '
        Me.pic乗客左17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左17.Image = CType(resources.GetObject("pic乗客左17.Image"), System.Drawing.Image)
        Me.pic乗客左17.Location = New System.Drawing.Point(1677, 406)
        Me.pic乗客左17.Name = "pic乗客左17"
        Me.pic乗客左17.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左17.TabIndex = 399
        Me.pic乗客左17.TabStop = False
        '
        'pic乗客左16
        '
        Me.pic乗客左16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左16.Image = CType(resources.GetObject("pic乗客左16.Image"), System.Drawing.Image)
        Me.pic乗客左16.Location = New System.Drawing.Point(1664, 406)
        Me.pic乗客左16.Name = "pic乗客左16"
        Me.pic乗客左16.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左16.TabIndex = 398
        Me.pic乗客左16.TabStop = False
        '
        'pic乗客左15
        '
        Me.pic乗客左15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左15.Image = CType(resources.GetObject("pic乗客左15.Image"), System.Drawing.Image)
        Me.pic乗客左15.Location = New System.Drawing.Point(1651, 406)
        Me.pic乗客左15.Name = "pic乗客左15"
        Me.pic乗客左15.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左15.TabIndex = 397
        Me.pic乗客左15.TabStop = False
        '
        'pic乗客左14
        '
        Me.pic乗客左14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左14.Image = CType(resources.GetObject("pic乗客左14.Image"), System.Drawing.Image)
        Me.pic乗客左14.Location = New System.Drawing.Point(1638, 406)
        Me.pic乗客左14.Name = "pic乗客左14"
        Me.pic乗客左14.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左14.TabIndex = 396
        Me.pic乗客左14.TabStop = False
        '
        'pic乗客左13
        '
        Me.pic乗客左13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左13.Image = CType(resources.GetObject("pic乗客左13.Image"), System.Drawing.Image)
        Me.pic乗客左13.Location = New System.Drawing.Point(1625, 406)
        Me.pic乗客左13.Name = "pic乗客左13"
        Me.pic乗客左13.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左13.TabIndex = 395
        Me.pic乗客左13.TabStop = False
        '
        'pic乗客左12
        '
        Me.pic乗客左12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左12.Image = CType(resources.GetObject("pic乗客左12.Image"), System.Drawing.Image)
        Me.pic乗客左12.Location = New System.Drawing.Point(1612, 406)
        Me.pic乗客左12.Name = "pic乗客左12"
        Me.pic乗客左12.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左12.TabIndex = 394
        Me.pic乗客左12.TabStop = False
        '
        'pic乗客左11
        '
        Me.pic乗客左11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左11.Image = CType(resources.GetObject("pic乗客左11.Image"), System.Drawing.Image)
        Me.pic乗客左11.Location = New System.Drawing.Point(1599, 406)
        Me.pic乗客左11.Name = "pic乗客左11"
        Me.pic乗客左11.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左11.TabIndex = 393
        Me.pic乗客左11.TabStop = False
        '
        'pic乗客左10
        '
        Me.pic乗客左10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左10.Image = CType(resources.GetObject("pic乗客左10.Image"), System.Drawing.Image)
        Me.pic乗客左10.Location = New System.Drawing.Point(1586, 406)
        Me.pic乗客左10.Name = "pic乗客左10"
        Me.pic乗客左10.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左10.TabIndex = 392
        Me.pic乗客左10.TabStop = False
        '
        'pic乗客右19
        '
        Me.pic乗客右19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右19.Image = CType(resources.GetObject("pic乗客右19.Image"), System.Drawing.Image)
        Me.pic乗客右19.Location = New System.Drawing.Point(1703, 417)
        Me.pic乗客右19.Name = "pic乗客右19"
        Me.pic乗客右19.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右19.TabIndex = 441
        Me.pic乗客右19.TabStop = False
        '
        'pic乗客右18
        '
        Me.pic乗客右18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右18.Image = CType(resources.GetObject("pic乗客右18.Image"), System.Drawing.Image)
        Me.pic乗客右18.Location = New System.Drawing.Point(1690, 417)
        Me.pic乗客右18.Name = "pic乗客右18"
        Me.pic乗客右18.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右18.TabIndex = 440
        Me.pic乗客右18.TabStop = False
        '
        'pic乗客右17
        '
        Me.pic乗客右17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右17.Image = CType(resources.GetObject("pic乗客右17.Image"), System.Drawing.Image)
        Me.pic乗客右17.Location = New System.Drawing.Point(1677, 417)
        Me.pic乗客右17.Name = "pic乗客右17"
        Me.pic乗客右17.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右17.TabIndex = 439
        Me.pic乗客右17.TabStop = False
        '
        'pic乗客右16
        '
        Me.pic乗客右16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右16.Image = CType(resources.GetObject("pic乗客右16.Image"), System.Drawing.Image)
        Me.pic乗客右16.Location = New System.Drawing.Point(1664, 417)
        Me.pic乗客右16.Name = "pic乗客右16"
        Me.pic乗客右16.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右16.TabIndex = 438
        Me.pic乗客右16.TabStop = False
        '
        'pic乗客右15
        '
        Me.pic乗客右15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右15.Image = CType(resources.GetObject("pic乗客右15.Image"), System.Drawing.Image)
        Me.pic乗客右15.Location = New System.Drawing.Point(1651, 417)
        Me.pic乗客右15.Name = "pic乗客右15"
        Me.pic乗客右15.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右15.TabIndex = 437
        Me.pic乗客右15.TabStop = False
        '
        'pic乗客右14
        '
        Me.pic乗客右14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右14.Image = CType(resources.GetObject("pic乗客右14.Image"), System.Drawing.Image)
        Me.pic乗客右14.Location = New System.Drawing.Point(1638, 417)
        Me.pic乗客右14.Name = "pic乗客右14"
        Me.pic乗客右14.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右14.TabIndex = 436
        Me.pic乗客右14.TabStop = False
        '
        'pic乗客右13
        '
        Me.pic乗客右13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右13.Image = CType(resources.GetObject("pic乗客右13.Image"), System.Drawing.Image)
        Me.pic乗客右13.Location = New System.Drawing.Point(1625, 417)
        Me.pic乗客右13.Name = "pic乗客右13"
        Me.pic乗客右13.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右13.TabIndex = 435
        Me.pic乗客右13.TabStop = False
        '
        'pic乗客右12
        '
        Me.pic乗客右12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右12.Image = CType(resources.GetObject("pic乗客右12.Image"), System.Drawing.Image)
        Me.pic乗客右12.Location = New System.Drawing.Point(1612, 417)
        Me.pic乗客右12.Name = "pic乗客右12"
        Me.pic乗客右12.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右12.TabIndex = 434
        Me.pic乗客右12.TabStop = False
        '
        'pic乗客右11
        '
        Me.pic乗客右11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右11.Image = CType(resources.GetObject("pic乗客右11.Image"), System.Drawing.Image)
        Me.pic乗客右11.Location = New System.Drawing.Point(1599, 417)
        Me.pic乗客右11.Name = "pic乗客右11"
        Me.pic乗客右11.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右11.TabIndex = 433
        Me.pic乗客右11.TabStop = False
        '
        'pic乗客右10
        '
        Me.pic乗客右10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右10.Image = CType(resources.GetObject("pic乗客右10.Image"), System.Drawing.Image)
        Me.pic乗客右10.Location = New System.Drawing.Point(1586, 417)
        Me.pic乗客右10.Name = "pic乗客右10"
        Me.pic乗客右10.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右10.TabIndex = 432
        Me.pic乗客右10.TabStop = False
        '
        'pic乗客右09
        '
        Me.pic乗客右09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右09.Image = CType(resources.GetObject("pic乗客右09.Image"), System.Drawing.Image)
        Me.pic乗客右09.Location = New System.Drawing.Point(1572, 417)
        Me.pic乗客右09.Name = "pic乗客右09"
        Me.pic乗客右09.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右09.TabIndex = 431
        Me.pic乗客右09.TabStop = False
        '
        'pic乗客右08
        '
        Me.pic乗客右08.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右08.Image = CType(resources.GetObject("pic乗客右08.Image"), System.Drawing.Image)
        Me.pic乗客右08.Location = New System.Drawing.Point(1559, 417)
        Me.pic乗客右08.Name = "pic乗客右08"
        Me.pic乗客右08.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右08.TabIndex = 430
        Me.pic乗客右08.TabStop = False
        '
        'pic乗客右07
        '
        Me.pic乗客右07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右07.Image = CType(resources.GetObject("pic乗客右07.Image"), System.Drawing.Image)
        Me.pic乗客右07.Location = New System.Drawing.Point(1546, 417)
        Me.pic乗客右07.Name = "pic乗客右07"
        Me.pic乗客右07.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右07.TabIndex = 429
        Me.pic乗客右07.TabStop = False
        '
        'pic乗客右06
        '
        Me.pic乗客右06.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右06.Image = CType(resources.GetObject("pic乗客右06.Image"), System.Drawing.Image)
        Me.pic乗客右06.Location = New System.Drawing.Point(1533, 417)
        Me.pic乗客右06.Name = "pic乗客右06"
        Me.pic乗客右06.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右06.TabIndex = 428
        Me.pic乗客右06.TabStop = False
        '
        'pic乗客右05
        '
        Me.pic乗客右05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右05.Image = CType(resources.GetObject("pic乗客右05.Image"), System.Drawing.Image)
        Me.pic乗客右05.Location = New System.Drawing.Point(1520, 417)
        Me.pic乗客右05.Name = "pic乗客右05"
        Me.pic乗客右05.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右05.TabIndex = 427
        Me.pic乗客右05.TabStop = False
        '
        'pic乗客右04
        '
        Me.pic乗客右04.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右04.Image = CType(resources.GetObject("pic乗客右04.Image"), System.Drawing.Image)
        Me.pic乗客右04.Location = New System.Drawing.Point(1507, 417)
        Me.pic乗客右04.Name = "pic乗客右04"
        Me.pic乗客右04.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右04.TabIndex = 426
        Me.pic乗客右04.TabStop = False
        '
        'pic乗客右03
        '
        Me.pic乗客右03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右03.Image = CType(resources.GetObject("pic乗客右03.Image"), System.Drawing.Image)
        Me.pic乗客右03.Location = New System.Drawing.Point(1494, 417)
        Me.pic乗客右03.Name = "pic乗客右03"
        Me.pic乗客右03.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右03.TabIndex = 425
        Me.pic乗客右03.TabStop = False
        '
        'pic乗客右02
        '
        Me.pic乗客右02.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右02.Image = CType(resources.GetObject("pic乗客右02.Image"), System.Drawing.Image)
        Me.pic乗客右02.Location = New System.Drawing.Point(1481, 417)
        Me.pic乗客右02.Name = "pic乗客右02"
        Me.pic乗客右02.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右02.TabIndex = 424
        Me.pic乗客右02.TabStop = False
        '
        'pic乗客右01
        '
        Me.pic乗客右01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右01.Image = CType(resources.GetObject("pic乗客右01.Image"), System.Drawing.Image)
        Me.pic乗客右01.Location = New System.Drawing.Point(1468, 417)
        Me.pic乗客右01.Name = "pic乗客右01"
        Me.pic乗客右01.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右01.TabIndex = 423
        Me.pic乗客右01.TabStop = False
        '
        'pic乗客右00
        '
        Me.pic乗客右00.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右00.Image = CType(resources.GetObject("pic乗客右00.Image"), System.Drawing.Image)
        Me.pic乗客右00.Location = New System.Drawing.Point(1455, 417)
        Me.pic乗客右00.Name = "pic乗客右00"
        Me.pic乗客右00.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右00.TabIndex = 422
        Me.pic乗客右00.TabStop = False
        '
        'pic乗客左20
        '
        Me.pic乗客左20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左20.Image = CType(resources.GetObject("pic乗客左20.Image"), System.Drawing.Image)
        Me.pic乗客左20.Location = New System.Drawing.Point(1717, 406)
        Me.pic乗客左20.Name = "pic乗客左20"
        Me.pic乗客左20.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左20.TabIndex = 442
        Me.pic乗客左20.TabStop = False
        '
        'pic乗客左21
        '
        Me.pic乗客左21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左21.Image = CType(resources.GetObject("pic乗客左21.Image"), System.Drawing.Image)
        Me.pic乗客左21.Location = New System.Drawing.Point(1729, 406)
        Me.pic乗客左21.Name = "pic乗客左21"
        Me.pic乗客左21.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左21.TabIndex = 443
        Me.pic乗客左21.TabStop = False
        '
        'pic乗客左22
        '
        Me.pic乗客左22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左22.Image = CType(resources.GetObject("pic乗客左22.Image"), System.Drawing.Image)
        Me.pic乗客左22.Location = New System.Drawing.Point(1741, 406)
        Me.pic乗客左22.Name = "pic乗客左22"
        Me.pic乗客左22.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左22.TabIndex = 444
        Me.pic乗客左22.TabStop = False
        '
        'pic乗客左23
        '
        Me.pic乗客左23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左23.Image = CType(resources.GetObject("pic乗客左23.Image"), System.Drawing.Image)
        Me.pic乗客左23.Location = New System.Drawing.Point(1753, 406)
        Me.pic乗客左23.Name = "pic乗客左23"
        Me.pic乗客左23.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左23.TabIndex = 445
        Me.pic乗客左23.TabStop = False
        '
        'pic乗客右23
        '
        Me.pic乗客右23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右23.Image = CType(resources.GetObject("pic乗客右23.Image"), System.Drawing.Image)
        Me.pic乗客右23.Location = New System.Drawing.Point(1753, 417)
        Me.pic乗客右23.Name = "pic乗客右23"
        Me.pic乗客右23.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右23.TabIndex = 449
        Me.pic乗客右23.TabStop = False
        '
        'pic乗客右22
        '
        Me.pic乗客右22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右22.Image = CType(resources.GetObject("pic乗客右22.Image"), System.Drawing.Image)
        Me.pic乗客右22.Location = New System.Drawing.Point(1741, 417)
        Me.pic乗客右22.Name = "pic乗客右22"
        Me.pic乗客右22.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右22.TabIndex = 448
        Me.pic乗客右22.TabStop = False
        '
        'pic乗客右21
        '
        Me.pic乗客右21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右21.Image = CType(resources.GetObject("pic乗客右21.Image"), System.Drawing.Image)
        Me.pic乗客右21.Location = New System.Drawing.Point(1729, 417)
        Me.pic乗客右21.Name = "pic乗客右21"
        Me.pic乗客右21.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右21.TabIndex = 447
        Me.pic乗客右21.TabStop = False
        '
        'pic乗客右20
        '
        Me.pic乗客右20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右20.Image = CType(resources.GetObject("pic乗客右20.Image"), System.Drawing.Image)
        Me.pic乗客右20.Location = New System.Drawing.Point(1717, 417)
        Me.pic乗客右20.Name = "pic乗客右20"
        Me.pic乗客右20.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右20.TabIndex = 446
        Me.pic乗客右20.TabStop = False
        '
        'pic乗客左24
        '
        Me.pic乗客左24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客左24.Image = CType(resources.GetObject("pic乗客左24.Image"), System.Drawing.Image)
        Me.pic乗客左24.Location = New System.Drawing.Point(1765, 406)
        Me.pic乗客左24.Name = "pic乗客左24"
        Me.pic乗客左24.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客左24.TabIndex = 450
        Me.pic乗客左24.TabStop = False
        '
        'pic乗客右24
        '
        Me.pic乗客右24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic乗客右24.Image = CType(resources.GetObject("pic乗客右24.Image"), System.Drawing.Image)
        Me.pic乗客右24.Location = New System.Drawing.Point(1765, 417)
        Me.pic乗客右24.Name = "pic乗客右24"
        Me.pic乗客右24.Size = New System.Drawing.Size(10, 10)
        Me.pic乗客右24.TabIndex = 451
        Me.pic乗客右24.TabStop = False
        '
        'pic車掌
        '
        Me.pic車掌.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic車掌.Image = CType(resources.GetObject("pic車掌.Image"), System.Drawing.Image)
        Me.pic車掌.Location = New System.Drawing.Point(1443, 406)
        Me.pic車掌.Name = "pic車掌"
        Me.pic車掌.Size = New System.Drawing.Size(6, 12)
        Me.pic車掌.TabIndex = 452
        Me.pic車掌.TabStop = False
        '
        'pic車掌_白
        '
        Me.pic車掌_白.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic車掌_白.Image = CType(resources.GetObject("pic車掌_白.Image"), System.Drawing.Image)
        Me.pic車掌_白.Location = New System.Drawing.Point(1444, 421)
        Me.pic車掌_白.Name = "pic車掌_白"
        Me.pic車掌_白.Size = New System.Drawing.Size(6, 12)
        Me.pic車掌_白.TabIndex = 453
        Me.pic車掌_白.TabStop = False
        '
        'tim編成後出庫時刻調整
        '
        Me.tim編成後出庫時刻調整.Interval = 300
        '
        'ToolTip1
        '
        Me.ToolTip1.ShowAlways = True
        '
        'pic隧道出口排煙
        '
        Me.pic隧道出口排煙.Location = New System.Drawing.Point(1063, 524)
        Me.pic隧道出口排煙.Name = "pic隧道出口排煙"
        Me.pic隧道出口排煙.Size = New System.Drawing.Size(57, 41)
        Me.pic隧道出口排煙.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic隧道出口排煙.TabIndex = 454
        Me.pic隧道出口排煙.TabStop = False
        '
        'pic隧道出口排煙00
        '
        Me.pic隧道出口排煙00.Image = CType(resources.GetObject("pic隧道出口排煙00.Image"), System.Drawing.Image)
        Me.pic隧道出口排煙00.Location = New System.Drawing.Point(904, 740)
        Me.pic隧道出口排煙00.Name = "pic隧道出口排煙00"
        Me.pic隧道出口排煙00.Size = New System.Drawing.Size(57, 41)
        Me.pic隧道出口排煙00.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic隧道出口排煙00.TabIndex = 455
        Me.pic隧道出口排煙00.TabStop = False
        '
        'pic隧道出口排煙01
        '
        Me.pic隧道出口排煙01.Image = CType(resources.GetObject("pic隧道出口排煙01.Image"), System.Drawing.Image)
        Me.pic隧道出口排煙01.Location = New System.Drawing.Point(967, 740)
        Me.pic隧道出口排煙01.Name = "pic隧道出口排煙01"
        Me.pic隧道出口排煙01.Size = New System.Drawing.Size(57, 41)
        Me.pic隧道出口排煙01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic隧道出口排煙01.TabIndex = 456
        Me.pic隧道出口排煙01.TabStop = False
        '
        'pic隧道出口排煙02
        '
        Me.pic隧道出口排煙02.Image = CType(resources.GetObject("pic隧道出口排煙02.Image"), System.Drawing.Image)
        Me.pic隧道出口排煙02.Location = New System.Drawing.Point(1030, 740)
        Me.pic隧道出口排煙02.Name = "pic隧道出口排煙02"
        Me.pic隧道出口排煙02.Size = New System.Drawing.Size(57, 41)
        Me.pic隧道出口排煙02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic隧道出口排煙02.TabIndex = 457
        Me.pic隧道出口排煙02.TabStop = False
        '
        'pic隧道出口排煙03
        '
        Me.pic隧道出口排煙03.Image = CType(resources.GetObject("pic隧道出口排煙03.Image"), System.Drawing.Image)
        Me.pic隧道出口排煙03.Location = New System.Drawing.Point(1093, 740)
        Me.pic隧道出口排煙03.Name = "pic隧道出口排煙03"
        Me.pic隧道出口排煙03.Size = New System.Drawing.Size(57, 41)
        Me.pic隧道出口排煙03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic隧道出口排煙03.TabIndex = 458
        Me.pic隧道出口排煙03.TabStop = False
        '
        'pic隧道出口排煙04
        '
        Me.pic隧道出口排煙04.Image = CType(resources.GetObject("pic隧道出口排煙04.Image"), System.Drawing.Image)
        Me.pic隧道出口排煙04.Location = New System.Drawing.Point(1156, 740)
        Me.pic隧道出口排煙04.Name = "pic隧道出口排煙04"
        Me.pic隧道出口排煙04.Size = New System.Drawing.Size(57, 41)
        Me.pic隧道出口排煙04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic隧道出口排煙04.TabIndex = 459
        Me.pic隧道出口排煙04.TabStop = False
        '
        'pic隧道出口排煙05
        '
        Me.pic隧道出口排煙05.Image = CType(resources.GetObject("pic隧道出口排煙05.Image"), System.Drawing.Image)
        Me.pic隧道出口排煙05.Location = New System.Drawing.Point(1219, 740)
        Me.pic隧道出口排煙05.Name = "pic隧道出口排煙05"
        Me.pic隧道出口排煙05.Size = New System.Drawing.Size(57, 41)
        Me.pic隧道出口排煙05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic隧道出口排煙05.TabIndex = 460
        Me.pic隧道出口排煙05.TabStop = False
        '
        'pic寝台車後部
        '
        Me.pic寝台車後部.BackColor = System.Drawing.Color.White
        Me.pic寝台車後部.Image = CType(resources.GetObject("pic寝台車後部.Image"), System.Drawing.Image)
        Me.pic寝台車後部.Location = New System.Drawing.Point(125, 647)
        Me.pic寝台車後部.Name = "pic寝台車後部"
        Me.pic寝台車後部.Size = New System.Drawing.Size(476, 100)
        Me.pic寝台車後部.TabIndex = 461
        Me.pic寝台車後部.TabStop = False
        '
        'pic改札左L
        '
        Me.pic改札左L.Image = CType(resources.GetObject("pic改札左L.Image"), System.Drawing.Image)
        Me.pic改札左L.Location = New System.Drawing.Point(207, 312)
        Me.pic改札左L.Name = "pic改札左L"
        Me.pic改札左L.Size = New System.Drawing.Size(3, 30)
        Me.pic改札左L.TabIndex = 462
        Me.pic改札左L.TabStop = False
        '
        'pic改札左R
        '
        Me.pic改札左R.Image = CType(resources.GetObject("pic改札左R.Image"), System.Drawing.Image)
        Me.pic改札左R.Location = New System.Drawing.Point(224, 312)
        Me.pic改札左R.Name = "pic改札左R"
        Me.pic改札左R.Size = New System.Drawing.Size(3, 30)
        Me.pic改札左R.TabIndex = 463
        Me.pic改札左R.TabStop = False
        '
        'pic改札左U
        '
        Me.pic改札左U.BackColor = System.Drawing.Color.White
        Me.pic改札左U.Image = CType(resources.GetObject("pic改札左U.Image"), System.Drawing.Image)
        Me.pic改札左U.Location = New System.Drawing.Point(207, 310)
        Me.pic改札左U.Name = "pic改札左U"
        Me.pic改札左U.Size = New System.Drawing.Size(20, 3)
        Me.pic改札左U.TabIndex = 464
        Me.pic改札左U.TabStop = False
        '
        'pic改札中U
        '
        Me.pic改札中U.BackColor = System.Drawing.Color.White
        Me.pic改札中U.Image = CType(resources.GetObject("pic改札中U.Image"), System.Drawing.Image)
        Me.pic改札中U.Location = New System.Drawing.Point(242, 310)
        Me.pic改札中U.Name = "pic改札中U"
        Me.pic改札中U.Size = New System.Drawing.Size(20, 3)
        Me.pic改札中U.TabIndex = 467
        Me.pic改札中U.TabStop = False
        '
        'pic改札中R
        '
        Me.pic改札中R.Image = CType(resources.GetObject("pic改札中R.Image"), System.Drawing.Image)
        Me.pic改札中R.Location = New System.Drawing.Point(259, 312)
        Me.pic改札中R.Name = "pic改札中R"
        Me.pic改札中R.Size = New System.Drawing.Size(3, 30)
        Me.pic改札中R.TabIndex = 466
        Me.pic改札中R.TabStop = False
        '
        'pic改札中L
        '
        Me.pic改札中L.Image = CType(resources.GetObject("pic改札中L.Image"), System.Drawing.Image)
        Me.pic改札中L.Location = New System.Drawing.Point(242, 312)
        Me.pic改札中L.Name = "pic改札中L"
        Me.pic改札中L.Size = New System.Drawing.Size(3, 30)
        Me.pic改札中L.TabIndex = 465
        Me.pic改札中L.TabStop = False
        '
        'pic改札右U
        '
        Me.pic改札右U.Image = CType(resources.GetObject("pic改札右U.Image"), System.Drawing.Image)
        Me.pic改札右U.Location = New System.Drawing.Point(276, 310)
        Me.pic改札右U.Name = "pic改札右U"
        Me.pic改札右U.Size = New System.Drawing.Size(20, 3)
        Me.pic改札右U.TabIndex = 470
        Me.pic改札右U.TabStop = False
        '
        'pic改札右R
        '
        Me.pic改札右R.Image = CType(resources.GetObject("pic改札右R.Image"), System.Drawing.Image)
        Me.pic改札右R.Location = New System.Drawing.Point(293, 312)
        Me.pic改札右R.Name = "pic改札右R"
        Me.pic改札右R.Size = New System.Drawing.Size(3, 30)
        Me.pic改札右R.TabIndex = 469
        Me.pic改札右R.TabStop = False
        '
        'pic改札右L
        '
        Me.pic改札右L.Image = CType(resources.GetObject("pic改札右L.Image"), System.Drawing.Image)
        Me.pic改札右L.Location = New System.Drawing.Point(276, 312)
        Me.pic改札右L.Name = "pic改札右L"
        Me.pic改札右L.Size = New System.Drawing.Size(3, 30)
        Me.pic改札右L.TabIndex = 468
        Me.pic改札右L.TabStop = False
        '
        'frmTrain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(51, 47)
        Me.Controls.Add(Me.pic改札中U)
        Me.Controls.Add(Me.pic改札左U)
        Me.Controls.Add(Me.pic改札右U)
        Me.Controls.Add(Me.pic改札右R)
        Me.Controls.Add(Me.pic改札右L)
        Me.Controls.Add(Me.pic改札中R)
        Me.Controls.Add(Me.pic改札中L)
        Me.Controls.Add(Me.pic改札左R)
        Me.Controls.Add(Me.pic改札左L)
        Me.Controls.Add(Me.pic寝台車後部)
        Me.Controls.Add(Me.pic隧道出口排煙05)
        Me.Controls.Add(Me.pic隧道出口排煙04)
        Me.Controls.Add(Me.pic隧道出口排煙)
        Me.Controls.Add(Me.pic隧道出口排煙03)
        Me.Controls.Add(Me.pic隧道出口排煙02)
        Me.Controls.Add(Me.pic隧道出口排煙01)
        Me.Controls.Add(Me.pic隧道出口排煙00)
        Me.Controls.Add(Me.pic車掌_白)
        Me.Controls.Add(Me.pic車掌)
        Me.Controls.Add(Me.pic乗客右24)
        Me.Controls.Add(Me.pic乗客左24)
        Me.Controls.Add(Me.pic乗客右23)
        Me.Controls.Add(Me.pic乗客右22)
        Me.Controls.Add(Me.pic乗客右21)
        Me.Controls.Add(Me.pic乗客右20)
        Me.Controls.Add(Me.pic乗客左23)
        Me.Controls.Add(Me.pic乗客左22)
        Me.Controls.Add(Me.pic乗客左21)
        Me.Controls.Add(Me.pic乗客左20)
        Me.Controls.Add(Me.pic乗客右19)
        Me.Controls.Add(Me.pic乗客右18)
        Me.Controls.Add(Me.pic乗客右17)
        Me.Controls.Add(Me.pic乗客右16)
        Me.Controls.Add(Me.pic乗客右15)
        Me.Controls.Add(Me.pic乗客右14)
        Me.Controls.Add(Me.pic乗客右13)
        Me.Controls.Add(Me.pic乗客右12)
        Me.Controls.Add(Me.pic乗客右11)
        Me.Controls.Add(Me.pic乗客右10)
        Me.Controls.Add(Me.pic乗客右09)
        Me.Controls.Add(Me.pic乗客右08)
        Me.Controls.Add(Me.pic乗客右07)
        Me.Controls.Add(Me.pic乗客右06)
        Me.Controls.Add(Me.pic乗客右05)
        Me.Controls.Add(Me.pic乗客右04)
        Me.Controls.Add(Me.pic乗客右03)
        Me.Controls.Add(Me.pic乗客右02)
        Me.Controls.Add(Me.pic乗客右01)
        Me.Controls.Add(Me.pic乗客右00)
        Me.Controls.Add(Me.pic乗客左19)
        Me.Controls.Add(Me.pic乗客左18)
        Me.Controls.Add(Me.pic乗客左17)
        Me.Controls.Add(Me.pic乗客左16)
        Me.Controls.Add(Me.pic乗客左15)
        Me.Controls.Add(Me.pic乗客左14)
        Me.Controls.Add(Me.pic乗客左13)
        Me.Controls.Add(Me.pic乗客左12)
        Me.Controls.Add(Me.pic乗客左11)
        Me.Controls.Add(Me.pic乗客左10)
        Me.Controls.Add(Me.pic乗客左09)
        Me.Controls.Add(Me.pic乗客左08)
        Me.Controls.Add(Me.pic乗客左07)
        Me.Controls.Add(Me.pic乗客左06)
        Me.Controls.Add(Me.pic乗客左05)
        Me.Controls.Add(Me.pic乗客左04)
        Me.Controls.Add(Me.pic乗客左03)
        Me.Controls.Add(Me.pic乗客左02)
        Me.Controls.Add(Me.pic乗客左01)
        Me.Controls.Add(Me.pic乗客左00)
        Me.Controls.Add(Me.pic機関車正面_電気B)
        Me.Controls.Add(Me.pic機関車正面_電気R)
        Me.Controls.Add(Me.pic機関車正面_電気G)
        Me.Controls.Add(Me.picED0B)
        Me.Controls.Add(Me.picED0G)
        Me.Controls.Add(Me.picED0R)
        Me.Controls.Add(Me.pic機関車正面_ゆふいんの森)
        Me.Controls.Add(Me.picゆふいんの森Ｄ)
        Me.Controls.Add(Me.picゆふいんの森Ｃ)
        Me.Controls.Add(Me.picゆふいんの森Ｂ)
        Me.Controls.Add(Me.picゆふいんの森Ａ)
        Me.Controls.Add(Me.pic機関車正面_リニア)
        Me.Controls.Add(Me.pic保線車Ｅ)
        Me.Controls.Add(Me.pic保線車Ｄ)
        Me.Controls.Add(Me.pic保線車Ｃ)
        Me.Controls.Add(Me.pic保線車Ｂ)
        Me.Controls.Add(Me.picリニアＣ)
        Me.Controls.Add(Me.picリニアＢ)
        Me.Controls.Add(Me.picリニアＡ)
        Me.Controls.Add(Me.picこだまＥ)
        Me.Controls.Add(Me.picこだまＤ)
        Me.Controls.Add(Me.picこだまＣ)
        Me.Controls.Add(Me.picこだまＢ)
        Me.Controls.Add(Me.picこだまＡ)
        Me.Controls.Add(Me.pic新幹線Ｅ)
        Me.Controls.Add(Me.pic新幹線Ｄ)
        Me.Controls.Add(Me.pic新幹線Ｃ)
        Me.Controls.Add(Me.pic新幹線Ｂ)
        Me.Controls.Add(Me.pic新幹線Ａ)
        Me.Controls.Add(Me.picED00)
        Me.Controls.Add(Me.picDD00)
        Me.Controls.Add(Me.pic機関車正面_こだま)
        Me.Controls.Add(Me.pic機関車正面_新幹線)
        Me.Controls.Add(Me.pic機関車正面_電気)
        Me.Controls.Add(Me.pic機関車正面_内燃)
        Me.Controls.Add(Me.pic機関車正面_保線車)
        Me.Controls.Add(Me.pic保線車Ａ)
        Me.Controls.Add(Me.pic機関車正面_米国型)
        Me.Controls.Add(Me.pic機関車正面_英国型)
        Me.Controls.Add(Me.pic機関車正面_Ｃ６２)
        Me.Controls.Add(Me.pic機関車a)
        Me.Controls.Add(Me.picSLa12)
        Me.Controls.Add(Me.picSLa11)
        Me.Controls.Add(Me.picSLa10)
        Me.Controls.Add(Me.picSLa09)
        Me.Controls.Add(Me.picSLa08)
        Me.Controls.Add(Me.picSLa07)
        Me.Controls.Add(Me.picSLa06)
        Me.Controls.Add(Me.picSLa05)
        Me.Controls.Add(Me.picSLa04)
        Me.Controls.Add(Me.picSLa03)
        Me.Controls.Add(Me.picSLa02)
        Me.Controls.Add(Me.picSLa01)
        Me.Controls.Add(Me.picSLa)
        Me.Controls.Add(Me.picSL000_p2)
        Me.Controls.Add(Me.picSL000_p1c)
        Me.Controls.Add(Me.picSL000_p1a)
        Me.Controls.Add(Me.pic機関車b)
        Me.Controls.Add(Me.picSLb12)
        Me.Controls.Add(Me.picSLb11)
        Me.Controls.Add(Me.picSLb10)
        Me.Controls.Add(Me.picSLb09)
        Me.Controls.Add(Me.picSLb08)
        Me.Controls.Add(Me.picSLb07)
        Me.Controls.Add(Me.picSLb06)
        Me.Controls.Add(Me.picSLb05)
        Me.Controls.Add(Me.picSLb04)
        Me.Controls.Add(Me.picSLb03)
        Me.Controls.Add(Me.picSLb02)
        Me.Controls.Add(Me.picSLb01)
        Me.Controls.Add(Me.picSLb)
        Me.Controls.Add(Me.pic機関車c)
        Me.Controls.Add(Me.picSLc12)
        Me.Controls.Add(Me.picSLc11)
        Me.Controls.Add(Me.picSLc10)
        Me.Controls.Add(Me.picSLc09)
        Me.Controls.Add(Me.picSLc08)
        Me.Controls.Add(Me.picSLc07)
        Me.Controls.Add(Me.picSLc06)
        Me.Controls.Add(Me.picSLc05)
        Me.Controls.Add(Me.picSLc04)
        Me.Controls.Add(Me.picSLc03)
        Me.Controls.Add(Me.picSLc02)
        Me.Controls.Add(Me.picSLc01)
        Me.Controls.Add(Me.picSLc)
        Me.Controls.Add(Me.picSL012_p1c)
        Me.Controls.Add(Me.picSL012_p1a)
        Me.Controls.Add(Me.picSL011_p1c)
        Me.Controls.Add(Me.picSL011_p1a)
        Me.Controls.Add(Me.picSL010_p1c)
        Me.Controls.Add(Me.picSL010_p1a)
        Me.Controls.Add(Me.picSL009_p1c)
        Me.Controls.Add(Me.picSL009_p1a)
        Me.Controls.Add(Me.picSL008_p1c)
        Me.Controls.Add(Me.picSL008_p1a)
        Me.Controls.Add(Me.picSL007_p1c)
        Me.Controls.Add(Me.picSL007_p1a)
        Me.Controls.Add(Me.picSL006_p1c)
        Me.Controls.Add(Me.picSL006_p1a)
        Me.Controls.Add(Me.picSL005_p1c)
        Me.Controls.Add(Me.picSL005_p1a)
        Me.Controls.Add(Me.picSL004_p1c)
        Me.Controls.Add(Me.picSL004_p1a)
        Me.Controls.Add(Me.picSL003_p1c)
        Me.Controls.Add(Me.picSL003_p1a)
        Me.Controls.Add(Me.picSL002_p1c)
        Me.Controls.Add(Me.picSL002_p1a)
        Me.Controls.Add(Me.picSL001_p1c)
        Me.Controls.Add(Me.picSL001_p1a)
        Me.Controls.Add(Me.picSL012_p2)
        Me.Controls.Add(Me.picSL011_p2)
        Me.Controls.Add(Me.picSL010_p2)
        Me.Controls.Add(Me.picSL009_p2)
        Me.Controls.Add(Me.picSL008_p2)
        Me.Controls.Add(Me.picSL007_p2)
        Me.Controls.Add(Me.picSL006_p2)
        Me.Controls.Add(Me.picSL005_p2)
        Me.Controls.Add(Me.picSL004_p2)
        Me.Controls.Add(Me.picSL003_p2)
        Me.Controls.Add(Me.picSL002_p2)
        Me.Controls.Add(Me.picSL001_p2)
        Me.Controls.Add(Me.picSL00c)
        Me.Controls.Add(Me.picSL00b)
        Me.Controls.Add(Me.picSL00a)
        Me.Controls.Add(Me.pic盛土０)
        Me.Controls.Add(Me.pic客車_幌連結)
        Me.Controls.Add(Me.pic客車Ｈ)
        Me.Controls.Add(Me.pan鉄橋Ｄ)
        Me.Controls.Add(Me.pan鉄橋Ｃ)
        Me.Controls.Add(Me.pan鉄橋Ｂ)
        Me.Controls.Add(Me.pan鉄橋Ａ)
        Me.Controls.Add(Me.pic踏切_道路_盛土Ｉ)
        Me.Controls.Add(Me.pic客車Ｇ)
        Me.Controls.Add(Me.pic客車Ｆ)
        Me.Controls.Add(Me.pic踏切_遮断機１b)
        Me.Controls.Add(Me.pic踏切_道路_盛土Ｄ)
        Me.Controls.Add(Me.pic踏切_遮断機７)
        Me.Controls.Add(Me.pic踏切_遮断機６)
        Me.Controls.Add(Me.pic踏切_遮断機５)
        Me.Controls.Add(Me.pic踏切_信号灯_右消灯)
        Me.Controls.Add(Me.pic踏切_信号灯_左消灯)
        Me.Controls.Add(Me.pic踏切_遮断機４)
        Me.Controls.Add(Me.pic踏切_遮断機３)
        Me.Controls.Add(Me.pic踏切_遮断機２)
        Me.Controls.Add(Me.pic踏切_遮断機１a)
        Me.Controls.Add(Me.pic踏切_信号灯_右点灯)
        Me.Controls.Add(Me.pic踏切_信号灯_腕右)
        Me.Controls.Add(Me.pic踏切_信号灯_左点灯)
        Me.Controls.Add(Me.pic踏切_信号灯_腕左)
        Me.Controls.Add(Me.pic踏切_信号機４土台)
        Me.Controls.Add(Me.pic踏切_信号機３制御函)
        Me.Controls.Add(Me.pic踏切_信号機２ポール)
        Me.Controls.Add(Me.pic踏切_信号機１上部)
        Me.Controls.Add(Me.pic貨車Ｊ)
        Me.Controls.Add(Me.pic貨車Ｉ)
        Me.Controls.Add(Me.pic貨車Ｈ)
        Me.Controls.Add(Me.pic貨車Ｇ)
        Me.Controls.Add(Me.pic貨車Ｆ)
        Me.Controls.Add(Me.pic貨車Ｅ)
        Me.Controls.Add(Me.pic貨車Ｄ)
        Me.Controls.Add(Me.pic貨車Ｃ)
        Me.Controls.Add(Me.pic貨車Ｂ)
        Me.Controls.Add(Me.pic貨車Ａ)
        Me.Controls.Add(Me.pic客車Ｅ)
        Me.Controls.Add(Me.pic客車Ｄ)
        Me.Controls.Add(Me.pic客車Ｃ)
        Me.Controls.Add(Me.pic客車Ｂ)
        Me.Controls.Add(Me.pic客車Ａ)
        Me.Controls.Add(Me.picクリア削除候補)
        Me.Controls.Add(Me.pic信号機_赤)
        Me.Controls.Add(Me.pic信号機_黄)
        Me.Controls.Add(Me.pic信号機_青)
        Me.Controls.Add(Me.pic隧道出口機関車正面)
        Me.Controls.Add(Me.pic隧道正面)
        Me.Controls.Add(Me.pic隧道出口中)
        Me.Controls.Add(Me.pic隧道出口左下)
        Me.Controls.Add(Me.pic隧道出口右上)
        Me.Controls.Add(Me.pic隧道入口右下)
        Me.Controls.Add(Me.pic隧道入口中)
        Me.Controls.Add(Me.pic隧道入口左上)
        Me.Controls.Add(Me.pic駅舎阿波池田ダミー)
        Me.Controls.Add(Me.pic駅舎門司港ダミー)
        Me.Controls.Add(Me.pic駅舎門司港１右)
        Me.Controls.Add(Me.pic駅舎門司港１中下)
        Me.Controls.Add(Me.pic駅舎門司港４)
        Me.Controls.Add(Me.pic駅舎門司港１中上)
        Me.Controls.Add(Me.pic駅舎門司港１左)
        Me.Controls.Add(Me.pic駅舎美瑛２)
        Me.Controls.Add(Me.pic駅舎美瑛１)
        Me.Controls.Add(Me.pic駅舎門司港３右)
        Me.Controls.Add(Me.pic駅舎門司港３中上)
        Me.Controls.Add(Me.pic駅舎門司港３中下)
        Me.Controls.Add(Me.pic駅舎門司港２)
        Me.Controls.Add(Me.pic駅舎東京２中下)
        Me.Controls.Add(Me.pic駅舎門司港３左)
        Me.Controls.Add(Me.pic駅舎東京３)
        Me.Controls.Add(Me.pic駅舎東京２右)
        Me.Controls.Add(Me.pic駅舎東京２中上)
        Me.Controls.Add(Me.pic駅舎東京２左)
        Me.Controls.Add(Me.pic駅舎東京１右)
        Me.Controls.Add(Me.pic駅舎東京１中)
        Me.Controls.Add(Me.pic駅舎東京１左)
        Me.Controls.Add(Me.pic駅舎田舎３)
        Me.Controls.Add(Me.pic駅舎田舎２右)
        Me.Controls.Add(Me.pic駅舎田舎２中下)
        Me.Controls.Add(Me.pic駅舎田舎２中上)
        Me.Controls.Add(Me.pic駅舎田舎２左)
        Me.Controls.Add(Me.pic駅舎田舎１)
        Me.Controls.Add(Me.pic通路Ｃ)
        Me.Controls.Add(Me.pic通路Ｂ)
        Me.Controls.Add(Me.pic通路Ａ)
        Me.Controls.Add(Me.pic駅舎案内板１)
        Me.Controls.Add(Me.pic駅舎案内板２右足)
        Me.Controls.Add(Me.pic駅舎案内板２左足)
        Me.Controls.Add(Me.pic駅舎ホーム２)
        Me.Controls.Add(Me.picバラストセット)
        Me.Controls.Add(Me.pic駅舎ホーム１)
        Me.Controls.Add(Me.pic駅舎直方３)
        Me.Controls.Add(Me.pic駅舎直方２右)
        Me.Controls.Add(Me.pic駅舎阿波池田２左)
        Me.Controls.Add(Me.pic駅舎阿波池田２右)
        Me.Controls.Add(Me.pic駅舎直方２中)
        Me.Controls.Add(Me.pic駅舎直方２左)
        Me.Controls.Add(Me.pic駅舎直方１右)
        Me.Controls.Add(Me.pic駅舎直方１中)
        Me.Controls.Add(Me.pic駅舎直方１左)
        Me.Controls.Add(Me.pic駅舎阿波池田４)
        Me.Controls.Add(Me.pic駅舎阿波池田３右)
        Me.Controls.Add(Me.pic駅舎阿波池田３中下)
        Me.Controls.Add(Me.pic駅舎阿波池田３左)
        Me.Controls.Add(Me.pic駅舎阿波池田２中)
        Me.Controls.Add(Me.pic駅舎阿波池田３中上)
        Me.Controls.Add(Me.pic駅舎阿波池田１)

    End Sub
End Class
