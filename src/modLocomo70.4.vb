' Throttles a moving object as publng列車先頭位置 closes on pubint機関車停車位置_250, runs a timed
' stop-and-restart sequence, and draws two frame animations. P220 caps the speed in steps and sets
' picture positions on the shared forms, then enters a blocking stop routine in the band just
' below the stop position. Inside that routine it may call P221, which steps a six-frame sequence
' with waits between frames. P230 scales and centres a picture from the same head position and
' picks a smoke frame from fixed fractions of pubintスクリーン幅. All state is read from and written to
' public module fields and form controls.
Partial Module modLocomo70


    ''' <summary>
    ''' Each band of publng列車先頭位置 relative to pubint機関車停車位置_250 applies its own caps. For example,
    ''' with a stop position of 1000 and a head at 1420, the 1400–1449 band applies: speed is capped
    ''' at 3.5, the unit distance at 7 × pubsin走行係数, and pic自動車.Top becomes 18.
    ''' </summary>
    Public Sub P220_駅構内_列車停止発進処理()
        Dim i As Integer, m As Integer, n As Integer

        '『駅構内_列車停止発進処理』
        If publng列車先頭位置 < pubint機関車停車位置_250 + 800 Then
            ' The bands are tested from the farthest down to the nearest, and each To range is
            ' inclusive. The speed cap falls by 0.5 per band (4, 3.5, … 1), then 0.75, 0.5 and
            ' 0.25 in the last narrow bands.
            Select Case publng列車先頭位置
                Case pubint機関車停車位置_250 + 700 To pubint機関車停車位置_250 + 799
                    frmHumikiriCar.pic自動車.Top = 48
                Case pubint機関車停車位置_250 + 600 To pubint機関車停車位置_250 + 699
                    frmHumikiriCar.pic自動車.Top = 39
                Case pubint機関車停車位置_250 + 500 To pubint機関車停車位置_250 + 599
                    ' The distance and rotation steps are only lowered, never raised. Both take
                    ' the same multiplier, so they stay paired, and a value already below the cap
                    ' is left unchanged.
                    If pubsin列車走行タイマ単位距離 >= pubsin走行係数 * 9 Then
                        pubsin列車走行タイマ単位距離 = pubsin走行係数 * 9
                        pubsin列車走行タイマ単位回転 = pubsin回転係数 * 9
                    End If
                    frmHumikiriCar.pic自動車.Top = 31
                Case pubint機関車停車位置_250 + 450 To pubint機関車停車位置_250 + 499
                    ' W590 runs before the speed value changes and W600 after it. Every speed cap
                    ' in this Select follows that same order.
                    If pubsin運行速度 > 4 Then
                        W590_リモコンボタン凸処理("運行速度", pubint表示速度ボタン)
                        pubsin運行速度 = 4
                        W600_リモコンボタン凹処理("運行速度")
                    End If
                    If pubsin列車走行タイマ単位距離 >= pubsin走行係数 * 8 Then
                        pubsin列車走行タイマ単位距離 = pubsin走行係数 * 8
                        pubsin列車走行タイマ単位回転 = pubsin回転係数 * 8
                    End If
                    frmHumikiriCar.pic自動車.Top = 24
                Case pubint機関車停車位置_250 + 400 To pubint機関車停車位置_250 + 449
                    If pubsin運行速度 > 3.5 Then
                        W590_リモコンボタン凸処理("運行速度", pubint表示速度ボタン)
                        pubsin運行速度 = 3.5
                        W600_リモコンボタン凹処理("運行速度")
                    End If
                    If pubsin列車走行タイマ単位距離 >= pubsin走行係数 * 7 Then
                        pubsin列車走行タイマ単位距離 = pubsin走行係数 * 7
                        pubsin列車走行タイマ単位回転 = pubsin回転係数 * 7
                    End If
                    frmHumikiriCar.pic自動車.Top = 18
                Case pubint機関車停車位置_250 + 350 To pubint機関車停車位置_250 + 399
                    If pubsin運行速度 > 3 Then
                        W590_リモコンボタン凸処理("運行速度", pubint表示速度ボタン)
                        pubsin運行速度 = 3
                        W600_リモコンボタン凹処理("運行速度")
                    End If
                    If pubsin列車走行タイマ単位距離 >= pubsin走行係数 * 6 Then
                        pubsin列車走行タイマ単位距離 = pubsin走行係数 * 6
                        pubsin列車走行タイマ単位回転 = pubsin回転係数 * 6
                    End If
                    frmHumikiriCar.pic自動車.Top = 13
                Case pubint機関車停車位置_250 + 300 To pubint機関車停車位置_250 + 349
                    If pubsin運行速度 > 2.5 Then
                        W590_リモコンボタン凸処理("運行速度", pubint表示速度ボタン)
                        pubsin運行速度 = 2.5
                        W600_リモコンボタン凹処理("運行速度")
                    End If
                    If pubsin列車走行タイマ単位距離 >= pubsin走行係数 * 5 Then
                        pubsin列車走行タイマ単位距離 = pubsin走行係数 * 5
                        pubsin列車走行タイマ単位回転 = pubsin回転係数 * 5
                    End If
                    frmHumikiriCar.pic自動車.Top = 9
                Case pubint機関車停車位置_250 + 250 To pubint機関車停車位置_250 + 299
                    If pubsin運行速度 > 2 Then
                        W590_リモコンボタン凸処理("運行速度", pubint表示速度ボタン)
                        pubsin運行速度 = 2
                        W600_リモコンボタン凹処理("運行速度")
                    End If
                    If pubsin列車走行タイマ単位距離 >= pubsin走行係数 * 4 Then
                        pubsin列車走行タイマ単位距離 = pubsin走行係数 * 4
                        pubsin列車走行タイマ単位回転 = pubsin回転係数 * 4
                    End If
                    frmHumikiriCar.pic自動車.Top = 6
                Case pubint機関車停車位置_250 + 200 To pubint機関車停車位置_250 + 249
                    If pubsin運行速度 > 1.5 Then
                        W590_リモコンボタン凸処理("運行速度", pubint表示速度ボタン)
                        pubsin運行速度 = 1.5
                        W600_リモコンボタン凹処理("運行速度")
                    End If
                    If pubsin列車走行タイマ単位距離 >= pubsin走行係数 * 3 Then
                        pubsin列車走行タイマ単位距離 = pubsin走行係数 * 3
                        pubsin列車走行タイマ単位回転 = pubsin回転係数 * 3
                    End If
                    frmHumikiriCar.pic自動車.Top = 4
                Case pubint機関車停車位置_250 + 150 To pubint機関車停車位置_250 + 199
                    If pubsin運行速度 > 1 Then
                        W590_リモコンボタン凸処理("運行速度", pubint表示速度ボタン)
                        pubsin運行速度 = 1
                        W600_リモコンボタン凹処理("運行速度")
                    End If
                    If pubsin列車走行タイマ単位距離 >= pubsin走行係数 * 2 Then
                        pubsin列車走行タイマ単位距離 = pubsin走行係数 * 2
                        pubsin列車走行タイマ単位回転 = pubsin回転係数 * 2
                    End If
                    frmHumikiriCar.pic自動車.Top = 3
                Case pubint機関車停車位置_250 + 100 To pubint機関車停車位置_250 + 149
                    ' Only this band turns on the crossing light timer and sets its first phase:
                    ' the left light is lit and the right one is unlit.
                    frmTrain.tim踏切信号灯.Enabled = True
                    frmTrain.pic踏切_信号灯_左点灯.Visible = True
                    frmTrain.pic踏切_信号灯_右点灯.Visible = False
                    frmTrain.pic踏切_信号灯_左消灯.Visible = False
                    frmTrain.pic踏切_信号灯_右消灯.Visible = True
                    ' Checking pubstrTSW_列車踏切音 for "off" means repeated passes through this band
                    ' start the sound only once. Nothing starts when pubint効果音再生 is not 1.
                    If pubint効果音再生 = 1 AndAlso pubstrTSW_列車踏切音 = "off" Then
                        W840_列車踏切音タイマー制御("on")
                    End If
                    If pubsin運行速度 > 0.75 Then
                        W590_リモコンボタン凸処理("運行速度", pubint表示速度ボタン)
                        pubsin運行速度 = 0.75
                        W600_リモコンボタン凹処理("運行速度")
                    End If
                    ' This band keeps multiplier 2, the same as the band before it. From stop
                    ' position + 99 down, the multiplier is 1.
                    If pubsin列車走行タイマ単位距離 >= pubsin走行係数 * 2 Then
                        pubsin列車走行タイマ単位距離 = pubsin走行係数 * 2
                        pubsin列車走行タイマ単位回転 = pubsin回転係数 * 2
                    End If
                    frmHumikiriCar.pic自動車.Top = 2
                ' From here down, pic自動車.Top is no longer changed, so it keeps the value of 2 set
                ' in the band above.
                Case pubint機関車停車位置_250 + 50 To pubint機関車停車位置_250 + 99
                    If pubsin運行速度 > 0.5 Then
                        W590_リモコンボタン凸処理("運行速度", pubint表示速度ボタン)
                        pubsin運行速度 = 0.5
                        W600_リモコンボタン凹処理("運行速度")
                    End If
                    If pubsin列車走行タイマ単位距離 >= pubsin走行係数 * 1 Then
                        pubsin列車走行タイマ単位距離 = pubsin走行係数 * 1
                        pubsin列車走行タイマ単位回転 = pubsin回転係数 * 1
                    End If
                Case pubint機関車停車位置_250 + 25 To pubint機関車停車位置_250 + 49
                    If pubsin運行速度 > 0.25 Then
                        W590_リモコンボタン凸処理("運行速度", pubint表示速度ボタン)
                        pubsin運行速度 = 0.25
                        W600_リモコンボタン凹処理("運行速度")
                    End If
                    If pubsin列車走行タイマ単位距離 >= pubsin走行係数 * 1 Then
                        pubsin列車走行タイマ単位距離 = pubsin走行係数 * 1
                        pubsin列車走行タイマ単位回転 = pubsin回転係数 * 1
                    End If
                ' Between the stop position and 24 past it, only the unit distance is limited. The
                ' speed value is not capped here.
                Case pubint機関車停車位置_250 To pubint機関車停車位置_250 + 24
                    If pubsin列車走行タイマ単位距離 >= pubsin走行係数 * 1 Then
                        pubsin列車走行タイマ単位距離 = pubsin走行係数 * 1
                        pubsin列車走行タイマ単位回転 = pubsin回転係数 * 1
                    End If
                ' Any head from 200 up to one short of the stop position runs the whole stop
                ' sequence below in a single call. The waits inside block this call for about 5 s
                ' nominal (100 × 50 ms), then about 5 s more (10 × 10 × 50 ms).
                Case 200 To pubint機関車停車位置_250 - 1
                    W590_リモコンボタン凸処理("運行速度", pubint表示速度ボタン)
                    pubsin運行速度 = 0
                    ' The run timer is switched off before the blocking waits and switched back on
                    ' only at the end of this Case.
                    W810_列車運行タイマー制御("off")
                    W690_ＭＳＧ_Ｑｉｎｇ処理("指差喚呼", "停車！", "茶", "B")
                    ' Application.DoEvents keeps the forms repainting and responsive during each
                    ' sleep, and the smoke routine is advanced on all three indices each step.
                    For i = 1 To 100
                        W990_スリープ処理(50)
                        Application.DoEvents()
                        W560_排煙もくもく処理(1)
                        W560_排煙もくもく処理(2)
                        W560_排煙もくもく処理(3)
                    Next i
                    ' Indices 1 to 10 of picFormMan are moved to pubint歩行者収納位置_M30 before the
                    ' boarding calls.
                    For i = 1 To 10
                        frmPeople.picFormMan(i).Left = pubint歩行者収納位置_M30
                    Next i
                    ' The Top of picRidMan depends on pubint車両編成タイプ: 2 gives 6, 3 gives 10, 4
                    ' gives 13, and any other value gives 18.
                    For i = 1 To 10
                        Select Case pubint車両編成タイプ
                            Case (2)
                                frmPeople.picRidMan(i).Top = 6
                            Case (3)
                                frmPeople.picRidMan(i).Top = 10
                            Case (4)
                                frmPeople.picRidMan(i).Top = 13
                            Case Else
                                frmPeople.picRidMan(i).Top = 18
                        End Select
                    Next i
                    W730_乗降客処理("前口乗車")
                    W730_乗降客処理("後口乗車")
                    ' P221 runs only when pubint全景場面番目 is 7, pubint全景場面子番 is 3 and pubint駅停車 is at
                    ' least 1. It adds about 6 × 150 ms of further blocking.
                    If pubint全景場面番目 = 7 And pubint全景場面子番 = 3 Then
                        If pubint駅停車 >= 1 Then
                            P221_踏切表示閉鎖処理()
                        End If
                    End If
                    ' pubstr信号色 is set to "青" together with the picture, between the W590 and W600
                    ' calls for "列車信号".
                    W590_リモコンボタン凸処理("列車信号", 0)
                    frmTrain.pic信号機_青.BringToFront()
                    frmTrain.pic信号機_青.Refresh()
                    pubstr信号色 = "青"
                    W600_リモコンボタン凹処理("列車信号")
                    ' The light timer is off during this loop, so only the loop changes the
                    ' lights. It is turned back on just before the restart.
                    frmTrain.tim踏切信号灯.Enabled = False
                    ' Each outer pass waits 10 × 50 ms and then swaps every lit/unlit pair, so the
                    ' lights alternate ten times in all. Refresh forces each swap to paint before
                    ' the next wait.
                    For i = 1 To 10
                        For m = 1 To 10
                            W990_スリープ処理(50)
                            Application.DoEvents()
                            W560_排煙もくもく処理(1)
                            W560_排煙もくもく処理(2)
                            W560_排煙もくもく処理(3)
                        Next m
                        If frmTrain.pic踏切_信号灯_左点灯.Visible = True Then
                            frmTrain.pic踏切_信号灯_左点灯.Visible = False
                            frmTrain.pic踏切_信号灯_左消灯.Visible = True
                            frmTrain.pic踏切_信号灯_右点灯.Visible = True
                            frmTrain.pic踏切_信号灯_右消灯.Visible = False
                        Else
                            frmTrain.pic踏切_信号灯_左点灯.Visible = True
                            frmTrain.pic踏切_信号灯_左消灯.Visible = False
                            frmTrain.pic踏切_信号灯_右点灯.Visible = False
                            frmTrain.pic踏切_信号灯_右消灯.Visible = True
                        End If
                        frmTrain.pic踏切_信号灯_右点灯.Refresh()
                        frmTrain.pic踏切_信号灯_左点灯.Refresh()
                        frmTrain.pic踏切_信号灯_右消灯.Refresh()
                        frmTrain.pic踏切_信号灯_左消灯.Refresh()
                        ' The short horn plays once, on the fifth alternation, and only when
                        ' pubint効果音再生 is 1.
                        If i = 5 AndAlso pubint効果音再生 = 1 Then
                            W650_警笛_短音_効果音再生処理()
                        End If
                        '(3)時間
                    Next i
                    Application.DoEvents()
                    '(2)距離
                    For n = 1 To 10
                        ' The picRidMan pictures are parked again and both boarding movement
                        ' timers are stopped before the restart.
                        frmPeople.picRidMan(n).Left = pubint歩行者収納位置_M30
                    Next n
                    frmPeople.tim前口乗車_右向移動.Enabled = False
                    frmPeople.tim後口乗車_左向移動.Enabled = False
                    frmTrain.tim踏切信号灯.Enabled = True
                    ' pubstr列車制御ＳＷ is set to "駅発進" before the run timer is switched on, so the
                    ' next timer tick sees the new mode.
                    pubstr列車制御ＳＷ = "駅発進"
                    W690_ＭＳＧ_Ｑｉｎｇ処理("指差喚呼", "出発進行！", "茶", "B")
                    W810_列車運行タイマー制御("on")
                    W730_乗降客処理("左向歩行")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Plays six frames in order. Each step parks the previous frame at pubintフォーム収納位置_400 and
    ''' seats the next one on top of pic踏切_信号機４土台, just right of pic踏切_信号機３制御函.
    ''' </summary>
    Public Sub P221_踏切表示閉鎖処理()
        Dim n As Integer

        ' Frame 7 is parked first, on step 6, so a frame 7 left in place by an earlier pass is
        ' hidden. At the end, only the frame 1 pair stays shown.
        For n = 6 To 1 Step -1
            Select Case n
                Case 6
                    frmTrain.pic踏切_遮断機７.Top = pubintフォーム収納位置_400
                    frmTrain.pic踏切_遮断機６.Top = frmTrain.pic踏切_信号機４土台.Top - frmTrain.pic踏切_遮断機６.Height
                    frmTrain.pic踏切_遮断機６.Left = frmTrain.pic踏切_信号機３制御函.Left + frmTrain.pic踏切_信号機３制御函.Width
                Case 5
                    frmTrain.pic踏切_遮断機６.Top = pubintフォーム収納位置_400
                    frmTrain.pic踏切_遮断機５.Top = frmTrain.pic踏切_信号機４土台.Top - frmTrain.pic踏切_遮断機５.Height
                    frmTrain.pic踏切_遮断機５.Left = frmTrain.pic踏切_信号機３制御函.Left + frmTrain.pic踏切_信号機３制御函.Width
                Case 4
                    frmTrain.pic踏切_遮断機５.Top = pubintフォーム収納位置_400
                    frmTrain.pic踏切_遮断機４.Top = frmTrain.pic踏切_信号機４土台.Top - frmTrain.pic踏切_遮断機４.Height
                    frmTrain.pic踏切_遮断機４.Left = frmTrain.pic踏切_信号機３制御函.Left + frmTrain.pic踏切_信号機３制御函.Width
                Case 3
                    frmTrain.pic踏切_遮断機４.Top = pubintフォーム収納位置_400
                    frmTrain.pic踏切_遮断機３.Top = frmTrain.pic踏切_信号機４土台.Top - frmTrain.pic踏切_遮断機３.Height
                    frmTrain.pic踏切_遮断機３.Left = frmTrain.pic踏切_信号機３制御函.Left + frmTrain.pic踏切_信号機３制御函.Width

                Case 2
                    frmTrain.pic踏切_遮断機３.Top = pubintフォーム収納位置_400
                    frmTrain.pic踏切_遮断機２.Top = frmTrain.pic踏切_信号機４土台.Top - frmTrain.pic踏切_遮断機２.Height
                    frmTrain.pic踏切_遮断機２.Left = frmTrain.pic踏切_信号機３制御函.Left + frmTrain.pic踏切_信号機３制御函.Width

                ' The last frame is built from two pictures. 1b sits 24 above the base top and is
                ' placed directly right of 1a.
                Case 1
                    frmTrain.pic踏切_遮断機２.Top = pubintフォーム収納位置_400
                    frmTrain.pic踏切_遮断機１a.Top = frmTrain.pic踏切_信号機４土台.Top - frmTrain.pic踏切_遮断機１a.Height
                    frmTrain.pic踏切_遮断機１b.Top = frmTrain.pic踏切_信号機４土台.Top - 24
                    frmTrain.pic踏切_遮断機１a.Left = frmTrain.pic踏切_信号機３制御函.Left + frmTrain.pic踏切_信号機３制御函.Width
                    frmTrain.pic踏切_遮断機１b.Left = frmTrain.pic踏切_遮断機１a.Left + frmTrain.pic踏切_遮断機１a.Width

            End Select
            ' Each frame is held for 150 ms, with smoke advanced on all three indices and DoEvents
            ' called so the frame paints.
            W560_排煙もくもく処理(1)
            W560_排煙もくもく処理(2)
            W560_排煙もくもく処理(3)
            Application.DoEvents()
            W990_スリープ処理(150)
            '時間
        Next n
    End Sub

    ''' <summary>
    ''' pubint隧道内列車先頭理論位置 is screen width minus the head position, so it grows as the head
    ''' decreases.
    ''' </summary>
    Public Sub P230_隧道正面表示()
        Dim intトンネル先頭位置 As Integer

        '『隧道正面表示』
        pubint隧道内列車先頭理論位置 = pubintスクリーン幅 - publng列車先頭位置
        ' Scaling happens only while that value is under 90% of the screen width. Above that, the
        ' picture keeps its last size and position.
        If pubint隧道内列車先頭理論位置 < pubintスクリーン幅 * 0.9 Then
            ' Width and height are linear in the value. For example, a value of 400 with a width
            ' factor of 0.5 gives a width of 200.
            frmTrain.pic隧道出口機関車正面.Width = pubint隧道内列車先頭理論位置 * pubsin列車正面幅倍率
            frmTrain.pic隧道出口機関車正面.Height = pubint隧道内列車先頭理論位置 * pubsin列車正面高倍率
            ' Subtracting half the size centres the picture on the point pubint隧道Ａ正面２中部中中心Ｘ/Ｙ. The
            ' vertical position is also shifted by pubint隧道正面位置_100.
            frmTrain.pic隧道出口機関車正面.Left = pubint隧道Ａ正面２中部中中心Ｘ - frmTrain.pic隧道出口機関車正面.Width * 0.5
            frmTrain.pic隧道出口機関車正面.Top = pubint隧道正面位置_100 + (pubint隧道Ａ正面２中部中中心Ｙ - frmTrain.pic隧道出口機関車正面.Height * 0.5)

        End If
        '排煙
        If pubint車両編成タイプ = 1 And pubint蒸気機関車編成数 > 0 Then
            intトンネル先頭位置 = pubint隧道内列車先頭理論位置
            ' The Is > tests run from the highest threshold down, and the first match wins. With a
            ' screen width of 1000, a value of 820 fails the 830 test and passes 810, giving frame
            ' 04. Values of 750 or below give frame 00.
            Select Case intトンネル先頭位置
                Case Is > pubintスクリーン幅 * 0.83
                    frmTrain.pic隧道出口排煙.Image = frmTrain.pic隧道出口排煙05.Image
                Case Is > pubintスクリーン幅 * 0.81
                    frmTrain.pic隧道出口排煙.Image = frmTrain.pic隧道出口排煙04.Image
                Case Is > pubintスクリーン幅 * 0.79
                    frmTrain.pic隧道出口排煙.Image = frmTrain.pic隧道出口排煙03.Image
                Case Is > pubintスクリーン幅 * 0.77
                    frmTrain.pic隧道出口排煙.Image = frmTrain.pic隧道出口排煙02.Image
                Case Is > pubintスクリーン幅 * 0.75
                    frmTrain.pic隧道出口排煙.Image = frmTrain.pic隧道出口排煙01.Image
                Case Else
                    frmTrain.pic隧道出口排煙.Image = frmTrain.pic隧道出口排煙00.Image
            End Select
        Else
            frmTrain.pic隧道出口排煙.Image = frmTrain.pic隧道出口排煙00.Image
        End If
    End Sub

End Module
