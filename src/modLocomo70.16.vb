' Manages parts of the cab display: it shows or hides the smoke and exhaust pictures on frmSmoke
' and frmSteam, queues messages into a 30-row shared table, and decides which BGM song to show and
' arm for playback. All three parts work through shared pub* globals and form controls rather than
' parameters or return values. W670 derives picture visibility from the formation type and
' steam-locomotive count, and W680 hides the same six pictures unconditionally. W690 uses
' pubstrMsgTblStatus as a status flag around its write to the message table. W700 reads
' pubstrBgm処理状態 (set elsewhere) and the incoming song number, updates the group range, buttons and
' lyric panel, leaves the state at "⑥再生中止" or "②歌曲決定", and always ends by writing the settings
' through W920.
Partial Module modLocomo70

    '(02英)運転台圧力針、ゲージ読み取り処理 TTH18
    '(04独)発煙_排煙_排気表示処理,(18英)蒸気噴射音処理再生,(30独)蒸気噴射再生時間処理（損失時再生用）ディーゼル機関車噴射再生 TTH23

    '(13英)運転ランプ_表示制御処理 TTH24
    '(15英)運転ランプ_点滅間隔時間表示処理(?1秒),(21英)警笛_ＢＧＭ効果間計測処理,(26英)Ｆ６・Ｆ９・Ｆ１２ルライト処理 TTH24

    '(25英)ＭＳＧ(f)表示処理 TTH27

