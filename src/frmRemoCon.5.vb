' Timer Tick handlers drive the train's periodic behaviour: running, bridge and crossing sounds
' played through mciSendString, a per-tick speed ramp for braking and for accelerating, a sliding
' remote-control panel and a speedometer needle. They share state through public fields, chiefly
' the current speed pubsin運行速度, the formation type pubint車両編成タイプ and string switches named
' pubstrTSW_…; a switch set to "kick" is turned to "on" on the handler's next tick. The ramp
' handlers change pubsin運行速度 each tick, and the sound and speedometer handlers read it on their
' own ticks, so sound intervals and the needle follow the ramp without calling each other.
Partial Public Class frmRemoCon
    Inherits System.Windows.Forms.Form

    '#####################################################
    Private Sub tim走行効果音_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim走行効果音.Tick

        ' Holds the timer interval read back in the playback section, where it picks the high,
        ' medium or low running sound; a shorter interval means a faster train.
        Dim int走行音処理間隔 As Integer = 0
        If pubstrTSW_列車走行音 = "kick" Then 'task_kick()の場合
            pubstrTSW_列車走行音 = "on"
        End If

        '効果音間隔の段階設定==========================================================================================
        If pubsin運行速度 <> pubsin運行速度_走行old Then
            '速度が変更され、前処理段階から入った場合 あるいは 速度が変更されたので効果音間隔再設定する場合。

            Select Case pubint車両編成タイプ
                ' For types 1, 2, 3 and 6 the interval is a base time divided by speed and capped
                ' at that base, so faster trains tick more often; CInt rounds to the nearest
                ' millisecond. Example without steam: speed 3 gives 9000/3 = 3000 ms, speed 0.5
                ' gives 18000, capped to 9000.
                Case 1 'EH10など標準の電気機関車型 時速0〜99
                    If pubint蒸気機関車編成数 > 0 Then
                        'A)蒸気機関車及び機関車1台以上の場合
                        If pubsin運行速度 <= 0 Then
                            ' At zero or below the division is skipped and the longest interval is
                            ' used.
                            tim走行効果音.Interval = 4000
                        Else
                            ' With a steam locomotive the base is 4000 ms: speed 2 gives 2000 ms,
                            ' speed 0.8 gives 5000, capped to 4000.
                            tim走行効果音.Interval = CInt(4000 / pubsin運行速度)
                            If tim走行効果音.Interval >= 4000 Then
                                tim走行効果音.Interval = 4000
                            End If
                        End If
                    Else
                        'B)蒸気機関車なし かつ 機関車1台以上の場合
                        If pubsin運行速度 <= 0 Then
                            tim走行効果音.Interval = 9000
                        Else
                            tim走行効果音.Interval = CInt(9000 / pubsin運行速度)
                            If tim走行効果音.Interval >= 9000 Then
                                tim走行効果音.Interval = 9000
                            End If
                        End If
                    End If
                Case 2
                    '415系 近郊電車
                    'ここで再設定される効果音間隔は、走行音を行う間隔
                    If pubsin運行速度 <= 0 Then
                        tim走行効果音.Interval = 7000
                    Else
                        ' Speed 2 gives 3500 ms and speed 3 gives 2333 ms (7000/3 = 2333.3
                        ' rounded).
                        tim走行効果音.Interval = CInt(7000 / pubsin運行速度)
                        If tim走行効果音.Interval >= 7000 Then
                            tim走行効果音.Interval = 7000
                        End If
                    End If

                Case 3
                    'ここで再設定される効果音間隔は、走行音を行う間隔
                    If pubsin運行速度 <= 0 Then
                        tim走行効果音.Interval = 7000
                    Else
                        tim走行効果音.Interval = CInt(7000 / pubsin運行速度)
                        If tim走行効果音.Interval >= 7000 Then
                            tim走行効果音.Interval = 7000
                        End If
                    End If

                ' The shinkansen and linear types use a fixed interval whatever the speed; their
                ' sound choice below reads the speed itself instead of the interval.
                Case 4
                    '新幹線 時速0〜210
                    'パターンには依存せず、一定間隔で効果音を再生する。
                    tim走行効果音.Interval = 1500

                Case 5
                    'リニアモーター式 時速0〜100
                    tim走行効果音.Interval = 1000

                Case 6
                    '７１１系 電車 時速0〜80
                    'ここで再設定される効果音間隔は、走行音を行う間隔
                    If pubsin運行速度 <= 0 Then
                        tim走行効果音.Interval = 4500
                    Else
                        ' Speed 1 gives 4500 ms, speed 2 gives 2250 ms.
                        tim走行効果音.Interval = CInt(4500 / pubsin運行速度)
                        If tim走行効果音.Interval >= 4500 Then
                            tim走行効果音.Interval = 4500
                        End If
                    End If


            End Select

            ' Recording the speed means this block runs only on a tick after a change, so the
            ' interval is not recalculated every tick; paused subsystems below are likewise only
            ' handed back to their control routines on such a tick.
            pubsin運行速度_走行old = pubsin運行速度
            If pubstrTSW_列車鉄橋音 = "pause" Then
                '中止中だった効果音を再始動する。
                W830_列車鉄橋音タイマー制御("off")
            End If
            If pubstrTSW_列車踏切音 = "pause" Then
                '中止中だった効果音を再始動する。
                W840_列車踏切音タイマー制御("off")
            End If
            If pubstrTSW_自動車運行 = "pause" Then
                '中止中だった処理を再始動する。
                W850_自動車運行タイマー制御("on")
            End If
            If pubstrTSW_Msg一行処理 = "pause" Then
                '中止中だった処理を再始動する。
                W870_Msg一行処理タイマー制御("on")
            End If
            If pubstrTSW_列車速度計 = "pause" Then
                '中止中だった処理を再始動する。
                W880_速度計タイマー制御("on")
            End If

        End If


        '実際の走行音再生=============================================================================================
        '速度が０以下の場合は列車は走行中ではないので再生しない
        If pubsin運行速度 > 0 Then

            ' For the interval-based types the interval set above is the speed band: under 3000 ms
            ' is high, 3000 to 4999 medium, 5000 and over low. Each play command uses "from 0", so
            ' the clip restarts from its beginning on every tick, and the chosen name is stored
            ' each time a sound is started.
            Select Case pubint車両編成タイプ
                Case 1 'EH10など標準の電気機関車型 時速0〜99
                    ' Example without steam: speed 3 gives 3000 ms, which is not under 3000, so
                    ' the medium electric sound plays; speed 4 gives 2250 ms and the high sound.
                    ' With steam, the steam clip is started together with the electric one.
                    int走行音処理間隔 = tim走行効果音.Interval
                    If int走行音処理間隔 <= 0 Then
                    ElseIf int走行音処理間隔 < 3000 Then
                        '高速時は高速型の走行音を流す。
                        If pubint蒸気機関車編成数 > 0 Then
                            'A)蒸気機関車及び機関車1台以上の場合
                            mciSendString("play sound走行蒸気 from 0", vbNullString, 0, 0)
                            mciSendString("play sound走行電高 from 0", vbNullString, 0, 0)
                            pubstr再生中走行効果音 = "走行蒸気高速"
                        Else
                            'B)蒸気機関車なし かつ 機関車1台以上の場合
                            mciSendString("play sound走行電高 from 0", vbNullString, 0, 0)
                            pubstr再生中走行効果音 = "走行高速"
                        End If
                    ElseIf int走行音処理間隔 < 5000 Then
                        '中速時は中速型の走行音を流す。
                        If pubint蒸気機関車編成数 > 0 Then
                            'A)蒸気機関車及び機関車1台以上の場合
                            mciSendString("play sound走行蒸気 from 0", vbNullString, 0, 0)
                            mciSendString("play sound走行電中 from 0", vbNullString, 0, 0)
                            pubstr再生中走行効果音 = "走行蒸気中速"
                        Else
                            'B)蒸気機関車なし かつ 機関車1台以上の場合
                            mciSendString("play sound走行電中 from 0", vbNullString, 0, 0)
                            pubstr再生中走行効果音 = "走行中速"
                        End If
                    Else
                        '低速時は低速型の走行音を流す。
                        If pubint蒸気機関車編成数 > 0 Then
                            'A)蒸気機関車及び機関車1台以上の場合
                            mciSendString("play sound走行蒸気 from 0", vbNullString, 0, 0)
                            mciSendString("play sound走行電低 from 0", vbNullString, 0, 0)
                            pubstr再生中走行効果音 = "走行蒸気低速"
                        Else
                            'B)蒸気機関車なし かつ 機関車1台以上の場合
                            mciSendString("play sound走行電低 from 0", vbNullString, 0, 0)
                            pubstr再生中走行効果音 = "走行低速"
                        End If
                    End If

                Case 2 '415系 近郊電車
                    ' Speed 1 gives 7000 ms and the low sound, speed 2 gives 3500 ms and medium,
                    ' speed 3 gives 2333 ms and high.
                    int走行音処理間隔 = tim走行効果音.Interval
                    If int走行音処理間隔 <= 0 Then
                    ElseIf int走行音処理間隔 < 3000 Then
                        '高速型を再生させる。
                        mciSendString("play sound走行電高 from 0", vbNullString, 0, 0)
                        pubstr再生中走行効果音 = "走行高速"
                    ElseIf int走行音処理間隔 < 5000 Then
                        '中速型を再生させる。
                        mciSendString("play sound走行電中 from 0", vbNullString, 0, 0)
                        pubstr再生中走行効果音 = "走行中速"
                    Else
                        '低速型を再生させる。
                        mciSendString("play sound走行電低 from 0", vbNullString, 0, 0)
                        pubstr再生中走行効果音 = "走行低速"
                    End If

                Case 3
                    '１１３系
                    int走行音処理間隔 = tim走行効果音.Interval
                    If int走行音処理間隔 <= 0 Then
                    ElseIf int走行音処理間隔 < 3000 Then
                        mciSendString("play sound走行電高 from 0", vbNullString, 0, 0)
                        pubstr再生中走行効果音 = "走行高速"
                    ElseIf int走行音処理間隔 < 5000 Then
                        mciSendString("play sound走行電中 from 0", vbNullString, 0, 0)
                        pubstr再生中走行効果音 = "走行中速"
                    Else
                        mciSendString("play sound走行電低 from 0", vbNullString, 0, 0)
                        pubstr再生中走行効果音 = "走行低速"
                    End If

                Case 4
                    '新幹線 時速0〜210
                    Select Case pubsin運行速度
                        ' Bands here use the speed directly: 5 or below is low, above 5 up to 8
                        ' medium, above 8 high; a stopped train never reaches this point because
                        ' of the speed check above.
                        Case Is <= 5
                            '#1 0=<速度<=5
                            mciSendString("play sound走行新低 from 0", vbNullString, 0, 0)
                            pubstr再生中走行効果音 = "走行新低"
                        Case Is <= 8
                            '#2 5<速度<=8
                            mciSendString("play sound走行新中 from 0", vbNullString, 0, 0)
                            pubstr再生中走行効果音 = "走行新中"
                        Case Else
                            '#3 8<速度<
                            mciSendString("play sound走行新高 from 0", vbNullString, 0, 0)
                            pubstr再生中走行効果音 = "走行新高"
                    End Select

                Case 5
                    'リニアモーター式 時速0〜100
                    mciSendString("play sound走行リニ from 0", vbNullString, 0, 0)
                    pubstr再生中走行効果音 = "走行リニ"

                Case 6
                    '７１１系 電車 時速0〜80
                    int走行音処理間隔 = tim走行効果音.Interval
                    If int走行音処理間隔 <= 0 Then
                    ElseIf int走行音処理間隔 < 3000 Then
                        mciSendString("play sound走行電高 from 0", vbNullString, 0, 0)
                        pubstr再生中走行効果音 = "走行高速"
                    ElseIf int走行音処理間隔 < 5000 Then
                        mciSendString("play sound走行電中 from 0", vbNullString, 0, 0)
                        pubstr再生中走行効果音 = "走行中速"
                    Else
                        mciSendString("play sound走行電低 from 0", vbNullString, 0, 0)
                        pubstr再生中走行効果音 = "走行低速"
                    End If

            End Select

        End If

        ' 列車運行の再開==========================================================================================
        If pubstrTSW_列車運行 = "pause" Then
            ' This runs on every tick, moving or not: a paused train run is moved to a waiting
            ' state, its sound-state string and check count are cleared, and frmTrain's timer is
            ' enabled to carry it on.
            pubstrTSW_列車運行 = "waiting_sound_playing"
            pubstr効果音再生状態 = ""
            pubstr効果音再生状態確認回数 = 0
            frmTrain.tim編成後出庫時刻調整.Enabled = True
        End If


    End Sub

    '#####################################################
    Private Sub tim鉄橋効果音_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim鉄橋効果音.Tick

        '●列車鉄橋通過中の鉄橋音の再生

        '効果音間隔の段階設定==========================================================================================
        If pubstrTSW_列車鉄橋音 = "kick" Then 'task_kick()の場合
            pubstrTSW_列車鉄橋音 = "on"
        End If
        ' The bridge interval is recalculated only on a tick after a speed change, using the table
        ' below.
        If pubsin運行速度 = pubsin運行速度_鉄橋old Then
            '前回も同じ速度ならば効果音間隔再設定せず。
        Else
            '速度が変更されたので効果音間隔再設定する場合。
            Select Case (pubsin運行速度)
                ' At zero or below the previous interval is kept, but the speed is still recorded
                ' below, so the table is not consulted again until the speed changes once more.
                Case Is <= 0
                    '停車中は間隔を変更しない
                Case Is < 1.5
                    tim鉄橋効果音.Interval = 3500
                Case Is < 2.5
                    tim鉄橋効果音.Interval = 1900
                ' Example: speed 3 falls under 3.5 and gets 900 ms; speed 12 takes the last case
                ' and gets 290 ms.
                Case Is < 3.5
                    tim鉄橋効果音.Interval = 900
                Case Is < 4.5
                    tim鉄橋効果音.Interval = 720
                Case Is < 5.5
                    tim鉄橋効果音.Interval = 600
                Case Is < 6.5
                    tim鉄橋効果音.Interval = 510
                Case Is < 7.5
                    tim鉄橋効果音.Interval = 405
                Case Is < 8.5
                    tim鉄橋効果音.Interval = 346
                Case Is < 9.5
                    tim鉄橋効果音.Interval = 320
                Case Is >= 9.5
                    tim鉄橋効果音.Interval = 290
            End Select
            pubsin運行速度_鉄橋old = pubsin運行速度
        End If

        '実際の鉄橋音再生=============================================================================================
        '速度が０以下なので列車は走行中ではないので処理終了
        If pubsin運行速度 <= 0 Then
            Exit Sub
        End If


        Select Case pubint車両編成タイプ
            Case 1, 2, 3, 6
                '在来線の車両
                mciSendString("play sound鉄橋標準 from 0", vbNullString, 0, 0)

            ' The shinkansen sets its own 1500 ms interval on every playing tick, replacing
            ' whatever the table chose above.
            Case 4
                '新幹線 時速0〜210
                tim鉄橋効果音.Interval = 1500
                mciSendString("play sound鉄橋新幹 from 0", vbNullString, 0, 0)

            ' Type 5 starts no bridge sound.
            Case 5
                '

        End Select


    End Sub

    '#####################################################
    Private Sub tim踏切効果音_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim踏切効果音.Tick

        '●列車踏切通過中の踏切警鐘効果音の再生

        If pubstrTSW_列車踏切音 = "kick" Then 'task_kick()の場合
            pubstrTSW_列車踏切音 = "on"
        End If
        ' The bell clip restarts from its beginning on every tick at whatever interval the timer
        ' already has; unlike the other sound handlers, neither the speed nor the formation type
        ' is checked.
        mciSendString("play sound踏切警鐘 from 0", vbNullString, 0, 0)

    End Sub

    '#####################################################
    Private Sub tim減速処理_Tick(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles tim減速処理.Tick

        Dim intI As Integer

        'kick状態
        If pubstrTSW_減速処理 = "kick" Then
            ' The start time saved on the first tick feeds the elapsed-time label set when braking
            ' ends.
            pubstrTSW_減速処理 = "on"
            pubstr_開始時刻 = DateTime.Now
        ElseIf pubstrTSW_減速処理 = "on" Then
            'task_kick済の処理
        ElseIf pubstrTSW_減速処理 = "off" Then
            ' Only "off" stops the handler; any other switch value falls through and braking
            ' continues.
            Exit Sub
        End If
        ' Speed drops by pubsin減速量 each tick and is floored at zero.
        pubsin運行速度 = pubsin運行速度 - pubsin減速量

        If pubsin運行速度 < 0 Then
            pubsin運行速度 = 0
        End If

        ' The speed is rounded half up, e.g. 4.4 gives 4 and 4.5 gives 5; once that falls below
        ' the displayed button number, the old button is raised and the current speed button is
        ' pressed.
        If CInt(Int(pubsin運行速度 + 0.5)) < pubint表示速度ボタン Then
            'リモコン変化
            W590_リモコンボタン凸処理("運行速度", pubint表示速度ボタン) ' 運行速度の新しい番号のボタンを凸にする。
            W600_リモコンボタン凹処理("運行速度")                     ' 運行速度の新しい番号のボタンを凹にする。
        End If


        ' Reaching or passing the target snaps the speed to it and ends the ramp; with the timer
        ' disabled and the switch off, later ticks do nothing.
        If pubsin運行速度 <= pubsin減速後速度 Then
            '目標速度に達した時の処理

            pubsin運行速度 = pubsin減速後速度

            tim減速処理.Enabled = False
            pubstrTSW_減速処理 = "off"

            '(1)全ての速度ボタンを凸にする。
            '(2)新しい速度ボタンを凹にする。
            For intI = 1 To 10
                ' All ten speed buttons are raised first so no button stays pressed from the ramp
                ' before the completion press.
                W590_リモコンボタン凸処理("運行速度", intI) '全てボタンを凸にする。
            Next
            W600_リモコンボタン凹処理("減速完了")

            tim減速処理.Enabled = False
            ' A target below 1 is treated as a stop: speed is forced to 0, audio played through
            ' My.Computer.Audio is stopped, and in this branch only the signal control is
            ' released.
            If pubsin運行速度 < 1 Then

                '停車処理
                pubsin運行速度 = 0
                My.Computer.Audio.Stop()

                W690_ＭＳＧ_Ｑｉｎｇ処理("指差喚呼", "信号停止！", "茶", "B")

                W610_リモコンボタン制御("解除_列車信号")

            Else
                'ブレーキ解除ボタン表示
                Select Case pubstr信号色
                    ' A yellow signal keeps the controls locked; for any other colour they are
                    ' released, except in scene 7 child 3 when pubint駅停車 is 1.
                    Case "黄"
                        '   「信号が変わるまで、引き続き速度を落とします。」
                    Case Else
                        '停車直前か、赤信号で停車
                        If pubint全景場面番目 = 7 And pubint全景場面子番 = 3 Then
                            If pubint駅停車 <> 1 Then
                                W610_リモコンボタン制御("解除_走行方法")
                                W610_リモコンボタン制御("解除_運行速度")
                            End If
                        Else
                            '駅構内での停車。
                            W610_リモコンボタン制御("解除_走行方法")
                            W610_リモコンボタン制御("解除_運行速度")
                        End If

                End Select

                ' In manual mode the signal control is also released and its restriction label
                ' hidden.
                Select Case pubstr_列車運転モード
                    Case "手動"
                        W610_リモコンボタン制御("解除_列車信号")
                        lbl制限_列車信号.Visible = False
                    Case "自動"
                        '
                End Select

                W690_ＭＳＧ_Ｑｉｎｇ処理("指差喚呼", "減速完了！", "茶", "B")

                pubstr_終了時刻 = Now()
                ' Seconds between the kick and completion; a start and end 12 seconds apart shows
                ' 12.
                lbl減速時間.Text = DateDiff("s", pubstr_開始時刻, pubstr_終了時刻)

            End If

            ' Settings are written out on every completion, stop or not, before the
            ' intervention-allowed message is queued.
            W920_設定ファイル出力処理()

            W690_ＭＳＧ_Ｑｉｎｇ処理("解除情報", "手動介入許可", "青", "R") '止まったタイミングで手動介入許可出力する

        End If

    End Sub

    '#####################################################
    Private Sub tim加速処理_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim加速処理.Tick

        Dim intI As Integer

        'kick状態
        If pubstrTSW_加速処理 = "kick" Then
            pubstrTSW_加速処理 = "on"
            ' Start time for the elapsed-time label, as in braking.
            pubstr_開始時刻 = Now()
        ElseIf pubstrTSW_加速処理 = "on" Then
            'task_kick済の処理
        ElseIf pubstrTSW_加速処理 = "off" Then
            Exit Sub
        End If


        ' Speed rises by pubsin加速量 each tick; the zero floor only matters if that step is
        ' negative.
        pubsin運行速度 = pubsin運行速度 + pubsin加速量

        If pubsin運行速度 < 0 Then
            pubsin運行速度 = 0
        End If

        ' Unlike braking, the speed is truncated: 4.9 gives 4, so the next button is pressed only
        ' once the speed reaches the whole number.
        If CInt(Int(pubsin運行速度)) > pubint表示速度ボタン Then
            'リモコン変化
            W590_リモコンボタン凸処理("運行速度", pubint表示速度ボタン) ' 運行速度の新しい番号のボタンを凸にする。
            W600_リモコンボタン凹処理("運行速度")                     ' 運行速度の新しい番号のボタンを凹にする。
        End If

        ' Completion needs the speed to exceed the target, not just equal it. Example: target 5,
        ' step 1, start 4: the first tick reaches 5 and carries on, the second reaches 6 and is
        ' snapped back to 5.
        If pubsin運行速度 > pubsin加速後速度 Then
            '速度に達した時の処理

            pubsin運行速度 = pubsin加速後速度

            tim加速処理.Enabled = False
            pubstrTSW_加速処理 = "off"

            '(1)全ての速度ボタンを凸にする。
            '(2)新しい速度ボタンを凹にする。
            For intI = 1 To 10
                W590_リモコンボタン凸処理("運行速度", intI) '全てボタンを凸にする。
            Next

            W600_リモコンボタン凹処理("加速完了")

            ' Unlike braking, every completion releases the direction, speed and signal controls
            ' regardless of signal colour or scene.
            W610_リモコンボタン制御("解除_走行方法")
            W610_リモコンボタン制御("解除_運行速度")
            W610_リモコンボタン制御("解除_列車信号")

            Select Case pubstr_列車運転モード
                Case "手動"
                    W610_リモコンボタン制御("解除_列車信号")
                    lbl制限_列車信号.Visible = False
                Case "自動"
                    '
            End Select

            W920_設定ファイル出力処理()

            W690_ＭＳＧ_Ｑｉｎｇ処理("指差喚呼", "加速完了！", "茶", "B")
            W690_ＭＳＧ_Ｑｉｎｇ処理("解除情報", "手動介入許可", "青", "R")

            pubstr_終了時刻 = Now()
            lbl加速時間.Text = DateDiff("s", pubstr_開始時刻, pubstr_終了時刻)


        End If

    End Sub

    '#####################################################
    Private Sub timリモコン開閉_Tick(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles timリモコン開閉.Tick

        ' The panel slides 4 px per tick between Top 76 (closed) and 210 (open); at the end the
        ' value is clamped, the open and close buttons swap and the timer stops. Opening from 76
        ' takes 34 ticks: 33 ticks reach 208 and the 34th overshoots to 212, clamped to 210.
        Select Case pubstrリモコン開閉
            Case "open"
                '開く
                panリモコン中中.Top = panリモコン中中.Top + 4
                If panリモコン中中.Top >= 210 Then
                    panリモコン中中.Top = 210
                    ' Clearing the state makes any further tick fall through the Select until a
                    ' new direction is set.
                    pubstrリモコン開閉 = ""
                    cmdOpen.Visible = False
                    cmdClose.Visible = True
                    cmdClose.Enabled = True
                    timリモコン開閉.Enabled = False
                End If
            Case "close"
                panリモコン中中.Top = panリモコン中中.Top - 4
                '閉じる
                If panリモコン中中.Top <= 76 Then
                    panリモコン中中.Top = 76
                    pubstrリモコン開閉 = ""
                    cmdClose.Visible = False
                    cmdOpen.Visible = True
                    cmdOpen.Enabled = True
                    timリモコン開閉.Enabled = False
                End If
        End Select

    End Sub

    '#####################################################
    Private Sub tim速度計_Tick(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles tim速度計.Tick

        Dim 線引 As Pen
        Dim 描画 As Graphics          'グラフィックの描画に用いるサーフェス(オブジェクト変数）
        Dim Brsh As SolidBrush
        Dim dou10時 As Double
        Dim dou1時_X始点 As Double
        Dim dou2時位置_X始点_Cos As Double = 0
        Dim dou3時_Y始点 As Double
        Dim dou4時位置_Y始点_Sin As Double = 0

        Dim int1時_X始点_Cos As Integer   'double型をinteger型へ変換
        Dim int2時_X終点_Sin As Integer   'double型をinteger型へ変換
        Dim int3時_Y始点_Cos As Integer   'double型をinteger型へ変換
        Dim int4時_Y終点_Sin As Integer   'double型をinteger型へ変換

        Dim int1半径 As Integer
        Dim int2針の長さ As Integer

        'kick状態
        If pubstrTSW_列車速度計 = "kick" Then
            pubstrTSW_列車速度計 = "on"
        End If

        '描画オブジェクトの宣言（インスタンス生成)==========================================================================================
        'pic速度計.CreateGraphics()は図形を構成する点の座標をパラメータに与える
        'ことで「図」を描いてくれるオブジェクトを返しています。
        'したがって、構成する点の座標を変えながら描くメソッドを実行すれば、移動するように見えるわけです。
        描画 = pic速度計.CreateGraphics()

        '速度計の針の準備==========================================================================
        '針を赤色にする。
        線引 = New Pen(Color.Red, 2)
        Brsh = New SolidBrush(Color.Red)

        '針の中心と長さ============================================================================
        dou10時 = pic速度計.Width / 2
        ' Half the picture width is used as the dial centre on both the x and y axes.
        dou1時_X始点 = dou10時
        dou3時_Y始点 = dou10時

        ' Assigning to Integer rounds: a 200 px wide box gives centre 100, inner radius 12 and
        ' needle length 70.
        int1半径 = dou10時 * 0.12          '針の始点側の半径
        int2針の長さ = dou10時 * 0.7      '針の長さ

        'ラジアン = 角度 * pubdouアナログ_ラジアン
        Dim int速度計ラジアン角度 As Single

        '速度から針の角度を求める
        int速度計ラジアン角度 = Int(pubsin運行速度 * 22.5) + 225
        ' The angle is in whole degrees, 22.5 per unit of speed, shifted so speed 0 gives 135
        ' (lower left on screen, where y grows downward), speed 6 gives 270 (straight up) and
        ' speed 10 gives 360 (pointing right). Values outside the range wrap, e.g. speed 11 gives
        ' 382, reduced to 22.
        int速度計ラジアン角度 -= 90
        If (int速度計ラジアン角度 < 0) Then
            int速度計ラジアン角度 += 360
        Else
            If (int速度計ラジアン角度 > 360) Then
                int速度計ラジアン角度 -= 360
            End If
        End If

        ' The needle runs along one angle from the inner radius out to the needle length, leaving
        ' the hub clear; cosine gives the x offset and sine the y offset, each added to the
        ' centre.
        dou1時_X始点 = Math.Sin(int速度計ラジアン角度 * pubdouアナログ_ラジアン) * int1半径 + dou10時
        dou2時位置_X始点_Cos = Math.Cos(int速度計ラジアン角度 * pubdouアナログ_ラジアン) * int1半径 + dou10時
        dou4時位置_Y始点_Sin = Math.Sin(int速度計ラジアン角度 * pubdouアナログ_ラジアン) * int2針の長さ + dou10時
        dou3時_Y始点 = Math.Cos(int速度計ラジアン角度 * pubdouアナログ_ラジアン) * int2針の長さ + dou10時

        '最後に座標を変数に代入
        int1時_X始点_Cos = dou2時位置_X始点_Cos         'double型をinteger型へ変換
        int2時_X終点_Sin = dou1時_X始点                 'double型をinteger型へ変換
        int3時_Y始点_Cos = dou3時_Y始点                 'double型をinteger型へ変換
        ' The pixel values are rounded on assignment; Refresh then repaints the picture box,
        ' erasing the needle from the previous tick, since lines drawn through CreateGraphics are
        ' not kept by the control.
        int4時_Y終点_Sin = dou4時位置_Y始点_Sin         'double型をinteger型へ変換
        '速度計描画==========================================================================================
        pic速度計.Refresh()
        描画.DrawLine(線引, int1時_X始点_Cos, int2時_X終点_Sin, int3時_Y始点_Cos, int4時_Y終点_Sin)

    End Sub

End Class
