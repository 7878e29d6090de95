' Advances the scrolling railway scene by one page. It first parks or hides every overlay, walker,
' figure, building, boat and signal lamp, then lays out the next page from shared module state. A
' vehicle-consist state string is checked first: a completed consist shows the depot and starts
' the train, and the next call hides the depot again. Only after that do later calls move through
' the panorama scene and sub-page counters, building bridges, stations, tunnels or open track with
' randomly drawn variations. Catenary poles and wires are repositioned on every call. Depending on
' the state, the town and previous-scene routines run next, followed by the focus and bird's-eye
' minimap routines.
Option Explicit On

Partial Module modLocomo70


    ''' <summary>
    ''' Runs once per page turn and reads and writes many pub* globals and form controls. The
    ''' If/ElseIf chain decides which single layout runs, in this order: consist complete, consist
    ''' entering, modes 0 to 2, mode 3 panorama. The catenary, building and minimap steps after the
    ''' chain always run. Several of them test state that the chain has just changed in this same
    ''' call.
    ''' </summary>
    Public Sub P240_改ページ処理()

        '改ページ
        ' フォームの収納処理＋背景表示処理＋施設表示処理

        Dim iii As Integer '施設出現位置
        ' Index over the 27 building pictures on frmStreet, 0 to 26, all parked before a new
        ' street is laid out.
        Dim 建物番号 As Integer '建物収納用
        Dim iiiii As Integer 'ループ用変数
        ' Index for the boat race arrays; the pictures are reset over 0 to 6, while the
        ' finishing-order array is used over 1 to 6.
        Dim iiii As Integer '競艇ループ用変数
        ' Left reference for the ticket gates: screen centre minus the station's half width. Each
        ' gate piece is placed at a fixed pixel offset from it.
        Dim jjj As Integer '改札位置基準

        ' Receives the embankment's Top once it is placed directly under the ballast. Passages A
        ' to C take this value as their Top so they sit on the embankment edge.
        Dim 盛土下敷き幅 As Integer '盛土幅用変数
        Dim 盛土種類 As Integer '盛土バリエーション
        ' Random shift of 1 to 9 pixels, added to all four catenary pole positions and to the wire
        ' spans that depend on them.
        Dim 架線ずれ As Integer '架線柱位置ずれ

        ' 新ランダム法演習 =========20121018

        pubint種用連番 = pubint種用連番 + 1
        ' Each generator is seeded with TickCount plus pubint種用連番, which is incremented just
        ' above. Two page turns inside the same tick therefore still start from different seeds.
        ' The generators are kept separate per purpose: embankment, bridge, guard frames, passage,
        ' station, stop decision and so on.
        Dim r As Random 'ランダム新変数用器
        r = New Random(System.Environment.TickCount + pubint種用連番)
        ' ランダム変数用器の新規生成
        Dim 号艇番号 As Integer = 0 '走行号艇抽選用
        Dim rr_X As Random ' 盛土種類用基底変数
        rr_X = New Random(System.Environment.TickCount + pubint種用連番)
        ' ランダム変数用器の新規生成
        Dim rr_T As Random ' 鉄橋種類用基底変数
        rr_T = New Random(System.Environment.TickCount + pubint種用連番)
        ' ランダム変数用器の新規生成
        Dim rrr As Random ' 鉄橋保護枠A用基底変数
        rrr = New Random(System.Environment.TickCount + pubint種用連番)
        ' ランダム変数用器の新規生成
        Dim rr_D As Random ' 鉄橋保護枠D用基底変数
        rr_D = New Random(System.Environment.TickCount + pubint種用連番)
        ' ランダム変数用器の新規生成
        Dim rr_Y As Random ' 通路種類用基底変数
        rr_Y = New Random(System.Environment.TickCount + pubint種用連番)
        ' ランダム変数用器の新規生成
        Dim rr_駅 As Random ' 駅舎種類用基底変数
        rr_駅 = New Random(System.Environment.TickCount + pubint種用連番)
        ' ランダム変数用器の新規生成
        Dim rrrr As Random
        rrrr = New Random(System.Environment.TickCount + pubint種用連番)
        ' ランダム変数用器の新規生成
        Dim r_X As Random ' 雛壇位置用基底変数
        r_X = New Random(System.Environment.TickCount + pubint種用連番)
        ' ランダム変数用器の新規生成
        Dim mmr As Random ' 駅停車判定用基底変数
        ' Draws the 0-or-1 choice that decides whether the train stops at a station when the
        ' signal mode allows either outcome.
        mmr = New Random(System.Environment.TickCount + pubint種用連番)

        Dim 手動全速走行前速度 As Integer '>>20120519

        ' rmoto_a picks one of three horizontal offsets for the embankment. rmoto_b picks a
        ' passage variant. rmoto_e picks the bridge type on a bridge scene's first sub-page.
        Dim rmoto_a As Integer 'ランダムもと変数
        Dim rmoto_b As Integer 'ランダムもと変数
        Dim rmoto_e As Integer 'ランダムもと変数

        手動全速走行前速度 = 0
        ' Puts the train head at the right edge (Left equal to the screen width) and moves the
        ' locomotive picture there. W420_排煙排気フォームＸＹ位置編集 is called only after this placement.
        publng列車先頭位置 = pubintスクリーン幅

        frmTrain.picＳＬポッポ.Left = publng列車先頭位置

        ' The crossing lamp timer is stopped and both lamps are forced to their unlit images.
        ' Otherwise a lamp could stay lit into a page that has no crossing.
        Call W420_排煙排気フォームＸＹ位置編集()

        'ランプ点灯停止20100817
        frmTrain.tim踏切信号灯.Enabled = False
        ' The lit pictures are hidden and the unlit ones shown, so the crossing always starts the
        ' page in its idle state. The station scene may restart the timer later.
        frmTrain.pic踏切_信号灯_左点灯.Visible = False
        frmTrain.pic踏切_信号灯_右点灯.Visible = False
        frmTrain.pic踏切_信号灯_左消灯.Visible = True
        frmTrain.pic踏切_信号灯_右消灯.Visible = True


        ' Cleared on every page. Only the bridge scene sets it back to "鉄橋", so it marks bridge
        ' pages only.
        pubstr走行箇所 = ""

        ' Underpass mouths, bridge guard frames A and D, catenary poles, and smoke and steam
        ' pictures are all hidden here. The scene code below turns on only the ones its page
        ' needs.
        If frmRoadL.pic車地下道左口.Visible = True Then
            frmRoadL.pic車地下道左口.Visible = False
        End If
        If frmRoadL.pic車地下道右口.Visible = True Then
            frmRoadL.pic車地下道右口.Visible = False
        End If
        If frmTekkyoWakuA.pan鉄橋保護枠A.Visible = True Then
            frmTekkyoWakuA.pan鉄橋保護枠A.Visible = False
        End If
        If frmTekkyoWakuD.pan鉄橋保護枠D.Visible = True Then
            frmTekkyoWakuD.pan鉄橋保護枠D.Visible = False
        End If
        If frmKasentyuC1.pic架線柱c1.Visible = True Then
            frmKasentyuC1.pic架線柱c1.Visible = False
        End If
        If frmKasentyuC2.pic架線柱c2.Visible = True Then
            frmKasentyuC2.pic架線柱c2.Visible = False
        End If
        If frmKasentyuS1.pic架線柱s1.Visible = True Then
            frmKasentyuS1.pic架線柱s1.Visible = False
        End If
        If frmKasentyuS2.pic架線柱s2.Visible = True Then
            frmKasentyuS2.pic架線柱s2.Visible = False
        End If
        If frmSmoke.pic排煙01.Visible = True Then
            frmSmoke.pic排煙01.Visible = False
        End If
        If frmSmoke.pic排煙02.Visible = True Then
            frmSmoke.pic排煙02.Visible = False
        End If
        If frmSmoke.pic排煙03.Visible = True Then
            frmSmoke.pic排煙03.Visible = False
        End If
        If frmSteam.pic排気01.Visible = True Then
            frmSteam.pic排気01.Visible = False
        End If
        If frmSteam.pic排気02.Visible = True Then
            frmSteam.pic排気02.Visible = False
        End If
        If frmSteam.pic排気03.Visible = True Then
            frmSteam.pic排気03.Visible = False
        End If


        ' For consist type 1 with at least one steam locomotive, W670_排気_排煙_表示制御処理 is called right
        ' after the smoke and steam pictures were hidden.
        If pubint車両編成タイプ = 1 And pubint蒸気機関車編成数 > 0 Then
            Call W670_排気_排煙_表示制御処理()
        End If

        ' All three passage variants are parked at the form storage Top. A scene that wants a
        ' passage moves exactly one of them back down.
        frmTrain.pic通路Ａ.Top = pubintフォーム収納位置_400
        frmTrain.pic通路Ｂ.Top = pubintフォーム収納位置_400
        frmTrain.pic通路Ｃ.Top = pubintフォーム収納位置_400
        ' The platform walkers' timers are stopped before their pictures are parked. Parked
        ' walkers then stay parked until a station page restarts them.
        frmPeople.timWalkL.Enabled = False
        frmPeople.timWalkR.Enabled = False


        ' The ten platform walkers use indices 1 to 10, which matches the pubint歩行始点R and
        ' pubint歩行終点R slots filled on station pages.
        For iiiii = 1 To 10
            frmPeople.picFormMan(iiiii).Left = pubint歩行者収納位置_M30
        Next iiiii

        frmLayerPeoplesFar.tim駅舎歩行.Enabled = False
        frmLayerPeoplesNear.tim駅舎散歩.Enabled = False

        ' The far-layer walkers use indices 0 to 5 and the near-layer standing figures use 0 to
        ' 10. Each loop follows its own array's bounds.
        For iiiii = 0 To 5
            frmLayerPeoplesFar.picWalkMan(iiiii).Left = pubint歩行者収納位置_M30
        Next iiiii

        For iiiii = 0 To 10
            frmLayerPeoplesNear.picStandMan(iiiii).Left = pubint歩行者収納位置_M30
        Next iiiii

        ' Bus stop, post box and both telephone boxes are parked. W460_フィギュア設置処理 places them again
        ' on a station's third sub-page.
        frmFigure.picBusStop.Left = pubintフィギュア収納位置_M30
        frmFigure.picPost.Left = pubintフィギュア収納位置_M30
        frmFigure.picTelephoneBoxA.Left = pubintフィギュア収納位置_M30
        frmFigure.picTelephoneBoxB.Left = pubintフィギュア収納位置_M30


        ' The street and boat forms are snapped to the train form's top-left corner, so their
        ' child pictures share the same coordinate origin as the track.
        frmStreet.Left = frmTrain.Left
        frmStreet.Top = frmTrain.Top

        ' Every building is moved to the building storage position. W450_街並整備処理 lays out a fresh
        ' street later in this call when the scene needs one.
        For 建物番号 = 0 To 26
            frmStreet.pic建物(建物番号).Left = pubint建物収納位置_M300
        Next 建物番号


        frmBoat.Left = frmTrain.Left
        frmBoat.Top = frmTrain.Top


        ' Panorama mode leaving the last station sub-page (scene 7, sub-page 3). The crossing
        ' sound is stopped, the waiting-train bitmaps are released, and the remote control is
        ' returned to manual driving before the scene counter moves on.
        If pubint走行方法 = 3 And pubint全景場面番目 = 7 And pubint全景場面子番 = 3 Then

            Call W840_列車踏切音タイマー制御("off")

            ' Ten waiting-train slots, 0 to 9. Each image is disposed, then its reference is set
            ' to Nothing, so the box no longer points at a released bitmap.
            For iiii1 As Integer = 0 To 9
                If frmWaitingTrain.pic通過待車両(iiii1).Image Is Nothing Then
                Else
                    frmWaitingTrain.pic通過待車両(iiii1).Image.Dispose()
                    frmWaitingTrain.pic通過待車両(iiii1).Image = Nothing
                End If
            Next iiii1

            ' The restrictions on travel method, speed and signal buttons are lifted only while
            ' the acceleration timer is idle. During acceleration they stay restricted.
            If frmRemoCon.tim加速処理.Enabled = False Then
                Call W610_リモコンボタン制御("解除_走行方法")
                Call W610_リモコンボタン制御("解除_運行速度")
                Call W610_リモコンボタン制御("解除_列車信号")
            End If

            ' Returns to manual driving and clears the station-stop flag, then recalculates speed
            ' parameters, per-tick speed and the speed display in that order.
            pubstr_列車運転モード = "手動"
            pubint駅停車 = 0
            Call W760_基本速度パラメータ設定処理()
            Call W740_タイマー当り列車速度処理() '20130225

            Call W770_速度表示設定処理()
            ' Minimap markers for the waiting track, waiting train and station are moved back to
            ' Left 100. That is the reset position used throughout this procedure for minimap
            ' markers.
            frmRemoCon.pic待機線路.Left = 100
            frmRemoCon.pic待機列車.Left = 100

            frmRemoCon.pic駅舎表.Left = 100
            frmRemoCon.pic駅舎裏.Left = 100
            frmRemoCon.pic駅舎通路.Left = 100

        End If

        ' Consist state machine. "編成完了" is turned into "入線走行" here, and on the next call "入線走行"
        ' becomes "編成待ち". The panorama branches below run only when the state is neither of these
        ' two.
        If pubstr車両編成状況 = "編成完了" Then

            ' Right-aligns the depot form with the screen. For example, with a width of 1600 and a
            ' screen of 1000, Left becomes -600, so the form's right edge sits on the screen's
            ' right edge.
            frmSyaryoku.Left = (frmSyaryoku.Width - pubintスクリーン幅) * -1
            pubsin運行速度 = 0
            pubstr正面表示 = "off"

            If frmTrain.picＳＬポッポ.Visible = False Then
                frmTrain.picＳＬポッポ.Visible = True
                frmTrain.picバラストセット.Visible = True
            End If

            ' The depot is lifted 85 pixels above the train's top line. All of its parts are
            ' hidden first, so each travel method shows only its own set.
            frmSyaryoku.Top = frmTrain.Top + pubint列車上部位置 - 85
            frmSyaryoku.pic車両区_パイプ.Visible = False
            frmSyaryoku.pic車両区_屋根.Visible = False
            frmSyaryoku.pic車両区_側壁.Visible = False
            frmSyaryoku.pic車両区_土台.Visible = False

            ' Mode 0 shows only the pipe part at height 200. Modes 1, 2 and 3 show roof, side wall
            ' and base, at height 195 for mode 1 and 200 otherwise.
            Select Case pubint走行方法

                Case 0 '高可動運転

                    frmSyaryoku.Height = 200
                    frmSyaryoku.pic車両区_パイプ.Visible = True

                Case 1 '車輛区別

                    frmSyaryoku.Height = 195
                    frmSyaryoku.pic車両区_屋根.Visible = True
                    frmSyaryoku.pic車両区_側壁.Visible = True
                    frmSyaryoku.pic車両区_土台.Visible = True

                Case 2
                    frmSyaryoku.Height = 200
                    frmSyaryoku.pic車両区_屋根.Visible = True
                    frmSyaryoku.pic車両区_側壁.Visible = True
                    frmSyaryoku.pic車両区_土台.Visible = True

                Case 3 '全景模型走行

                    frmSyaryoku.Height = 200
                    frmSyaryoku.pic車両区_屋根.Visible = True
                    frmSyaryoku.pic車両区_側壁.Visible = True
                    frmSyaryoku.pic車両区_土台.Visible = True

                    ' 雛壇表示20130407
                    frmTrain.pic盛土０.Image = frmTrain.pic盛土Ａ.Image
                    ' In mode 3 the depot page also gets embankment A, placed directly under the
                    ' ballast at Left 0, together with the matching minimap colours.
                    frmTrain.pic盛土０.Top = frmTrain.picバラストセット.Top + frmTrain.picバラストセット.Height
                    盛土下敷き幅 = frmTrain.pic盛土０.Top '20130430

                    frmRemoCon.panバードアイ.BackColor = Color.Green
                    frmRemoCon.pic盛土.BackColor = Color.FromArgb(77, 117, 36)
                    ' ============ ＊ ==================
                    frmTrain.pic盛土０.Left = 0
                    ' ============ ＊ ==================

                    ' 富士山10スクロール 20130920
                    pubint風景x = pubint風景x + 10
                    ' The landscape creeps 10 pixels right on each page and wraps to -150 once it
                    ' passes the screen width. For example, 995 becomes 1005, which is over 1000,
                    ' so it is reset to -150.
                    If pubint風景x > pubintスクリーン幅 Then
                        pubint風景x = -150
                    End If
                    frmLandscape.Left = pubint風景x

                    ' 富士山表示 20130920
                    Select Case pubint富士山
                        ' pubint富士山 selects the mountain picture: 0 hides it, and 1 to 3 copy the
                        ' near, middle or far image into pic富士山 and show it. Other values leave it
                        ' as it was.
                        Case 0
                            frmLandscape.pic富士山.Visible = False
                        Case 1
                            frmLandscape.pic富士山.Image = frmLandscape.pic富士山近景.Image
                            frmLandscape.pic富士山.Visible = True
                        Case 2
                            frmLandscape.pic富士山.Image = frmLandscape.pic富士山中景.Image
                            frmLandscape.pic富士山.Visible = True
                        Case 3
                            frmLandscape.pic富士山.Image = frmLandscape.pic富士山遠景.Image
                            frmLandscape.pic富士山.Visible = True
                    End Select

            End Select

            ' The depot panel is shown now and hidden again by the "入線走行" branch on the next call.
            frmSyaryoku.pan車輛区.Visible = True

            ' The waiting-train bitmaps are released here too, so a new consist starts without any
            ' left over from a previous station.
            For iiii1 As Integer = 0 To 9
                If frmWaitingTrain.pic通過待車両(iiii1).Image Is Nothing Then
                Else
                    frmWaitingTrain.pic通過待車両(iiii1).Image.Dispose()
                    frmWaitingTrain.pic通過待車両(iiii1).Image = Nothing
                End If
            Next iiii1

            ' Every station, branch, road, underpass, slope and tunnel marker on the minimap is
            ' reset to Left 100 before the tracks are redrawn by W580_リモコン線路表示処理.
            frmRemoCon.pic駅舎表.Left = 100
            frmRemoCon.pic駅舎裏.Left = 100
            frmRemoCon.pic駅舎通路.Left = 100
            frmRemoCon.picホーム１.Left = 100
            frmRemoCon.picホーム２.Left = 100
            frmRemoCon.pic分岐レールa.Left = 100
            frmRemoCon.pic分岐レールb.Left = 100
            frmRemoCon.pic待機線路.Left = 100
            frmRemoCon.pic待機列車.Left = 100
            frmRemoCon.pic裏道路線路交差右.Left = 100

            frmRemoCon.pic表地下道左口.Left = 100
            frmRemoCon.pic表地下道右口.Left = 100
            frmRemoCon.pic表通り.Left = 100
            frmRemoCon.pic裏地下道左口.Left = 100
            frmRemoCon.pic裏地下道右口.Left = 100
            frmRemoCon.pic裏通り.Left = 100

            frmRemoCon.pic表斜行左口.Left = 100
            frmRemoCon.pic表斜行右口.Left = 100
            frmRemoCon.pic裏斜行左口.Left = 100
            frmRemoCon.pic裏斜行右口.Left = 100
            frmRemoCon.pic隧道山.Left = 100


            '================1124競艇
            If frmBoat.tim競艇.Enabled = True Then
                '端へ寄せる

                frmBoat.tim競艇.Enabled = False
                frmBoat.tim順位監視.Enabled = False

                For iiii = 0 To 6
                    frmBoat.pic走行号艇上(iiii).Left = pubintボート収納位置_M300
                    frmBoat.pic走行号艇下(iiii).Left = pubintボート収納位置_M300
                    frmBoat.pic走行航跡(iiii).Left = pubintボート収納位置_M300
                Next iiii

            End If

            Call W580_リモコン線路表示処理()

            ' Both road forms are hidden while the train pulls out of the depot. The modes 0 to 2
            ' branch shows them again on a later call.
            frmRoadR.Visible = False '20130924
            frmRoadL.Visible = False '20130924

            ' The state moves on to "入線走行" before the call sign message is queued. The building
            ' and previous-scene steps later in this same call see the new value and are skipped.
            pubstr車両編成状況 = "入線走行"
            Call W690_ＭＳＧ_Ｑｉｎｇ処理("指差喚呼", "入線・進行！", "茶", "B") '20130225

            ' The short whistle plays only when pubint効果音再生 is 1.
            If pubint効果音再生 = 1 Then
                Call W650_警笛_短音_効果音再生処理()
            End If

            ' With a steam locomotive in the consist, a stored speed of 8 or more is capped at 7
            ' before it is reused.
            If pubint車両編成タイプ = 1 And pubint蒸気機関車編成数 > 0 Then
                If pubint旧運行速度 >= 8 Then '20140609 機関車時最高速制限8
                    pubint旧運行速度 = 7
                End If
            End If


            ' Restarts the train by passing the speed saved when it last entered the depot to
            ' W550_加減速処理. A saved speed of 0, as on the very first run, is replaced by 5.
            If pubint旧運行速度 = 0 Then
                Call W550_加減速処理(5)
            Else
                Call W550_加減速処理(pubint旧運行速度)
            End If


        ElseIf pubstr車両編成状況 = "入線走行" Then
            ' The current speed is kept in pubint旧運行速度 so the next depot exit can restore it. The
            ' depot is then hidden and the tracks redrawn.
            pubint旧運行速度 = pubsin運行速度
            frmSyaryoku.pan車輛区.Visible = False
            Call W640_線路表示() '20130913
            pubstr車両編成状況 = "編成待ち"


            Call W690_ＭＳＧ_Ｑｉｎｇ処理("指差喚呼", "本線進入！", "茶", "B") '20130225

        ElseIf pubint走行方法 = 0 Or pubint走行方法 = 1 Or pubint走行方法 = 2 Then
            ' In travel methods 0 to 2 the roads are always shown and the panorama scene index is
            ' held at 1. The scene sequence below runs only in mode 3.
            frmRoadR.Visible = True '20130924
            frmRoadL.Visible = True '20130919
            pubint全景場面番目 = 1
        ElseIf pubint走行方法 = 3 Then
            ' 本線運転モード

            ' 富士山10スクロール 20130920
            pubint風景x = pubint風景x + 10
            ' Same landscape scroll and wrap as on the depot page: +10 per page, reset to -150
            ' beyond the screen width.
            If pubint風景x > pubintスクリーン幅 Then
                pubint風景x = -150
            End If
            frmLandscape.Left = pubint風景x

            ' 富士山表示 20130920
            Select Case pubint富士山
                Case 0
                    frmLandscape.pic富士山.Visible = False
                Case 1
                    frmLandscape.pic富士山.Image = frmLandscape.pic富士山近景.Image
                    frmLandscape.pic富士山.Visible = True
                Case 2
                    frmLandscape.pic富士山.Image = frmLandscape.pic富士山中景.Image
                    frmLandscape.pic富士山.Visible = True
                Case 3
                    frmLandscape.pic富士山.Image = frmLandscape.pic富士山遠景.Image
                    frmLandscape.pic富士山.Visible = True
            End Select

            ' The crossing car is hidden and moved to Top 100. It reappears only on a station's
            ' third sub-page.
            frmHumikiriCar.pic自動車.Visible = False
            frmHumikiriCar.pic自動車.Top = 100 '20130926

            ' Sub-page counter. When it passes pubint全景場面子番max, the scene number moves on and the
            ' sub-page restarts at 1; the scene number wraps to 1 after its maximum. For example,
            ' with a maximum of 3, sub-page 3 becomes 4, so the scene moves on and the sub-page
            ' becomes 1.
            pubint全景場面子番 = pubint全景場面子番 + 1

            If pubint全景場面子番 > pubint全景場面子番max Then '子番上限以上なら

                pubint全景場面番目 = pubint全景場面番目 + 1
                pubint全景場面子番 = 1

                If pubint全景場面番目 > pubint全景場面番目max Then
                    pubint全景場面番目 = 1
                End If

            End If

            '＜共通＞
            frmTrain.picバラストセット.Visible = True

            ' The label is written before the test override below, so it shows the sequenced scene
            ' number, not the forced one.
            frmRemoCon.lbl番目.Text = pubint全景場面番目

            '全景場面テスト指定
            If frmRemoCon.nud全景場面指定テスト.Value > 0 Then '20140710
                ' A positive value in the test spinner replaces the scene number for this page
                ' only. The sub-page counter still advances as normal.
                pubint全景場面番目 = frmRemoCon.nud全景場面指定テスト.Value
            End If

            '競艇20130105file用
            If pubint全景場面番目 = 3 Then
                ' The boat race button is disabled on bridge scene 3 and enabled on every other
                ' scene.
                frmRemoCon.cmd競艇.Enabled = False
            Else
                frmRemoCon.cmd競艇.Enabled = True
            End If

            ' Dispatches on the scene number. One group handles the single-page open scenes; 3, 7,
            ' 10, 11 and 12 have their own layouts; any other number lays out nothing here.
            Select Case pubint全景場面番目

                Case 1, 2, 4, 5, 6, 8, 9, 13
                    '1=空地区間
                    '2=通路通過、道路交通横断
                    '4=踏切通過
                    '5=通路通過
                    '6=分岐AL右（とぅとぅ）
                    '8=分岐AR左（ふぁんふぁん）9=分岐BR左
                    '9=駐輪場散歩渡り
                    '13=屋根庇通過 20110604
                    Call W830_列車鉄橋音タイマー制御("off")

                    ' Both bridge sound aliases are stopped through mciSendString with a plain
                    ' "stop" command string. The second argument is a one-space buffer for the
                    ' reply.
                    Dim 鉄橋音止1, 鉄橋音止2 As String

                    鉄橋音止1 = "stop sound鉄橋標準"
                    鉄橋音止2 = " "
                    mciSendString(鉄橋音止1, 鉄橋音止2, 0, 0)

                    鉄橋音止2 = "stop sound鉄橋新幹"
                    鉄橋音止1 = " "
                    mciSendString(鉄橋音止2, 鉄橋音止1, 0, 0)


                    ' Scene 4 ends any running boat race: both timers off and all boat pictures
                    ' parked.
                    If pubint全景場面番目 = 4 Then '鉄橋表示枠off
                        Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "鉄橋通過・・・", "緑", "I")

                        ' 競艇 20130117
                        frmBoat.tim競艇.Enabled = False
                        frmBoat.tim順位監視.Enabled = False

                        For iiii = 0 To 6
                            frmBoat.pic走行号艇上(iiii).Left = pubintボート収納位置_M300
                            frmBoat.pic走行号艇下(iiii).Left = pubintボート収納位置_M300
                            frmBoat.pic走行航跡(iiii).Left = pubintボート収納位置_M300
                        Next iiii

                    End If

                    ' 分岐処理
                    If pubint全景場面番目 = 6 Then
                        ' 分岐AL右（とぅとぅ）
                        frmRemoCon.pic分岐レールa.Left = 0
                    ElseIf pubint全景場面番目 = 8 Then
                        '  分岐AR左（ふぁんふぁん）
                        frmRemoCon.pic分岐レールb.Left = 0
                    ElseIf pubint全景場面番目 = 9 Then
                        ' Scene 6 moves branch marker a to 0 and scene 8 moves marker b to 0.
                        ' Scene 9 returns b to the reset value 100.
                        frmRemoCon.pic分岐レールb.Left = 100
                    End If


                    ' Each visit to scene 2 toggles the road between "表通り" and "裏通り". TopMost on
                    ' both road forms is set to match, False for "裏通り" and True for "表通り".
                    If pubint全景場面番目 = 2 Then
                        '道路交通横断処理
                        If pubstr道路設定位置 = "表通り" Then
                            frmRemoCon.pic表地下道左口.Left = 100
                            frmRemoCon.pic表通り.Left = 100
                            pubstr道路設定位置 = "裏通り"
                            frmRoadR.TopMost = False
                            frmRoadL.TopMost = False
                        Else
                            frmRemoCon.pic裏地下道左口.Left = 100
                            frmRemoCon.pic裏通り.Left = 100
                            pubstr道路設定位置 = "表通り"
                            frmRoadR.TopMost = True
                            frmRoadL.TopMost = True
                        End If

                    End If

                    '鉄橋保護枠閉じ20101016
                    frmTrain.pic信号機_青.Top = pubint信号機位置_100 '20120419

                    ' All three signal lamps are parked at pubint信号機位置_100.
                    frmTrain.pic信号機_黄.Top = pubint信号機位置_100
                    frmTrain.pic信号機_赤.Top = pubint信号機位置_100

                    ' Forces the sub-page to 3, the value the three-page scenes end on, so these
                    ' one-page scenes hand over to the next scene on the following call.
                    pubint全景場面子番 = 3
                    frmRemoCon.lbl子番.Text = pubint全景場面子番
                    ' バリエーション
                    ' 雛壇表示

                    If pubint全景場面番目 = 6 Or pubint全景場面番目 = 8 Then
                        盛土種類 = 8 '常に写真利用　＞20120730
                    Else
                        盛土種類 = rr_X.Next(1, 12)
                    End If

                    ' 盛土種類 is 8 for scenes 6 and 8. Otherwise rr_X.Next(1, 12) gives 1 to 11, and
                    ' each value selects embankment image A to K plus its minimap colour. Value 3
                    ' also changes where passages go below.
                    Select Case 盛土種類 '20140804
                        Case 1
                            frmTrain.pic盛土０.Image = frmTrain.pic盛土Ａ.Image
                            frmRemoCon.pic盛土.BackColor = Color.FromArgb(77, 117, 36)
                        Case 2
                            frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｂ.Image
                            frmRemoCon.pic盛土.BackColor = Color.OliveDrab
                        Case 3
                            frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｃ.Image
                            frmRemoCon.pic盛土.BackColor = Color.FromArgb(112, 99, 50)
                        Case 4
                            frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｄ.Image
                            frmRemoCon.pic盛土.BackColor = Color.FromArgb(159, 128, 111)
                        Case 5
                            frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｅ.Image
                            frmRemoCon.pic盛土.BackColor = Color.FromArgb(169, 155, 146)
                        Case 6
                            frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｆ.Image
                            frmRemoCon.pic盛土.BackColor = Color.FromArgb(158, 149, 139)
                        Case 7
                            frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｇ.Image
                            frmRemoCon.pic盛土.BackColor = Color.FromArgb(128, 130, 115)
                        Case 8
                            frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｈ.Image
                            frmRemoCon.pic盛土.BackColor = Color.FromArgb(66, 130, 19)
                        Case 9
                            frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｉ.Image
                            frmRemoCon.pic盛土.BackColor = Color.FromArgb(94, 147, 15)
                        Case 10
                            frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｊ.Image
                            frmRemoCon.pic盛土.BackColor = Color.FromArgb(107, 155, 43)
                        Case 11
                            frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｋ.Image
                            frmRemoCon.pic盛土.BackColor = Color.FromArgb(230, 134, 102)
                    End Select

                    frmRemoCon.panバードアイ.BackColor = Color.Green
                    ' The embankment is placed directly under the ballast, and that Top is saved
                    ' so the passage pictures can share it.
                    frmTrain.pic盛土０.Top = frmTrain.picバラストセット.Top + frmTrain.picバラストセット.Height
                    盛土下敷き幅 = frmTrain.pic盛土０.Top '20130430

                    ' 雛壇表示変化
                    rmoto_a = r_X.Next(1, 4)

                    ' rmoto_a is 1 to 3. For an embankment 2000 wide on a 1000 screen, 1 gives
                    ' Left -1000 (right-aligned), 2 gives -500 (centred) and 3 gives 0
                    ' (left-aligned).
                    Select Case rmoto_a
                        Case 1
                            frmTrain.pic盛土０.Left = (frmTrain.pic盛土０.Width - pubintスクリーン幅) * -1
                        Case 2
                            frmTrain.pic盛土０.Left = (frmTrain.pic盛土０.Width - pubintスクリーン幅) / 2 * -1
                        Case 3
                            frmTrain.pic盛土０.Left = 0
                    End Select

                    ' ------建設ピックアップ
                    rmoto_b = rr_Y.Next(1, 4)

                    ' iii starts at -1, meaning no passage, and keeps that value for any scene the
                    ' Select below does not match. Its final value is copied into pubint通路位置
                    ' before the town is built.
                    iii = -1 '20121128
                    pubint通路位置 = -1 '20130419

                    ' Within this branch only scenes 1, 5, 9 and 13 match. Scene 1 draws a passage
                    ' x in 70 to 90 percent of the screen, 5 and 9 in the left 40 percent, and 13
                    ' across 0 to 90 percent.
                    Select Case pubint全景場面番目 '20130427

                        Case 1, 10 '1=空地区間

                            ' Int truncates both bounds, and Next excludes its upper bound. For a
                            ' 1000-pixel screen this gives 700 to 899.
                            iii = r.Next(Int(pubintスクリーン幅 * 0.7), Int(pubintスクリーン幅 * 0.9))
                        Case 5, 9, 12 '5=通路通過
                            ' With embankment 3, scenes 5 and 9 pin the passage to Left 0 instead
                            ' of drawing one.
                            If 盛土種類 = 3 Then '20130916
                                iii = 0 '20130916
                            Else
                                iii = r.Next(0, Int(pubintスクリーン幅 * 0.4)) '通路位置
                            End If
                        Case 13 ' 屋根庇通過 20110604
                            ' With embankment 3, scene 13 narrows the range to 80 to 90 percent of
                            ' the width; for a 1000 screen that is 800 to 899.
                            If 盛土種類 = 3 Then
                                iii = r.Next(Int(pubintスクリーン幅 * 0.8), Int(pubintスクリーン幅 * 0.9)) '通路位置
                            Else
                                iii = r.Next(0, Int(pubintスクリーン幅 * 0.9)) '通路位置
                            End If

                    End Select

                    'ランダム施設出現位置

                    If iii >= 0 Then '20130916

                        ' Exactly one passage variant, chosen by rmoto_b from 1 to 3, is moved
                        ' into view. Passage C goes pubint通路上部調整_005 lower than the embankment
                        ' edge.
                        Select Case rmoto_b

                            Case 1
                                frmTrain.pic通路Ａ.Top = 盛土下敷き幅 '20130328
                                frmTrain.pic通路Ａ.Left = iii
                            Case 2
                                frmTrain.pic通路Ｂ.Top = 盛土下敷き幅 '20130328
                                frmTrain.pic通路Ｂ.Left = iii
                            Case 3
                                frmTrain.pic通路Ｃ.Top = 盛土下敷き幅 + pubint通路上部調整_005 '20121124 半人分下へずらし
                                frmTrain.pic通路Ｃ.Left = iii
                        End Select

                    End If
                    ' 道路小編成内組込み

                    '=============全景道路小07渡り
                    Select Case pubint全景場面番目
                        ' Scenes 1, 5, 6, 9 and 13 show both road forms unless no road position
                        ' has been set yet; scenes 2, 4 and 8 hide them.
                        Case 1, 5, 6, 9, 13 '1=空地区間 5=通路通過 6=分岐AL右（とぅとぅ）9=分岐BL出（あんあん）'20140120
                            frmRoadR.Visible = True
                            frmRoadL.Visible = True
                            If pubstr道路設定位置 = "" Then '20131020
                                frmRoadR.Visible = False
                                frmRoadL.Visible = False
                            End If
                        Case 2, 4, 8 '2=道路通過 4=踏切通過 8=分岐BR左（あ゛ああ゛）20140120
                            frmRoadR.Visible = False '20130914
                            frmRoadL.Visible = False '20130914
                    End Select

                    ' On the front street, scene 1 shows the left underpass mouth and scenes 5 and
                    ' 9 the right one. Both were hidden at the start of this call.
                    If pubstr道路設定位置 = "表通り" Then
                        If pubint全景場面番目 = 1 Then
                            frmRoadL.pic車地下道左口.Visible = True
                        ElseIf pubint全景場面番目 = 5 Or pubint全景場面番目 = 9 Then
                            frmRoadL.pic車地下道右口.Visible = True
                        End If
                    End If

                    ' =============以下は子番３用========＊
                Case 3
                    '3=鉄橋

                    frmRemoCon.lbl子番.Text = pubint全景場面子番

                    ' Marks this page as a bridge page. The bridge sound timer is started only
                    ' when sound is on and its switch currently reads "off".
                    pubstr走行箇所 = "鉄橋"

                    If pubint効果音再生 = 1 Then '20130518
                        If pubstrTSW_列車鉄橋音 = "off" Then
                            Call W830_列車鉄橋音タイマー制御("on")
                        End If
                    End If

                    ' While a boat race is active the bridge is always type A. Otherwise a type is
                    ' drawn on sub-page 1 only and kept in pubstr鉄橋種類 for sub-pages 2 and 3.
                    If pubint競艇実施 = 1 Then
                        pubstr鉄橋種類 = "A"
                    Else

                        If pubint全景場面子番 = 1 Then
                            ' rr_T.Next(1, 5) gives 1 to 4, which map to types A to D.
                            rmoto_e = rr_T.Next(1, 5)
                            Select Case rmoto_e
                                Case 1
                                    pubstr鉄橋種類 = "A"
                                Case 2
                                    pubstr鉄橋種類 = "B"
                                Case 3
                                    pubstr鉄橋種類 = "C"
                                Case 4
                                    pubstr鉄橋種類 = "D"
                            End Select
                        End If

                    End If

                    ' 鉄橋種類タイプa,b,c,d

                    Select Case pubstr鉄橋種類

                        ' Type A: the bridge panel goes to pubint鉄橋位置_300, and guard frame A
                        ' follows the train form at an offset of pubint鉄橋保護枠位置_180.
                        Case "A"

                            frmTrain.pan鉄橋Ａ.Top = pubint鉄橋位置_300
                            frmTekkyoWakuA.Top = frmTrain.Top + pubint鉄橋保護枠位置_180

                            Select Case pubint全景場面子番

                                Case 1

                                    Dim rx As Integer

                                    ' rrr.Next(1, 11) gives 1 to 10. Values 1 to 7 show guard
                                    ' frame A, so 7 draws in 10 produce a truss message and the
                                    ' rest a girder message. The "on" flag carries the choice to
                                    ' sub-pages 2 and 3.
                                    rx = rrr.Next(1, 11)


                                    Select Case rx
                                        Case 1, 2, 3, 4, 5, 6, 7
                                            frmTekkyoWakuA.pan鉄橋保護枠A.Visible = True
                                            pubstr鉄橋保護枠表示 = "on"
                                            Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "ワーレン・トラス橋進入・・・", "緑", "I")


                                        Case Else
                                            Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "ガーダー橋進入・・・", "緑", "I")

                                    End Select

                                    ' Sub-page 1 right-aligns the bridge and its guard frame,
                                    ' sub-page 2 centres them and sub-page 3 sets them to Left 0.
                                    ' Across the three pages the long picture scrolls from its
                                    ' right end to its left end.
                                    frmTrain.pan鉄橋Ａ.Left = (frmTrain.pan鉄橋Ａ.Width - pubintスクリーン幅) * -1

                                    ' 保護枠A追加20130331
                                    frmTekkyoWakuA.pan鉄橋保護枠A.Left = (frmTekkyoWakuA.pan鉄橋保護枠A.Width - pubintスクリーン幅) * -1 '20130328

                                    ' 競艇
                                    If pubint競艇実施 = 1 Then
                                        '競艇状態変数論理z初期化
                                        For iiii = 1 To 6
                                            ' Starting a race clears the six finishing slots and
                                            ' the water offset, and sets the direction to "左"
                                            ' before the new order is drawn.
                                            pubint走行号艇(iiii) = 0
                                        Next iiii

                                        pubsin水面移動代 = 0
                                        pubstr走行方向 = "左"
                                        ' Brought to front from index 6 down to 0, so the
                                        ' lower-numbered boats end up on top.
                                        For iiii1 As Integer = 6 To 0 Step -1
                                            frmBoat.pic走行号艇上(iiii1).BringToFront()
                                            frmBoat.pic走行号艇下(iiii1).BringToFront()
                                            frmBoat.pic走行航跡(iiii1).BringToFront()
                                        Next iiii1


                                        ' Repeats until slot 6 is filled. Each draw from 1 to 6
                                        ' either fills the first empty slot or stops at a slot
                                        ' that already holds the same number. The slots therefore
                                        ' end up holding all six numbers, each once, in random
                                        ' order.
                                        While pubint走行号艇(6) <= 0

                                            号艇番号 = r.Next(1, 7)

                                            ' Trace: the slots are empty and 4 is drawn, so slot 1
                                            ' becomes 4. Another 4 stops at slot 1 and changes
                                            ' nothing. A 2 passes slot 1 and fills slot 2.
                                            For iiii = 1 To 6
                                                '----順位無記載---
                                                If pubint走行号艇(iiii) = 0 Then
                                                    pubint走行号艇(iiii) = 号艇番号
                                                    Exit For
                                                End If
                                                '----順位記載有り且つ、同一艇----
                                                If pubint走行号艇(iiii) = 号艇番号 Then
                                                    Exit For
                                                End If
                                                '----順位記載有り且つ、別艇----
                                                If pubint走行号艇(iiii) <> 号艇番号 Then
                                                End If

                                            Next iiii

                                        End While

                                        ' The first three slots become the "a-b-c" trifecta
                                        ' string. Str gives " 3" for 3, so Trim is needed to get
                                        ' "3-1-5" instead of " 3- 1- 5". A copy is kept in the
                                        ' _old variable.
                                        pubstr３連単 = Trim(Str(pubint走行号艇(1))) & "-" & Trim(Str(pubint走行号艇(2))) & "-" & Trim(Str(pubint走行号艇(3)))
                                        pubstr３連単_old = pubstr３連単


                                        ' 艇データ生成

                                        For iiii = 1 To 6

                                            ' Each boat takes the left-facing upper and lower
                                            ' images indexed by its drawn number. On a 1000-pixel
                                            ' screen the upper parts sit at 730, 760, ... 880.
                                            ' Each lower part is 35 pixels left of its upper part,
                                            ' and each wake starts at the lower part's right edge.
                                            frmBoat.pic走行号艇上(iiii).Image = frmBoat.pic艇左原本上(pubint走行号艇(iiii)).Image
                                            frmBoat.pic走行号艇上(iiii).Top = pubint左向艇位置上_365
                                            frmBoat.pic走行号艇上(iiii).Left = pubintスクリーン幅 * 0.7 + iiii * 30

                                            frmBoat.pic走行号艇下(iiii).Image = frmBoat.pic艇左原本下(pubint走行号艇(iiii)).Image
                                            frmBoat.pic走行号艇下(iiii).Top = pubint左向艇位置下_373
                                            frmBoat.pic走行号艇下(iiii).Left = frmBoat.pic走行号艇上(iiii).Left - 35

                                            frmBoat.pic走行航跡(iiii).Image = frmBoat.pic跡左原本.Image
                                            frmBoat.pic走行航跡(iiii).Width = 30
                                            frmBoat.pic走行航跡(iiii).Top = pubint左向航跡位置_382
                                            frmBoat.pic走行航跡(iiii).Height = 3
                                            frmBoat.pic走行航跡(iiii).Left = frmBoat.pic走行号艇下(iiii).Left + frmBoat.pic走行号艇下(iiii).Width

                                        Next iiii

                                        Dim 競艇順位表示 As String
                                        競艇順位表示 = "Ｌｏｃｏｍｏ競艇 現在、" & Trim(Str(pubint走行号艇(1))) & "-" & Trim(Str(pubint走行号艇(2))) & "-" & Trim(Str(pubint走行号艇(3))) & " の順位で走行中・・・"
                                        ' Two messages are queued: the race announcement, then the
                                        ' current top-three order. Both race timers are started
                                        ' after the boats are placed.
                                        Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "Ｌｏｃｏｍｏ競艇 鉄橋下水面で開催中・・・", "緑", "I")
                                        Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", 競艇順位表示, "緑", "I")
                                        frmBoat.tim競艇.Enabled = True
                                        frmBoat.tim順位監視.Enabled = True
                                    End If

                                ' Sub-page 2 shows guard frame A again if sub-page 1 chose it. The
                                ' flag stays "on" for sub-page 3.
                                Case 2
                                    If pubstr鉄橋保護枠表示 = "on" Then
                                        frmTekkyoWakuA.pan鉄橋保護枠A.Visible = True
                                    End If

                                    frmTrain.pan鉄橋Ａ.Left = (frmTrain.pan鉄橋Ａ.Width - pubintスクリーン幅) / 2 * -1

                                    ' 保護枠A追加20130331
                                    frmTekkyoWakuA.pan鉄橋保護枠A.Left = (frmTekkyoWakuA.pan鉄橋保護枠A.Width - pubintスクリーン幅) / 2 * -1
                                    Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "鉄橋通過中・・・", "緑", "I")

                                    ' 競艇
                                    If pubint競艇実施 = 1 Then
                                        For iiii = 1 To 6

                                            ' Each later sub-page moves every boat right by the
                                            ' screen width plus pubint合計機関車両長. For example, 1000 +
                                            ' 400 moves a boat from 730 to 2130. The hull and wake
                                            ' are re-derived from the new upper position.
                                            frmBoat.pic走行号艇上(iiii).Left = frmBoat.pic走行号艇上(iiii).Left + pubintスクリーン幅 + pubint合計機関車両長
                                            frmBoat.pic走行号艇下(iiii).Left = frmBoat.pic走行号艇上(iiii).Left - 35
                                            frmBoat.pic走行航跡(iiii).Left = frmBoat.pic走行号艇下(iiii).Left + frmBoat.pic走行号艇下(iiii).Width

                                        Next iiii

                                    End If

                                Case 3
                                    '20111213↑↓ 鉄橋保護枠復活
                                    If pubstr鉄橋保護枠表示 = "on" Then
                                        ' On the last sub-page the frame is shown one more time
                                        ' and the flag is cleared, so a later bridge scene starts
                                        ' without a frame unless it draws one again.
                                        frmTekkyoWakuA.pan鉄橋保護枠A.Visible = True
                                        pubstr鉄橋保護枠表示 = "off"
                                    End If

                                    frmTrain.pan鉄橋Ａ.Left = 0 '20111213

                                    ' 保護枠A追加20130331
                                    frmTekkyoWakuA.pan鉄橋保護枠A.Left = 0 '20130328

                                    '－－－－－－－
                                    ' 競艇
                                    If pubint競艇実施 = 1 Then
                                        For iiii = 1 To 6

                                            frmBoat.pic走行号艇上(iiii).Left = frmBoat.pic走行号艇上(iiii).Left + pubintスクリーン幅 + pubint合計機関車両長
                                            frmBoat.pic走行号艇下(iiii).Left = frmBoat.pic走行号艇上(iiii).Left - 35
                                            frmBoat.pic走行航跡(iiii).Left = frmBoat.pic走行号艇下(iiii).Left + frmBoat.pic走行号艇下(iiii).Width

                                        Next iiii

                                    End If
                                    '－－－－－－－

                            End Select


                            ' Bridge types use their own minimap colours; type A uses a blue
                            ' ground and a pink embankment marker.
                            frmRemoCon.panバードアイ.BackColor = Color.FromArgb(38, 88, 125)
                            frmRemoCon.pic盛土.BackColor = Color.FromArgb(215, 89, 162)

                        ' Types B and C have no guard frame. Their panels follow the same right,
                        ' centre and left alignment over sub-pages 1 to 3, with only the messages
                        ' and colours differing.
                        Case "B"

                            frmTrain.pan鉄橋Ｂ.Top = pubint鉄橋位置_300

                            Select Case pubint全景場面子番

                                Case 1
                                    frmTrain.pan鉄橋Ｂ.Left = (frmTrain.pan鉄橋Ｂ.Width - pubintスクリーン幅) * -1
                                    Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "トラス橋進入・・・", "緑", "I")

                                Case 2

                                    frmTrain.pan鉄橋Ｂ.Left = (frmTrain.pan鉄橋Ｂ.Width - pubintスクリーン幅) / 2 * -1
                                    Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "鉄橋通過中・・・", "緑", "I")

                                Case 3

                                    frmTrain.pan鉄橋Ｂ.Left = 0

                            End Select

                            frmRemoCon.panバードアイ.BackColor = Color.ForestGreen
                            frmRemoCon.pic盛土.BackColor = Color.FromArgb(232, 106, 38)

                        Case "C"
                            frmTrain.pan鉄橋Ｃ.Top = pubint鉄橋位置_300

                            Select Case pubint全景場面子番

                                Case 1

                                    frmTrain.pan鉄橋Ｃ.Left = (frmTrain.pan鉄橋Ｃ.Width - pubintスクリーン幅) * -1
                                    Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "ガーダー橋進入・・・", "緑", "I")

                                Case 2

                                    frmTrain.pan鉄橋Ｃ.Left = (frmTrain.pan鉄橋Ｃ.Width - pubintスクリーン幅) / 2 * -1
                                    Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "鉄橋通過中・・・", "緑", "I")

                                Case 3

                                    frmTrain.pan鉄橋Ｃ.Left = 0

                            End Select

                            frmRemoCon.panバードアイ.BackColor = Color.ForestGreen
                            frmRemoCon.pic盛土.BackColor = Color.FromArgb(40, 145, 230)

                        ' Type D behaves like A with its own guard frame D. The frame is chosen on
                        ' sub-page 1, shown again on sub-page 2, and shown once more with its flag
                        ' cleared on sub-page 3.
                        Case "D"

                            frmTrain.pan鉄橋Ｄ.Top = pubint鉄橋位置_300
                            frmTekkyoWakuD.Top = frmTrain.Top + pubint鉄橋保護枠位置_180

                            Select Case pubint全景場面子番

                                Case 1
                                    Dim rf As Integer
                                    ' rr_D.Next(1, 11) gives 1 to 10; values 1 to 9 show frame D,
                                    ' so 9 draws in 10 give a truss with the frame.
                                    rf = rr_D.Next(1, 11)

                                    If rf >= 1 AndAlso rf <= 9 Then
                                        frmTekkyoWakuD.pan鉄橋保護枠D.Visible = True
                                        pubstr鉄橋保護枠表示 = "on"
                                        Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "ワーレン・トラス橋進入・・・", "緑", "I")

                                    Else
                                        Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "トラス橋進入・・・", "緑", "I")
                                    End If

                                    frmTrain.pan鉄橋Ｄ.Left = (frmTrain.pan鉄橋Ｄ.Width - pubintスクリーン幅) * -1
                                    ' 保護枠D追加20130331
                                    frmTekkyoWakuD.pan鉄橋保護枠D.Left = (frmTekkyoWakuD.pan鉄橋保護枠D.Width - pubintスクリーン幅) * -1 '20130328

                                Case 2
                                    '20111213↑↓ 鉄橋保護枠復活
                                    If pubstr鉄橋保護枠表示 = "on" Then
                                        frmTekkyoWakuD.pan鉄橋保護枠D.Visible = True
                                    End If


                                    frmTrain.pan鉄橋Ｄ.Left = (frmTrain.pan鉄橋Ｄ.Width - pubintスクリーン幅) / 2 * -1
                                    ' 保護枠D追加20130331
                                    frmTekkyoWakuD.pan鉄橋保護枠D.Left = (frmTekkyoWakuD.pan鉄橋保護枠D.Width - pubintスクリーン幅) / 2 * -1 '20130328
                                    Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "鉄橋通過中・・・", "緑", "I")

                                Case 3
                                    '20111213↑↓ 鉄橋保護枠復活
                                    If pubstr鉄橋保護枠表示 = "on" Then
                                        frmTekkyoWakuD.pan鉄橋保護枠D.Visible = True
                                        pubstr鉄橋保護枠表示 = "off"
                                    End If

                                    frmTrain.pan鉄橋Ｄ.Left = 0
                                    ' 保護枠D追加20130331
                                    frmTekkyoWakuD.pan鉄橋保護枠D.Left = 0 '20130328
                            End Select

                            frmRemoCon.panバードアイ.BackColor = Color.ForestGreen
                            frmRemoCon.pic盛土.BackColor = Color.FromArgb(26, 155, 54)
                    End Select

                    '20111214追加（テスト中）
                    frmRoadR.Visible = False
                    ' Both road forms are hidden on every bridge page, whatever was set earlier in
                    ' this call.
                    frmRoadL.Visible = False

                '===============step7
                Case 7 '7=駅舎
                    ' Station scene 7 spans three sub-pages: 1 approaches and decides on stopping,
                    ' 2 shows the far platform, and 3 builds the station building, gates and level
                    ' crossing.
                    frmSteam.pic排気01.Visible = False
                    frmSteam.pic排気02.Visible = False
                    frmSteam.pic排気03.Visible = False

                    frmRemoCon.lbl子番.Text = pubint全景場面子番

                    rmoto_b = rr_Y.Next(0, 4)

                    Select Case pubint全景場面子番
                        Case 1

                            Dim bf3 As Integer

                            ' 全景写真の世界登録待機車両と表示リセット 20130627
                            For bf3 = 0 To 9
                                ' Sub-page 1 first releases the ten waiting-train bitmaps before
                                ' W900_通過待列車編成処理 builds new ones.
                                If frmWaitingTrain.pic通過待車両(bf3).Image Is Nothing Then
                                Else
                                    frmWaitingTrain.pic通過待車両(bf3).Image.Dispose()
                                    frmWaitingTrain.pic通過待車両(bf3).Image = Nothing
                                End If
                            Next bf3

                            ' The entry speed is stored truncated by Int.
                            pubint駅進入時速度 = Int(pubsin運行速度)

                            frmRemoCon.pic分岐レールa.Left = 100


                            '====前場面前信号========================================================
                            Select Case pubint駅運行
                                ' pubint駅運行 0 means the stop is decided by a coin flip, 1 means
                                ' the train always slows and stops, and 2 means it always passes.
                                ' Both 0 and 1 act only when the signal is green or yellow.
                                Case 0, 1 '0=出発進行、1=信号注意


                                    If pubstr信号色 = "青" Or pubstr信号色 = "黄" Then

                                        If pubint駅運行 = 0 Then

                                            Dim mm As Integer
                                            ' mmr.Next(0, 2) gives 0 or 1. A 0 passes through the
                                            ' station; a 1 sets the stop flag and, on green,
                                            ' switches to yellow.
                                            mm = mmr.Next(0, 2)

                                            If mm = 0 Then
                                                pubint駅停車 = 0
                                            Else

                                                If pubstr信号色 = "青" Then

                                                    ' On green the speed is cut to 70 percent, truncated
                                                    ' by Int (50 becomes 35). The signal button is
                                                    ' raised, the yellow lamp brought to front, the
                                                    ' colour set to "黄" and the button pressed again.
                                                    Call W550_加減速処理(Int(pubsin運行速度 * 0.7))
                                                    Call W590_リモコンボタン凸処理("列車信号", 0)
                                                    frmTrain.pic信号機_黄.BringToFront()

                                                    pubstr信号色 = "黄"

                                                    Call W600_リモコンボタン凹処理("列車信号")
                                                End If
                                                Call W690_ＭＳＧ_Ｑｉｎｇ処理("指差喚呼", "信号注意！", "茶", "B") '20130225
                                                pubint駅停車 = 1
                                            End If

                                        Else

                                            ' In mode 1 the same green-to-yellow change happens
                                            ' unconditionally, then the stop flag is set.
                                            If pubstr信号色 = "青" Then
                                                Call W550_加減速処理(Int(pubsin運行速度 * 0.7))
                                                Call W590_リモコンボタン凸処理("列車信号", 0)
                                                frmTrain.pic信号機_黄.BringToFront()
                                                pubstr信号色 = "黄"
                                                Call W600_リモコンボタン凹処理("列車信号")
                                            End If
                                            Call W690_ＭＳＧ_Ｑｉｎｇ処理("指差喚呼", "信号注意！", "茶", "B") '20130225
                                            pubint駅停車 = 1 ' 1.信号色黄、2.走行速度停滞0

                                        End If

                                    End If

                                ' Mode 2 clears the stop flag, so the station is passed.
                                Case 2

                                    pubint駅停車 = 0

                            End Select


                            ' When stopping, the train switches to automatic driving. On green or
                            ' yellow all three signal buttons are disabled and the restriction
                            ' label shown. On red only the green button stays enabled.
                            Select Case pubint駅停車


                                Case 0

                                Case 1
                                    '5秒待機

                                    pubstr_列車運転モード = "自動"

                                    Select Case pubstr信号色
                                        Case "青", "黄"
                                            frmRemoCon.cmd青信号.Enabled = False
                                            frmRemoCon.cmd黄信号.Enabled = False
                                            frmRemoCon.cmd赤信号.Enabled = False
                                            frmRemoCon.lbl制限_列車信号.Visible = True
                                        Case "赤"
                                            frmRemoCon.cmd青信号.Enabled = True
                                            frmRemoCon.cmd黄信号.Enabled = False
                                            frmRemoCon.cmd赤信号.Enabled = False
                                    End Select

                            End Select

                            '====前場面前信号ここまで==================================================


                            ' 20130602 通過待車両作成（駅舎登場）

                            Call W900_通過待列車編成処理()
                            ' The waiting train starts two screens to the left. On a 1000 screen
                            ' the panel Left is -(2000 - 300) = -1700. With a consist length of
                            ' 2500 the visible remainder is 300 + 2500 - 2000 = 800, so the
                            ' minimap bar becomes pubsinバードアイ縮尺率 × 800 wide. At zero or less the
                            ' bar is left unchanged.
                            frmWaitingTrain.pan通過待列車.Left = 0 - (((pubintスクリーン幅 * 2) - 300) - 0) '20130607
                            frmRemoCon.pic待機線路.Left = 0
                            Dim 通過待列車長 As Integer
                            通過待列車長 = 300 + pubint合計通過待列車編成長 - (pubintスクリーン幅 * 2) '駅舎通過待列車長
                            If 通過待列車長 > 0 Then
                                frmRemoCon.pic待機列車.Left = 0
                                frmRemoCon.pic待機列車.Width = pubsinバードアイ縮尺率 * 通過待列車長 '20130602
                            End If

                            ' The station counter goes up by one for each station entered.
                            pubint駅舎カウント = pubint駅舎カウント + 1

                            ' rr_駅.Next(1, 7) gives 1 to 6, so the Case Else name is kind 6. The
                            ' chosen name is kept in pubstr駅名 for sub-pages 2 and 3.
                            pubint駅舎種類 = rr_駅.Next(1, 7)

                            Select Case pubint駅舎種類
                                Case 1
                                    pubstr駅名 = "サラダ池田"
                                Case 2
                                    pubstr駅名 = "魁皇の直方"
                                Case 3
                                    pubstr駅名 = "赤いレンガ"
                                Case 4
                                    pubstr駅名 = "北の丘美瑛"
                                Case 5
                                    pubstr駅名 = "門司レトロ"
                                Case Else
                                    pubstr駅名 = "ふるさとの"
                            End Select

                            Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", pubstr駅名 & "駅構内進入・・・", "緑", "I")

                            Select Case pubstr駅名
                                Case "サラダ池田", "魁皇の直方", "ふるさとの"
                                    frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｄ.Image '20140612
                                    frmTrain.pic盛土０.Top = frmTrain.picバラストセット.Top + frmTrain.picバラストセット.Height
                                    ' 雛壇表示変化
                                    frmTrain.pic盛土０.Left = 0


                                    frmRemoCon.panバードアイ.BackColor = Color.Green
                                    frmRemoCon.pic盛土.BackColor = Color.FromArgb(159, 128, 111)

                                Case "赤いレンガ", "北の丘美瑛", "門司レトロ"
                                    frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｉ.Image '20140612
                                    frmTrain.pic盛土０.Top = frmTrain.picバラストセット.Top + frmTrain.picバラストセット.Height
                                    ' 雛壇表示変化
                                    frmTrain.pic盛土０.Left = 0


                                    frmRemoCon.panバードアイ.BackColor = Color.Green
                                    frmRemoCon.pic盛土.BackColor = Color.FromArgb(94, 147, 15)
                            End Select

                            ' On sub-page 1 both platforms are right-aligned, platform 1 a further
                            ' 100 pixels to the left. Platform 2 sits directly below platform 1.
                            frmTrain.pic駅舎ホーム１.Left = (frmTrain.pic駅舎ホーム１.Width - pubintスクリーン幅) * -1 - 100 '20130216
                            frmTrain.pic駅舎ホーム２.Left = (frmTrain.pic駅舎ホーム２.Width - pubintスクリーン幅) * -1 '20130216

                            frmTrain.pic駅舎ホーム１.Top = pubintホーム位置_280
                            frmTrain.pic駅舎ホーム２.Top = frmTrain.pic駅舎ホーム１.Top + frmTrain.pic駅舎ホーム１.Height

                            ' The sign board is stacked on its legs, and the legs stand on the
                            ' platform. Board Top is platform Top minus board height minus leg
                            ' height.
                            frmTrain.pic駅舎案内板１.Top = frmTrain.pic駅舎ホーム１.Top - frmTrain.pic駅舎案内板１.Height - frmTrain.pic駅舎案内板２左足.Height
                            frmTrain.pic駅舎案内板２左足.Top = frmTrain.pic駅舎ホーム１.Top - frmTrain.pic駅舎案内板２左足.Height
                            frmTrain.pic駅舎案内板２右足.Top = frmTrain.pic駅舎ホーム１.Top - frmTrain.pic駅舎案内板２右足.Height

                            ' The board goes at 80 percent of the width; the left leg shares its
                            ' Left and the right leg is aligned with the board's right edge.
                            frmTrain.pic駅舎案内板１.Left = pubintスクリーン幅 * 0.8 '20130705 幅可変

                            frmTrain.pic駅舎案内板２左足.Left = frmTrain.pic駅舎案内板１.Left
                            frmTrain.pic駅舎案内板２右足.Left = frmTrain.pic駅舎案内板１.Left + (frmTrain.pic駅舎案内板１.Width - frmTrain.pic駅舎案内板２右足.Width)
                            ' The walker form's bottom edge is placed on the platform line.
                            frmPeople.Top = frmTrain.Top + pubintホーム位置_280 - frmPeople.Height


                            frmRoadR.Visible = True
                            frmRoadL.Visible = True

                        Case 2
                            '＜反対側ホーム（裏表）＞

                            ' 全景写真の世界登録待機車両 20130602
                            frmWaitingTrain.pan通過待列車.Left = 0 - ((pubintスクリーン幅 - 300) - 0)
                            ' Sub-page 2 moves the waiting train one screen closer. On a 1000
                            ' screen the panel Left is -700, and a 2500-long consist leaves 300 +
                            ' 2500 - 1000 = 1800 for the minimap bar.
                            frmRemoCon.pic待機線路.Left = 0
                            Dim 通過待列車長 As Integer
                            通過待列車長 = 300 + pubint合計通過待列車編成長 - pubintスクリーン幅 '駅舎通過待列車長
                            If 通過待列車長 > 0 Then
                                frmRemoCon.pic待機列車.Left = 0
                                frmRemoCon.pic待機列車.Width = pubsinバードアイ縮尺率 * 通過待列車長 '20130602
                            End If

                            Select Case pubstr駅名
                                Case "サラダ池田", "魁皇の直方", "ふるさとの"
                                    frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｄ.Image '20140612
                                    frmTrain.pic盛土０.Top = frmTrain.picバラストセット.Top + frmTrain.picバラストセット.Height
                                    ' 雛壇表示変化
                                    frmTrain.pic盛土０.Left = 0

                                    frmRemoCon.panバードアイ.BackColor = Color.Green
                                    frmRemoCon.pic盛土.BackColor = Color.FromArgb(159, 128, 111)

                                Case "赤いレンガ", "北の丘美瑛", "門司レトロ"
                                    frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｉ.Image '20140612
                                    frmTrain.pic盛土０.Top = frmTrain.picバラストセット.Top + frmTrain.picバラストセット.Height
                                    ' 雛壇表示変化
                                    frmTrain.pic盛土０.Left = 0

                                    frmRemoCon.panバードアイ.BackColor = Color.Green
                                    frmRemoCon.pic盛土.BackColor = Color.FromArgb(94, 147, 15)
                            End Select

                            ' Platforms are centred here, the middle step of the right, centre,
                            ' left sequence. The board moves to 70 percent of the width.
                            frmTrain.pic駅舎ホーム１.Left = (frmTrain.pic駅舎ホーム１.Width - pubintスクリーン幅) / 2 * -1
                            frmTrain.pic駅舎ホーム２.Left = (frmTrain.pic駅舎ホーム２.Width - pubintスクリーン幅) / 2 * -1

                            frmTrain.pic駅舎ホーム１.Top = pubintホーム位置_280
                            frmTrain.pic駅舎ホーム２.Top = frmTrain.pic駅舎ホーム１.Top + frmTrain.pic駅舎ホーム１.Height

                            frmTrain.pic駅舎案内板１.Top = frmTrain.pic駅舎ホーム１.Top - frmTrain.pic駅舎案内板１.Height - frmTrain.pic駅舎案内板２左足.Height
                            frmTrain.pic駅舎案内板２左足.Top = frmTrain.pic駅舎ホーム１.Top - frmTrain.pic駅舎案内板２左足.Height
                            frmTrain.pic駅舎案内板２右足.Top = frmTrain.pic駅舎ホーム１.Top - frmTrain.pic駅舎案内板２右足.Height

                            frmTrain.pic駅舎案内板１.Left = pubintスクリーン幅 * 0.7 '20130621

                            frmTrain.pic駅舎案内板２左足.Left = frmTrain.pic駅舎案内板１.Left
                            frmTrain.pic駅舎案内板２右足.Left = frmTrain.pic駅舎案内板１.Left + (frmTrain.pic駅舎案内板１.Width - frmTrain.pic駅舎案内板２右足.Width)

                            ' Any stop flag of 1 or more restricts the remote's method, speed and
                            ' signal buttons and labels the station as under automatic control.
                            Select Case pubint駅停車

                                Case 0

                                    ' 停車の代わり

                                Case Is >= 1
                                    '---フォーム待機---
                                    Call W610_リモコンボタン制御("制限_走行方法")
                                    frmRemoCon.lbl制限_列車速度.Text = "介入制限中・・・駅構内自動運転"
                                    Call W610_リモコンボタン制御("制限_運行速度")
                                    Call W610_リモコンボタン制御("制限_列車信号")

                                    If pubstr客車連結有無 = "有" Then
                                        Dim 歩行位置 As Integer
                                        歩行位置 = pubintスクリーン幅 * 0.3
                                        ' Walker start points step left from 30 percent of the
                                        ' width by 50 to 299 pixels each. On a 1000 screen the
                                        ' first might be 300 - 120 = 180, and later ones go
                                        ' negative. All ten walk to the width plus 20.
                                        For iiiii = 1 To 10
                                            歩行位置 = 歩行位置 - r.Next(50, 300)
                                            pubint歩行始点R(iiiii) = 歩行位置
                                            pubint歩行終点R(iiiii) = pubintスクリーン幅 + 20
                                        Next iiiii

                                        ' Right-walking passengers run only when the train is
                                        ' longer than (screen - pubintホーム位置左端_250) + half the
                                        ' screen. For example, 1000 - 250 + 500 = 1250.
                                        If pubint合計列車車両長 > (pubintスクリーン幅 - pubintホーム位置左端_250) + pubintスクリーン幅 * 0.5 Then
                                            Call W730_乗降客処理("右向歩行")
                                        End If
                                    End If

                            End Select

                            ' A stop switches to the 120 speedometer image with running factor
                            ' 1.863 and relabels the ten speed buttons 10 to 100.
                            If pubint駅停車 >= 1 Then
                                pubsin走行係数 = 1.863
                                frmRemoCon.pic速度計.Image = frmRemoCon.pic速度計120.Image
                                frmRemoCon.cmd01速.Text = "10"
                                frmRemoCon.cmd02速.Text = "20"
                                frmRemoCon.cmd03速.Text = "30"
                                frmRemoCon.cmd04速.Text = "40"
                                frmRemoCon.cmd05速.Text = "50"
                                frmRemoCon.cmd06速.Text = "60"
                                frmRemoCon.cmd07速.Text = "70"
                                frmRemoCon.cmd08速.Text = "80"
                                frmRemoCon.cmd09速.Text = "90"
                                frmRemoCon.cmd10速.Text = "100"
                            End If

                            frmRoadR.Visible = True
                            frmRoadL.Visible = True
                            ' On the front street the left car underpass mouth is shown with the
                            ' roads.
                            If pubstr道路設定位置 = "表通り" Then
                                frmRoadL.pic車地下道左口.Visible = True

                            End If

                            ' The message reads "pass" when the stop flag is 0 and "stop" when it
                            ' is 1 or more.
                            Select Case pubint駅停車
                                Case 0
                                    Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", pubstr駅名 & "駅通過・・・", "緑", "I")
                                Case Is >= 1
                                    Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", pubstr駅名 & "駅停車・・・", "緑", "I")
                            End Select

                        Case 3
                            ' 20130529 10:00
                            ' 通過待車両準備 splitマイルストーン

                            frmWaitingTrain.pan通過待列車.Left = 300
                            ' Sub-page 3 places the waiting train at Left 300, and its minimap bar
                            ' starts at the scaled 300 with the full consist length.
                            frmRemoCon.pic待機線路.Left = 0
                            frmRemoCon.pic待機列車.Left = pubsinバードアイ縮尺率 * 300

                            frmRemoCon.pic待機列車.Width = pubsinバードアイ縮尺率 * pubint合計通過待列車編成長

                            ' All six gate side pieces are reset to height 27 before the station
                            ' layout. One station shrinks them to 25 below.
                            frmTrain.pic改札左L.Height = 27
                            frmTrain.pic改札左R.Height = 27
                            frmTrain.pic改札中L.Height = 27
                            frmTrain.pic改札中R.Height = 27
                            frmTrain.pic改札右L.Height = 27
                            frmTrain.pic改札右R.Height = 27

                            ' Each station stacks its building pieces downward from a top
                            ' constant: a piece's Top is the previous piece's Top plus its Height.
                            ' Centre pieces of different height are bottom-aligned to the row's
                            ' left piece.
                            Select Case pubstr駅名
                                Case "サラダ池田"

                                    ' 上部盛土2015 0612
                                    frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｄ.Image
                                    frmTrain.pic盛土０.Top = frmTrain.picバラストセット.Top + frmTrain.picバラストセット.Height
                                    frmTrain.pic盛土０.Left = 0
                                    ' ホーム部踏切盛土Ｄ 2015 0612改変
                                    frmTrain.pic踏切_道路_盛土Ｄ.Top = frmTrain.picバラストセット.Top
                                    frmTrain.pic踏切_道路_盛土Ｄ.Left = 0

                                    '  駅舎昇降段
                                    ' 昇降駅舎阿波池田
                                    frmTrain.pic駅舎阿波池田１.Top = pubint阿波池田駅上端
                                    frmTrain.pic駅舎阿波池田２左.Top = frmTrain.pic駅舎阿波池田１.Top + frmTrain.pic駅舎阿波池田１.Height
                                    frmTrain.pic駅舎阿波池田２中.Top = frmTrain.pic駅舎阿波池田２左.Top
                                    frmTrain.pic駅舎阿波池田２右.Top = frmTrain.pic駅舎阿波池田２中.Top
                                    frmTrain.pic駅舎阿波池田３左.Top = frmTrain.pic駅舎阿波池田２左.Top + frmTrain.pic駅舎阿波池田２左.Height
                                    frmTrain.pic駅舎阿波池田３中上.Top = frmTrain.pic駅舎阿波池田３左.Top
                                    frmTrain.pic駅舎阿波池田３中下.Top = frmTrain.pic駅舎阿波池田３左.Top + frmTrain.pic駅舎阿波池田３左.Height - frmTrain.pic駅舎阿波池田３中下.Height
                                    frmTrain.pic駅舎阿波池田３右.Top = frmTrain.pic駅舎阿波池田３中上.Top
                                    frmTrain.pic駅舎阿波池田４.Top = frmTrain.pic駅舎阿波池田３左.Top + frmTrain.pic駅舎阿波池田３左.Height

                                    ' 改札 20130706 アップ
                                    frmTrain.pic改札左L.Top = pubint阿波池田駅上端 + 225 '20130710
                                    ' The gate caps sit 2 pixels above the side pieces. Two-gate
                                    ' stations place left and right gates only, and three-gate
                                    ' stations add a middle gate.
                                    frmTrain.pic改札左U.Top = pubint阿波池田駅上端 + 223 '20130706
                                    frmTrain.pic改札左R.Top = pubint阿波池田駅上端 + 225 '20130710
                                    frmTrain.pic改札右L.Top = pubint阿波池田駅上端 + 225 '20130710
                                    frmTrain.pic改札右U.Top = pubint阿波池田駅上端 + 223 '20130706
                                    frmTrain.pic改札右R.Top = pubint阿波池田駅上端 + 225 '20130710
                                    ' Example: centre 600 and half width 350 give jjj 250. The
                                    ' gate pieces then land at 572, 589, 607 and 624 (offsets 322,
                                    ' +17, +35, +52).
                                    jjj = pubintスクリーン中央_x - pubint駅半幅大 '20130707

                                    frmTrain.pic改札左L.Left = jjj + 322 '20130710
                                    frmTrain.pic改札左U.Left = jjj + 322 '20130706
                                    frmTrain.pic改札左R.Left = jjj + 322 + 17 '20130710
                                    frmTrain.pic改札右L.Left = jjj + 322 + 35 '20130710
                                    frmTrain.pic改札右U.Left = jjj + 322 + 35 '20130706
                                    frmTrain.pic改札右R.Left = jjj + 322 + 35 + 17 '20130710

                                    ' The walking-layer copy of the station is set to
                                    ' pubint歩行用駅舎位置_245 so its walkers line up with this building.
                                    frmLayerStation.pan駅舎阿波池田３.Top = pubint歩行用駅舎位置_245 '20130328


                                    ' 20111207 ↑追加↓="Green"
                                    frmRemoCon.panバードアイ.BackColor = Color.Green
                                    frmRemoCon.pic盛土.BackColor = Color.FromArgb(159, 128, 111) '20130428

                                    ' 駅舎表裏Left象徴設置1だけクリア2阿波Left  Topよう象徴下敷き
                                    frmRemoCon.pic駅舎表.Left = pubsinバードアイ縮尺率 * frmTrain.pic駅舎阿波池田ダミー.Left '20120324
                                    frmRemoCon.pic駅舎表.Width = pubsinバードアイ縮尺率 * 700  '20120324

                                    frmRemoCon.pic駅舎裏.Left = frmRemoCon.pic駅舎表.Left + 2 '20120701
                                    frmRemoCon.pic駅舎通路.Left = frmRemoCon.pic駅舎表.Left + 4 '20120701

                                ' This station uses the same embankment D and crossing ground as
                                ' the first kind. Its building has three rows and two gates at
                                ' offset 340.
                                Case "魁皇の直方"

                                    ' 上部盛土2015 0612
                                    frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｄ.Image
                                    frmTrain.pic盛土０.Top = frmTrain.picバラストセット.Top + frmTrain.picバラストセット.Height
                                    frmTrain.pic盛土０.Left = 0
                                    ' ホーム部踏切盛土Ｄ 2015 0612改変
                                    frmTrain.pic踏切_道路_盛土Ｄ.Top = frmTrain.picバラストセット.Top
                                    frmTrain.pic踏切_道路_盛土Ｄ.Left = 0
                                    '================================================================================
                                    ' 昇降駅舎直方
                                    frmTrain.pic駅舎直方１左.Top = pubint直方駅上端
                                    frmTrain.pic駅舎直方１中.Top = frmTrain.pic駅舎直方１左.Top
                                    frmTrain.pic駅舎直方１右.Top = frmTrain.pic駅舎直方１中.Top
                                    frmTrain.pic駅舎直方２左.Top = frmTrain.pic駅舎直方１左.Top + frmTrain.pic駅舎直方１左.Height
                                    frmTrain.pic駅舎直方２中.Top = frmTrain.pic駅舎直方２左.Top + frmTrain.pic駅舎直方２左.Height - frmTrain.pic駅舎直方２中.Height
                                    frmTrain.pic駅舎直方２右.Top = frmTrain.pic駅舎直方２左.Top
                                    frmTrain.pic駅舎直方３.Top = frmTrain.pic駅舎直方２左.Top + frmTrain.pic駅舎直方２左.Height


                                    frmTrain.pic改札左L.Top = pubint直方駅上端 + 174 '20130704
                                    frmTrain.pic改札左U.Top = pubint直方駅上端 + 172 '20130705
                                    frmTrain.pic改札左R.Top = pubint直方駅上端 + 174 '20130704
                                    frmTrain.pic改札右L.Top = pubint直方駅上端 + 174 '20130704
                                    frmTrain.pic改札右U.Top = pubint直方駅上端 + 172 '20130705
                                    frmTrain.pic改札右R.Top = pubint直方駅上端 + 174 '20130704

                                    jjj = pubintスクリーン中央_x - pubint駅半幅大 '20130704

                                    frmTrain.pic改札左L.Left = jjj + 340 '20130704
                                    frmTrain.pic改札左U.Left = jjj + 340 '20130704
                                    frmTrain.pic改札左R.Left = jjj + 340 + 17 '20130704
                                    frmTrain.pic改札右L.Left = jjj + 340 + 35 '20130704
                                    frmTrain.pic改札右U.Left = jjj + 340 + 35 '20130704
                                    frmTrain.pic改札右R.Left = jjj + 340 + 35 + 17 '20130704

                                    frmLayerStation.pan駅舎直方２.Top = pubint歩行用駅舎位置_245 '20130401

                                    ' 20111207 ↑追加↓="Green"
                                    frmRemoCon.panバードアイ.BackColor = Color.Green
                                    frmRemoCon.pic盛土.BackColor = Color.FromArgb(159, 128, 111) '20130428
                                    ' 駅舎表裏Left象徴設置1だけクリア2直方Left  Topよう象徴下敷き
                                    frmRemoCon.pic駅舎表.Left = pubsinバードアイ縮尺率 * frmTrain.pic駅舎直方１左.Left '20120324
                                    frmRemoCon.pic駅舎表.Width = pubsinバードアイ縮尺率 * 700 '20120324

                                    ' 裏選定仮優先20120401↓駅舎
                                    frmRemoCon.pic駅舎裏.Left = frmRemoCon.pic駅舎表.Left + 2 '20120701
                                    frmRemoCon.pic駅舎通路.Left = frmRemoCon.pic駅舎表.Left + 4 '20120701

                                Case "赤いレンガ"

                                    ' 上部盛土2015 0612
                                    frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｉ.Image
                                    frmTrain.pic盛土０.Top = frmTrain.picバラストセット.Top + frmTrain.picバラストセット.Height
                                    frmTrain.pic盛土０.Left = 0
                                    ' ホーム部踏切盛土Ｉ 2015 0612改変
                                    frmTrain.pic踏切_道路_盛土Ｉ.Top = frmTrain.picバラストセット.Top
                                    frmTrain.pic踏切_道路_盛土Ｉ.Left = 0
                                    ' ================================================= 2015 0624
                                    ' 駅舎東京
                                    frmTrain.pic駅舎東京１左.Top = pubint東京駅上端 '20140201 225+1=226
                                    frmTrain.pic駅舎東京１中.Top = frmTrain.pic駅舎東京１左.Top
                                    frmTrain.pic駅舎東京１右.Top = frmTrain.pic駅舎東京１中.Top
                                    frmTrain.pic駅舎東京２左.Top = frmTrain.pic駅舎東京１左.Top + frmTrain.pic駅舎東京１左.Height
                                    frmTrain.pic駅舎東京２中上.Top = frmTrain.pic駅舎東京２左.Top
                                    frmTrain.pic駅舎東京２中下.Top = frmTrain.pic駅舎東京２左.Top + frmTrain.pic駅舎東京２左.Height - frmTrain.pic駅舎東京２中下.Height
                                    frmTrain.pic駅舎東京２右.Top = frmTrain.pic駅舎東京２中上.Top
                                    frmTrain.pic駅舎東京３.Top = frmTrain.pic駅舎東京２左.Top + frmTrain.pic駅舎東京２左.Height

                                    frmTrain.pic改札左L.Top = pubint東京駅上端 + 224 '20130702
                                    frmTrain.pic改札左U.Top = pubint東京駅上端 + 222 '20130703
                                    frmTrain.pic改札左R.Top = pubint東京駅上端 + 224 '20130702
                                    frmTrain.pic改札中L.Top = pubint東京駅上端 + 224 '20130702
                                    frmTrain.pic改札中U.Top = pubint東京駅上端 + 222 '20130703
                                    frmTrain.pic改札中R.Top = pubint東京駅上端 + 224 '20130702
                                    frmTrain.pic改札右L.Top = pubint東京駅上端 + 224 '20130702
                                    frmTrain.pic改札右U.Top = pubint東京駅上端 + 222 '20130703
                                    frmTrain.pic改札右R.Top = pubint東京駅上端 + 224 '20130702

                                    jjj = pubintスクリーン中央_x - pubint駅半幅大 '20130704

                                    frmTrain.pic改札左L.Left = jjj + 307 '20130702
                                    frmTrain.pic改札左U.Left = jjj + 307 '20130702
                                    frmTrain.pic改札左R.Left = jjj + 307 + 17 '20130702
                                    frmTrain.pic改札中L.Left = jjj + 307 + 35 '20130702
                                    frmTrain.pic改札中U.Left = jjj + 307 + 35 '20130702
                                    frmTrain.pic改札中R.Left = jjj + 307 + 35 + 17 '20130702
                                    frmTrain.pic改札右L.Left = jjj + 307 + 70 '20130702
                                    frmTrain.pic改札右U.Left = jjj + 307 + 70 '20130702
                                    frmTrain.pic改札右R.Left = jjj + 307 + 70 + 17 '20130702

                                    frmLayerStation.pan駅舎東京２.Top = pubint歩行用駅舎位置_245 '20130328


                                    ' 20111207 ↑追加↓="Green"
                                    frmRemoCon.panバードアイ.BackColor = Color.Green
                                    frmRemoCon.pic盛土.BackColor = Color.FromArgb(94, 147, 15)
                                    ' 駅舎表裏Left象徴設置1だけクリア2直方Left  Topよう象徴下敷き
                                    frmRemoCon.pic駅舎表.Left = pubsinバードアイ縮尺率 * frmTrain.pic駅舎東京１左.Left '20120324
                                    frmRemoCon.pic駅舎表.Width = pubsinバードアイ縮尺率 * 700 '20120324

                                    ' 裏選定仮優先20120401↓駅舎
                                    frmRemoCon.pic駅舎裏.Left = frmRemoCon.pic駅舎表.Left + 2 '20120701
                                    frmRemoCon.pic駅舎通路.Left = frmRemoCon.pic駅舎表.Left + 4 '20120701

                                ' This station has only two stacked pieces and no ticket gates are
                                ' moved for it. Its minimap marker uses the same 700 width.
                                Case "北の丘美瑛"

                                    ' 上部盛土2015 0612
                                    frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｉ.Image
                                    frmTrain.pic盛土０.Top = frmTrain.picバラストセット.Top + frmTrain.picバラストセット.Height
                                    frmTrain.pic盛土０.Left = 0
                                    ' ホーム部踏切盛土Ｉ 2015 0612改変
                                    frmTrain.pic踏切_道路_盛土Ｉ.Top = frmTrain.picバラストセット.Top
                                    frmTrain.pic踏切_道路_盛土Ｉ.Left = 0

                                    ' 2015 0624 ================================================================================
                                    ' 駅舎美瑛
                                    frmTrain.pic駅舎美瑛１.Top = pubint美瑛駅上端
                                    frmTrain.pic駅舎美瑛２.Top = frmTrain.pic駅舎美瑛１.Top + frmTrain.pic駅舎美瑛１.Height ' 226+206=432
                                    frmLayerStation.pan駅舎美瑛２.Top = pubint歩行用駅舎位置_245 '20130401


                                    ' 20111207 ↑追加↓="Green"
                                    frmRemoCon.panバードアイ.BackColor = Color.Green
                                    frmRemoCon.pic盛土.BackColor = Color.FromArgb(94, 147, 15)
                                    ' 駅舎表裏Left象徴設置1だけクリア2直方Left  Topよう象徴下敷き
                                    frmRemoCon.pic駅舎表.Left = pubsinバードアイ縮尺率 * frmTrain.pic駅舎美瑛１.Left '20120324
                                    frmRemoCon.pic駅舎表.Width = pubsinバードアイ縮尺率 * 700 '20120324 3.27

                                    ' 裏選定仮優先20120401↓駅舎
                                    frmRemoCon.pic駅舎裏.Left = frmRemoCon.pic駅舎表.Left + 2 '20120701
                                    frmRemoCon.pic駅舎通路.Left = frmRemoCon.pic駅舎表.Left + 4 '20120701

                                ' This station stacks four rows with split centre pieces and
                                ' places three gates at offset 324.
                                Case "門司レトロ"

                                    ' 上部盛土2015 0612
                                    frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｉ.Image
                                    frmTrain.pic盛土０.Top = frmTrain.picバラストセット.Top + frmTrain.picバラストセット.Height
                                    frmTrain.pic盛土０.Left = 0
                                    ' ホーム部踏切盛土Ｉ 2015 0612改変
                                    frmTrain.pic踏切_道路_盛土Ｉ.Top = frmTrain.picバラストセット.Top
                                    frmTrain.pic踏切_道路_盛土Ｉ.Left = 0

                                    '================================2015 0624
                                    '駅舎門司港
                                    frmTrain.pic駅舎門司港１左.Top = pubint門司港駅上端 '20130216
                                    frmTrain.pic駅舎門司港１中上.Top = frmTrain.pic駅舎門司港１左.Top '20130216
                                    frmTrain.pic駅舎門司港１中下.Top = frmTrain.pic駅舎門司港１中上.Top + frmTrain.pic駅舎門司港１中上.Height '20130216
                                    frmTrain.pic駅舎門司港１右.Top = frmTrain.pic駅舎門司港１中上.Top '20130216
                                    frmTrain.pic駅舎門司港２.Top = frmTrain.pic駅舎門司港１左.Top + frmTrain.pic駅舎門司港１左.Height '20130216
                                    frmTrain.pic駅舎門司港３左.Top = frmTrain.pic駅舎門司港２.Top + frmTrain.pic駅舎門司港２.Height '20130216
                                    frmTrain.pic駅舎門司港３中上.Top = frmTrain.pic駅舎門司港３左.Top '20130216
                                    frmTrain.pic駅舎門司港３中下.Top = frmTrain.pic駅舎門司港３左.Top + frmTrain.pic駅舎門司港３左.Height - frmTrain.pic駅舎門司港３中下.Height '20130216
                                    frmTrain.pic駅舎門司港３右.Top = frmTrain.pic駅舎門司港３中上.Top '20130216
                                    frmTrain.pic駅舎門司港４.Top = frmTrain.pic駅舎門司港３左.Top + frmTrain.pic駅舎門司港３左.Height '20130216

                                    frmTrain.pic改札左L.Top = pubint門司港駅上端 + 262 '20130706
                                    frmTrain.pic改札左U.Top = pubint門司港駅上端 + 260 '20130705
                                    frmTrain.pic改札左R.Top = pubint門司港駅上端 + 262 '20130706
                                    frmTrain.pic改札中L.Top = pubint門司港駅上端 + 262 '20130706
                                    frmTrain.pic改札中U.Top = pubint門司港駅上端 + 260 '20130705
                                    frmTrain.pic改札中R.Top = pubint門司港駅上端 + 262 '20130706
                                    frmTrain.pic改札右L.Top = pubint門司港駅上端 + 262 '20130706
                                    frmTrain.pic改札右U.Top = pubint門司港駅上端 + 260 '20130705
                                    frmTrain.pic改札右R.Top = pubint門司港駅上端 + 262 '20130706

                                    jjj = pubintスクリーン中央_x - pubint駅半幅大 '20130704

                                    frmTrain.pic改札左L.Left = jjj + 324 '20130706
                                    frmTrain.pic改札左U.Left = jjj + 324 '20130706
                                    frmTrain.pic改札左R.Left = jjj + 324 + 17 '20130706
                                    frmTrain.pic改札中L.Left = jjj + 324 + 35 '20130706
                                    frmTrain.pic改札中U.Left = jjj + 324 + 35 '20130706
                                    frmTrain.pic改札中R.Left = jjj + 324 + 35 + 17 '20130706
                                    frmTrain.pic改札右L.Left = jjj + 324 + 70 '20130706
                                    frmTrain.pic改札右U.Left = jjj + 324 + 70 '20130706
                                    frmTrain.pic改札右R.Left = jjj + 324 + 70 + 17 '20130706

                                    ' Here the gate side pieces are shortened from 27 to 25 to fit
                                    ' this building.
                                    frmTrain.pic改札左L.Height = 25 '20130706
                                    frmTrain.pic改札左R.Height = 25 '20130706
                                    frmTrain.pic改札中L.Height = 25 '20130706
                                    frmTrain.pic改札中R.Height = 25 '20130706
                                    frmTrain.pic改札右L.Height = 25 '20130706
                                    frmTrain.pic改札右R.Height = 25 '20130706

                                    frmLayerStation.pan駅舎門司港３.Top = pubint歩行用駅舎位置_245 '20130328

                                    ' 20111207 ↑追加↓="Green"
                                    frmRemoCon.panバードアイ.BackColor = Color.Green
                                    frmRemoCon.pic盛土.BackColor = Color.FromArgb(94, 147, 15)
                                    ' 駅舎表裏Left象徴設置1だけクリア2直方Left  Topよう象徴下敷き
                                    frmRemoCon.pic駅舎表.Left = pubsinバードアイ縮尺率 * frmTrain.pic駅舎門司港２.Left '20120324
                                    frmRemoCon.pic駅舎表.Width = pubsinバードアイ縮尺率 * 700  '20120324

                                    frmRemoCon.pic駅舎裏.Left = frmRemoCon.pic駅舎表.Left + 2 '20120701
                                    frmRemoCon.pic駅舎通路.Left = frmRemoCon.pic駅舎表.Left + 4 '20120701

                                ' This station measures its gates from the smaller half width
                                ' pubint駅半幅小 and uses a 500-wide minimap marker instead of 700.
                                Case "ふるさとの"

                                    ' 上部盛土2015 0612
                                    frmTrain.pic盛土０.Image = frmTrain.pic盛土Ｄ.Image
                                    frmTrain.pic盛土０.Top = frmTrain.picバラストセット.Top + frmTrain.picバラストセット.Height
                                    frmTrain.pic盛土０.Left = 0
                                    ' ホーム部踏切盛土Ｄ 2015 0612改変
                                    frmTrain.pic踏切_道路_盛土Ｄ.Top = frmTrain.picバラストセット.Top
                                    frmTrain.pic踏切_道路_盛土Ｄ.Left = 0

                                    '2015 0624 =======================================================
                                    '駅舎田舎
                                    frmTrain.pic駅舎田舎１.Top = pubint田舎駅上端 '20130304
                                    frmTrain.pic駅舎田舎２左.Top = frmTrain.pic駅舎田舎１.Top + frmTrain.pic駅舎田舎１.Height '20130304
                                    frmTrain.pic駅舎田舎２中上.Top = frmTrain.pic駅舎田舎２左.Top '20130304
                                    frmTrain.pic駅舎田舎２中下.Top = frmTrain.pic駅舎田舎２左.Top + frmTrain.pic駅舎田舎２左.Height - frmTrain.pic駅舎田舎２中下.Height '20130304
                                    frmTrain.pic駅舎田舎２右.Top = frmTrain.pic駅舎田舎２中上.Top '20130304
                                    frmTrain.pic駅舎田舎３.Top = frmTrain.pic駅舎田舎２左.Top + frmTrain.pic駅舎田舎２左.Height '20130304

                                    frmTrain.pic改札左L.Top = pubint田舎駅上端 + 117 '20130707
                                    frmTrain.pic改札左U.Top = pubint田舎駅上端 + 115 '20130705
                                    frmTrain.pic改札左R.Top = pubint田舎駅上端 + 117 '20130707
                                    frmTrain.pic改札中L.Top = pubint田舎駅上端 + 117 '20130707
                                    frmTrain.pic改札中U.Top = pubint田舎駅上端 + 115 '20130705
                                    frmTrain.pic改札中R.Top = pubint田舎駅上端 + 117 '20130707
                                    frmTrain.pic改札右L.Top = pubint田舎駅上端 + 117 '20130707
                                    frmTrain.pic改札右U.Top = pubint田舎駅上端 + 115 '20130705
                                    frmTrain.pic改札右R.Top = pubint田舎駅上端 + 117 '20130707

                                    jjj = pubintスクリーン中央_x - pubint駅半幅小 '20130705

                                    frmTrain.pic改札左L.Left = jjj + 205 '20130707
                                    frmTrain.pic改札左U.Left = jjj + 205 '20130707
                                    frmTrain.pic改札左R.Left = jjj + 205 + 17 '20130707
                                    frmTrain.pic改札中L.Left = jjj + 205 + 35 '20130707
                                    frmTrain.pic改札中U.Left = jjj + 205 + 35 '20130707
                                    frmTrain.pic改札中R.Left = jjj + 205 + 35 + 17 '20130707
                                    frmTrain.pic改札右L.Left = jjj + 205 + 70 '20130707
                                    frmTrain.pic改札右U.Left = jjj + 205 + 70 '20130707
                                    frmTrain.pic改札右R.Left = jjj + 205 + 70 + 17 '20130707

                                    frmLayerStation.pan駅舎田舎２.Top = pubint歩行用駅舎位置_245 '20130328

                                    ' 20111207 ↑追加↓="Green"
                                    frmRemoCon.panバードアイ.BackColor = Color.Green
                                    frmRemoCon.pic盛土.BackColor = Color.FromArgb(159, 128, 111) '20130428
                                    ' 駅舎表裏Left象徴設置1だけクリア2田舎Left  Topよう象徴下敷き
                                    frmRemoCon.pic駅舎表.Left = pubsinバードアイ縮尺率 * frmTrain.pic駅舎田舎１.Left '20120324
                                    frmRemoCon.pic駅舎表.Width = pubsinバードアイ縮尺率 * 500  '20120324
                                    ' 裏選定仮優先20120401↓駅舎
                                    frmRemoCon.pic駅舎裏.Left = frmRemoCon.pic駅舎表.Left + 2 '20120701
                                    frmRemoCon.pic駅舎通路.Left = frmRemoCon.pic駅舎表.Left + 4 '20120701

                            End Select

                            ' W460_フィギュア設置処理 is called after the building is placed.
                            Call W460_フィギュア設置処理()

                            ' Platforms are left-aligned on the last sub-page, platform 2 100
                            ' pixels further left. The sign board is parked at the form storage
                            ' Top.
                            frmTrain.pic駅舎ホーム１.Left = pubintホーム位置左端_250
                            frmTrain.pic駅舎ホーム２.Left = pubintホーム位置左端_250 - 100 '20130327

                            frmTrain.pic駅舎ホーム１.Top = pubintホーム位置_280
                            frmTrain.pic駅舎ホーム２.Top = frmTrain.pic駅舎ホーム１.Top + frmTrain.pic駅舎ホーム１.Height '20140128

                            ' 面表示位置 20130408
                            frmTrain.pic駅舎案内板１.Top = pubintフォーム収納位置_400
                            frmTrain.pic駅舎案内板２左足.Top = pubintフォーム収納位置_400
                            frmTrain.pic駅舎案内板２右足.Top = pubintフォーム収納位置_400
                            frmTrain.pic踏切_道路_盛土Ｄ.Top = frmTrain.picバラストセット.Top

                            '踏切関連
                            '現在踏切一単位は93+68+68+98+5=332
                            'バラストセット150+180=330
                            'バラストセット下端に合わせ332-330=踏切-2+建物-1=3    20140517
                            '踏切関連
                            frmTrain.pic踏切_信号機４土台.Top = frmTrain.pic踏切_道路_盛土Ｄ.Top - frmTrain.pic踏切_信号機４土台.Height
                            ' The crossing signal is stacked upward from the ground piece: base,
                            ' control box, pole and top. Each piece's Top is the one below minus
                            ' its own height.
                            frmTrain.pic踏切_信号機３制御函.Top = frmTrain.pic踏切_信号機４土台.Top - frmTrain.pic踏切_信号機３制御函.Height
                            frmTrain.pic踏切_信号機２ポール.Top = frmTrain.pic踏切_信号機３制御函.Top - frmTrain.pic踏切_信号機２ポール.Height
                            frmTrain.pic踏切_信号機１上部.Top = frmTrain.pic踏切_信号機２ポール.Top - frmTrain.pic踏切_信号機１上部.Height

                            ' The lamp arms hang 30 percent of the way down the pole, and all four
                            ' lamp pictures share that Top.
                            frmTrain.pic踏切_信号灯_腕左.Top = frmTrain.pic踏切_信号機２ポール.Top + frmTrain.pic踏切_信号機２ポール.Height * 0.3 '20130717
                            frmTrain.pic踏切_信号灯_腕右.Top = frmTrain.pic踏切_信号灯_腕左.Top
                            frmTrain.pic踏切_信号灯_左点灯.Top = frmTrain.pic踏切_信号灯_腕左.Top
                            frmTrain.pic踏切_信号灯_右点灯.Top = frmTrain.pic踏切_信号灯_腕左.Top
                            frmTrain.pic踏切_信号灯_左消灯.Top = frmTrain.pic踏切_信号灯_腕左.Top
                            frmTrain.pic踏切_信号灯_右消灯.Top = frmTrain.pic踏切_信号灯_腕左.Top


                            ' Top, control box and base are given fixed Lefts. The lamps and arms
                            ' are then chained rightward edge to edge: left lamp, left arm, pole,
                            ' right arm, right lamp.
                            frmTrain.pic踏切_信号機１上部.Left = 2 '20130717
                            frmTrain.pic踏切_信号機３制御函.Left = 10 '20130718変更
                            frmTrain.pic踏切_信号機４土台.Left = 7 '20130718変更

                            frmTrain.pic踏切_信号灯_左点灯.Left = 0

                            'おまけ2
                            frmTrain.pic踏切_道路_盛土Ｄ.Left = 0

                            frmTrain.pic踏切_信号灯_左消灯.Left = frmTrain.pic踏切_信号灯_左点灯.Left
                            frmTrain.pic踏切_信号灯_腕左.Left = frmTrain.pic踏切_信号灯_左点灯.Width

                            frmTrain.pic踏切_信号機２ポール.Left = frmTrain.pic踏切_信号灯_腕左.Left + frmTrain.pic踏切_信号灯_腕左.Width '20130405
                            frmTrain.pic踏切_信号灯_腕右.Left = frmTrain.pic踏切_信号機２ポール.Left + frmTrain.pic踏切_信号機２ポール.Width
                            frmTrain.pic踏切_信号灯_右消灯.Left = frmTrain.pic踏切_信号灯_腕右.Left + frmTrain.pic踏切_信号灯_腕右.Width
                            frmTrain.pic踏切_信号灯_右点灯.Left = frmTrain.pic踏切_信号灯_右消灯.Left

                            ' 20130422 2番目の駅舎クリアスルー条件式追加
                            pubstr駅舎表示ＳＷ = "on"
                            ' A passing train leaves the control switch at "フリー". A stop changes
                            ' it to "駅停止" below.
                            pubstr列車制御ＳＷ = "フリー"

                            If frmHumikiriCar.pic自動車.Visible = False Then
                                frmHumikiriCar.pic自動車.Visible = True
                            End If

                            ' The car form is shown at x 130 and pubint踏切自動車位置_245 below the train
                            ' form's top.
                            frmHumikiriCar.Location = New System.Drawing.Point(130, frmTrain.Top + pubint踏切自動車位置_245) '20131117

                            '20121013
                            Dim r_自動車 As Random
                            ' An unseeded generator picks 1, 2 or 3 for the white truck, the blue
                            ' truck or, via Case Else, the car.
                            r_自動車 = New Random
                            Select Case r_自動車.Next(1, 4)
                                Case 1
                                    frmHumikiriCar.pic自動車.Image = frmHumikiriCar.pic軽トラ白.Image '20130418
                                Case 2
                                    frmHumikiriCar.pic自動車.Image = frmHumikiriCar.pic軽トラ青.Image '20130418
                                Case Else
                                    frmHumikiriCar.pic自動車.Image = frmHumikiriCar.pic乗用車.Image '20130418
                            End Select

                            ' When stopping, the signal goes red (button raised, red lamp to
                            ' front, colour "赤", button pressed) and barrier 7 is stood on the
                            ' crossing base.
                            If pubint駅停車 >= 1 Then

                                pubstr列車制御ＳＷ = "駅停止"

                                Call W590_リモコンボタン凸処理("列車信号", 0) '20131112 速度表示を０に
                                frmTrain.pic信号機_赤.BringToFront()
                                pubstr信号色 = "赤"

                                Call W600_リモコンボタン凹処理("列車信号")

                                frmTrain.pic踏切_遮断機７.Top = (frmTrain.pic踏切_信号機４土台.Top - frmTrain.pic踏切_遮断機７.Height) '20130406
                                '20140514 このままだと最上部のみ４私のままだった
                                frmTrain.pic踏切_遮断機７.Left = frmTrain.pic踏切_信号機３制御函.Left + frmTrain.pic踏切_信号機３制御函.Width

                            Else

                                ' When passing, barrier parts 1a and 1b are placed beside the
                                ' control box, the lamp timer is started from the unlit state, and
                                ' the crossing sound is started if sound is on and its switch is
                                ' "off".
                                frmTrain.pic踏切_遮断機１a.Top = (frmTrain.pic踏切_信号機４土台.Top - frmTrain.pic踏切_遮断機１a.Height) '20130405
                                frmTrain.pic踏切_遮断機１b.Top = (frmTrain.pic踏切_信号機４土台.Top - 24) '20130710移動?下へ下げすぎかも '20130405
                                frmTrain.pic踏切_遮断機１a.Left = frmTrain.pic踏切_信号機３制御函.Left + frmTrain.pic踏切_信号機３制御函.Width '20130405
                                frmTrain.pic踏切_遮断機１b.Left = frmTrain.pic踏切_遮断機１a.Left + frmTrain.pic踏切_遮断機１a.Width '20130405
                                frmTrain.tim踏切信号灯.Enabled = True
                                frmTrain.pic踏切_信号灯_左点灯.Visible = False
                                frmTrain.pic踏切_信号灯_右点灯.Visible = False
                                frmTrain.pic踏切_信号灯_左消灯.Visible = True
                                frmTrain.pic踏切_信号灯_右消灯.Visible = True

                                If pubint効果音再生 = 1 Then '20130518
                                    If pubstrTSW_列車踏切音 = "off" Then
                                        Call W840_列車踏切音タイマー制御("on")
                                    End If
                                End If

                            End If

                            ' Passenger cars produce walkers: a pass gives right-walking
                            ' passengers, a stop gives boarding passengers. Station standing and
                            ' walking figures then run either way.
                            If pubstr客車連結有無 = "有" Then
                                ' 前場面の続き
                                '─ランダム表示──乗客日本語版──20130126──

                                Select Case pubint駅停車
                                    Case 0

                                        Dim 歩行位置 As Integer
                                        歩行位置 = pubintスクリーン幅
                                        ' Start points step left from the screen width by 50 to 99
                                        ' pixels each. On a 1000 screen with centre 500, points
                                        ' still right of centre get start and end 1020, so they
                                        ' stay off-screen. Only points left of centre walk to
                                        ' 1020.
                                        For iiiii = 1 To 10

                                            歩行位置 = 歩行位置 - r.Next(50, 100) '20130528

                                            If 歩行位置 < pubintスクリーン中央_x Then '20130521 鉄橋変更中
                                                pubint歩行始点R(iiiii) = 歩行位置
                                                pubint歩行終点R(iiiii) = pubintスクリーン幅 + 20
                                            Else
                                                pubint歩行始点R(iiiii) = pubintスクリーン幅 + 20
                                                pubint歩行終点R(iiiii) = pubintスクリーン幅 + 20
                                            End If
                                        Next iiiii
                                        Call W730_乗降客処理("右向歩行")

                                    Case Else
                                        Call W730_乗降客処理("整列乗車")
                                End Select

                            End If

                            Call W730_乗降客処理("駅舎立待")
                            Call W730_乗降客処理("駅舎歩行")

                            ' Roads are hidden on the station building page.
                            frmRoadR.Visible = False
                            frmRoadL.Visible = False

                    End Select

                ' Tunnel entrance: three portal pieces are stacked from pubint隧道出入口位置_150, the
                ' lower right piece bottom-aligned to the middle. All of it is left-aligned, with
                ' embankment A.
                Case 10 '10=隧道（入口）

                    frmTrain.pic隧道入口左上.Top = pubint隧道出入口位置_150
                    frmTrain.pic隧道入口中.Top = frmTrain.pic隧道入口左上.Top + frmTrain.pic隧道入口左上.Height
                    frmTrain.pic隧道入口右下.Top = frmTrain.pic隧道入口中.Top + frmTrain.pic隧道入口中.Height - frmTrain.pic隧道入口右下.Height
                    frmTrain.pic盛土０.Image = frmTrain.pic盛土Ａ.Image
                    frmTrain.pic盛土０.Top = frmTrain.picバラストセット.Top + frmTrain.picバラストセット.Height
                    frmTrain.pic盛土０.Left = 0
                    ' rr_Y.Next(0, 4) gives 0 to 3, and 0 places no passage.
                    rmoto_b = rr_Y.Next(0, 4)
                    frmRemoCon.panバードアイ.BackColor = Color.Green
                    frmRemoCon.pic盛土.BackColor = Color.FromArgb(77, 117, 36)
                    ' The sub-page is forced to 3, so the single-case Select below always takes
                    ' its only arm.
                    pubint全景場面子番 = 3
                    frmRemoCon.lbl子番.Text = pubint全景場面子番

                    Select Case pubint全景場面子番
                        Case 3

                            frmTrain.pic隧道入口左上.Left = 0
                            frmTrain.pic隧道入口中.Left = 0
                            frmTrain.pic隧道入口右下.Left = frmTrain.pic隧道入口中.Left + frmTrain.pic隧道入口中.Width

                    End Select

                    ' 通路指定
                    Select Case rmoto_b
                        Case 0


                        Case 1
                            ' Passages here go in the right half: 50 to 90 percent of the width,
                            ' 500 to 899 on a 1000 screen.
                            iii = r.Next(Int(pubintスクリーン幅 * 0.5), Int(pubintスクリーン幅 * 0.9))
                            frmTrain.pic通路Ａ.Top = frmTrain.pic盛土０.Top
                            frmTrain.pic通路Ａ.Left = iii

                        Case 2

                            iii = r.Next(Int(pubintスクリーン幅 * 0.5), Int(pubintスクリーン幅 * 0.9))
                            frmTrain.pic通路Ｂ.Top = frmTrain.pic盛土０.Top
                            frmTrain.pic通路Ｂ.Left = iii

                        Case 3

                            iii = r.Next(Int(pubintスクリーン幅 * 0.5), Int(pubintスクリーン幅 * 0.9))
                            frmTrain.pic通路Ｃ.Top = frmTrain.pic盛土０.Top
                            frmTrain.pic通路Ｃ.Left = iii
                    End Select


                    frmRoadR.Visible = True
                    frmRoadL.Visible = True
                    Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "隧道進入・・・", "緑", "I")

                ' Scene 11 switches to a head-on tunnel view. Smoke, steam, mountain, locomotive
                ' and ballast are hidden, the travel-method button is restricted, and the
                ' front-view flag is set "on".
                Case 11
                    ' 移行


                    frmSmoke.pic排煙01.Visible = False
                    frmSmoke.pic排煙02.Visible = False
                    frmSmoke.pic排煙03.Visible = False

                    frmSteam.pic排気01.Visible = False
                    frmSteam.pic排気02.Visible = False
                    frmSteam.pic排気03.Visible = False

                    frmLandscape.pic富士山.Visible = False 'バードアイ全景対応用 20130524
                    Call W610_リモコンボタン制御("制限_走行方法")
                    pubstr正面表示 = "on"
                    frmTrain.picＳＬポッポ.Visible = False
                    frmTrain.picバラストセット.Visible = False

                    frmRemoCon.panバードアイ.BackColor = Color.Green
                    frmRemoCon.pic盛土.BackColor = Color.FromArgb(77, 117, 36)
                    pubint全景場面子番 = 3
                    frmRemoCon.lbl子番.Text = pubint全景場面子番

                    ' The tunnel face is centred. For example, width 400 and centre 500 give Left
                    ' 300; the exhaust picture then sits 173 right and 77 down from the face.
                    frmTrain.pic隧道正面.Left = pubintスクリーン中央_x - (frmTrain.pic隧道正面.Width * 0.5)
                    frmTrain.pic隧道正面.Top = pubint隧道正面位置_100

                    frmTrain.pic隧道出口排煙.Left = frmTrain.pic隧道正面.Left + 173 '20130530浮きす
                    frmTrain.pic隧道出口排煙.Top = frmTrain.pic隧道正面.Top + 77 '20130530ずれる

                    frmRoadR.Visible = False
                    frmRoadL.Visible = False

                    Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "隧道通過中・・・", "緑", "I")
                ' Scene 12 ends the front view. The flag goes "off", the travel-method button is
                ' released, and the locomotive and ballast are shown again.
                Case 12
                    '12=隧道（出口）
                    pubstr正面表示 = "off"
                    Call W610_リモコンボタン制御("解除_走行方法")

                    frmTrain.picＳＬポッポ.Visible = True
                    frmTrain.picバラストセット.Visible = True
                    frmTrain.pic隧道出口右上.Top = pubint隧道出入口位置_150
                    frmTrain.pic隧道出口中.Top = frmTrain.pic隧道出口右上.Top + frmTrain.pic隧道出口右上.Height
                    frmTrain.pic隧道出口左下.Top = frmTrain.pic隧道出口中.Top + frmTrain.pic隧道出口中.Height - frmTrain.pic隧道出口左下.Height
                    frmTrain.pic盛土０.Image = frmTrain.pic盛土Ａ.Image
                    frmTrain.pic盛土０.Top = frmTrain.picバラストセット.Top + frmTrain.picバラストセット.Height
                    frmTrain.pic盛土０.Left = 0
                    frmRemoCon.panバードアイ.BackColor = Color.Green
                    frmRemoCon.pic盛土.BackColor = Color.FromArgb(77, 117, 36)
                    rmoto_b = rr_Y.Next(0, 4)
                    pubint全景場面子番 = 3
                    frmRemoCon.lbl子番.Text = pubint全景場面子番

                    Select Case pubint全景場面子番
                        Case 3


                            ' The exit portal is right-aligned, and its lower left piece is placed
                            ' just left of the middle piece.
                            frmTrain.pic隧道出口右上.Left = (frmTrain.pic隧道出口右上.Width - pubintスクリーン幅) * -1
                            frmTrain.pic隧道出口中.Left = (frmTrain.pic隧道出口中.Width - pubintスクリーン幅) * -1 '20130319
                            frmTrain.pic隧道出口左下.Left = frmTrain.pic隧道出口中.Left - frmTrain.pic隧道出口左下.Width
                    End Select

                    frmSteam.pic排気01.Visible = False
                    frmSteam.pic排気02.Visible = False
                    frmSteam.pic排気03.Visible = False
                    '＜共通＞
                    '20111119
                    Call W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "隧道通過・・・", "緑", "I")
                    Select Case rmoto_b

                        Case 0
                        Case 1

                            ' Exit passages go in the left half: 0 to 49 percent of the width, 0
                            ' to 499 on a 1000 screen.
                            iii = r.Next(0, Int(pubintスクリーン幅 * 0.5))
                            frmTrain.pic通路Ａ.Top = frmTrain.pic盛土０.Top
                            frmTrain.pic通路Ａ.Left = iii

                        Case 2

                            iii = r.Next(0, Int(pubintスクリーン幅 * 0.5))
                            frmTrain.pic通路Ｂ.Top = frmTrain.pic盛土０.Top
                            frmTrain.pic通路Ｂ.Left = iii

                        Case 3

                            iii = r.Next(0, Int(pubintスクリーン幅 * 0.5))
                            frmTrain.pic通路Ｃ.Top = frmTrain.pic盛土０.Top
                            frmTrain.pic通路Ｃ.Left = iii
                    End Select

                    frmRoadR.Visible = True
                    frmRoadL.Visible = True

                ' Any other scene number lays out nothing specific. The catenary and town steps
                ' below still run.
                Case Else

            End Select

        End If

        ' 架線関連
        'シンプル断面の架線場所もＯＫ
        架線ずれ = r.Next(1, 10)
        ' Example: screen 1000 and shift 5 put the poles at 205 and 805. Both the S and C pole
        ' pairs share these positions.
        frmKasentyuS1.Left = pubintスクリーン幅 * 0.2 + 架線ずれ
        frmKasentyuS2.Left = pubintスクリーン幅 * 0.8 + 架線ずれ
        '低断面の架線場所
        frmKasentyuC1.Left = pubintスクリーン幅 * 0.2 + 架線ずれ
        frmKasentyuC2.Left = pubintスクリーン幅 * 0.8 + 架線ずれ

        ' 20130622
        frmDensen.pic架線左.Left = 0
        ' The wire is split at the two poles: the left span is 0 to 205, the middle 205 to 805 and
        ' the right 805 to 1000. Widths are 205, 600 and 195, which add up to the screen width.
        frmDensen.pic架線中央.Left = frmKasentyuS1.Left
        frmDensen.pic架線右.Left = frmKasentyuS2.Left
        frmDensen.pic架線左.Width = frmKasentyuS1.Left
        frmDensen.pic架線中央.Width = frmKasentyuS2.Left - frmKasentyuS1.Left
        frmDensen.pic架線右.Width = pubintスクリーン幅 - frmKasentyuS2.Left
        ' 20130622
        frmDensen.pic架線吊01.Left = pubintスクリーン幅 * 0.1
        frmDensen.pic架線吊03.Left = pubintスクリーン幅 * 0.3
        frmDensen.pic架線吊04.Left = pubintスクリーン幅 * 0.4
        frmDensen.pic架線吊05.Left = pubintスクリーン幅 * 0.5
        frmDensen.pic架線吊06.Left = pubintスクリーン幅 * 0.6
        frmDensen.pic架線吊07.Left = pubintスクリーン幅 * 0.7
        frmDensen.pic架線吊09.Left = pubintスクリーン幅 * 0.9

        ' If the wire span has drifted to Top 50 or lower on screen, all three spans are put back
        ' at Top 0.
        If frmDensen.pic架線左.Top >= 50 Then
            frmDensen.pic架線左.Top = 0
            frmDensen.pic架線中央.Top = 0
            frmDensen.pic架線右.Top = 0
        End If

        If frmDensen.Visible = False Then
            frmDensen.Visible = True
        End If

        ' Mode 0 hides the wire form and all four pole pictures. Modes 1 and 2 show the C poles,
        ' spans, hangers and power line, with the S poles hidden.
        If pubint走行方法 = 0 Then '高透明運転のとき

            frmDensen.Visible = False

            frmKasentyuC1.pic架線柱c1.Visible = False
            frmKasentyuC2.pic架線柱c2.Visible = False
            frmKasentyuS1.pic架線柱s1.Visible = False
            frmKasentyuS2.pic架線柱s2.Visible = False

        ElseIf pubint走行方法 = 1 Or pubint走行方法 = 2 Then '車輛区別走行のとき

            frmKasentyuC1.pic架線柱c1.Visible = True
            frmKasentyuC2.pic架線柱c2.Visible = True
            frmKasentyuS1.pic架線柱s1.Visible = False
            frmKasentyuS2.pic架線柱s2.Visible = False

            frmDensen.pic架線左.Visible = True
            frmDensen.pic架線中央.Visible = True
            frmDensen.pic架線右.Visible = True

            frmDensen.pic架線吊01.Visible = True
            frmDensen.pic架線吊03.Visible = True
            frmDensen.pic架線吊04.Visible = True
            frmDensen.pic架線吊05.Visible = True
            frmDensen.pic架線吊06.Visible = True
            frmDensen.pic架線吊07.Visible = True
            frmDensen.pic架線吊09.Visible = True

            frmDensen.pic電線.Visible = True


        ElseIf pubint走行方法 = 3 Then
            ' 20121218 追加

            Select Case pubint全景場面番目

                ' On bridge pages the S poles are shown only when neither guard frame is visible.
                ' With a frame visible the spans and hangers are hidden instead, but the power
                ' line stays.
                Case 3

                    If frmTekkyoWakuA.pan鉄橋保護枠A.Visible = False And frmTekkyoWakuD.pan鉄橋保護枠D.Visible = False Then

                        frmKasentyuS1.pic架線柱s1.Visible = True
                        frmKasentyuS2.pic架線柱s2.Visible = True

                    Else

                        frmDensen.pic架線左.Visible = False
                        frmDensen.pic架線中央.Visible = False
                        frmDensen.pic架線右.Visible = False

                        frmDensen.pic架線吊01.Visible = False
                        frmDensen.pic架線吊03.Visible = False
                        frmDensen.pic架線吊04.Visible = False
                        frmDensen.pic架線吊05.Visible = False
                        frmDensen.pic架線吊06.Visible = False
                        frmDensen.pic架線吊07.Visible = False
                        frmDensen.pic架線吊09.Visible = False

                    End If

                ' Inside the tunnel's front view the spans, hangers and power line are all hidden.
                Case 11

                    frmDensen.pic架線左.Visible = False
                    frmDensen.pic架線中央.Visible = False
                    frmDensen.pic架線右.Visible = False

                    frmDensen.pic架線吊01.Visible = False
                    frmDensen.pic架線吊03.Visible = False
                    frmDensen.pic架線吊04.Visible = False
                    frmDensen.pic架線吊05.Visible = False
                    frmDensen.pic架線吊06.Visible = False
                    frmDensen.pic架線吊07.Visible = False
                    frmDensen.pic架線吊09.Visible = False

                    frmDensen.pic電線.Visible = False

                ' Every other panorama scene shows the C poles, spans, hangers and power line.
                Case Else
                    frmKasentyuC1.pic架線柱c1.Visible = True
                    frmKasentyuC2.pic架線柱c2.Visible = True

                    frmDensen.pic架線左.Visible = True
                    frmDensen.pic架線中央.Visible = True
                    frmDensen.pic架線右.Visible = True

                    frmDensen.pic架線吊01.Visible = True
                    frmDensen.pic架線吊03.Visible = True
                    frmDensen.pic架線吊04.Visible = True
                    frmDensen.pic架線吊05.Visible = True
                    frmDensen.pic架線吊06.Visible = True
                    frmDensen.pic架線吊07.Visible = True
                    frmDensen.pic架線吊09.Visible = True

                    frmDensen.pic電線.Visible = True

            End Select
        End If

        ' 建物
        If pubint走行方法 = 3 Then
            ' This reads the state after the chain above has changed it. On the call that found
            ' "編成完了" the state is now "入線走行", so no town is built. On the call that found "入線走行"
            ' the state is now "編成待ち", so the town is built.
            If pubstr車両編成状況 = "入線走行" Then
            Else

                Select Case pubint全景場面番目

                    ' Scenes 2, 3, 4 and 11 get no town. Station scene 7 gets one on sub-pages 2
                    ' and 3 only.
                    Case 2, 3, 4, 11

                    '移行

                    Case 7

                        Select Case pubint全景場面子番

                            Case 1
                            '新タイプ

                            Case Else

                                ' iii is copied as the passage position. It stays 0 in the station
                                ' scene, where nothing assigns it, and is -1 on open-track pages
                                ' that placed no passage. The street's right edge starts at 300
                                ' before W450_街並整備処理 runs.
                                pubint通路位置 = iii '20130416
                                pubint街並現在右端 = 300
                                Call W450_街並整備処理()

                        End Select


                    Case Else

                        pubint通路位置 = iii '20130416 20130424メガレイアウト対応追加
                        pubint街並現在右端 = 300
                        Call W450_街並整備処理()

                End Select

            End If
        End If

        ' Whenever the steam form has been narrowed to 10 or less, the steam and smoke forms are
        ' restored to fixed sizes.
        If frmSteam.Width <= 10 Then '20140105
            frmSteam.Height = 90
            frmSteam.Width = 1139
            frmSmoke.Height = 100
            frmSmoke.Width = 1155
        End If

        ' W510_前場面のピクチャー収納 receives the scene number, except on the call that has just turned the
        ' state into "入線走行".
        If pubstr車両編成状況 = "入線走行" Then
        Else
            Call W510_前場面のピクチャー収納(pubint全景場面番目)
        End If

        ' W720_コントロールフォーカス処理 and W620_バードアイ施設表示処理 are called unconditionally and last, after every
        ' picture has been placed for this page.
        Call W720_コントロールフォーカス処理()

        Call W620_バードアイ施設表示処理()


        ' 空白８（改ページ最終端）


        ' 車輛編成バードアイ、主、客、機テスト用変数SW初期化

        If pubstr_ＳＷ車両編成 = "編成直後" Then

            ' The "編成直後" flag is consumed once. A type 1 consist without steam locomotives also
            ' gets P270_機関車編集処理, then W990_スリープ処理 is called with 100.
            pubstr_ＳＷ車両編成 = ""

            If pubint車両編成タイプ = 1 And pubint蒸気機関車編成数 <= 0 Then

                Call P270_機関車編集処理()

            End If

            Call W990_スリープ処理(100)
        End If

    End Sub


End Module