#Region "（２）運転台計器（下窓）"
#Region "６）発煙・排煙。排気"
    '(04独)発煙_排煙_排気表示処理 TTH23S
    '************************************************************************************************************
    '　機能：発煙_排煙_排気 表示制御処理
    '　引数：なし
    '　戻値：なし
    '************************************************************************************************************
    Public Sub W670_排気_排煙_表示制御処理()
        '----------------------------------------------------------------------------------------------------------
        '　蒸気機関車編成数の１，２，３台によって、表示台数を制御する
        '----------------------------------------------------------------------------------------------------------
        Select Case pubint車両編成タイプ
            ' The outer Select keys on the formation type and the inner ones key on the
            ' steam-locomotive count, so only type 1 can show any picture; every other type
            ' reaches the Case Else at the bottom and hides all six.
            Case 1                                                                      '蒸気機関車の場合のみ実施
                ' A count of zero or less falls to the Case Else below and hides everything. A
                ' count above 3 matches none of the inner cases 1 to 3, so the pictures keep
                ' whatever visibility they already had.
                Select Case pubint蒸気機関車編成数
                    Case Is > 0
                        Select Case pubint蒸気機関車編成数
                            Case 1
                                ' Each assignment is guarded by a test of the current value, so
                                ' Visible is written only when it must change. For example, with a
                                ' count of 2 pictures 01 and 02 end visible and 03 ends hidden,
                                ' whatever the previous state was.
                                If frmSmoke.pic排煙01.Visible = False Then frmSmoke.pic排煙01.Visible = True '一台目のみ、排煙表示
                                If frmSmoke.pic排煙02.Visible = True Then frmSmoke.pic排煙02.Visible = False
                                If frmSmoke.pic排煙03.Visible = True Then frmSmoke.pic排煙03.Visible = False

                                ' The exhaust pictures on frmSteam follow exactly the same on/off
                                ' pattern as the smoke pictures on frmSmoke, so both forms always
                                ' show the same number of units for a given count.
                                If frmSteam.pic排気01.Visible = False Then frmSteam.pic排気01.Visible = True '一台目のみ、排出表示
                                If frmSteam.pic排気02.Visible = True Then frmSteam.pic排気02.Visible = False
                                If frmSteam.pic排気03.Visible = True Then frmSteam.pic排気03.Visible = False
                            Case 2
                                If frmSmoke.pic排煙01.Visible = False Then frmSmoke.pic排煙01.Visible = True '一台目＋二台目、排煙表示
                                If frmSmoke.pic排煙02.Visible = False Then frmSmoke.pic排煙02.Visible = True
                                If frmSmoke.pic排煙03.Visible = True Then frmSmoke.pic排煙03.Visible = False

                                If frmSteam.pic排気01.Visible = False Then frmSteam.pic排気01.Visible = True '一台目＋二台目、排気
                                If frmSteam.pic排気02.Visible = False Then frmSteam.pic排気02.Visible = True
                                If frmSteam.pic排気03.Visible = True Then frmSteam.pic排気03.Visible = False
                            ' With three units all six pictures end visible; this is the largest
                            ' count the code handles.
                            Case 3
                                If frmSmoke.pic排煙01.Visible = False Then frmSmoke.pic排煙01.Visible = True '一台目＋二台目＋三台目、排煙表示
                                If frmSmoke.pic排煙02.Visible = False Then frmSmoke.pic排煙02.Visible = True
                                If frmSmoke.pic排煙03.Visible = False Then frmSmoke.pic排煙03.Visible = True

                                If frmSteam.pic排気01.Visible = False Then frmSteam.pic排気01.Visible = True '一台目＋二台目＋三台目、排気
                                If frmSteam.pic排気02.Visible = False Then frmSteam.pic排気02.Visible = True
                                If frmSteam.pic排気03.Visible = False Then frmSteam.pic排気03.Visible = True
                        End Select
                    ' Reached for a count of zero or less; the result is the same state that W680
                    ' produces.
                    Case Else
                        If frmSmoke.pic排煙01.Visible = True Then frmSmoke.pic排煙01.Visible = False '全台目、排煙非表示
                        If frmSmoke.pic排煙02.Visible = True Then frmSmoke.pic排煙02.Visible = False
                        If frmSmoke.pic排煙03.Visible = True Then frmSmoke.pic排煙03.Visible = False

                        If frmSteam.pic排気01.Visible = True Then frmSteam.pic排気01.Visible = False '全台目、排気非表示
                        If frmSteam.pic排気02.Visible = True Then frmSteam.pic排気02.Visible = False
                        If frmSteam.pic排気03.Visible = True Then frmSteam.pic排気03.Visible = False
                End Select
            ' Any formation type other than 1 ends with all smoke and exhaust pictures hidden,
            ' regardless of the locomotive count.
            Case Else
                If frmSmoke.pic排煙01.Visible = True Then frmSmoke.pic排煙01.Visible = False '蒸気機関車以外のディーゼル機関車、電車でのすべての台目の台車と車両間での所は表示しない
                If frmSmoke.pic排煙02.Visible = True Then frmSmoke.pic排煙02.Visible = False
                If frmSmoke.pic排煙03.Visible = True Then frmSmoke.pic排煙03.Visible = False

                If frmSteam.pic排気01.Visible = True Then frmSteam.pic排気01.Visible = False
                If frmSteam.pic排気02.Visible = True Then frmSteam.pic排気02.Visible = False
                If frmSteam.pic排気03.Visible = True Then frmSteam.pic排気03.Visible = False
        End Select

    End Sub
    '(05英)残存排気_排煙消去処理 TTH24
    '************************************************************************************************************
    '　機能：排気_排煙_残存 消去処理
    '　引数：なし
    '　戻値：なし
    '************************************************************************************************************
    Public Sub W680_残存_排気_排煙_消去処理()
        '----------------------------------------------------------------------------------------------------------
        '　排気・排煙を消す
        '----------------------------------------------------------------------------------------------------------
        If frmSmoke.pic排煙01.Visible = True Then frmSmoke.pic排煙01.Visible = False
        ' Unlike W670, this clearing does not consult the formation type or the count: all three
        ' smoke pictures and all three exhaust pictures end hidden, whatever they showed before.
        If frmSmoke.pic排煙02.Visible = True Then frmSmoke.pic排煙02.Visible = False
        If frmSmoke.pic排煙03.Visible = True Then frmSmoke.pic排煙03.Visible = False

        ' The frmSteam exhaust pictures are cleared in the same guarded way, so a control that is
        ' already hidden is not written again.
        If frmSteam.pic排気01.Visible = True Then frmSteam.pic排気01.Visible = False
        If frmSteam.pic排気02.Visible = True Then frmSteam.pic排気02.Visible = False
        If frmSteam.pic排気03.Visible = True Then frmSteam.pic排気03.Visible = False
    End Sub

#End Region
#End Region

