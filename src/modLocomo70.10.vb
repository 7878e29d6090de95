' Parks each scene's pictures off-screen before a scene change, totals the work train consist for
' the chosen train type, and lines up the layered forms vertically against frmTrain. W510 sets the
' Top of a scene's controls to pubintフォーム収納位置_400, W520 sums the per-type car counts into
' pubintワーク列車車両編成数, and W530 adds fixed offsets to frmTrain.Top. All three read and write
' module-level pubint/pubstr variables and the default form instances, so they act on whatever
' those hold at call time. W530 measures everything from frmTrain.Top, so frmTrain must already be
' placed; W520 passes an over-limit amount back through its ByRef argument.
Option Strict On

Partial Module modLocomo70

#Region " W5****_前場面のピクチャー収納"

    '┌────────────────────────────────────
    '│　関数名　： W510_前場面のピクチャー収納
    '│　機能　　： 場面遷移（変更）時に、現在の場面で収納すべきピクチャーを収納する
    '│　形式　　：
    '│　戻り値　： なし
    '│　機能説明：
    '└────────────────────────────────────
    Public Enum e_SamenInPic
        食堂車 = 3
        寝台車 = 4
        自転車置場 = 8
        掘割 = 11
        森用トロッコ = 12
        保線車 = 13
    End Enum

    ''' <summary>
    ''' Controls are moved only by setting Top; nothing is hidden or disposed, so showing a scene
    ''' again means setting those Tops again. Only scene numbers 0, 3, 4, 7, 8, 11, 12 and 13 have a
    ''' case; any other number falls through the Select and leaves every control where it is.
    ''' </summary>
    Public Sub W510_前場面のピクチャー収納(ByVal int現在場面番目 As Integer)

        ' The case labels are integer literals; 3, 4, 8, 11, 12 and 13 are the same numbers as the
        ' members of e_SamenInPic above, while 0 and 7 have no member there.
        Select Case int現在場面番目

            Case 3
                frmTrain.pic盛土０.Top = pubintフォーム収納位置_400

            Case 4
                With frmTrain
                    .pan鉄橋Ａ.Top = pubintフォーム収納位置_400
                    .pan鉄橋Ｂ.Top = pubintフォーム収納位置_400
                    .pan鉄橋Ｃ.Top = pubintフォーム収納位置_400
                    .pan鉄橋Ｄ.Top = pubintフォーム収納位置_400
                End With

            Case 0, 7, 8                                      '0    全景場面
                ' Packs scene and sub-scene into one number, the scene times ten plus
                ' pubint全景場面子番: scene 7 with sub-scene 1 gives 71. The tests below use it only to
                ' pick out 7-1, since scenes 0 and 8 already match on the scene number alone.
                Dim int場面子番込番号 As Integer = int現在場面番目 * 10 + pubint全景場面子番

                ' Station buildings, ticket gates and the frmLayerStation panels are stored for
                ' scenes 0 and 8 and for 7-1; under scene 7, any sub-scene that does not give 71
                ' leaves them in place. VB's Or evaluates every operand, which does not matter
                ' here because each is a plain comparison.
                If int現在場面番目 = 0 Or int現在場面番目 = 8 Or int場面子番込番号 = 71 Then
                    '駅舎場面関連　収納位置移行(-400)
                    With frmTrain
                        .pic駅舎阿波池田ダミー.Top = pubintフォーム収納位置_400

                        .pic駅舎阿波池田１.Top = pubintフォーム収納位置_400
                        .pic駅舎阿波池田２左.Top = pubintフォーム収納位置_400
                        .pic駅舎阿波池田２中.Top = pubintフォーム収納位置_400
                        .pic駅舎阿波池田２右.Top = pubintフォーム収納位置_400
                        .pic駅舎阿波池田３左.Top = pubintフォーム収納位置_400
                        .pic駅舎阿波池田３中上.Top = pubintフォーム収納位置_400
                        .pic駅舎阿波池田３中下.Top = pubintフォーム収納位置_400
                        .pic駅舎阿波池田３右.Top = pubintフォーム収納位置_400
                        .pic駅舎阿波池田４.Top = pubintフォーム収納位置_400

                        .pic駅舎直方１左.Top = pubintフォーム収納位置_400
                        .pic駅舎直方１中.Top = pubintフォーム収納位置_400
                        .pic駅舎直方１右.Top = pubintフォーム収納位置_400
                        .pic駅舎直方２左.Top = pubintフォーム収納位置_400
                        .pic駅舎直方２中.Top = pubintフォーム収納位置_400
                        .pic駅舎直方２右.Top = pubintフォーム収納位置_400
                        .pic駅舎直方３.Top = pubintフォーム収納位置_400

                        .pic駅舎田舎１.Top = pubintフォーム収納位置_400
                        .pic駅舎田舎２左.Top = pubintフォーム収納位置_400
                        .pic駅舎田舎２中上.Top = pubintフォーム収納位置_400
                        .pic駅舎田舎２中下.Top = pubintフォーム収納位置_400
                        .pic駅舎田舎２右.Top = pubintフォーム収納位置_400
                        .pic駅舎田舎３.Top = pubintフォーム収納位置_400

                        .pic駅舎東京１左.Top = pubintフォーム収納位置_400
                        .pic駅舎東京１中.Top = pubintフォーム収納位置_400
                        .pic駅舎東京１右.Top = pubintフォーム収納位置_400
                        .pic駅舎東京２左.Top = pubintフォーム収納位置_400
                        .pic駅舎東京２中上.Top = pubintフォーム収納位置_400
                        .pic駅舎東京２中下.Top = pubintフォーム収納位置_400
                        .pic駅舎東京２右.Top = pubintフォーム収納位置_400
                        .pic駅舎東京３.Top = pubintフォーム収納位置_400

                        .pic駅舎美瑛１.Top = pubintフォーム収納位置_400
                        .pic駅舎美瑛２.Top = pubintフォーム収納位置_400

                        .pic駅舎門司港ダミー.Top = pubintフォーム収納位置_400
                        .pic駅舎門司港１左.Top = pubintフォーム収納位置_400
                        .pic駅舎門司港１中上.Top = pubintフォーム収納位置_400
                        .pic駅舎門司港１中下.Top = pubintフォーム収納位置_400
                        .pic駅舎門司港１右.Top = pubintフォーム収納位置_400
                        .pic駅舎門司港２.Top = pubintフォーム収納位置_400
                        .pic駅舎門司港３左.Top = pubintフォーム収納位置_400
                        .pic駅舎門司港３中上.Top = pubintフォーム収納位置_400
                        .pic駅舎門司港３中下.Top = pubintフォーム収納位置_400
                        .pic駅舎門司港３右.Top = pubintフォーム収納位置_400
                        .pic駅舎門司港４.Top = pubintフォーム収納位置_400

                        .pic改札左L.Top = pubintフォーム収納位置_400
                        .pic改札左U.Top = pubintフォーム収納位置_400
                        .pic改札左R.Top = pubintフォーム収納位置_400
                        .pic改札中L.Top = pubintフォーム収納位置_400
                        .pic改札中U.Top = pubintフォーム収納位置_400
                        .pic改札中R.Top = pubintフォーム収納位置_400
                        .pic改札右L.Top = pubintフォーム収納位置_400
                        .pic改札右U.Top = pubintフォーム収納位置_400
                        .pic改札右R.Top = pubintフォーム収納位置_400
                    End With

                    '---- 非表示フォームによる未収納ピクチャー収納 -----------------------------
                    With frmLayerStation
                        ' These panels belong to the separate frmLayerStation form, so the
                        ' frmTrain block above does not move them and they need their own block.
                        .pan駅舎阿波池田３.Top = pubintフォーム収納位置_400
                        .pan駅舎直方２.Top = pubintフォーム収納位置_400
                        .pan駅舎東京２.Top = pubintフォーム収納位置_400
                        .pan駅舎美瑛２.Top = pubintフォーム収納位置_400
                        .pan駅舎門司港３.Top = pubintフォーム収納位置_400
                        .pan駅舎田舎２.Top = pubintフォーム収納位置_400
                    End With
                End If

                ' A narrower test than the blocks around it: 7-1 stores the station buildings and
                ' the crossing but leaves these five sign and platform controls where they are.
                If int現在場面番目 = 0 Or int現在場面番目 = 8 Then
                    With frmTrain
                        .pic駅舎案内板１.Top = pubintフォーム収納位置_400
                        .pic駅舎案内板２左足.Top = pubintフォーム収納位置_400
                        .pic駅舎案内板２右足.Top = pubintフォーム収納位置_400
                        .pic駅舎ホーム１.Top = pubintフォーム収納位置_400
                        .pic駅舎ホーム２.Top = pubintフォーム収納位置_400
                    End With
                End If

                ' Same condition as the station block, so the crossing's signal, barrier and road
                ' pieces are stored for scenes 0, 8 and 7-1.
                If int現在場面番目 = 0 Or int現在場面番目 = 8 Or int場面子番込番号 = 71 Then
                    With frmTrain
                        .pic踏切_信号機１上部.Top = pubintフォーム収納位置_400
                        .pic踏切_信号機２ポール.Top = pubintフォーム収納位置_400
                        .pic踏切_信号機３制御函.Top = pubintフォーム収納位置_400
                        .pic踏切_信号機４土台.Top = pubintフォーム収納位置_400
                        .pic踏切_信号灯_腕左.Top = pubintフォーム収納位置_400
                        .pic踏切_信号灯_腕右.Top = pubintフォーム収納位置_400
                        .pic踏切_信号灯_左点灯.Top = pubintフォーム収納位置_400
                        .pic踏切_信号灯_右点灯.Top = pubintフォーム収納位置_400
                        .pic踏切_信号灯_左消灯.Top = pubintフォーム収納位置_400
                        .pic踏切_信号灯_右消灯.Top = pubintフォーム収納位置_400

                        .pic踏切_遮断機１a.Top = pubintフォーム収納位置_400
                        .pic踏切_遮断機１b.Top = pubintフォーム収納位置_400
                        .pic踏切_遮断機２.Top = pubintフォーム収納位置_400
                        .pic踏切_遮断機３.Top = pubintフォーム収納位置_400
                        .pic踏切_遮断機４.Top = pubintフォーム収納位置_400
                        .pic踏切_遮断機５.Top = pubintフォーム収納位置_400
                        .pic踏切_遮断機６.Top = pubintフォーム収納位置_400
                        .pic踏切_遮断機７.Top = pubintフォーム収納位置_400

                        .pic踏切_道路_盛土Ｄ.Top = pubintフォーム収納位置_400
                        .pic踏切_道路_盛土Ｉ.Top = pubintフォーム収納位置_400
                    End With
                End If

            ' pic盛土０ is also stored by case 3, so it is parked when leaving either of those
            ' scenes.
            Case 11                                           '11、隧道入口場面
                With frmTrain
                    .pic盛土０.Top = pubintフォーム収納位置_400
                    .pic隧道入口左上.Top = pubintフォーム収納位置_400
                    .pic隧道入口中.Top = pubintフォーム収納位置_400
                    .pic隧道入口右下.Top = pubintフォーム収納位置_400
                End With

            Case 12                                           '12、隧道正面場面
                With frmTrain
                    .pic隧道正面.Top = pubintフォーム収納位置_400
                    .pic隧道出口機関車正面.Top = pubintフォーム収納位置_400
                    .pic隧道出口排煙.Top = pubintフォーム収納位置_400
                End With

            Case 13                                           '13、隧道出口場面
                With frmTrain
                    .pic隧道出口左下.Top = pubintフォーム収納位置_400
                    .pic隧道出口中.Top = pubintフォーム収納位置_400
                    .pic隧道出口右上.Top = pubintフォーム収納位置_400
                End With

        End Select

    End Sub

#End Region

#Region " W5****_車両編成関連処理 "

    '┌────────────────────────────────────
    '│　関数名　： W520_ワーク列車車両編成数計算
    '│　機能　　： ワーク関連の車両編成数を計算する
    '│　形式　　：
    '│　戻り値　： なし
    '│　機能説明：
    '└────────────────────────────────────
    Public Sub W520_ワーク列車車両編成数計算(ByRef int制限オーバー編成数 As Integer)

        ' Holds the total from before this call, set for types 1 and 6 only; it is the baseline
        ' the over-limit amount is measured against.
        Dim int現在総車両数 As Integer

        ' Types 2 to 5 only re-sum their counts and set the caption texts; they never test
        ' pubint列車編成車両数上限 and never assign int制限オーバー編成数, so the caller's ByRef value comes back
        ' unchanged. A type with no case changes no count but still runs the label placement
        ' below.
        Select Case pubintワーク車両編成タイプ

            Case 1                                            '1    機関車牽引車両編成
                ' Must be read before the sum below overwrites pubintワーク列車車両編成数.
                int現在総車両数 = pubintワーク列車車両編成数                                '前シーンの計算を記憶する

                ' ワーク列車の車両計算(pubintワーク列車車両編成数)
                pubintワーク列車車両編成数 = pubintワーク蒸気機関車編成数 + _
                                               pubintワーク内燃機関車編成数 + pubintワーク電気機関車編成数 + _
                                               pubintワークブルトレＡ編成数 + pubintワークブルトレＢ編成数 + pubintワークブルトレＣ編成数 + _
                                               pubintワークブルトレＤ編成数 + pubintワークブルトレＥ編成数 + _
                                               pubintワーク客車Ａ編成数 + pubintワーク客車Ｂ編成数 + pubintワーク客車Ｃ編成数 + _
                                               pubintワーク客車Ｄ編成数 + pubintワーク客車Ｅ編成数 + pubintワーク客車Ｆ編成数 + _
                                               pubintワーク客車Ｇ編成数 + pubintワーク客車Ｈ編成数 + _
                                               pubintワーク貨車Ａ編成数 + pubintワーク貨車Ｂ編成数 + pubintワーク貨車Ｃ編成数 + _
                                               pubintワーク貨車Ｄ編成数 + pubintワーク貨車Ｅ編成数 + pubintワーク貨車Ｆ編成数 + _
                                               pubintワーク貨車Ｇ編成数 + pubintワーク貨車Ｈ編成数 + pubintワーク貨車Ｉ編成数 + pubintワーク貨車Ｊ編成数

                ' A total exactly at the limit is accepted; only a total above it takes the
                ' overflow branch.
                If pubintワーク列車車両編成数 <= pubint列車編成車両数上限 Then                        '現在の車両編成数が列車上限数より小さいのか判断
                    int制限オーバー編成数 = 0
                    frmRemocon.lbl車両編成数.Text = CStr(pubintワーク列車車両編成数)        'リモコン画面の車両編成数の表示を行う
                Else
                    frmSyaryoHensei.lbl編成車両数.BackColor = Color.Red                     '列車上限数以上が編成された場合の表示
                    ' In this branch the label shows the rejected over-limit sum, not the restored
                    ' total; it changes again only if the "2nd" check at the end rewrites it.
                    frmSyaryoHensei.lbl編成車両数.Text = CStr(pubintワーク列車車両編成数)

                    ' ワークの車両編成数は上限数のままにする。追加にて制限オーバーになっていた数値を計算する
                    int制限オーバー編成数 = pubintワーク列車車両編成数 - int現在総車両数             'オーバー編成数の算出
                    ' Since the overflow is new minus previous, subtracting it restores the
                    ' previous total: previous 19, limit 20 and new sum 22 give an overflow of 3,
                    ' and the total goes back to 22 - 3 = 19. The per-type counts summed above are
                    ' left as they are; only the total and the ByRef result change.
                    pubintワーク列車車両編成数 = pubintワーク列車車両編成数 - int制限オーバー編成数  'ワーク列車編成数を上限数の変更

                    ' MsgBox is modal, so the red background stays visible until the user closes
                    ' the message, after which it is set back to WhiteSmoke. The message text is
                    ' fixed and does not read pubint列車編成車両数上限.
                    MsgBox("車両の合計連結数が上限(２０両)に達しているため、これ以上連結できません。", MsgBoxStyle.Information, "Ｌｏｃｏｍｏ７０")

                    frmSyaryoHensei.lbl編成車両数.BackColor = Color.WhiteSmoke                                                                   '元の背景色に戻す
                End If

                frmSyaryoHensei.lbl編成状況.Text = "機関車牽引車両　編成中　・・・　"
                frmSyaryoHensei.lblＭａｘ合計編成車両数.Text = "計　　 両(Max20両)"

            Case 2                                            '2    ゆふいんの森車両編成
                pubintワーク列車車両編成数 = pubintワークゆふいんの森Ａ編成数 + pubintワークゆふいんの森Ｂ編成数 + pubintワークゆふいんの森Ｃ編成数 + pubintワークゆふいんの森Ｄ編成数
                frmSyaryoHensei.lbl編成状況.Text = "観光特急ゆふいんの森号　編成中　・・・　"
                frmSyaryoHensei.lblＭａｘ合計編成車両数.Text = "計　　 両(Max 6両)"

            Case 3                                            '3    こだま号車両編成
                pubintワーク列車車両編成数 = pubintワークこだまＡ編成数 + pubintワークこだまＢ編成数 + pubintワークこだまＣ編成数 + pubintワークこだまＤ編成数 + pubintワークこだまＥ編成数
                frmSyaryoHensei.lbl編成状況.Text = "ビジネス特急こだま号　編成中　・・・　"
                frmSyaryoHensei.lblＭａｘ合計編成車両数.Text = "計　　 両(Max16両)"

            Case 4                                            '4    ひかり号超特急編成
                pubintワーク列車車両編成数 = pubintワーク新幹線Ａ編成数 + pubintワーク新幹線Ｂ編成数 + pubintワーク新幹線Ｃ編成数 + pubintワーク新幹線Ｄ編成数 + pubintワーク新幹線Ｅ編成数
                frmSyaryoHensei.lbl編成状況.Text = "新幹線超特急ひかり号　編成中　・・・　"
                frmSyaryoHensei.lblＭａｘ合計編成車両数.Text = "計　　 両(Max16両)"

            Case 5                                            '5    富士超々特急編成
                pubintワーク列車車両編成数 = pubintワークリニアＡ編成数 + pubintワークリニアＢ編成数 + pubintワークリニアＣ編成数
                frmSyaryoHensei.lbl編成状況.Text = "リニア超々特急富士号　編成中　・・・　"
                frmSyaryoHensei.lblＭａｘ合計編成車両数.Text = "計　　 両(Max12両)"

            Case 6                                            '6    保線作業車両編成
                ' Same limit handling as type 1, with the five maintenance-car counts as the only
                ' terms.
                int現在総車両数 = pubintワーク列車車両編成数
                pubintワーク列車車両編成数 = pubintワーク保線車Ａ編成数 + pubintワーク保線車Ｂ編成数 + pubintワーク保線車Ｃ編成数 + pubintワーク保線車Ｄ編成数 + pubintワーク保線車Ｅ編成数

                If pubintワーク列車車両編成数 <= pubint列車編成車両数上限 Then                        '現在の車両編成数が列車上限数より小さいのか判断
                    int制限オーバー編成数 = 0
                    frmRemocon.lbl車両編成数.Text = CStr(pubintワーク列車車両編成数)        'リモコン画面の車両編成数の表示を行う
                Else
                    frmSyaryoHensei.lbl編成車両数.BackColor = Color.Red                     '列車上限数以上が編成された場合の表示
                    frmSyaryoHensei.lbl編成車両数.Text = CStr(pubintワーク列車車両編成数)

                    ' ワークの車両編成数は上限数のままにする。追加にて制限オーバーになっていた数値を計算する
                    int制限オーバー編成数 = pubintワーク列車車両編成数 - int現在総車両数             'オーバー編成数の算出
                    pubintワーク列車車両編成数 = pubintワーク列車車両編成数 - int制限オーバー編成数  'ワーク列車編成数を上限数の変更

                    MsgBox("車両の合計連結数が上限(２０両)に達しているため、これ以上連結できません。", MsgBoxStyle.Information, "Ｌｏｃｏｍｏ７０")

                    frmSyaryoHensei.lbl編成車両数.BackColor = Color.WhiteSmoke                                                                   '元の背景色に戻す
                End If

                frmSyaryoHensei.lbl編成状況.Text = "保線作業車両　編成中　・・・"
                frmSyaryoHensei.lblＭａｘ合計編成車両数.Text = "計　　 両(Max20両)"

        End Select

        '車両表示数字の表示Ｗ位置設定処理
        'ラベル２　　ラベル２表示位置設定
        frmSyaryoHensei.lblＭａｘ合計編成車両数.Left = frmSyaryoHensei.lbl編成状況.Left + frmSyaryoHensei.lbl編成状況.Width + 10
        ' The count label sits 23 to the right of lblＭａｘ合計編成車両数's left edge, and that edge follows
        ' lbl編成状況's Left and Width as they stand after the status text set above, so the texts
        ' must be set before this placement.
        frmSyaryoHensei.lbl編成車両数.Left = frmSyaryoHensei.lblＭａｘ合計編成車両数.Left + 23

        ' Only when pubstrＳＷ車両編成画面 is "2nd" are both count labels synced with the final total,
        ' which includes types 2 to 5 and the restored total after an overflow; otherwise the
        ' labels keep whatever the branches above wrote.
        If pubstrＳＷ車両編成画面 = "2nd" Then
            frmSyaryoHensei.lbl編成車両数.Text = CStr(pubintワーク列車車両編成数)                    '編成台数をラベルの表示
            frmRemocon.lbl車両編成数.Text = CStr(pubintワーク列車車両編成数)                        'リモコン画面の車両編成数の表示を行う
        End If

    End Sub

#End Region

#Region " W5****_シーンメニュー"


#End Region

#Region " W5****_フォームＹ位置設定処理 "

    '┌────────────────────────────────────
    '│　関数名　： W530_フォームＹ位置設定処理
    '│　機能　　： 各フォームのＹ軸場面切り替え処理
    '│　形式　　：
    '│　戻り値　： なし
    '│　機能説明：
    '└────────────────────────────────────
    Public Sub W530_フォームＹ位置設定処理()

        '------------------------------------------------------------------------------
        '　　■■■■　　　　列車編成位置調整（ｙ軸　上下スクロール）　　                              ■■■■■■
        '------------------------------------------------------------------------------
        '全景場面にて、列車編成車両数が決定された後で、現場面の表示位置に自動的に変更する

        frmLandscape.Top = frmTrain.Top + pubint富士山位置_130                                 '富士山

        ' Every position in this method is frmTrain.Top plus an offset, so frmTrain must be
        ' positioned first; frmStreet, frmBoat and the layer forms further down take frmTrain's
        ' Top unchanged.
        With frmStreet
            .Top = frmTrain.Top                                 '道路と電柱
        End With

        With frmBoat
            .Top = frmTrain.Top
        End With

        With frmHumikiriCar
            .Top = frmTrain.Top + pubint踏切自動車位置_245            '踏切の自動車
        End With

        frmTekkyoWakuA.Top = frmTrain.Top + pubint鉄橋保護枠位置_180                            '鉄橋保護枠     鉄橋ＡＢＣＤで共用する

        frmTekkyoWakuD.Top = frmTrain.Top + pubint鉄橋保護枠位置_180                           '鉄橋保護枠     鉄橋ＡＢＣＤで共用する

        frmRoadR.Top = frmTrain.Top + pubint道路位置_315
        frmRoadL.Top = frmTrain.Top + pubint道路位置_315

        With frmSyaryoku
            ' frmSyaryoku sits 85 above the pubint列車上部位置 line that frmWaitingTrain uses directly.
            .Top = frmTrain.Top + pubint列車上部位置 - 85
        End With

        With frmWaitingTrain
            .Top = frmTrain.Top + pubint列車上部位置
        End With

        '排煙位置
        frmSmoke.Top = frmTrain.Top + pubint排煙位置_109         '排煙の位置

        frmSteam.Top = frmTrain.Top + pubint排気位置_189                       '蒸気機関車排気汽笛エフェクト

        ' Subtracting the form's own height puts its bottom edge on the platform line: with an
        ' offset of 280 and a height of 60, the top lands 220 below frmTrain's top. The form's
        ' Height must be final before this runs.
        frmPeople.Top = frmTrain.Top + pubintホーム位置_280 - frmPeople.Height         'ホーム上の人が描かれている場所と乗客の位置は同じ
        frmLayerPeoplesFar.Top = frmTrain.Top

        frmLayerStation.Top = frmTrain.Top                                  'ホーム位置が異なる場合には、この階層に描く

        frmLayerPeoplesNear.Top = frmTrain.Top

        frmFigure.Top = frmTrain.Top

        ' Stop (0) sets nothing, so frmDensen and the catenary-pole forms keep whatever position
        ' an earlier moving mode gave them; any value outside 0 to 3 behaves the same way.
        Select Case pubint走行方法
            Case 0                                          'ＳＴＯＰ

            Case 1                                          '前進
                frmDensen.Top = frmTrain.Top + pubint列車上部位置 - 15         '電線と遠い山

                ' Forward and reverse use different tops and heights that end at the same place:
                ' 170 + 90 + 140 and 170 + 85 + 145 both put the bottom edge 400 below frmTrain's
                ' top.
                frmKasentyuC1.Top = frmTrain.Top + 170 + 90         '予め90上に上げておく
                frmKasentyuC2.Top = frmTrain.Top + 170 + 90         '予め90上に上げておく
                frmKasentyuC1.Height = 140
                frmKasentyuC2.Height = 140

            Case 2                                          '後進
                frmDensen.Top = frmTrain.Top + pubint列車上部位置 - 15         '電線と遠い山

                frmKasentyuC1.Top = frmTrain.Top + 170 + 85      '密着Ｃ１(前方左側）位置変更
                frmKasentyuC2.Top = frmTrain.Top + 170 + 85      '密着Ｃ２(前方右側）位置変更
                frmKasentyuC1.Height = 145
                frmKasentyuC2.Height = 145

            Case 3                                          '登坂
                frmDensen.Top = frmTrain.Top + pubint列車上部位置 - 15         '電線と遠い山
                ' Climbing uses top 170 with height 145, so the bottom sits 315 below frmTrain's
                ' top, and only this mode also places frmKasentyuS1 and frmKasentyuS2.
                frmKasentyuC1.Top = frmTrain.Top + 170      '密着Ｃ１(前方左側）位置変更
                frmKasentyuC2.Top = frmTrain.Top + 170      '密着Ｃ２(前方右側）位置変更
                frmKasentyuS1.Top = frmTrain.Top + 170      '密着Ｃ１(前方左側）位置変更
                frmKasentyuS2.Top = frmTrain.Top + 170      '密着Ｃ２(前方右側）位置変更
                frmKasentyuC1.Height = 145
                frmKasentyuC2.Height = 145
                frmKasentyuS1.Height = 145
                frmKasentyuS2.Height = 145

        End Select

        ' DoEvents processes the pending window messages so the moved forms repaint before this
        ' method returns; it can also run other queued event handlers at this point.
        Application.DoEvents()
    End Sub

#End Region
End Module
