' Each tick of the train timer moves the train picture left by a per-tick distance, then derives
' tail and locomotive-tail positions from the new head position. Those positions drive everything
' after: the stereo bucket for the running sound, the end-of-train checks, the steam exhaust
' routines and the remote-control marker. All state is shared through the pub-prefixed variables.
' Station stop and start handling runs only while the station is shown. When the end flag is
' raised, the timer is paused for the page-turn and car processing, and it is always re-enabled
' before the handler returns.
#Region " Option Explicit + Import宣言 "

Option Explicit On

#End Region

#Region " frmTrain "

'機能：列車走行処理画面（フォーム）
Partial Public Class frmTrain
    Inherits System.Windows.Forms.Form

#Region " イベント・プロシージャ "
    '機能：列車走行（移動イベント）
    Private Sub tim列車走行_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim列車走行.Tick
        ' End-of-train flag, reset to "off" on every tick; only the exit checks below set it to
        ' "on", and the page-turn block reads it.
        Dim strTemp115 As String
        strTemp115 = "off"
        '効率計算処理
        If (pubstr効率_状態 = "Process") Then pubint効率_入口cnt = pubint効率_入口cnt + 1 '機能：*効率ＳＣＰ--入口数更新
        ' A "kick" request becomes "on" on the first tick that sees it.
        If pubstrTSW_列車運行 = "kick" Then pubstrTSW_列車運行 = "on" 'T賽ＳＷ="ON"　列車運行処理開始
        '駅舎表示中かを判断する
        If pubstr駅舎表示ＳＷ = "on" Then '駅舎表示中にのみ駅舎に関わる制御を行う
            '機能：駅舎表示時の停止発進処理
            If pubstr列車制御ＳＷ = "駅停止" Then
                P220_駅構内_列車停止発進処理()
            ElseIf pubstr列車制御ＳＷ = "駅発進" Then
                '駅舎停止発進制御解除ＳＷを制御する
                W550_加減速処理(pubint駅進入時速度)
                pubstr列車制御ＳＷ = "フリー"
            ElseIf pubstr列車制御ＳＷ = "フリー" Then
                '速度単位データーが変わった時間帯のみの処理
                If pubsin運行速度 <> pubsin運行速度_old Then
                    ' Storing the new speed first makes the per-tick distance recalculation run
                    ' only once per speed change.
                    pubsin運行速度_old = pubsin運行速度
                    W740_タイマー当り列車速度処理()
                    '機関車の排煙処理を行うかチェックする
                    If pubint車両編成タイプ = 1 And pubint蒸気機関車編成数 > 0 Then
                        ' Sits inside the speed-change branch, so it is tested only on ticks where
                        ' the speed changed. Each window is 10 units wide; for example, a head at
                        ' 95 calls Focus on exhaust 01.
                        If frmSteam.pic排気01.Visible = True And publng列車先頭位置 > 90 And publng列車先頭位置 < 100 Then
                            '機能：排気01の非表示
                            frmSteam.pic排気01.Focus()
                        ElseIf frmSteam.pic排気02.Visible = True And publng列車先頭位置 > -283 And publng列車先頭位置 < -273 Then
                            '機能：排気02の非表示
                            frmSteam.pic排気02.Focus()
                        ElseIf frmSteam.pic排気03.Visible = True And publng列車先頭位置 > -656 And publng列車先頭位置 < -646 Then
                            frmSteam.pic排気03.Focus()
                        End If
                    End If
                End If
            End If
        Else
            '駅舎表示中でない場合
            '速度単位データーが変わった時間帯のみの処理
            If pubsin運行速度 <> pubsin運行速度_old Then
                pubsin運行速度_old = pubsin運行速度
                W740_タイマー当り列車速度処理()
            End If
        End If

        '現列車先頭の位置を更新する
        publng列車先頭位置 = publng列車先頭位置 - pubsin列車走行タイマ単位距離 '微少数になる値をキャスト
        '現列車後尾の位置を更新する
        publng列車後尾位置 = publng列車先頭位置 + pubint合計列車車両長
        '現機関車後尾の位置を更新する
        publng機関車後尾位置 = publng列車先頭位置 + pubint合計機関車両長
        '現列車SLの位置を更新する
        picＳＬポッポ.Left = publng列車先頭位置 '列車位置移動
        picＳＬポッポ.Top = pubint列車上部位置

        '機能：走行音　ステレオ定位処理
        '機能：走行音位置管理
        Select Case publng列車先頭位置        '三点間管理値より判断
            Case Is >= pubintSpx_RR
                pubint走行音位置_new = 8
            Case Is >= pubintSpx_R    '--RR
                Select Case publng列車後尾位置             '三点間管理値より判断
                    Case Is >= pubintSpx_RR '--R
                        pubint走行音位置_new = 8
                    Case Is >= pubintSpx_R
                        pubint走行音位置_new = 8
                End Select
            Case Is >= pubintSpx_C    '--R
                Select Case publng列車後尾位置             '三点間管理値より判断
                    Case Is >= pubintSpx_RR '--C
                        pubint走行音位置_new = 7
                    Case Is >= pubintSpx_R '--R
                        pubint走行音位置_new = 7
                    Case Is >= pubintSpx_C
                        pubint走行音位置_new = 7
                End Select
            Case Is >= pubintSpx_L    '--C
                Select Case publng列車後尾位置             '三点間管理値より判断
                    Case Is >= pubintSpx_RR '--L
                        pubint走行音位置_new = 6
                    Case Is >= pubintSpx_R '--C
                        pubint走行音位置_new = 6
                    Case Is >= pubintSpx_C '--L
                        pubint走行音位置_new = 5
                    Case Is >= pubintSpx_L
                        pubint走行音位置_new = 5
                End Select
            Case Is >= pubintSpx_LL    '--L
                Select Case publng列車後尾位置             '三点間管理値より判断
                    Case Is >= pubintSpx_RR '--LL
                        pubint走行音位置_new = 4
                    Case Is >= pubintSpx_R '--L
                        pubint走行音位置_new = 3
                    Case Is >= pubintSpx_C '--LL
                        pubint走行音位置_new = 2
                    Case Is >= pubintSpx_L '--LL
                        pubint走行音位置_new = 1
                    Case Is >= pubintSpx_LL
                        pubint走行音位置_new = 0
                End Select
            Case Is >= pubintSpx_Mi1    '--LL
                Select Case publng列車後尾位置             '三点間管理値より判断
                    Case Is >= pubintSpx_RR '--Mi1
                        pubint走行音位置_new = 4
                    Case Is >= pubintSpx_R '--LL
                        pubint走行音位置_new = 3
                    Case Is >= pubintSpx_C '--Mi1
                        pubint走行音位置_new = 2
                    Case Is >= pubintSpx_L '--Mi1
                        pubint走行音位置_new = 1
                    Case Is >= pubintSpx_LL '--Mi1
                        pubint走行音位置_new = 0
                    Case Is >= pubintSpx_Mi1
                        pubint走行音位置_new = -1
                End Select
            Case Is >= pubintSpx_Mi2    '--Mi1
                Select Case publng列車後尾位置             '三点間管理値より判断
                    Case Is >= pubintSpx_RR '--Mi2
                        pubint走行音位置_new = 4
                    Case Is >= pubintSpx_R '--Mi1
                        pubint走行音位置_new = 3
                    Case Is >= pubintSpx_C '--Mi2
                        pubint走行音位置_new = 2
                    Case Is >= pubintSpx_L '--Mi2
                        pubint走行音位置_new = 1
                    Case Is >= pubintSpx_LL '--Mi2
                        pubint走行音位置_new = 0
                    Case Is >= pubintSpx_Mi1 '--Mi2
                        pubint走行音位置_new = -1
                    Case Is >= pubintSpx_Mi2
                        pubint走行音位置_new = -2
                End Select
            Case Is < pubintSpx_Mi2    '--Mi1
                Select Case publng列車後尾位置             '三点間管理値より判断
                    Case Is >= pubintSpx_R '--RR
                        pubint走行音位置_new = 3
                    Case Is >= pubintSpx_C '--R
                        pubint走行音位置_new = 2
                    Case Is >= pubintSpx_L '--C
                        pubint走行音位置_new = 1
                    Case Is >= pubintSpx_LL '--L
                        pubint走行音位置_new = 0
                    Case Is >= pubintSpx_Mi1 '--L
                        pubint走行音位置_new = -1
                    Case Is >= pubintSpx_Mi2 '--L
                        pubint走行音位置_new = -2
                End Select
        End Select

        ' Volume is reset only when the bucket changes, not on every tick.
        If pubint走行音位置_new <> pubint走行音位置_old Then
            pubint走行音位置_old = pubint走行音位置_new '走行音位置を記録
            '機能：走行音の音量をセットする
            W930_ステレオ音量設定(pubint走行音位置_new)
        End If

        '機能：列車正面の処理（見切れは関係なし）
        If pubstr正面表示 = "on" Then
            ' Tunnel front display runs whenever it is switched on, regardless of whether the
            ' train is cut off at the edge.
            P230_隧道正面表示()
        End If
        '機能：列車終了の判断
        If pubint走行方法 = 3 Then
            If pubstr車両編成状況 = "入線走行" Then
                If publng列車後尾位置 < 0 Then '列車後尾が表示線路から外れた
                    strTemp115 = "on" '自動車個別編成処理の実行をセットする
                    pubstr駅舎表示ＳＷ = "off"
                End If
            ElseIf pubint全景場面番目 = 11 Then  '途中駅
                ' At scene 11 the run ends as soon as the head reaches 0, before the cars leave.
                If publng列車先頭位置 <= 0 Then '先頭が表示線路から外れた
                    strTemp115 = "on"
                    pubstr駅舎表示ＳＷ = "off"
                End If
            ElseIf pubint全景場面子番 < 3 Then '終点駅　到着
                ' Uses the locomotive tail, so the run ends once the locomotive has left, even
                ' while cars are still on screen.
                If publng機関車後尾位置 < 0 Then '列車後尾が表示線路から外れた
                    strTemp115 = "on"
                    pubstr駅舎表示ＳＷ = "off"
                End If
            Else
                If publng列車後尾位置 < 0 Then '列車後尾が表示線路から外れた
                    strTemp115 = "on"
                    pubstr駅舎表示ＳＷ = "off"
                End If
            End If
        Else
            '初期発車駅、終点駅除く
            If publng列車後尾位置 < 0 Then '列車後尾が表示線路から外れた
                strTemp115 = "on"
                pubstr駅舎表示ＳＷ = "off"
            End If
        End If

        '機関車の排煙処理を行う
        If pubint車両編成タイプ = 1 And pubint蒸気機関車編成数 > 0 Then
            '機能：排煙の形状処理
            W410_排煙形状処理()
            '機能：列車に併せて排煙位置を移動させる
            W420_排煙排気フォームＸＹ位置編集()
            '機能：機関車のの排気表示制御を行う
            W430_例外_排気表示制御処理()
            '機能：排気のもくもく処理　消えてから　生成を行う
            W570_排気もくもく処理()
            '機能：動輪回転処理を行う
            P260_動輪回転処理()
            '機能：機関車の編集処理を行う
            P270_機関車編集処理()
        End If

        '機能：リモコンの列車位置を表示する処理
        pubintリモコン列車位置 = publng列車先頭位置 * frmRemoCon.pic線路.Width / pubintスクリーン幅
        frmRemoCon.pic列車.Left = pubintリモコン列車位置

        '列車退場処理開始　条件：列車編成の全車両が表示範囲より外れた
        If strTemp115 = "on" Then
            ' Only at scene 6, child 3, with the train at rest: sets speed 3, shows the green
            ' signal, updates both remote buttons and enables the yellow button.
            If pubint全景場面番目 = 6 And pubint全景場面子番 = 3 And pubsin運行速度 = 0 Then '静止中は発進する
                W590_リモコンボタン凸処理("運行速度", pubint表示速度ボタン)
                pubsin運行速度 = 3
                W600_リモコンボタン凹処理("運行速度")
                W590_リモコンボタン凸処理("列車信号", pubint表示速度ボタン)
                pic信号機_青.BringToFront()
                pic信号機_青.Refresh()
                pubstr信号色 = "青"
                W600_リモコンボタン凹処理("列車信号")
                frmRemoCon.cmd黄信号.Enabled = True
            End If
            ' Paused before the page-turn; the check at the end of this handler turns it back on.
            tim列車走行.Enabled = False
            '機能：画面展開処理（改ページ）
            P240_改ページ処理()
            '機能：自動車を運行していた場合は自動車処理を行う
            If pubstrTSW_自動車運行 = "on" Then
                tim列車走行.Enabled = False
                '自動車の運行処理を行う
                P280_自動車編成処理()
            End If
        End If

        '効率計算処理
        If (pubstr効率_状態 = "Process") Then pubint効率_出口cnt = pubint効率_出口cnt + 1 '機能：*効率ＳＣＰ--出口数更新
        ' Whatever disabled the timer earlier in this tick, it always ends enabled here.
        If tim列車走行.Enabled = False Then tim列車走行.Enabled = True
    End Sub

    '機能：信号に合わせて踏切信号をON/OFF
    Private Sub tim踏切信号灯_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim踏切信号灯.Tick
        ' Each tick swaps the lit side, so the left and right lamps blink alternately.
        If pic踏切_信号灯_左点灯.Visible = True Then
            pic踏切_信号灯_左点灯.Visible = False
            pic踏切_信号灯_左消灯.Visible = True
            pic踏切_信号灯_右点灯.Visible = True
            pic踏切_信号灯_右消灯.Visible = False
        Else
            pic踏切_信号灯_左点灯.Visible = True
            pic踏切_信号灯_左消灯.Visible = False
            pic踏切_信号灯_右点灯.Visible = False
            pic踏切_信号灯_右消灯.Visible = True
        End If
    End Sub
#End Region

End Class
#End Region