#Region "（４）ＭＳＧ表示"
    '(25英)ＭＳＧ(f)表示処理 TTH27
    '************************************************************************************************************
    '　機能：ＭＳＧ Ｑｉｎｇ処理
    '　引数：なし
    '　戻値：なし
    '************************************************************************************************************
    Public Sub W690_ＭＳＧ_Ｑｉｎｇ処理(strID As String, strMSG As String, strColor As String, strStyle As String)
        '----------------------------------------------------------------------------------------------------------
        '　メッセージに関する情報を追加する
        '----------------------------------------------------------------------------------------------------------

        '最後の行がブランク以外の場合繰り上げ処理が終わるのを待つ

        Do
            ' Each pass re-reads the shared status. While it holds "繰上中", or any value other than
            ' empty, the loop goes straight round again without waiting, so the call returns only
            ' after it finds the status empty.
            If pubstrMsgTblStatus = "繰上中" Then
                '繰り上げ処理
            ElseIf pubstrMsgTblStatus = "" Then                                     '繰り上げ処理が終わってから次の処理を行う
                ' Setting "追加中" claims the table, so other code that waits for an empty status
                ' holds off until the status is cleared again below.
                pubstrMsgTblStatus = "追加中"

                If pubstrMsgTblStatus = "追加中" Then                               '他の処理がブロックしていないことを確認してから実施
                    '追加可能な行を取得する
                    For intNO As Integer = 0 To 29
                        ' Whether a row is free is judged only by pubstrMSG. A call with an empty
                        ' strMSG therefore fills a row that still counts as free. If all 30 rows
                        ' hold messages, nothing is written and the message is dropped.
                        If pubstrMSG(intNO) = "" Then
                            pubstrID(intNO) = strID
                            pubstrMSG(intNO) = strMSG
                            pubstrColor(intNO) = strColor
                            pubstrStyle(intNO) = strStyle
                            Exit For
                        End If
                    Next intNO
                    ' The status is cleared even when no free row was found, so a full table does
                    ' not block later callers.
                    pubstrMsgTblStatus = ""                                         '終わったので状態フラグは空白に設定し次の処理が処
                    ' This Exit Do is the only way out of the loop; it is reached only through the
                    ' branch that found the status empty.
                    Exit Do
                End If
            End If
        Loop
    End Sub

