' Builds the train for the selected composition type and prepares everything needed for it to
' start running. W630 copies every "ワーク" setting into the live globals. It records door positions
' through W632 and computes per-group and total car lengths. It then paints every car image side
' by side onto one bitmap that becomes the moving picture on frmTrain, sized from those lengths.
' The composition type is read by four Select Case blocks: count and door registration, total
' lengths, drawing, and the start message. Along the way it opens the running sound, shows a car
' counter on frmRemoCon, writes the settings file, resets the signal to green and finally marks
' the state as "編成直後".
Option Strict Off
Option Explicit On

Imports System.Math
Partial Module modLocomo70

    '/* =============================================================================================================================== */
    '/*    MODULE       :  modLocomo70                                                                                                  */
    '/*    機能説明      : Locomotive70へようこそ・・・:                                                                                 */
    '/*    NOTE         : ざっくばらんプログラミング Locomotive70                                                                        */
    '/*    NOTE         : VB2010の NOTE にオブジェクト指向で製作                                                                         */
    '/*    履歴         : 2012/08/05 START 2012/08/04 SYSTEM 変数/定数マージ                                                              */
    '/*    Version      : 0.00.0000.0000 Alpha                                                                                          */
    '/* NOTE: frmMsg,frmDebug,frmOpe,frmMeter,frmDirect,frmSupple,frmHStation,frmRail,frmConfig,frmWhistle,文字サイズと色,大きさ      */
    '/* =============================================================================================================================== */

    Public Sub W630_車両編成()

        ' Combined length of all steam, diesel and electric locomotives in a type 1 train, handed
        ' to W632 as one unit with a count of 1.
        Dim intStartX As Integer            '/* 車両面積開始 x座標 */
        Dim intTrainNum As Integer          '/* レールNo  */
        ' Index 1 to 10 used only to reset the door position slots of pubint乗降口位置.
        Dim intArryNum As Integer           '/* 列車乗降口配列No */
        ' Running left x of the next car group on the train bitmap. As a Long it starts at 0 by
        ' default, and types 2 to 6 draw from that 0 because only type 1 sets it before drawing.
        Dim lngStartX As Long

        ' Toggles once, on the first passenger car of groups A to G. Every later car in those
        ' groups gets a coupling hood image, so a single-car passenger train gets none.
        Dim strPosition As String = "先頭車"     '/* 客車連結の先頭車後続車位置 */

        '/* 車両連結は、有りのログ記録でスタートする */
        pubstr客車連結有無 = "無"

        '/* 車両編成タイプを設定する */
        '/* 機関車客車を一編成のみ
        '/* 機関車客車を複数連結 */
        pubint車両編成タイプ = pubintワーク車両編成タイプ
        ' The work copy of the car total is taken here, but each of the cases 1 to 6 below
        ' replaces it. Only a type outside 1 to 6 keeps this copied value.
        pubint列車車両編成数 = pubintワーク列車車両編成数
        pubint機関車Ａ編成数 = pubintワーク機関車Ａ編成数
        pubint機関車Ｂ編成数 = pubintワーク機関車Ｂ編成数
        pubint機関車Ｃ編成数 = pubintワーク機関車Ｃ編成数
        pubint機関車Ｄ編成数 = pubintワーク機関車Ｄ編成数
        pubint機関車Ｅ編成数 = pubintワーク機関車Ｅ編成数
        pubstr機関車Ｅ車体色 = pubstrワーク機関車Ｅ車体色
        pubint機関車編成数 = pubintワーク機関車編成数
        pubint蒸気機関車編成数 = pubintワーク蒸気機関車編成数
        pubint内燃機関車編成数 = pubintワーク内燃機関車編成数
        pubint電気機関車編成数 = pubintワーク電気機関車編成数
        pubintブルトレＡ編成数 = pubintワークブルトレＡ編成数
        pubintブルトレＢ編成数 = pubintワークブルトレＢ編成数
        pubintブルトレＣ編成数 = pubintワークブルトレＣ編成数
        pubintブルトレＤ編成数 = pubintワークブルトレＤ編成数
        pubintブルトレＥ編成数 = pubintワークブルトレＥ編成数
        pubint客車Ａ編成数 = pubintワーク客車Ａ編成数
        pubint客車Ｂ編成数 = pubintワーク客車Ｂ編成数
        pubint客車Ｃ編成数 = pubintワーク客車Ｃ編成数
        pubint客車Ｄ編成数 = pubintワーク客車Ｄ編成数
        pubint客車Ｅ編成数 = pubintワーク客車Ｅ編成数
        pubint客車Ｆ編成数 = pubintワーク客車Ｆ編成数
        pubint客車Ｇ編成数 = pubintワーク客車Ｇ編成数
        pubint客車Ｈ編成数 = pubintワーク客車Ｈ編成数

        ' Passenger cars A to H only, with no blue train or freight counts. 客車編成番目 is set back to
        ' 0 here, before any of the W800 calls further down in this method.
        pubint合計客車編成数 = pubint客車Ａ編成数 + pubint客車Ｂ編成数 + pubint客車Ｃ編成数 + pubint客車Ｄ編成数 + pubint客車Ｅ編成数 +
                               pubint客車Ｆ編成数 + pubint客車Ｇ編成数 + pubint客車Ｈ編成数
        pubint客車編成番目 = 0
        pubint貨車Ａ編成数 = pubintワーク貨車Ａ編成数
        pubint貨車Ｂ編成数 = pubintワーク貨車Ｂ編成数
        pubint貨車Ｃ編成数 = pubintワーク貨車Ｃ編成数
        pubint貨車Ｄ編成数 = pubintワーク貨車Ｄ編成数
        pubint貨車Ｅ編成数 = pubintワーク貨車Ｅ編成数
        pubint貨車Ｆ編成数 = pubintワーク貨車Ｆ編成数
        pubint貨車Ｇ編成数 = pubintワーク貨車Ｇ編成数
        pubint貨車Ｈ編成数 = pubintワーク貨車Ｈ編成数
        pubint貨車Ｉ編成数 = pubintワーク貨車Ｉ編成数
        pubint貨車Ｊ編成数 = pubintワーク貨車Ｊ編成数

        '/* 観光客車編成数を追加 inカーブのすぐ右 */
        pubintゆふいんの森Ａ編成数 = pubintワークゆふいんの森Ａ編成数
        pubintゆふいんの森Ｂ編成数 = pubintワークゆふいんの森Ｂ編成数
        pubintゆふいんの森Ｃ編成数 = pubintワークゆふいんの森Ｃ編成数
        pubintゆふいんの森Ｄ編成数 = pubintワークゆふいんの森Ｄ編成数

        pubintこだまＡ編成数 = pubintワークこだまＡ編成数
        pubintこだまＢ編成数 = pubintワークこだまＢ編成数
        pubintこだまＣ編成数 = pubintワークこだまＣ編成数
        pubintこだまＤ編成数 = pubintワークこだまＤ編成数
        pubintこだまＥ編成数 = pubintワークこだまＥ編成数

        pubint新幹線Ａ編成数 = pubintワーク新幹線Ａ編成数
        pubint新幹線Ｂ編成数 = pubintワーク新幹線Ｂ編成数
        pubint新幹線Ｃ編成数 = pubintワーク新幹線Ｃ編成数
        pubint新幹線Ｄ編成数 = pubintワーク新幹線Ｄ編成数
        pubint新幹線Ｅ編成数 = pubintワーク新幹線Ｅ編成数

        pubintリニアＡ編成数 = pubintワークリニアＡ編成数
        pubintリニアＢ編成数 = pubintワークリニアＢ編成数
        pubintリニアＣ編成数 = pubintワークリニアＣ編成数

        pubint保線車Ａ編成数 = pubintワーク保線車Ａ編成数
        pubint保線車Ｂ編成数 = pubintワーク保線車Ｂ編成数
        pubint保線車Ｃ編成数 = pubintワーク保線車Ｃ編成数
        pubint保線車Ｄ編成数 = pubintワーク保線車Ｄ編成数
        pubint保線車Ｅ編成数 = pubintワーク保線車Ｅ編成数

        ' All ten door position slots start at -20. Any slot that the W632 calls below do not fill
        ' keeps that value, and so does every slot for type 6, which makes no W632 call.
        For intArryNum = 1 To 10
            pubint乗降口位置(intArryNum) = -20
        Next intArryNum

        ' The connection length starts at the left edge of the platform, and the door index and
        ' door maximum start at 0. All three are reset immediately before the W632 calls, which
        ' run in front-to-rear order.
        pubint現在車両連結長 = pubintホーム位置左端_250  '/* 車両連結面積X座標初期設定 */
        pubint乗降口番目 = 0
        pubint乗降口_Max = 0

        '/* 車両編成数が複数の場合における表示する列車編成時のタイプは、総数と一両づつのデータを出力する */
        '/* "情報","機関車の総数は、３両；あなたは、１両目です・・・" */
        '/* "情報","貨車は、S両目です・・・" */

        Select Case pubint車両編成タイプ

            ' Type 1 sums locomotives, blue train cars A to E, passenger cars A to H and freight
            ' cars A to J. For example, 1 steam locomotive, 2 blue train A cars, 3 passenger A
            ' cars and 4 freight A cars gives 10 cars. Freight cars count toward the total but are
            ' never passed to W632.
            Case "1"        '/* 機関車牽引列車 */

                '/* 列車合計車両編成数を求める */
                pubint列車車両編成数 = pubint蒸気機関車編成数 + pubint内燃機関車編成数 + pubint電気機関車編成数 +
                                pubintブルトレＡ編成数 + pubintブルトレＢ編成数 + pubintブルトレＣ編成数 + pubintブルトレＤ編成数 + pubintブルトレＥ編成数 +
                                pubint客車Ａ編成数 + pubint客車Ｂ編成数 + pubint客車Ｃ編成数 + pubint客車Ｄ編成数 + pubint客車Ｅ編成数 +
                                pubint客車Ｆ編成数 + pubint客車Ｇ編成数 + pubint客車Ｈ編成数 +
                                pubint貨車Ａ編成数 + pubint貨車Ｂ編成数 + pubint貨車Ｃ編成数 + pubint貨車Ｄ編成数 + pubint貨車Ｅ編成数 +
                                pubint貨車Ｆ編成数 + pubint貨車Ｇ編成数 + pubint貨車Ｈ編成数 + pubint貨車Ｉ編成数 + pubint貨車Ｊ編成数

                ' Worked example: a steam locomotive length of 200 with 1 steam locomotive, and no
                ' diesel or electric, gives 200. That 200 is registered with W632 as a single "X"
                ' unit, ahead of the blue train groups.
                intStartX = pubint蒸気機関車両長 * pubint蒸気機関車編成数 + pubint内燃機関車両長 * pubint内燃機関車編成数 + pubint電気機関車両長 * pubint電気機関車編成数
                W632_乗降口位置把握処理("X", intStartX, 1)

                ' Each group is passed with its one-car length and its count, in the same
                ' front-to-rear order as the drawing below. A group with a count of 0 is still
                ' passed.
                W632_乗降口位置把握処理("bA", pubintブルトレＡ車両長, pubintブルトレＡ編成数)  '/* 寝台列車 */
                W632_乗降口位置把握処理("bB", pubintブルトレＢ車両長, pubintブルトレＢ編成数)
                W632_乗降口位置把握処理("bC", pubintブルトレＣ車両長, pubintブルトレＣ編成数)
                W632_乗降口位置把握処理("bD", pubintブルトレＤ車両長, pubintブルトレＤ編成数)
                W632_乗降口位置把握処理("bE", pubintブルトレＥ車両長, pubintブルトレＥ編成数)

                W632_乗降口位置把握処理("A", pubint客車Ａ車両長, pubint客車Ａ編成数)  '/* 旅客列車 */
                W632_乗降口位置把握処理("B", pubint客車Ｂ車両長, pubint客車Ｂ編成数)
                W632_乗降口位置把握処理("C", pubint客車Ｃ車両長, pubint客車Ｃ編成数)
                W632_乗降口位置把握処理("D", pubint客車Ｄ車両長, pubint客車Ｄ編成数)
                W632_乗降口位置把握処理("E", pubint客車Ｅ車両長, pubint客車Ｅ編成数)
                W632_乗降口位置把握処理("F", pubint客車Ｆ車両長, pubint客車Ｆ編成数)
                W632_乗降口位置把握処理("G", pubint客車Ｇ車両長, pubint客車Ｇ編成数)
                W632_乗降口位置把握処理("H", pubint客車Ｈ車両長, pubint客車Ｈ編成数)

            ' For types 2 to 5 the lead group and the rear group go to W632 with a count of 1,
            ' whatever their configured counts are. Only the middle groups pass their actual
            ' counts.
            Case "2"        '/* ゆふいんの森 */


                ' The type 2 total is the sum of the four ゆふいんの森 group counts.
                pubint列車車両編成数 = pubintゆふいんの森Ａ編成数 + pubintゆふいんの森Ｂ編成数 + pubintゆふいんの森Ｃ編成数 + pubintゆふいんの森Ｄ編成数

                W632_乗降口位置把握処理("A", pubintゆふいんの森Ａ車両長, 1)
                W632_乗降口位置把握処理("B", pubintゆふいんの森Ｂ車両長, pubintゆふいんの森Ｂ編成数)
                W632_乗降口位置把握処理("C", pubintゆふいんの森Ｃ車両長, pubintゆふいんの森Ｃ編成数)
                W632_乗降口位置把握処理("D", pubintゆふいんの森Ｄ車両長, 1)


            Case "3"        '/* こだま */


                ' The type 3 total is the sum of the five こだま group counts. A and E go to W632 as
                ' one car each.
                pubint列車車両編成数 = pubintこだまＡ編成数 + pubintこだまＢ編成数 + pubintこだまＣ編成数 + pubintこだまＤ編成数 + pubintこだまＥ編成数

                W632_乗降口位置把握処理("A", pubintこだまＡ車両長, 1)
                W632_乗降口位置把握処理("B", pubintこだまＢ車両長, pubintこだまＢ編成数)
                W632_乗降口位置把握処理("C", pubintこだまＣ車両長, pubintこだまＣ編成数)
                W632_乗降口位置把握処理("D", pubintこだまＤ車両長, pubintこだまＤ編成数)
                W632_乗降口位置把握処理("E", pubintこだまＥ車両長, 1)


            Case "4"        '/* ひかり */


                ' The type 4 total is the sum of the five 新幹線 group counts. A and E go to W632 as
                ' one car each.
                pubint列車車両編成数 = pubint新幹線Ａ編成数 + pubint新幹線Ｂ編成数 + pubint新幹線Ｃ編成数 + pubint新幹線Ｄ編成数 + pubint新幹線Ｅ編成数

                W632_乗降口位置把握処理("A", pubint新幹線Ａ車両長, 1)
                W632_乗降口位置把握処理("B", pubint新幹線Ｂ車両長, pubint新幹線Ｂ編成数)
                W632_乗降口位置把握処理("C", pubint新幹線Ｃ車両長, pubint新幹線Ｃ編成数)
                W632_乗降口位置把握処理("D", pubint新幹線Ｄ車両長, pubint新幹線Ｄ編成数)
                W632_乗降口位置把握処理("E", pubint新幹線Ｅ車両長, 1)


            Case "5"        '/* 富士 */


                ' The type 5 total is the sum of the three リニア group counts. A and C go to W632 as
                ' one car each.
                pubint列車車両編成数 = pubintリニアＡ編成数 + pubintリニアＢ編成数 + pubintリニアＣ編成数

                W632_乗降口位置把握処理("A", pubintリニアＡ車両長, 1)
                W632_乗降口位置把握処理("B", pubintリニアＢ車両長, pubintリニアＢ編成数)
                W632_乗降口位置把握処理("C", pubintリニアＣ車両長, 1)

            Case "6"        '/* 保線車両系 */

                ' Type 6 only sets the car total. No W632 call is made, so every door slot stays
                ' at -20.
                pubint列車車両編成数 = pubint保線車Ａ編成数 + pubint保線車Ｂ編成数 + pubint保線車Ｃ編成数 + pubint保線車Ｄ編成数 + pubint保線車Ｅ編成数

        End Select

        '/* 効果音スタートならば・・・ */
        frmTrain.picＳＬポッポ.Left = pubintスクリーン幅

        ' The picture on frmTrain was moved to x = screen width just above, before the run sound
        ' is opened. It is placed back at x = 0 once the bitmap has been drawn.
        W710_ＭＣＩオペレーション("open_run_sound")

        ' These steps only run when the effect sound flag is exactly 1. The old running speed is
        ' set to -1 before W820 switches the running-sound timer on.
        If pubint効果音再生 = 1 Then
            '/* 列車の動力音を定速にする */
            pubsin運行速度_走行old = -1
            W820_列車走行音タイマー制御("on")
        End If

        '/* 車両編成中の処理を表示する／ */
        For intTrainNum = 1 To pubint列車車両編成数

            ' This loop counts up the car label on frmRemoCon with a W990 pause of 100 per car.
            ' DoEvents lets the label repaint between steps. A total of 0 or less skips the loop,
            ' so the label keeps its old value.
            W990_スリープ処理(100)
            frmRemoCon.lbl車両編成数.Text = CStr(intTrainNum)
            System.Windows.Forms.Application.DoEvents()
        Next  '/* 車両編成数 */


        '/* 設定ファイルの処理 */
        W920_設定ファイル出力処理()

        ' The settings file, the locomotive E image and the front photos are all handled before
        ' the train bitmap is created. None of these three calls can draw into the bitmap made
        ' below.
        W790_機関車Ｅイメージ設定処理()

        '/* 機関車と列車の正面写真を設定する */
        W631_機関車種類と正面編集()

        '/* 合計車両長 = 1 両の車両長 × 編成数
        pubint合計ブルトレＡ車両長 = pubintブルトレＡ車両長 * pubintブルトレＡ編成数
        ' Each group total is the one-car length times the count. For example, a length of 150
        ' with 2 cars gives 300, and a count of 0 gives 0. A 0 total makes the drawing offset
        ' advance by nothing for that group.
        pubint合計ブルトレＢ車両長 = pubintブルトレＢ車両長 * pubintブルトレＢ編成数
        pubint合計ブルトレＣ車両長 = pubintブルトレＣ車両長 * pubintブルトレＣ編成数
        pubint合計ブルトレＤ車両長 = pubintブルトレＤ車両長 * pubintブルトレＤ編成数
        pubint合計ブルトレＥ車両長 = pubintブルトレＥ車両長 * pubintブルトレＥ編成数

        pubint合計客車Ａ車両長 = pubint客車Ａ車両長 * pubint客車Ａ編成数
        pubint合計客車Ｂ車両長 = pubint客車Ｂ車両長 * pubint客車Ｂ編成数
        pubint合計客車Ｃ車両長 = pubint客車Ｃ車両長 * pubint客車Ｃ編成数
        pubint合計客車Ｄ車両長 = pubint客車Ｄ車両長 * pubint客車Ｄ編成数
        pubint合計客車Ｅ車両長 = pubint客車Ｅ車両長 * pubint客車Ｅ編成数
        pubint合計客車Ｆ車両長 = pubint客車Ｆ車両長 * pubint客車Ｆ編成数
        pubint合計客車Ｇ車両長 = pubint客車Ｇ車両長 * pubint客車Ｇ編成数
        pubint合計客車Ｈ車両長 = pubint客車Ｈ車両長 * pubint客車Ｈ編成数

        pubint合計貨車Ａ車両長 = pubint貨車Ａ車両長 * pubint貨車Ａ編成数
        pubint合計貨車Ｂ車両長 = pubint貨車Ｂ車両長 * pubint貨車Ｂ編成数
        pubint合計貨車Ｃ車両長 = pubint貨車Ｃ車両長 * pubint貨車Ｃ編成数
        pubint合計貨車Ｄ車両長 = pubint貨車Ｄ車両長 * pubint貨車Ｄ編成数
        pubint合計貨車Ｅ車両長 = pubint貨車Ｅ車両長 * pubint貨車Ｅ編成数
        pubint合計貨車Ｆ車両長 = pubint貨車Ｆ車両長 * pubint貨車Ｆ編成数
        pubint合計貨車Ｇ車両長 = pubint貨車Ｇ車両長 * pubint貨車Ｇ編成数
        pubint合計貨車Ｈ車両長 = pubint貨車Ｈ車両長 * pubint貨車Ｈ編成数
        pubint合計貨車Ｉ車両長 = pubint貨車Ｉ車両長 * pubint貨車Ｉ編成数
        pubint合計貨車Ｊ車両長 = pubint貨車Ｊ車両長 * pubint貨車Ｊ編成数

        pubint合計ゆふいんの森Ａ車両長 = pubintゆふいんの森Ａ車両長 * pubintゆふいんの森Ａ編成数
        pubint合計ゆふいんの森Ｂ車両長 = pubintゆふいんの森Ｂ車両長 * pubintゆふいんの森Ｂ編成数
        pubint合計ゆふいんの森Ｃ車両長 = pubintゆふいんの森Ｃ車両長 * pubintゆふいんの森Ｃ編成数
        pubint合計ゆふいんの森Ｄ車両長 = pubintゆふいんの森Ｄ車両長 * pubintゆふいんの森Ｄ編成数

        pubint合計こだまＡ車両長 = pubintこだまＡ車両長 * pubintこだまＡ編成数
        pubint合計こだまＢ車両長 = pubintこだまＢ車両長 * pubintこだまＢ編成数
        pubint合計こだまＣ車両長 = pubintこだまＣ車両長 * pubintこだまＣ編成数
        pubint合計こだまＤ車両長 = pubintこだまＤ車両長 * pubintこだまＤ編成数
        pubint合計こだまＥ車両長 = pubintこだまＥ車両長 * pubintこだまＥ編成数

        pubint合計新幹線Ａ車両長 = pubint新幹線Ａ車両長 * pubint新幹線Ａ編成数
        pubint合計新幹線Ｂ車両長 = pubint新幹線Ｂ車両長 * pubint新幹線Ｂ編成数
        pubint合計新幹線Ｃ車両長 = pubint新幹線Ｃ車両長 * pubint新幹線Ｃ編成数
        pubint合計新幹線Ｄ車両長 = pubint新幹線Ｄ車両長 * pubint新幹線Ｄ編成数
        pubint合計新幹線Ｅ車両長 = pubint新幹線Ｅ車両長 * pubint新幹線Ｅ編成数

        pubint合計リニアＡ車両長 = pubintリニアＡ車両長 * pubintリニアＡ編成数
        pubint合計リニアＢ車両長 = pubintリニアＢ車両長 * pubintリニアＢ編成数
        pubint合計リニアＣ車両長 = pubintリニアＣ車両長 * pubintリニアＣ編成数

        pubint合計保線車Ａ車両長 = pubint保線車Ａ車両長 * pubint保線車Ａ編成数
        pubint合計保線車Ｂ車両長 = pubint保線車Ｂ車両長 * pubint保線車Ｂ編成数
        pubint合計保線車Ｃ車両長 = pubint保線車Ｃ車両長 * pubint保線車Ｃ編成数
        pubint合計保線車Ｄ車両長 = pubint保線車Ｄ車両長 * pubint保線車Ｄ編成数
        pubint合計保線車Ｅ車両長 = pubint保線車Ｅ車両長 * pubint保線車Ｅ編成数

        ' Every case here sets 合計機関車両長 as well as 合計列車車両長. A type outside 1 to 6 leaves both at
        ' whatever values they already held.
        Select Case pubint車両編成タイプ

        Case "1"        '/* 機関車牽引列車 */

            ' Type 1 recomputes the locomotive span the same way as intStartX. The train total is
            ' that span plus every blue train, passenger and freight group total.
            pubint合計機関車両長 = pubint蒸気機関車両長 * pubint蒸気機関車編成数 + pubint内燃機関車両長 * pubint内燃機関車編成数 + pubint電気機関車両長 * pubint電気機関車編成数
            pubint合計列車車両長 = pubint合計機関車両長 + pubint合計ブルトレＡ車両長 + pubint合計ブルトレＢ車両長 + pubint合計ブルトレＣ車両長 + pubint合計ブルトレＤ車両長 + pubint合計ブルトレＥ車両長 +
            pubint合計客車Ａ車両長 + pubint合計客車Ｂ車両長 + pubint合計客車Ｃ車両長 + pubint合計客車Ｄ車両長 + pubint合計客車Ｅ車両長 + pubint合計客車Ｆ車両長 + pubint合計客車Ｇ車両長 + pubint合計客車Ｈ車両長 +
            pubint合計貨車Ａ車両長 + pubint合計貨車Ｂ車両長 + pubint合計貨車Ｃ車両長 + pubint合計貨車Ｄ車両長 + pubint合計貨車Ｅ車両長 + pubint合計貨車Ｆ車両長 + pubint合計貨車Ｇ車両長 + pubint合計貨車Ｈ車両長 + pubint合計貨車Ｉ車両長 + pubint合計貨車Ｊ車両長

            ' In types 2 to 6 the lead group's total stands in as the locomotive length. The
            ' drawing for these types still begins at x = 0, not at this value.
            Case "2"        '/* ゆふいんの森 */

                pubint合計機関車両長 = pubint合計ゆふいんの森Ａ車両長
                ' The type 2 total length is the sum of the four ゆふいんの森 group totals.
                pubint合計列車車両長 = pubint合計ゆふいんの森Ａ車両長 + pubint合計ゆふいんの森Ｂ車両長 + pubint合計ゆふいんの森Ｃ車両長 + pubint合計ゆふいんの森Ｄ車両長


            Case "3"        '/* こだま */

                pubint合計機関車両長 = pubint合計こだまＡ車両長
                ' The type 3 total length is the sum of the five こだま group totals.
                pubint合計列車車両長 = pubint合計こだまＡ車両長 + pubint合計こだまＢ車両長 + pubint合計こだまＣ車両長 + pubint合計こだまＤ車両長 + pubint合計こだまＥ車両長


            Case "4"        '/* ひかり */

                pubint合計機関車両長 = pubint合計新幹線Ａ車両長
                ' The type 4 total length is the sum of the five 新幹線 group totals.
                pubint合計列車車両長 = pubint合計新幹線Ａ車両長 + pubint合計新幹線Ｂ車両長 + pubint合計新幹線Ｃ車両長 + pubint合計新幹線Ｄ車両長 + pubint合計新幹線Ｅ車両長


            Case "5"        '/* 富士 */

                pubint合計機関車両長 = pubint合計リニアＡ車両長
                ' The type 5 total length is the sum of the three リニア group totals.
                pubint合計列車車両長 = pubint合計リニアＡ車両長 + pubint合計リニアＢ車両長 + pubint合計リニアＣ車両長

            Case "6"        '/* 保線車両系 */

                pubint合計機関車両長 = pubint合計保線車Ａ車両長
                ' The type 6 total length is the sum of the five 保線車 group totals.
                pubint合計列車車両長 = pubint合計保線車Ａ車両長 + pubint合計保線車Ｂ車両長 + pubint合計保線車Ｃ車両長 + pubint合計保線車Ｄ車両長 + pubint合計保線車Ｅ車両長

        End Select

        '/* 先頭部分に機関車を安全に乗せるため、車両長にSLポッポを追加する */
        pubint合計ＳＬポッポ長 = pubint合計列車車両長

        '/* frmTrain 座標システムで移動する機関車から最後の車両まで合計長が必要
        pubbmpＳＬポッポ = New Bitmap(pubint合計ＳＬポッポ長, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        ' The train bitmap is exactly as wide as the train total, so 合計ＳＬポッポ長 must be positive or
        ' the Bitmap constructor rejects it. It is 100 pixels high, so any car image taller than
        ' that is clipped. It is cleared to white, and any span that no image covers stays white.
        gTrain = Graphics.FromImage(pubbmpＳＬポッポ)
        gTrain.Clear(Color.White)


        '/* リモコン追加 2012.08.30                         */
        '/* frmRemoConの線路の短縮比率に平準化して列車を表示  */
        '/* 表示する時の車両編成長のパラメータを求める      */

        pubintリモコン列車長 = (pubint合計ＳＬポッポ長 * frmRemoCon.pic線路.Width) / pubintスクリーン幅

        ' The track picture on frmRemoCon scales the train length by track width over screen
        ' width. For example, a total of 1200, a track width of 400 and a screen width of 1600
        ' give 300. The Double result is rounded to an Integer when assigned.
        frmRemoCon.pic列車.Width = pubintリモコン列車長
        ' The small train picture's Left is set equal to its own new width.
        frmRemoCon.pic列車.Left = frmRemoCon.pic列車.Width


        '/* 車両編成タイプに従って車両編成する */
        Select Case pubint車両編成タイプ

            ' Type 1 draws the groups in a fixed order: blue trains A to E, passenger cars A to H,
            ' then freight cars A to J. Each group starts where the previous group's total ended,
            ' and car n of a group sits at the group start plus n times the one-car length.
            Case "1"  '/* 機関車牽引列車 */

                ' Drawing begins after the locomotive span, and nothing is drawn into the span
                ' from 0 to here in this method. Blue train A cars are drawn without a W800 call.
                lngStartX = pubint合計機関車両長

                If pubintブルトレＡ編成数 >= 1 Then
                    '/* 電源車 */
                    For intTrainNum = 0 To pubintブルトレＡ編成数 - 1
                        pubbmpTemp = New Bitmap(frmTrain.pic電源車.Image)
                        ' Worked example: with a locomotive span of 200 and a blue train A length
                        ' of 150, car 0 lands at x = 200 and car 1 at x = 350. The image's own
                        ' width and height are used as drawn, so a car image wider than its
                        ' configured length overlaps the next car.
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintブルトレＡ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If

                ' Each group's total is added even when its count is 0, which keeps the running
                ' offset equal to the sum of the totals drawn so far.
                lngStartX = lngStartX + pubint合計ブルトレＡ車両長

                If pubintブルトレＢ編成数 >= 1 Then
                    '/* 寝台車前部 */
                    For intTrainNum = 0 To pubintブルトレＢ編成数 - 1
                        ' W800 is called once per car, before that car is painted, for blue train
                        ' groups B to E and every passenger group.
                        W800_客車乗客設置処理("ブルトレＢ")
                        pubbmpTemp = New Bitmap(frmTrain.pic寝台車前部.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintブルトレＢ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If

                lngStartX = lngStartX + pubint合計ブルトレＢ車両長
                If pubintブルトレＣ編成数 >= 1 Then
                    '/* 食堂車 */
                    For intTrainNum = 0 To pubintブルトレＣ編成数 - 1
                        W800_客車乗客設置処理("ブルトレＣ")
                        pubbmpTemp = New Bitmap(frmTrain.pic食堂車.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintブルトレＣ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If

                lngStartX = lngStartX + pubint合計ブルトレＣ車両長
                If pubintブルトレＤ編成数 >= 1 Then
                    '/* 寝台車後部 */
                    For intTrainNum = 0 To pubintブルトレＤ編成数 - 1
                        W800_客車乗客設置処理("ブルトレＤ")
                        pubbmpTemp = New Bitmap(frmTrain.pic寝台車後部.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintブルトレＤ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If

                lngStartX = lngStartX + pubint合計ブルトレＤ車両長
                If pubintブルトレＥ編成数 >= 1 Then
                    '/* 最後尾 */
                    For intTrainNum = 0 To pubintブルトレＥ編成数 - 1
                        W800_客車乗客設置処理("ブルトレＥ")
                        pubbmpTemp = New Bitmap(frmTrain.pic最後尾.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintブルトレＥ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If

                lngStartX = lngStartX + pubint合計ブルトレＥ車両長
                ' Passenger groups A to G share the one strPosition toggle, so the coupling rule
                ' runs across group boundaries and not per group.
                If pubint客車Ａ編成数 >= 1 Then
                    '/* 客車Ａ */
                    For intTrainNum = 0 To pubint客車Ａ編成数 - 1
                        W800_客車乗客設置処理("客車Ａ")
                        pubbmpTemp = New Bitmap(frmTrain.pic客車Ａ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint客車Ａ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)

                        '/* 客車編成が複数の場合における連結位置を表示する */
                        If strPosition = "先頭車" Then
                            ' This is reached once per train, on the first passenger car in groups
                            ' A to G.
                            strPosition = "後続車" '/* 次の車両は後続車へ */
                        Else
                            '/* A客車にB客車の幌を合わせる、 */
                            pubbmpTemp = New Bitmap(frmTrain.pic客車_幌連結.Image)
                            ' The coupling hood is drawn 32 pixels down, at the same left x as the
                            ' car just painted, so it sits at that car's front joint. For example,
                            ' with A = 2 and B = 1, hoods go on A's second car and on B's only
                            ' car.
                            gTrain.DrawImage(pubbmpTemp, lngStartX + pubint客車Ａ車両長 * intTrainNum, 32, pubbmpTemp.Width, pubbmpTemp.Height)
                        End If

                    Next intTrainNum

                End If

                lngStartX = lngStartX + pubint合計客車Ａ車両長
                If pubint客車Ｂ編成数 >= 1 Then
                    '/* 客車Ｂ */
                    For intTrainNum = 0 To pubint客車Ｂ編成数 - 1
                        W800_客車乗客設置処理("客車Ｂ")
                        pubbmpTemp = New Bitmap(frmTrain.pic客車Ｂ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint客車Ｂ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)

                        '/* 客車編成が複数の場合における連結位置を表示する */
                        If strPosition = "先頭車" Then
                            strPosition = "後続車" '/* 次の車両は後続車へ */
                        Else
                            '/* A客車にB客車の幌を合わせる、 */
                            pubbmpTemp = New Bitmap(frmTrain.pic客車_幌連結.Image)
                            ' Passenger group B follows the same hood rule: every B car gets a
                            ' hood unless it is the first passenger car in the train.
                            gTrain.DrawImage(pubbmpTemp, lngStartX + pubint客車Ｂ車両長 * intTrainNum, 32, pubbmpTemp.Width, pubbmpTemp.Height)
                        End If

                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計客車Ｂ車両長

                If pubint客車Ｃ編成数 >= 1 Then
                    '/* 客車Ｃ */
                    For intTrainNum = 0 To pubint客車Ｃ編成数 - 1
                        W800_客車乗客設置処理("客車Ｃ")
                        pubbmpTemp = New Bitmap(frmTrain.pic客車Ｃ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint客車Ｃ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)

                        '/* 客車編成が複数の場合における連結位置を表示する */
                        If strPosition = "先頭車" Then
                            strPosition = "後続車" '/* 次の車両は後続車へ */
                        Else
                            '/* A客車にB客車の幌を合わせる、 */
                            pubbmpTemp = New Bitmap(frmTrain.pic客車_幌連結.Image)
                            ' Passenger group C follows the same hood rule as groups A and B.
                            gTrain.DrawImage(pubbmpTemp, lngStartX + pubint客車Ｃ車両長 * intTrainNum, 32, pubbmpTemp.Width, pubbmpTemp.Height)
                        End If

                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計客車Ｃ車両長

                If pubint客車Ｄ編成数 >= 1 Then
                    '/* 客車Ｄ */
                    For intTrainNum = 0 To pubint客車Ｄ編成数 - 1
                        W800_客車乗客設置処理("客車Ｄ")
                        pubbmpTemp = New Bitmap(frmTrain.pic客車Ｄ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint客車Ｄ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)

                        '/* 客車編成が複数の場合における連結位置を表示する */
                        If strPosition = "先頭車" Then
                            strPosition = "後続車" '/* 次の車両は後続車へ */
                        Else
                            '/* A客車にB客車の幌を合わせる、 */
                            pubbmpTemp = New Bitmap(frmTrain.pic客車_幌連結.Image)
                            ' Passenger group D follows the same hood rule.
                            gTrain.DrawImage(pubbmpTemp, lngStartX + pubint客車Ｄ車両長 * intTrainNum, 32, pubbmpTemp.Width, pubbmpTemp.Height)
                        End If

                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計客車Ｄ車両長

                If pubint客車Ｅ編成数 >= 1 Then
                    '/* 客車Ｅ */
                    For intTrainNum = 0 To pubint客車Ｅ編成数 - 1
                        W800_客車乗客設置処理("客車Ｅ")
                        pubbmpTemp = New Bitmap(frmTrain.pic客車Ｅ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint客車Ｅ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)

                        '/* 客車編成が複数の場合における連結位置を表示する */
                        If strPosition = "先頭車" Then
                            strPosition = "後続車" '/* 次の車両は後続車へ */
                        Else
                            '/* A客車にB客車の幌を合わせる、 */
                            pubbmpTemp = New Bitmap(frmTrain.pic客車_幌連結.Image)
                            ' Passenger group E follows the same hood rule.
                            gTrain.DrawImage(pubbmpTemp, lngStartX + pubint客車Ｅ車両長 * intTrainNum, 32, pubbmpTemp.Width, pubbmpTemp.Height)
                        End If

                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計客車Ｅ車両長


                If pubint客車Ｆ編成数 >= 1 Then
                    '/* 客車Ｆ */
                    For intTrainNum = 0 To pubint客車Ｆ編成数 - 1
                        W800_客車乗客設置処理("客車Ｆ")
                        pubbmpTemp = New Bitmap(frmTrain.pic客車Ｆ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint客車Ｆ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)

                        '/* 客車編成が複数の場合における連結位置を表示する */
                        If strPosition = "先頭車" Then
                            strPosition = "後続車" '/* 次の車両は後続車へ */
                        Else
                            '/* A客車にB客車の幌を合わせる、 */
                            pubbmpTemp = New Bitmap(frmTrain.pic客車_幌連結.Image)
                            ' Passenger group F follows the same hood rule.
                            gTrain.DrawImage(pubbmpTemp, lngStartX + pubint客車Ｆ車両長 * intTrainNum, 32, pubbmpTemp.Width, pubbmpTemp.Height)
                        End If

                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計客車Ｆ車両長

                If pubint客車Ｇ編成数 >= 1 Then
                    '/* 客車Ｇ */
                    For intTrainNum = 0 To pubint客車Ｇ編成数 - 1
                        W800_客車乗客設置処理("客車Ｇ")
                        pubbmpTemp = New Bitmap(frmTrain.pic客車Ｇ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint客車Ｇ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)

                        '/* 客車編成が複数の場合における連結位置を表示する */
                        If strPosition = "先頭車" Then
                            strPosition = "後続車" '/* 次の車両は後続車へ */
                        Else
                            '/* A客車にB客車の幌を合わせる、 */
                            pubbmpTemp = New Bitmap(frmTrain.pic客車_幌連結.Image)
                            ' Passenger group G is the last group that applies the hood rule.
                            gTrain.DrawImage(pubbmpTemp, lngStartX + pubint客車Ｇ車両長 * intTrainNum, 32, pubbmpTemp.Width, pubbmpTemp.Height)
                        End If

                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計客車Ｇ車両長

                ' Passenger group H gets W800 but has no hood step and does not change
                ' strPosition.
                If pubint客車Ｈ編成数 >= 1 Then
                    '/* 客車Ｈ */
                    For intTrainNum = 0 To pubint客車Ｈ編成数 - 1
                        W800_客車乗客設置処理("客車Ｈ")
                        pubbmpTemp = New Bitmap(frmTrain.pic客車Ｈ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint客車Ｈ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)

                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計客車Ｈ車両長

                ' Freight groups draw their images without W800 and without hoods.
                If pubint貨車Ａ編成数 >= 1 Then
                    '/* 貨車Ａ */
                    For intTrainNum = 0 To pubint貨車Ａ編成数 - 1
                        pubbmpTemp = New Bitmap(frmTrain.pic貨車Ａ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint貨車Ａ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)


                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計貨車Ａ車両長


                If pubint貨車Ｂ編成数 >= 1 Then
                    '/* 貨車Ｂ */
                    For intTrainNum = 0 To pubint貨車Ｂ編成数 - 1
                        pubbmpTemp = New Bitmap(frmTrain.pic貨車Ｂ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint貨車Ｂ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)


                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計貨車Ｂ車両長

                If pubint貨車Ｃ編成数 >= 1 Then
                    '/* 貨車Ｃ */
                    For intTrainNum = 0 To pubint貨車Ｃ編成数 - 1
                        pubbmpTemp = New Bitmap(frmTrain.pic貨車Ｃ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint貨車Ｃ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)


                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計貨車Ｃ車両長

                If pubint貨車Ｄ編成数 >= 1 Then
                    '/* 貨車Ｄ */
                    For intTrainNum = 0 To pubint貨車Ｄ編成数 - 1
                        pubbmpTemp = New Bitmap(frmTrain.pic貨車Ｄ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint貨車Ｄ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)


                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計貨車Ｄ車両長

                If pubint貨車Ｅ編成数 >= 1 Then
                    '/* 貨車Ｅ */
                    For intTrainNum = 0 To pubint貨車Ｅ編成数 - 1
                        pubbmpTemp = New Bitmap(frmTrain.pic貨車Ｅ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint貨車Ｅ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)


                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計貨車Ｅ車両長

                If pubint貨車Ｆ編成数 >= 1 Then
                    '/* 貨車Ｆ */
                    For intTrainNum = 0 To pubint貨車Ｆ編成数 - 1
                        pubbmpTemp = New Bitmap(frmTrain.pic貨車Ｆ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint貨車Ｆ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)


                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計貨車Ｆ車両長


                If pubint貨車Ｇ編成数 >= 1 Then
                    '/* 貨車Ｇ */
                    For intTrainNum = 0 To pubint貨車Ｇ編成数 - 1
                        ' Freight group G is the only freight group that goes through W800, with
                        ' the name "貨車Ｇ".
                        W800_客車乗客設置処理("貨車Ｇ")
                        pubbmpTemp = New Bitmap(frmTrain.pic貨車Ｇ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint貨車Ｇ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)

                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計貨車Ｇ車両長


                If pubint貨車Ｈ編成数 >= 1 Then
                    '/* 貨車Ｈ */
                    For intTrainNum = 0 To pubint貨車Ｈ編成数 - 1
                        pubbmpTemp = New Bitmap(frmTrain.pic貨車Ｈ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint貨車Ｈ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)

                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計貨車Ｈ車両長


                If pubint貨車Ｉ編成数 >= 1 Then
                    '/* 貨車Ｉ */
                    For intTrainNum = 0 To pubint貨車Ｉ編成数 - 1
                        pubbmpTemp = New Bitmap(frmTrain.pic貨車Ｉ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint貨車Ｉ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)

                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計貨車Ｉ車両長


                If pubint貨車Ｊ編成数 >= 1 Then
                    '/* 貨車Ｊ */
                    For intTrainNum = 0 To pubint貨車Ｊ編成数 - 1
                        pubbmpTemp = New Bitmap(frmTrain.pic貨車Ｊ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint貨車Ｊ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)

                    Next intTrainNum
                End If
                ' After the last freight group, lngStartX equals the type 1 train total, which is
                ' the right edge of the bitmap.
                lngStartX = lngStartX + pubint合計貨車Ｊ車両長


            ' The type 2 groups A to D are drawn from x = 0 onward with the same offset pattern,
            ' and each car goes through W800.
            Case "2" '/* ゆふいんの森 */

                If pubintゆふいんの森Ａ編成数 >= 1 Then
                    For intTrainNum = 0 To pubintゆふいんの森Ａ編成数 - 1
                        W800_客車乗客設置処理("ゆふいんの森Ａ")
                        pubbmpTemp = New Bitmap(frmTrain.picゆふいんの森Ａ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintゆふいんの森Ａ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                ' The offset moves past group A's full total even though W632 registered A as only
                ' one car.
                lngStartX = lngStartX + pubint合計ゆふいんの森Ａ車両長

                If pubintゆふいんの森Ｂ編成数 >= 1 Then
                    For intTrainNum = 0 To pubintゆふいんの森Ｂ編成数 - 1
                        W800_客車乗客設置処理("ゆふいんの森Ｂ")
                        pubbmpTemp = New Bitmap(frmTrain.picゆふいんの森Ｂ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintゆふいんの森Ｂ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計ゆふいんの森Ｂ車両長

                If pubintゆふいんの森Ｃ編成数 >= 1 Then
                    For intTrainNum = 0 To pubintゆふいんの森Ｃ編成数 - 1
                        W800_客車乗客設置処理("ゆふいんの森Ｃ")
                        pubbmpTemp = New Bitmap(frmTrain.picゆふいんの森Ｃ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintゆふいんの森Ｃ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計ゆふいんの森Ｃ車両長

                If pubintゆふいんの森Ｄ編成数 >= 1 Then
                    For intTrainNum = 0 To pubintゆふいんの森Ｄ編成数 - 1
                        W800_客車乗客設置処理("ゆふいんの森Ｄ")
                        pubbmpTemp = New Bitmap(frmTrain.picゆふいんの森Ｄ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintゆふいんの森Ｄ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計ゆふいんの森Ｄ車両長

            ' The type 3 groups A to E are drawn the same way from x = 0, with W800 for every car.
            Case "3"        '/* こだま */

                If pubintこだまＡ編成数 >= 1 Then
                    For intTrainNum = 0 To pubintこだまＡ編成数 - 1
                        W800_客車乗客設置処理("こだまＡ")
                        pubbmpTemp = New Bitmap(frmTrain.picこだまＡ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintこだまＡ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計こだまＡ車両長

                If pubintこだまＢ編成数 >= 1 Then
                    For intTrainNum = 0 To pubintこだまＢ編成数 - 1
                        W800_客車乗客設置処理("こだまＢ")
                        pubbmpTemp = New Bitmap(frmTrain.picこだまＢ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintこだまＢ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計こだまＢ車両長

                If pubintこだまＣ編成数 >= 1 Then
                    For intTrainNum = 0 To pubintこだまＣ編成数 - 1
                        W800_客車乗客設置処理("こだまＣ")
                        pubbmpTemp = New Bitmap(frmTrain.picこだまＣ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintこだまＣ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計こだまＣ車両長

                If pubintこだまＤ編成数 >= 1 Then
                    For intTrainNum = 0 To pubintこだまＤ編成数 - 1
                        W800_客車乗客設置処理("こだまＤ")
                        pubbmpTemp = New Bitmap(frmTrain.picこだまＤ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintこだまＤ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計こだまＤ車両長

                If pubintこだまＥ編成数 >= 1 Then
                    For intTrainNum = 0 To pubintこだまＥ編成数 - 1
                        W800_客車乗客設置処理("こだまＥ")
                        pubbmpTemp = New Bitmap(frmTrain.picこだまＥ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintこだまＥ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計こだまＥ車両長

            ' The type 4 groups A to E are drawn the same way from x = 0, with W800 for every car.
            Case "4"        '/* ひかり */

                If pubint新幹線Ａ編成数 >= 1 Then
                    For intTrainNum = 0 To pubint新幹線Ａ編成数 - 1
                        W800_客車乗客設置処理("新幹線Ａ")
                        pubbmpTemp = New Bitmap(frmTrain.pic新幹線Ａ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint新幹線Ａ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計新幹線Ａ車両長

                If pubint新幹線Ｂ編成数 >= 1 Then
                    For intTrainNum = 0 To pubint新幹線Ｂ編成数 - 1
                        W800_客車乗客設置処理("新幹線Ｂ")
                        pubbmpTemp = New Bitmap(frmTrain.pic新幹線Ｂ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint新幹線Ｂ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計新幹線Ｂ車両長

                If pubint新幹線Ｃ編成数 >= 1 Then
                    For intTrainNum = 0 To pubint新幹線Ｃ編成数 - 1
                        W800_客車乗客設置処理("新幹線Ｃ")
                        pubbmpTemp = New Bitmap(frmTrain.pic新幹線Ｃ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint新幹線Ｃ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計新幹線Ｃ車両長

                If pubint新幹線Ｄ編成数 >= 1 Then
                    For intTrainNum = 0 To pubint新幹線Ｄ編成数 - 1
                        W800_客車乗客設置処理("新幹線Ｄ")
                        pubbmpTemp = New Bitmap(frmTrain.pic新幹線Ｄ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint新幹線Ｄ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計新幹線Ｄ車両長

                If pubint新幹線Ｅ編成数 >= 1 Then
                    For intTrainNum = 0 To pubint新幹線Ｅ編成数 - 1
                        W800_客車乗客設置処理("新幹線Ｅ")
                        pubbmpTemp = New Bitmap(frmTrain.pic新幹線Ｅ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint新幹線Ｅ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計新幹線Ｅ車両長


            ' The type 5 groups A to C are drawn the same way from x = 0, with W800 for every car.
            Case "5"        '/* 富士*/

                If pubintリニアＡ編成数 >= 1 Then
                    For intTrainNum = 0 To pubintリニアＡ編成数 - 1
                        W800_客車乗客設置処理("リニアＡ")
                        pubbmpTemp = New Bitmap(frmTrain.picリニアＡ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintリニアＡ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計リニアＡ車両長

                If pubintリニアＢ編成数 >= 1 Then
                    For intTrainNum = 0 To pubintリニアＢ編成数 - 1
                        W800_客車乗客設置処理("リニアＢ")
                        pubbmpTemp = New Bitmap(frmTrain.picリニアＢ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintリニアＢ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計リニアＢ車両長

                If pubintリニアＣ編成数 >= 1 Then
                    For intTrainNum = 0 To pubintリニアＣ編成数 - 1
                        W800_客車乗客設置処理("リニアＣ")
                        pubbmpTemp = New Bitmap(frmTrain.picリニアＣ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubintリニアＣ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計リニアＣ車両長

            ' The type 6 groups A to E are drawn from x = 0 without any W800 call.
            Case "6"        '/* 保線車 */

                If pubint保線車Ａ編成数 >= 1 Then
                    For intTrainNum = 0 To pubint保線車Ａ編成数 - 1
                        pubbmpTemp = New Bitmap(frmTrain.pic保線車Ａ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint保線車Ａ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計保線車Ａ車両長

                If pubint保線車Ｂ編成数 >= 1 Then
                    For intTrainNum = 0 To pubint保線車Ｂ編成数 - 1
                        pubbmpTemp = New Bitmap(frmTrain.pic保線車Ｂ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint保線車Ｂ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計保線車Ｂ車両長


                If pubint保線車Ｃ編成数 >= 1 Then
                    For intTrainNum = 0 To pubint保線車Ｃ編成数 - 1
                        pubbmpTemp = New Bitmap(frmTrain.pic保線車Ｃ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint保線車Ｃ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計保線車Ｃ車両長

                If pubint保線車Ｄ編成数 >= 1 Then
                    For intTrainNum = 0 To pubint保線車Ｄ編成数 - 1
                        pubbmpTemp = New Bitmap(frmTrain.pic保線車Ｄ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint保線車Ｄ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                lngStartX = lngStartX + pubint合計保線車Ｄ車両長

                If pubint保線車Ｅ編成数 >= 1 Then
                    For intTrainNum = 0 To pubint保線車Ｅ編成数 - 1
                        pubbmpTemp = New Bitmap(frmTrain.pic保線車Ｅ.Image)
                        gTrain.DrawImage(pubbmpTemp, lngStartX + pubint保線車Ｅ車両長 * intTrainNum, 0, pubbmpTemp.Width, pubbmpTemp.Height)
                    Next intTrainNum
                End If
                ' After group E, lngStartX equals the type 6 train total.
                lngStartX = lngStartX + pubint合計保線車Ｅ車両長

        End Select

        ' The speed parameters and the speed display are set only after the whole train has been
        ' drawn.
        W760_基本速度パラメータ設定処理()
        W770_速度表示設定処理()

        '/* 初期化処理 */
        W590_リモコンボタン凸処理("列車信号", 0)

        frmTrain.pic信号機_青.BringToFront()
        pubstr信号色 = "青"
        pubstr列車制御ＳＷ = "フリー"

        '/* 力行開始有効のみ信号機の色を青にする */
        pubint駅停車 = 0
        ' The signal sequence runs in this order: the button is raised with W590, the green signal
        ' image is brought to the front, and the color and control switch are set. The
        ' station-stop flag is cleared before W600 presses the signal button back in.
        W600_リモコンボタン凹処理("列車信号")

        ' The finished bitmap is shown at x = 0 on the storage row, with the picture width matched
        ' to the bitmap width.
        frmTrain.picＳＬポッポ.Top = pubintフォーム収納位置_400
        frmTrain.picＳＬポッポ.Left = 0
        frmTrain.picＳＬポッポ.Width = pubint合計ＳＬポッポ長
        frmTrain.picＳＬポッポ.Image = pubbmpＳＬポッポ

        ' Str puts a leading space before a non-negative number, and Trim removes it. For example,
        ' 12 gives "12 両連結で走行開始・・・".
        Dim strTrain As String = Trim(Str(pubint列車車両編成数)) + " 両連結で走行開始・・・"

        ' A message naming the train family is queued for the chosen type. A type outside 1 to 6
        ' queues no message.
        Select Case pubint車両編成タイプ

            Case "1"        '/* 機関車牽引列車 */

                W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "機関車牽引車両編成" + "　" + strTrain, "緑", "I")

            Case "2"        '/* ゆふいんの森 */

                W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "観光特急ゆふいんの森号車両編成" + "　" + strTrain, "緑", "I")

            Case "3"        '/* こだま */

                W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "電車特急こだま号車両編成" + "　" + strTrain, "緑", "I")

            Case "4"        '/* ひかり */

                W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "新幹線超特急ひかり号車両編成" + "　" + strTrain, "緑", "I")

            Case "5"        '/* 富士*/

                W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "リニア新幹線超特急富士号車両編成" + "　" + strTrain, "緑", "I")

            Case "6"        '/* 保線車 */

                W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "保線車両編成" + "　" + strTrain, "緑", "I")

        End Select

        ' The state is set to "編成直後" as the last step, once the train is drawn and placed.
        pubstr_ＳＷ車両編成 = "編成直後"

    End Sub


End Module