#End Region

    '(26英)Ｆ６・Ｆ９・Ｆ１２(ルライト処理),(27英)LED_INフォーカス処理,(28英)Ｆ１６押下処理,(29英)ＣＮＲ２押下処理,(30英)ＣＮＲ３押下処理 TTH24S
    '************************************************************************************************************
    '　機能：ＢＧＭ再生歌曲決定処理
    '　引数：int選択Bgm歌曲番号＝選択曲の歌曲番号
    '　戻値：なし
    '************************************************************************************************************
    Public Sub W700_ＢＧＭ再生歌曲決定処理(int選択Bgm歌曲番号 As Integer)
        '----------------------------------------------------------------------------------------------------------
        '　歌詞表示欄を決定し設定値を代入
        '　再生中止の時 BGM表示欄をクリアーし表示欄を非表示にする
        '　中止以外の時 BGM表示欄をクリアーした後表示欄を設定
        '　歌曲選択後、再生中止を除く時 ①選択曲の歌曲番号を選択グループ、 範囲を保持（FROM、to)に設定
        '　次曲再生、前曲再生時ループが終了したときは 曲選択処理09前決定処理へ移行
        '----------------------------------------------------------------------------------------------------------

        Dim intＩ As Integer = 0                           'カウンター
        ' The incoming number is kept here because int選択Bgm歌曲番号 is reassigned below. The ⑧次曲再生
        ' branch compares against this copy to tell that no later song in the group was found.
        Dim int曲選択Bgm歌曲番号 As Integer = int選択Bgm歌曲番号                                '選択曲の歌曲番号を保管

        '----------------------------------------------------------------------------------------------------------
        '　タイマー・ロック　不具合対応用
        '  同曲再生以外の時 ロックを解放しタイマーをオフにする
        '----------------------------------------------------------------------------------------------------------
        Select Case pubstrBgm処理状態
            ' In the ⑧同曲再生 state the monitor timer and the current sound keep running. In every
            ' other state, if timBgm監視 is enabled, it is switched off and W710 is asked to stop
            ' the BGM sound before the new song is decided.
            Case "⑧同曲再生"
            Case Else
                If (frmRemoCon.timBgm監視.Enabled = True) Then
                    frmRemoCon.timBgm監視.Enabled = False                            'ＢＧＭタイマーを無効
                    W710_ＭＣＩオペレーション("stop_bgm_sound")
                End If
        End Select

        ' A value of -1 changes nothing in the panel, the buttons, pubintBgm歌曲番号 or the state, but
        ' W920 still runs at the end. A value of 0 stops playback. Every other value goes through
        ' the state-driven selection.
        Select Case int選択Bgm歌曲番号
            '----------------------------------------------------------------------------------------------------------
            '　詳細表示の時 歌曲番号を設定後 表示歌詞もそのままとする
            '----------------------------------------------------------------------------------------------------------
            Case -1
                int選択Bgm歌曲番号 = int選択Bgm歌曲番号                        'BGM歌詞表示欄設定値保持に選択曲番号設定

            '----------------------------------------------------------------------------------------------------------
            '　再生中止の時 BGM表示欄をクリアーし表示欄を非表示にする
            '----------------------------------------------------------------------------------------------------------
            Case 0
                ' Storing 0 here makes the next lines use index 0 of rtbBGM for the height of the
                ' emptied lyric box.
                pubintBgm歌曲番号 = int選択Bgm歌曲番号                             'BGM歌詞表示欄設定値保持に中止曲番号設定
                pubstrBgm処理状態 = "⑥再生中止"                                    'BGM処理状態保持に中止設定

                'BGM表示欄
                frmBGM.rtbBGM00.Text = ""                                           '歌曲番号０に曲がない為
                frmBGM.rtbBGM00.Height = frmBGM.rtbBGM(pubintBgm歌曲番号).Height
                ' Shrinking frmBGM to 2 by 2 at -1,-1 is how the panel is hidden. The Width <= 2
                ' test further down detects this state and restores the position from pubintBgm歌詞Ｘ
                ' and pubintBgm歌詞Ｙ.
                frmBGM.Height = 2
                frmBGM.Width = 2
                frmBGM.Top = -1
                frmBGM.Left = -1

                'BGMオペレーションボタン
                frmBGM.cmd再生.Enabled = False                                      '再生ボタン
                ' All four operation buttons are disabled while stopped; a later selection with
                ' state ①歌曲選択 enables them again.
                frmBGM.cmd休止.Enabled = False                                      '休止ボタン
                frmBGM.cmd曲戻し.Enabled = False                                    '<<ボタン
                frmBGM.cmd曲送り.Enabled = False                                    '>>ボタン


            '----------------------------------------------------------------------------------------------------------
            '　再生中止以外の場合
            '----------------------------------------------------------------------------------------------------------
            Case Else
                ' For any song number other than -1 and 0, the state decides how the number is
                ' derived: taken as a fresh selection, kept as is, or stepped backward or forward
                ' within the current group range.
                Select Case pubstrBgm処理状態
                    '----------------------------------------------------------------------------------------------------------
                    '　歌曲選択から押下の時
                    '----------------------------------------------------------------------------------------------------------
                    Case "①歌曲選択"
                        ' Numbers 1 to 30 pick a single song, so From and To both equal that
                        ' number. Numbers 31 to 37 pick a group code and a fixed range and start
                        ' at its From; for example 33 gives "jyo", range 4 to 11, starting at 4.
                        ' Other numbers leave the group and range as they were.
                        Select Case int選択Bgm歌曲番号

                            '----------------------------------------------------------------------------------------------------------
                            '　機関車ノ汽笛から準固定低速の時
                            '　選択グループ、範囲を機関車ノ汽笛から準固定低速に設定
                            '----------------------------------------------------------------------------------------------------------
                            Case 1 To 30                           '機関車ノ汽笛から準固定低速の時
                                ' The "kob" code marks a single-song selection; the button code
                                ' below disables both the back and forward buttons for it.
                                pubstrBgm曲Gr = "kob"                                     '小窓表示歌曲
                                pubintBgm曲Gr_From = int選択Bgm歌曲番号             'BGM歌曲グループ開始歌曲番号
                                pubintBgm曲Gr_To = int選択Bgm歌曲番号               'BGM歌曲グループ終了歌曲番号
                                int選択Bgm歌曲番号 = int選択Bgm歌曲番号             'BGM歌詞表示欄設定値保持に選択曲番号設定

                            '----------------------------------------------------------------------------------------------------------
                            '　鉄道唱歌の時
                            '　歌曲選択後、再生中を除く時 ①選択曲の歌曲番号を選択グループ、 範囲を保持（FROM、to)に設定
                            '----------------------------------------------------------------------------------------------------------
                            Case 31                                           '鉄道唱歌の時
                                ' For each group case the starting song equals the range start
                                ' From, which is why the back button is disabled right after
                                ' selection.
                                pubstrBgm曲Gr = "utu"                                     '小窓表示歌曲
                                pubintBgm曲Gr_From = 1                              'BGM歌曲グループ開始歌曲番号
                                pubintBgm曲Gr_To = 22                               'BGM歌曲グループ終了歌曲番号
                                int選択Bgm歌曲番号 = 1                              'BGM歌詞表示欄設定値保持に選択曲番号設定

                            '----------------------------------------------------------------------------------------------------------
                            '　総武・中央快速線の時
                            '　歌曲選択後、再生中を除く時 ①選択曲の歌曲番号を選択グループ、 範囲を保持（FROM、to)に設定
                            '----------------------------------------------------------------------------------------------------------
                            Case 32                                           '総武・中央快速線の時
                                pubstrBgm曲Gr = "kei"                                     '小窓表示歌曲
                                pubintBgm曲Gr_From = 2                              'BGM歌曲グループ開始歌曲番号
                                pubintBgm曲Gr_To = 24                               'BGM歌曲グループ終了歌曲番号
                                int選択Bgm歌曲番号 = 2                              'BGM歌詞表示欄設定値保持に選択曲番号設定

                            '----------------------------------------------------------------------------------------------------------
                            '　常磐線各駅停車の時
                            '　歌曲選択後、再生中を除く時 ①選択曲の歌曲番号を選択グループ、 範囲を保持（FROM、to)に設定
                            '----------------------------------------------------------------------------------------------------------
                            Case 33                                           '常磐線各駅停車の時
                                pubstrBgm曲Gr = "jyo"                                     '小窓表示歌曲
                                pubintBgm曲Gr_From = 4                              'BGM歌曲グループ開始歌曲番号
                                pubintBgm曲Gr_To = 11                               'BGM歌曲グループ終了歌曲番号
                                int選択Bgm歌曲番号 = 4                              'BGM歌詞表示欄設定値保持に選択曲番号設定

                            '----------------------------------------------------------------------------------------------------------
                            '　北斗星の時
                            '　歌曲選択後、再生中を除く時 ①選択曲の歌曲番号を選択グループ、 範囲を保持（FROM、to)に設定
                            '----------------------------------------------------------------------------------------------------------
                            Case 34                                           '北斗星の時
                                pubstrBgm曲Gr = "kis"                                     '小窓表示歌曲
                                pubintBgm曲Gr_From = 7                              'BGM歌曲グループ開始歌曲番号
                                pubintBgm曲Gr_To = 27                               'BGM歌曲グループ終了歌曲番号
                                int選択Bgm歌曲番号 = 7                              'BGM歌詞表示欄設定値保持に選択曲番号設定

                            '----------------------------------------------------------------------------------------------------------
                            '　常磐線上野三河島の時
                            '　歌曲選択後、再生中を除く時 ①選択曲の歌曲番号を選択グループ、 範囲を保持（FROM、to)に設定
                            '----------------------------------------------------------------------------------------------------------
                            Case 35                                           '常磐線上野三河島の時
                                pubstrBgm曲Gr = "joj"                                     '小窓表示歌曲
                                pubintBgm曲Gr_From = 10                             'BGM歌曲グループ開始歌曲番号
                                pubintBgm曲Gr_To = 30                               'BGM歌曲グループ終了歌曲番号
                                int選択Bgm歌曲番号 = 10                             'BGM歌詞表示欄設定値保持に選択曲番号設定

                            '----------------------------------------------------------------------------------------------------------
                            '　0-Selecterの時
                            '　歌曲選択後、再生中を除く時 ①選択曲の歌曲番号を選択グループ、 範囲を保持（FROM、to)に設定
                            '----------------------------------------------------------------------------------------------------------
                            Case 36                                           '0-Selecterの時
                                pubstrBgm曲Gr = "sik"                                     '小窓表示歌曲
                                pubintBgm曲Gr_From = 18                             'BGM歌曲グループ開始歌曲番号
                                pubintBgm曲Gr_To = 26                               'BGM歌曲グループ終了歌曲番号
                                int選択Bgm歌曲番号 = 18                             'BGM歌詞表示欄設定値保持に選択曲番号設定

                            '----------------------------------------------------------------------------------------------------------
                            '　すべての歌曲の時
                            '　歌曲選択後、再生中を除く時 ①選択曲の歌曲番号を選択グループ、 範囲を保持（FROM、to)に設定
                            '----------------------------------------------------------------------------------------------------------
                            Case 37                                           'すべて歌曲
                                ' The "sub" code is stepped by plain plus or minus one in the ⑧
                                ' branches. Other codes are stepped by searching pubstrBgmGr for
                                ' entries that carry the same code.
                                pubstrBgm曲Gr = "sub"                                     '小窓表示歌曲
                                pubintBgm曲Gr_From = 1                              'BGM歌曲グループ開始歌曲番号
                                pubintBgm曲Gr_To = 30                               'BGM歌曲グループ終了歌曲番号
                                int選択Bgm歌曲番号 = 1                              'BGM歌詞表示欄設定値保持に選択曲番号設定
                        End Select
                        '----------------------------------------------------------------------------------------------------------
                        '　BGM歌詞表示欄が表示欄の時 ①歌曲選択時一旦再生中止処理後、空表示とする
                        '----------------------------------------------------------------------------------------------------------
                        frmBGM.cmd再生.Visible = False
                        ' After a fresh selection the pause button stands in for the play button:
                        ' play is hidden and disabled, pause is shown and enabled.
                        frmBGM.cmd休止.Visible = True
                        frmBGM.cmd休止.Enabled = True                                     '休止ボタンを有効にする

                        frmBGM.cmd再生.Enabled = False                                    '再生ボタンを無効にする

                        ' Back is always disabled because selection starts at From. Forward is
                        ' enabled only for group selections, since a "kob" range holds a single
                        ' song.
                        If pubstrBgm曲Gr = "kob" Then
                            frmBGM.cmd曲戻し.Enabled = False                              '<<ボタン
                            frmBGM.cmd曲送り.Enabled = False
                        Else
                            frmBGM.cmd曲戻し.Enabled = False                              '<<ボタン
                            frmBGM.cmd曲送り.Enabled = True
                        End If

                    '----------------------------------------------------------------------------------------------------------
                    '　再生中の時
                    '----------------------------------------------------------------------------------------------------------
                    Case "⑧同曲再生"
                        ' The same song is replayed with the number passed in, which the common
                        ' code below stores as the decided song.
                        int選択Bgm歌曲番号 = int選択Bgm歌曲番号

                    '----------------------------------------------------------------------------------------------------------
                    '　前曲再生の時 前処理で表示されている曲が周回されるように表示欄の表示がない
                    '----------------------------------------------------------------------------------------------------------
                    Case "⑧前曲再生"                                 '前曲再生の時

                        ' For "sub" the previous song is simply one less. Other groups scan down
                        ' from number - 1 to From for the first index whose pubstrBgmGr matches
                        ' the current code; if none matches, the number stays the same.
                        If pubstrBgm曲Gr = "sub" Then
                            int選択Bgm歌曲番号 = int選択Bgm歌曲番号 - 1
                        Else
                            '歌曲グループ 範囲(小窓)にて前曲再生の時 該当曲まで繰り返す
                            For intＩ = (int選択Bgm歌曲番号 - 1) To pubintBgm曲Gr_From Step -1
                                If pubstrBgmGr(intＩ) = pubstrBgm曲Gr Then
                                    int選択Bgm歌曲番号 = intＩ
                                    Exit For
                                End If
                            Next intＩ
                        End If
                        ' Back is disabled once the range start is reached. Forward is re-enabled
                        ' because stepping back always leaves a later song available.
                        If int選択Bgm歌曲番号 = pubintBgm曲Gr_From Then
                            frmBGM.cmd曲戻し.Enabled = False
                        Else
                            frmBGM.cmd曲戻し.Enabled = True
                        End If
                        frmBGM.cmd曲送り.Enabled = True                                 '>>ボタンを有効にする

                    '----------------------------------------------------------------------------------------------------------
                    '　次曲再生の時 前処理で表示されている曲が周回されるように表示欄の表示がない
                    '----------------------------------------------------------------------------------------------------------
                    Case "⑧次曲再生"                                 '次曲再生の時
                        ' For "sub" the number moves up only while it stays within To, so at the
                        ' range end it remains unchanged and the wrap test below fires.
                        If pubstrBgm曲Gr = "sub" Then
                            If (int選択Bgm歌曲番号 + 1) <= pubintBgm曲Gr_To Then
                                int選択Bgm歌曲番号 = int選択Bgm歌曲番号 + 1
                            End If
                        Else
                            '歌曲グループ 範囲(小窓)にて次曲再生の時 該当曲まで繰り返す
                            For intＩ = (int選択Bgm歌曲番号 + 1) To pubintBgm曲Gr_To
                                If pubstrBgmGr(intＩ) = pubstrBgm曲Gr Then
                                    int選択Bgm歌曲番号 = intＩ
                                    Exit For
                                End If
                            Next intＩ
                        End If
                        ' An unchanged number means there is no next song, so playback wraps to
                        ' From. Example: "sub" with range 1 to 30 at song 30 stays 30, matches the
                        ' saved copy, and becomes 1, with back disabled and forward enabled.
                        If int選択Bgm歌曲番号 = int曲選択Bgm歌曲番号 Then '周回曲決定
                            int選択Bgm歌曲番号 = pubintBgm曲Gr_From
                            frmBGM.cmd曲戻し.Enabled = False
                            frmBGM.cmd曲送り.Enabled = True
                        Else
                            frmBGM.cmd曲戻し.Enabled = True
                            ' When the step lands exactly on To, forward is disabled so the next
                            ' press does not search past the range.
                            If int選択Bgm歌曲番号 = pubintBgm曲Gr_To Then
                                frmBGM.cmd曲送り.Enabled = False
                            Else
                                frmBGM.cmd曲送り.Enabled = True                         '>>ボタンを有効にする
                            End If
                        End If
                End Select

                ' Every path except 0 and -1 arrives here, including states that match no case
                ' above, which keep the number passed in. The result becomes the shared song
                ' number and the state becomes "②歌曲決定".
                pubintBgm歌曲番号 = int選択Bgm歌曲番号                              'BGM歌詞表示欄設定値保持に選択曲番号設定
                pubstrBgm処理状態 = "②歌曲決定"                                    'BGM処理状態保持に歌曲決定設定
                '----------------------------------------------------------------------------------------------------------
                '　選択曲、周回曲をＢＧＭ歌詞表示欄に表示する
                '----------------------------------------------------------------------------------------------------------
                frmBGM.rtbBGM00.Text = frmBGM.rtbBGM(pubintBgm歌曲番号).Text
                ' The lyric text and height are copied from the rtbBGM entry for the decided song.
                ' The panel height below is this height plus 18.
                frmBGM.rtbBGM00.Height = frmBGM.rtbBGM(pubintBgm歌曲番号).Height

                '----------------------------------------------------------------------------------------------------------
                '　BGM歌詞表示欄の幅が非表示の時
                '----------------------------------------------------------------------------------------------------------
                If frmBGM.Width <= 2 Then

                    ' Position is restored from the saved coordinates only when the panel was
                    ' collapsed by a stop. Otherwise the current position is kept and only the
                    ' size changes; the width is always 351.
                    frmBGM.Top = pubintBgm歌詞Ｙ
                    frmBGM.Left = pubintBgm歌詞Ｘ
                    frmBGM.Height = frmBGM.rtbBGM00.Height + 18
                    frmBGM.Width = 351

                Else

                    ' An already visible panel keeps its location but is resized to fit the new
                    ' lyric height.
                    frmBGM.Height = frmBGM.rtbBGM00.Height + 18
                    frmBGM.Width = 351

                End If
                '----------------------------------------------------------------------------------------------------------
                '　ＢＧＭが再生中の時
                '----------------------------------------------------------------------------------------------------------
                If pubintＢＧＭ再生 = 1 Then
                    ' Only a pubintＢＧＭ再生 value of 1 arms the playback timer. Any other value
                    ' leaves the decided song displayed but not started from here.
                    frmRemoCon.timBgm再生.Enabled = True                                '再生ボタンを有効にする(タイマーのEnabled-プロパティをTrueにするとBgm再生モードになる。）　実際の再生はEnabled-プロパティがTrueの時に再生タイマーが作動し時間になると再生される。
                End If
        End Select                                                              '再生中止以外の処理終了

        '----------------------------------------------------------------------------------------------------------
        '　設定情報の項目XMLに設定値を書き込む
        '----------------------------------------------------------------------------------------------------------
        Call W920_設定ファイル出力処理()

    End Sub

End Module
