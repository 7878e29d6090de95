' Holds the program's shared state as public module fields, plus Win32 winmm declarations for MCI
' commands, sound playback and MIDI and wave volume. A VB Module's members are implicitly Shared,
' so any code in the project reads and writes them unqualified, and `Partial` lets other
' declarations of `modLocomo70` add to the same module. There are no methods here; every value
' starts from its initializer or the type default (0, Nothing, or False). Field initializers run
' in declaration order, so derived fields such as the radian factor and the station top edges rely
' on the fields they read being declared above them.
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Media
Imports System.Diagnostics
Imports System.Reflection

Partial Module modLocomo70

    ''' <summary>
    ''' Upper bound 0 makes a one-element array; its single slot holds Nothing until a
    ''' `PerformanceCounter` is assigned to index 0.
    ''' </summary>
    Public PerCnts() As System.Diagnostics.PerformanceCounter = _
        New System.Diagnostics.PerformanceCounter(0) {}
    ''' <summary>
    ''' String-valued mode flag with the initial text "本番"; code comparing it must use the exact
    ''' same literal.
    ''' </summary>
    Public pubstrフェーズ As String = "本番"

#Region "行追加  以下"

    Public pubint有効最大スクリーン幅 As Integer = 2048

#End Region


    '効率化判定値
    Public pubint効率_入口cnt As Integer
    Public pubint効率_出口cnt As Integer
    ''' <summary>
    ''' Starts as "Initiate" rather than empty, so a test for the initial state must compare against
    ''' that word, not against "".
    ''' </summary>
    Public pubstr効率_状態 As String = "Initiate"
    Public pubstr効率_開始時刻 As String
    Public pubstr効率_終了時刻 As String
    Public publng効率_経過秒数 As Long
    Public pubsin効率_入口での１タイム当たり平均処理秒数 As Single
    Public pubsin効率_出口での１タイム当たり平均処理秒数 As Single
    Public pubint種用連番 As Integer = 0
    ''' <summary>
    ''' The leading backslash lets this name be appended directly to a directory path that has no
    ''' trailing separator, giving a complete file path.
    ''' </summary>
    Public pubstr設定Ｆ名 As String = "\Locomo70.ini"
    Public pubintタイトルcnt As Integer = 0
    ''' <summary>
    ''' Upper limits of 13 and 3 for the paired index fields `pubint全景場面番目` and `pubint全景場面子番`
    ''' declared below.
    ''' </summary>
    Public pubint全景場面番目max As Integer = 13
    Public pubint全景場面子番max As Integer = 3
    Public pubpoi_MousePoint As Point


    Public pubint旧走行方法 As Integer
    Public pubint全景場面番目 As Integer
    Public pubint全景場面子番 As Integer
    Public pubstr走行箇所 As String
#Region "行追加"


    ''' <summary>
    ''' Acceleration step 1.0 against a deceleration step of 0.01, a factor of 100 between the two
    ''' defaults.
    ''' </summary>
    Public pubsin加速量 As Single = 1.0
    Public pubsin減速量 As Single = 0.01


#End Region

    ''' <summary>
    ''' 4·atan(1) evaluates to π (about 3.14159265), the same value as `Math.PI`.
    ''' </summary>
    Public pubdouアナログ_π As Double = 4 * Math.Atan(1)
    ''' <summary>
    ''' Degrees-to-radians factor π/180 ≈ 0.0174533, so 90 × it ≈ 1.5708 (π/2). It is computed from
    ''' the field above at initialization; declaring it earlier would read π as 0 and leave this
    ''' factor 0.
    ''' </summary>
    Public pubdouアナログ_ラジアン As Double = pubdouアナログ_π / 180


    ''' <summary>
    ''' Initial driving mode is the literal "手動".
    ''' </summary>
    Public pubstr_列車運転モード As String = "手動"

    '変更追加
    Public pubstrTSW_列車運行 As String = ""

    ''' <summary>
    ''' These TSW switches start empty, except `pubstrTSW_列車踏切音`, which starts as "off"; an empty
    ''' string and "off" are different values to any comparison.
    ''' </summary>
    Public pubstrTSW_列車走行音 As String = ""
    Public pubstrTSW_列車鉄橋音 As String = ""
    Public pubstrTSW_列車踏切音 As String = "off"
    Public pubstrTSW_自動車運行 As String = ""
    Public pubstrTSW_Msg一字処理 As String = ""
    Public pubstrTSW_Msg一行処理 As String = ""
    Public pubstrTSW_列車速度計 As String = ""
    Public pubstrTSW_ＡＷ領域獲得 As String = ""
    Public pubstrTSW_加速処理 As String = ""
    Public pubstrTSW_減速処理 As String = ""
    Public pubstrTSW_編成後出庫時刻調整 As String = ""
    '
    Public pubintスクリーン高 As Integer
    Public pubintスクリーン幅 As Integer
    Public pubintスクリーン中央_x As Integer
    Public pubintスクリーン中央_y As Integer
    Public pubint旧運行速度 As Integer
    Public pubintミリ秒 As Integer
    Public pubintインターバル As Integer
    Public pubsin運行速度_old As Single
    Public pubsin運行速度_走行old As Single
    Public pubsin運行速度_鉄橋old As Single
    Public pubsin列車走行タイマ単位距離 As Single
    Public pubsin列車走行タイマ単位回転 As Single
    Public pubsin水面移動代 As Single

    Public pubsin車種係数 As Single
    Public pubsin走行係数 As Single
    Public pubsin回転係数 As Single

    Public pubint表示速度ボタン As Integer


    '追加２
    Public pubint駅進入時速度 As Integer
    Public pubsin減速前速度 As Single
    Public pubsin減速後速度 As Single
    Public pubsin加速前速度 As Single
    Public pubsin加速後速度 As Single

    ''' <summary>メッセージ行</summary>
    Public pubstrMsgLine As String
    Public publenMsgLine As String

    ''' <summary>メッセージ列</summary>
    Public pubintMsgCol As Integer

    '変更
    ''' <summary>メッセージ文字IDList</summary>
    Public pubstrID(30) As String

    ''' <summary>メッセージ文字List</summary>
    Public pubstrMSG(30) As String

    '追加
    ''' <summary>メッセージ文字Styleist</summary>
    Public pubstrStyle(30) As String

    ''' <summary>メッセージ文字Styleist</summary>
    Public pubstrColor(30) As String


    '列車制御定数
    Public pubstrMsgTblStatus As String = ""
    Public pubstr_走行効果音_status As String = ""
    Public pubstr_鉄橋効果音_status As String = ""
    Public pubstr_踏切効果音_status As String = ""
    ''' <summary>
    ''' Bound 4 gives five slots, indices 0 to 4.
    ''' </summary>
    Public pubstr機関車種類(4) As String
    ''' <summary>
    ''' Limit of 20; the per-position arrays below are declared with bound 30, so they have 31 slots
    ''' and room beyond this limit.
    ''' </summary>
    Public pubint列車編成車両数上限 As Integer = 20
    ''' <summary>
    ''' `pubint着席予定位置_原本` and `pubint着席予定位置` share bound 30, so one index addresses the same
    ''' position in each of these three arrays.
    ''' </summary>
    Public pubint乗降口位置(30) As Integer
    Public pubint着席予定位置_原本(30) As Integer
    Public pubint着席予定位置(30) As Integer
    ''' <summary>
    ''' Each position constant ends with its starting value, such as `_250` for 250. The fields are
    ''' ordinary mutable Publics, not Const, so after an assignment the suffix no longer matches the
    ''' value.
    ''' </summary>
    Public pubintホーム位置左端_250 As Integer = 250
    ''' <summary>
    ''' An `M` before the number marks a negative start value: `_M30` is -30 and `_M300` is -300.
    ''' </summary>
    Public pubint歩行者収納位置_M30 As Integer = -30
    Public pubint建物収納位置_M300 As Integer = -300
    Public pubintボート収納位置_M300 As Integer = -300
    Public pubintフィギュア収納位置_M30 As Integer = -30
    Public pubint自動車天井_005 As Integer = 5
    Public pubint自動車左端_180 As Integer = 180
    Public pubint通路上部調整_005 As Integer = 5
    Public pubint機関車部品2_69 As Integer = 69
    Public pubint機関車部品1_82 As Integer = 82
    Public pubint隧道正面位置_100 As Integer = 100
    Public pubint信号機位置_100 As Integer = 100
    Public pubint踏切信号機位置_100 As Integer = 100
    Public pubint排煙位置_109 As Integer = 109
    Public pubint架線柱位置_115 As Integer = 115
    Public pubint排煙位置_126 As Integer = 126
    Public pubint富士山位置_130 As Integer = 130
    Public pubint隧道出入口位置_150 As Integer = 150
    Public pubint停車直前消煙位置_150 As Integer = 150
    Public pubint排気位置_189 As Integer = 189
    Public pubint鉄橋保護枠位置_180 As Integer = 180
    Public pubint信号機位置_200 As Integer = 200
    Public pubintＳＬ位置_全景_200 As Integer = 200
    Public pubint排気位置_217 As Integer = 217
    Public pubint踏切自動車位置_245 As Integer = 245
    Public pubint機関車停車位置_250 As Integer = 250
    Public pubintホーム位置_280 As Integer = 280
    Public pubintＳＬ位置_バラスト_285 As Integer = 285
    Public pubintＳＬ位置_レール_290 As Integer = 290
    Public pubintレール位置_300 As Integer = 300
    Public pubint空中走行位置_300 As Integer = 300
    Public pubint鉄橋位置_300 As Integer = 300
    Public pubint道路位置_315 As Integer = 315
    Public pubintフォーム収納位置_400 As Integer = 400
    Public pubintフォーム高_400 As Integer = 400
    Public pubint歩行用駅舎位置_245 As Integer = 245
    Public pubint歩行者位置_250 As Integer = 250
    Public pubint左向艇位置上_365 As Integer = 365
    Public pubint左向艇位置下_373 As Integer = 373
    Public pubint左向航跡位置_382 As Integer = 382
    Public pubint右向艇位置上_375 As Integer = 375
    Public pubint右向艇位置下_383 As Integer = 383
    Public pubint右向航跡位置_392 As Integer = 392
    ''' <summary>
    ''' New and old values both start at 9, so they compare equal until one of them changes.
    ''' </summary>
    Public pubint走行音位置_new As Integer = 9
    Public pubint走行音位置_old As Integer = 9
    ''' <summary>
    ''' The `_w` and `_h` pair for 01 starts at 999 × 999, while 02 and 03 start at 200 × 150.
    ''' </summary>
    Public pubint排煙01_w As Integer = 999
    Public pubint排煙01_h As Integer = 999
    Public pubint排煙02_w As Integer = 200
    Public pubint排煙02_h As Integer = 150
    Public pubint排煙03_w As Integer = 200
    Public pubint排煙03_h As Integer = 150
    ''' <summary>
    ''' Each 排煙 set (01, 02, 03) has `_w`, `_h`, `_もくもく` and `加減量` fields sharing the same two-digit
    ''' suffix.
    ''' </summary>
    Public pubint排煙01_もくもく As Integer = 1
    Public pubint排煙02_もくもく As Integer = 1
    Public pubint排煙03_もくもく As Integer = 1
    ''' <summary>
    ''' Signed steps starting as +1, -1, +1; the sign of each is part of its initial state.
    ''' </summary>
    Public pubint加減量01 As Integer = 1
    Public pubint加減量02 As Integer = -1
    Public pubint加減量03 As Integer = 1
    ''' <summary>
    ''' String state flag that starts as "フリー".
    ''' </summary>
    Public pubstr列車制御ＳＷ As String = "フリー"
    ''' <summary>
    ''' Two half-width values: 350 for the large case and 250 for the small case.
    ''' </summary>
    Public pubint駅半幅大 As Integer = 350
    Public pubint駅半幅小 As Integer = 250
    ''' <summary>
    ''' Each station top edge is `pubintフォーム高_400` minus a fixed amount, evaluated once at startup:
    ''' 400 − 343 = 57 here, and 400 − 387 = 13 for `pubint門司港駅上端`. A later change to
    ''' `pubintフォーム高_400` does not update these fields.
    ''' </summary>
    Public pubint阿波池田駅上端 As Integer = pubintフォーム高_400 - 343
    Public pubint直方駅上端 As Integer = pubintフォーム高_400 - 300
    Public pubint田舎駅上端 As Integer = pubintフォーム高_400 - 245
    Public pubint東京駅上端 As Integer = pubintフォーム高_400 - 341
    Public pubint美瑛駅上端 As Integer = pubintフォーム高_400 - 282
    Public pubint門司港駅上端 As Integer = pubintフォーム高_400 - 387
    ''' <summary>
    ''' Default front height 81 and width 57.
    ''' </summary>
    Public pubint正面高_既定値 As Integer = 81
    Public pubint正面幅_既定値 As Integer = 57
    Public pubstr鉄橋保護枠表示 As String = "off"
    ''' <summary>
    ''' Initial horizontal offset of -150.
    ''' </summary>
    Public pubint風景x As Integer = -150
    ''' <summary>
    ''' Bound 7 gives 8 slots; `pubint建物高org` and `pubint建物幅org` below share bound 26 (27 slots
    ''' each).
    ''' </summary>
    Public pubint建物対応(7) As Integer
    Public pubint建物高org(26) As Integer
    Public pubint建物幅org(26) As Integer
    ''' <summary>
    ''' The seven boat arrays all use bound 6 (indices 0 to 6), so one index selects the matching
    ''' number, speed, x, y, width, height and wake length.
    ''' </summary>
    Public pubint走行号艇(6) As Integer
    Public pubint走行速度(6) As Integer
    Public pubint走行位置x(6) As Integer
    Public pubint走行位置y(6) As Integer
    Public pubint走行艇幅(6) As Integer
    Public pubint走行艇高(6) As Integer
    Public pubint走行跡長(6) As Integer
    ''' <summary>
    ''' Display position flag that starts as "向後".
    ''' </summary>
    Public pubstr競艇表示位置 As String = "向後"
    ''' <summary>
    ''' Bound 20 gives 21 slots (0 to 20), more than the 13 set by `pubint車車種Ｍａｘ`.
    ''' </summary>
    Public pubint車原本速度(20) As Integer
    ''' <summary>
    ''' The left and right speed and position arrays use bound 15, the same value as
    ''' `pubint車走行車Ｍａｘ`, so a loop from 0 to that maximum stays within every one of them.
    ''' </summary>
    Public pubint車左速度(15) As Integer
    Public pubint車右速度(15) As Integer
    Public pubint車左位置(15) As Integer
    Public pubint車右位置(15) As Integer
    ''' <summary>
    ''' Minimum speed 4, maximum speed 10 and minimum gap 70 start as fixed settings for the car
    ''' fields above.
    ''' </summary>
    Public pubint車最低速度 As Integer = 4
    Public pubint車最高速度 As Integer = 10
    Public pubint車最低車間距離 As Integer = 70
    Public pubint車走行車Ｍａｘ As Integer = 15
    Public pubint車車種Ｍａｘ As Integer = 13
    Public pubstr道路設定位置 As String = ""
    ''' <summary>
    ''' Volume coefficient that starts at 50.
    ''' </summary>
    Public pubint音量係数 As Integer = 50
    ''' <summary>
    ''' Nothing until a `SoundPlayer` is assigned, so it must be checked before calling `Play` or
    ''' `Stop` on it.
    ''' </summary>
    Public player As System.Media.SoundPlayer = Nothing
    Public pubintBgm歌曲番号 As Integer = 0
    ''' <summary>
    ''' `publngBgmTime` and `pubstrBgmGr` share bound 31 (32 slots, 0 to 31), so one song index
    ''' addresses both arrays.
    ''' </summary>
    Public publngBgmTime(31) As Integer
    Public pubstrBgmGr(31) As String
    Public publngBgm再生済時間 As Long = 0
    Public publngBgm再生残時間 As Long = 0
    ''' <summary>
    ''' The position is kept as the text "0", not as a number, so arithmetic on it needs a
    ''' conversion first.
    ''' </summary>
    Public pubstr再生休止位置 As String = "0"
    ''' <summary>
    ''' All the walking and boarding arrays here use bound 10 (11 slots), so one index is valid
    ''' across all of them.
    ''' </summary>
    Public pubstr歩行キャラ対応(10) As String
    Public pubint乗車キャラ対応16(10) As Integer
    Public pubstr乗車キャラ対応10(10) As String
    Public pubint枠別歩み番目L(10) As Integer
    Public pubint歩行始点L(10) As Integer
    Public pubint歩行終点L(10) As Integer
    Public pubint枠別歩み番目R(10) As Integer
    Public pubint歩行始点R(10) As Integer
    Public pubint歩行終点R(10) As Integer
    ''' <summary>
    ''' Bound 5 gives six slots.
    ''' </summary>
    Public pubint立待使用中キャラ(5) As Integer
    ''' <summary>
    ''' The three row values 77, 124 and 171 are each 47 apart.
    ''' </summary>
    Public pubintリモコン１行 As Integer = 77
    Public pubintリモコン２行 As Integer = 124
    Public pubintリモコン３行 As Integer = 171
    ''' <summary>
    ''' Permission flag stored as the string "no" rather than a Boolean.
    ''' </summary>
    Public pubstr列車走行タイマー起動許可 As String = "no"
    ''' <summary>
    ''' Starts at "1st" and "編成完了"; both are string state flags.
    ''' </summary>
    Public pubstrＳＷ車両編成画面 As String = "1st"
    Public pubstr車両編成状況 As String = "編成完了"
    ''' <summary>
    ''' The three `もくもく` counters each start at 3.
    ''' </summary>
    Public pubintもくもく1 As Integer = 3
    Public pubintもくもく2 As Integer = 3
    Public pubintもくもく3 As Integer = 3

    Public pubstr_開始時刻 As String
    Public pubstr_終了時刻 As String
    Public pubintパネル名 As Integer
    Public pubintパネル単位走行距離 As Integer
    Public pubintパネル位置 As Integer
    Public pubintパネル位置_new As Integer
    Public pubintパネル位置_old As Integer
    Public pubstr鉄橋種類 As String
    Public pubint旧線路表示 As Integer
    Public pubint蒸気機関車番目 As Integer
    Public pubsin蒸気動輪番目 As Single

    ''' <summary>
    ''' None of these per-car length fields has an initializer, so each is 0 until assigned.
    ''' </summary>
    Public pubint機関車両長 As Integer
    Public pubint蒸気機関車両長 As Integer
    Public pubint内燃機関車両長 As Integer
    Public pubint電気機関車両長 As Integer

    Public pubintブルトレＡ車両長 As Integer
    Public pubintブルトレＢ車両長 As Integer
    Public pubintブルトレＣ車両長 As Integer
    Public pubintブルトレＤ車両長 As Integer
    Public pubintブルトレＥ車両長 As Integer

    Public pubint客車Ａ車両長 As Integer
    Public pubint客車Ｂ車両長 As Integer
    Public pubint客車Ｃ車両長 As Integer
    Public pubint客車Ｄ車両長 As Integer
    Public pubint客車Ｅ車両長 As Integer
    Public pubint客車Ｆ車両長 As Integer
    Public pubint客車Ｇ車両長 As Integer
    Public pubint客車Ｈ車両長 As Integer

    Public pubint貨車Ａ車両長 As Integer
    Public pubint貨車Ｂ車両長 As Integer
    Public pubint貨車Ｃ車両長 As Integer
    Public pubint貨車Ｄ車両長 As Integer
    Public pubint貨車Ｅ車両長 As Integer
    Public pubint貨車Ｆ車両長 As Integer
    Public pubint貨車Ｇ車両長 As Integer
    Public pubint貨車Ｈ車両長 As Integer
    Public pubint貨車Ｉ車両長 As Integer
    Public pubint貨車Ｊ車両長 As Integer
    '
    Public pubintゆふいんの森Ａ車両長 As Integer
    Public pubintゆふいんの森Ｂ車両長 As Integer
    Public pubintゆふいんの森Ｃ車両長 As Integer
    Public pubintゆふいんの森Ｄ車両長 As Integer
    '
    Public pubintこだまＡ車両長 As Integer
    Public pubintこだまＢ車両長 As Integer
    Public pubintこだまＣ車両長 As Integer
    Public pubintこだまＤ車両長 As Integer
    Public pubintこだまＥ車両長 As Integer
    '
    Public pubint新幹線Ａ車両長 As Integer
    Public pubint新幹線Ｂ車両長 As Integer
    Public pubint新幹線Ｃ車両長 As Integer
    Public pubint新幹線Ｄ車両長 As Integer
    Public pubint新幹線Ｅ車両長 As Integer
    '
    Public pubintリニアＡ車両長 As Integer
    Public pubintリニアＢ車両長 As Integer
    Public pubintリニアＣ車両長 As Integer '
    '
    Public pubint保線車Ａ車両長 As Integer
    Public pubint保線車Ｂ車両長 As Integer
    Public pubint保線車Ｃ車両長 As Integer
    Public pubint保線車Ｄ車両長 As Integer
    Public pubint保線車Ｅ車両長 As Integer

    ''' <summary>
    ''' The consist counts, work counts and totals that follow likewise have no initializer and
    ''' start at 0.
    ''' </summary>
    Public pubint列車車両編成数 As Integer

    '

    Public pubint合計客車編成数 As Integer
    Public pubint客車編成番目 As Integer
    '

    '
    '
    '

    '


    Public pubintワーク列車車両編成数 As Integer
    Public pubintワーク機関車編成数 As Integer
    Public pubintワーク蒸気機関車編成数 As Integer
    Public pubintワーク内燃機関車編成数 As Integer
    Public pubintワーク電気機関車編成数 As Integer

    Public pubintワーク機関車Ａ編成数 As Integer
    Public pubintワーク機関車Ｂ編成数 As Integer
    Public pubintワーク機関車Ｃ編成数 As Integer
    Public pubintワーク機関車Ｄ編成数 As Integer
    Public pubintワーク機関車Ｅ編成数 As Integer
    Public pubstrワーク機関車Ｅ車体色 As String

    Public pubintワークブルトレＡ編成数 As Integer
    Public pubintワークブルトレＢ編成数 As Integer
    Public pubintワークブルトレＣ編成数 As Integer
    Public pubintワークブルトレＤ編成数 As Integer
    Public pubintワークブルトレＥ編成数 As Integer
    '
    Public pubintワーク客車Ａ編成数 As Integer
    Public pubintワーク客車Ｂ編成数 As Integer
    Public pubintワーク客車Ｃ編成数 As Integer
    Public pubintワーク客車Ｄ編成数 As Integer
    Public pubintワーク客車Ｅ編成数 As Integer
    Public pubintワーク客車Ｆ編成数 As Integer
    Public pubintワーク客車Ｇ編成数 As Integer
    Public pubintワーク客車Ｈ編成数 As Integer

    Public pubintワーク貨車Ａ編成数 As Integer
    Public pubintワーク貨車Ｂ編成数 As Integer
    Public pubintワーク貨車Ｃ編成数 As Integer
    Public pubintワーク貨車Ｄ編成数 As Integer
    Public pubintワーク貨車Ｅ編成数 As Integer
    Public pubintワーク貨車Ｆ編成数 As Integer
    Public pubintワーク貨車Ｇ編成数 As Integer
    Public pubintワーク貨車Ｈ編成数 As Integer
    Public pubintワーク貨車Ｉ編成数 As Integer
    Public pubintワーク貨車Ｊ編成数 As Integer

    Public pubintワークゆふいんの森Ａ編成数 As Integer
    Public pubintワークゆふいんの森Ｂ編成数 As Integer
    Public pubintワークゆふいんの森Ｃ編成数 As Integer
    Public pubintワークゆふいんの森Ｄ編成数 As Integer
    Public pubintワークこだまＡ編成数 As Integer
    Public pubintワークこだまＢ編成数 As Integer
    Public pubintワークこだまＣ編成数 As Integer
    Public pubintワークこだまＤ編成数 As Integer
    Public pubintワークこだまＥ編成数 As Integer
    Public pubintワーク新幹線Ａ編成数 As Integer
    Public pubintワーク新幹線Ｂ編成数 As Integer
    Public pubintワーク新幹線Ｃ編成数 As Integer
    Public pubintワーク新幹線Ｄ編成数 As Integer
    Public pubintワーク新幹線Ｅ編成数 As Integer

    Public pubintワークリニアＡ編成数 As Integer
    Public pubintワークリニアＢ編成数 As Integer
    Public pubintワークリニアＣ編成数 As Integer

    Public pubintワーク保線車Ａ編成数 As Integer
    Public pubintワーク保線車Ｂ編成数 As Integer
    Public pubintワーク保線車Ｃ編成数 As Integer
    Public pubintワーク保線車Ｄ編成数 As Integer
    Public pubintワーク保線車Ｅ編成数 As Integer

    Public pubintワーク車両編成タイプ As Integer
    ''' <summary>
    ''' Each 合計 length field pairs with the per-car length field of the same letter declared above.
    ''' </summary>
    Public pubint合計ＳＬポッポ長 As Integer
    Public pubint合計機関車両長 As Integer

    Public pubint合計ブルトレＡ車両長 As Integer
    Public pubint合計ブルトレＢ車両長 As Integer
    Public pubint合計ブルトレＣ車両長 As Integer
    Public pubint合計ブルトレＤ車両長 As Integer
    Public pubint合計ブルトレＥ車両長 As Integer

    Public pubint合計列車車両長 As Integer
    '
    Public pubint合計客車Ａ車両長 As Integer
    Public pubint合計客車Ｂ車両長 As Integer
    Public pubint合計客車Ｃ車両長 As Integer
    Public pubint合計客車Ｄ車両長 As Integer
    Public pubint合計客車Ｅ車両長 As Integer
    Public pubint合計客車Ｆ車両長 As Integer
    Public pubint合計客車Ｇ車両長 As Integer
    Public pubint合計客車Ｈ車両長 As Integer

    Public pubint合計貨車Ａ車両長 As Integer
    Public pubint合計貨車Ｂ車両長 As Integer
    Public pubint合計貨車Ｃ車両長 As Integer
    Public pubint合計貨車Ｄ車両長 As Integer
    Public pubint合計貨車Ｅ車両長 As Integer
    Public pubint合計貨車Ｆ車両長 As Integer
    Public pubint合計貨車Ｇ車両長 As Integer
    Public pubint合計貨車Ｈ車両長 As Integer
    Public pubint合計貨車Ｉ車両長 As Integer
    Public pubint合計貨車Ｊ車両長 As Integer
    '
    Public pubint合計ゆふいんの森Ａ車両長 As Integer
    Public pubint合計ゆふいんの森Ｂ車両長 As Integer
    Public pubint合計ゆふいんの森Ｃ車両長 As Integer
    Public pubint合計ゆふいんの森Ｄ車両長 As Integer
    '
    Public pubint合計こだまＡ車両長 As Integer
    Public pubint合計こだまＢ車両長 As Integer
    Public pubint合計こだまＣ車両長 As Integer
    Public pubint合計こだまＤ車両長 As Integer
    Public pubint合計こだまＥ車両長 As Integer
    '
    Public pubint合計新幹線Ａ車両長 As Integer
    Public pubint合計新幹線Ｂ車両長 As Integer
    Public pubint合計新幹線Ｃ車両長 As Integer
    Public pubint合計新幹線Ｄ車両長 As Integer
    Public pubint合計新幹線Ｅ車両長 As Integer
    '
    Public pubint合計リニアＡ車両長 As Integer
    Public pubint合計リニアＢ車両長 As Integer
    Public pubint合計リニアＣ車両長 As Integer
    Public pubint合計保線車Ａ車両長 As Integer
    Public pubint合計保線車Ｂ車両長 As Integer
    Public pubint合計保線車Ｃ車両長 As Integer
    Public pubint合計保線車Ｄ車両長 As Integer
    Public pubint合計保線車Ｅ車両長 As Integer
    ''' <summary>
    ''' The remaining length and position fields start at 0 as well.
    ''' </summary>
    Public pubint合計通過待列車編成長 As Integer
    Public pubint現在車両連結長 As Integer
    Public pubint乗降口番目 As Integer
    Public pubint乗降口_Max As Integer
    Public pubint隧道内列車先頭理論位置 As Integer
    ''' <summary>
    ''' The train head, tail and locomotive-tail positions are Long, while most other positions in
    ''' this module are Integer.
    ''' </summary>
    Public publng列車先頭位置 As Long
    Public publng列車後尾位置 As Long
    Public publng機関車後尾位置 As Long
    Public pubint列車上部位置 As Integer '

    Public pubintSpx_Mi2 As Integer '列車信号判定値事前処理
    Public pubintSpx_Mi1 As Integer '列車信号判定値事前処理
    Public pubintSpx_LL As Integer  '列車信号判定値事前処理
    Public pubintSpx_L As Integer   '列車信号判定値事前処理
    Public pubintSpx_C As Integer   '列車信号判定値事前処理
    Public pubintSpx_R As Integer   '列車信号判定値事前処理
    Public pubintSpx_RR As Integer  '列車信号判定値事前処理
    Public pubstr信号色 As String   '列車信号判定信号色処理
    Public pubstr旧信号色 As String '列車信号判定信号色遷移文
    ''' <summary>
    ''' The previous signal speed strings start as Nothing, not "", until first assigned.
    ''' </summary>
    Public pubstr旧信号速度 As String
    Public pubstr旧青信号速度 As String

    Public pubstr駅舎表示ＳＷ As String
    Public pubint駅舎種類 As Integer
    Public pubstr駅名 As String
    Public pubint駅舎カウント As Integer
    Public pubint駅停車 As Integer

    ''' <summary>
    ''' Nothing or 0 until assigned.
    ''' </summary>
    Public pubint隧道Ａ正面２中部中中心Ｘ As Integer
    Public pubint隧道Ａ正面２中部中中心Ｙ As Integer
    Public pubstr正面表示 As String
    Public pubsin列車正面高倍率 As Single
    Public pubsin列車正面幅倍率 As Single
    Public pubint通路位置 As Integer
    Public pubint建物番目 As Integer
    Public pubint街並現在右端 As Integer
    Public pubstr走行方向 As String

    '追加２
    Public pubstr３連単 As String
    Public pubstr３連単_old As String

    Public pubint車交通量 As Integer
    Public pubintFrom交通量 As Integer
    Public pubintTo交通量 As Integer
    Public pubintFrom交通量y As Integer
    Public pubintTo交通量y As Integer

    ''' <summary>
    ''' `Bitmap` and `Graphics` fields start as Nothing; both types implement IDisposable and hold
    ''' GDI resources.
    ''' </summary>
    Public pubbmpＳＬポッポ As Bitmap
    '◆
    Public pubbmpTemp As Bitmap

    Public gTrain As Graphics
    '◆
    Public pubbmp_ワーク機関車 As Bitmap
    Public gSteamEngine As Graphics


    ''' <summary>
    ''' The sound-effect state strings all start as Nothing.
    ''' </summary>
    Public pubstr現効果音種類 As String
    Public pubstr汽笛前効果音種類 As String
    Public pubstrＳＷ汽笛前効果音を再生 As String
    Public pubstr発車前効果音種類 As String
    Public pubstrＳＷ発車まえ効果音を再生 As String
    Public pubstr効果音再生状態 As String
    Public pubstr効果音再生状態確認回数 As String
    Public pubstr再生中走行効果音 As String
    Public publngBgmInterval As String
    Public pubstrBgm処理状態 As String
    Public pubintBgm曲Gr_From As Integer
    Public pubintBgm曲Gr_To As Integer
    Public pubstrBgm再生開始時刻 As String
    Public pubstrBgm再生休止時刻 As String

    Public pubstr客車連結有無 As String
    Public pubint歩行ルート As Integer
    Public pubstr歩行方向 As String
    Public pubint歩行位置X As Integer
    Public pubint歩行出発X As Integer
    Public pubint歩行到着X As Integer
    Public pubint駅舎歩み番目 As Integer
    Public pubstr駅舎歩行キャラ As String

    Public pubstr散歩方向 As String
    Public pubint散歩位置X As Integer
    Public pubint散歩出発X As Integer
    Public pubint散歩到着X As Integer
    Public pubint散歩歩み番目 As Integer
    Public pubstr駅舎散歩枠 As String
    Public pubstr駅舎散歩キャラ As String

    Public pubintリモコン列車長 As Integer
    Public pubintリモコン列車位置 As Integer
    Public pubstrリモコン開閉 As String

    Public pubsinバードアイ縮尺率 As Single

    '◆列車速度情報取得用
    Public pubstrＥＤ車体色 As String
    Public pubstr_ＳＷ車両編成 As String
    ''' <summary>
    ''' Sends an MCI command string through the ANSI `mciSendStringA` entry point; the text in
    ''' `lpstrReturnString` is limited by `uReturnLength`, and a return of 0 means success, while a
    ''' nonzero value is an MCI error code.
    ''' </summary>
    Public Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" ( _
   <MarshalAs(UnmanagedType.LPStr)> ByVal lpstrCommand As String _
   , <MarshalAs(UnmanagedType.LPStr)> ByRef lpstrReturnString As String _
  , ByVal uReturnLength As Integer _
  , ByVal hwndCallback As Integer) _
  As Integer
    ''' <summary>
    ''' Calls the ANSI `PlaySoundA` entry point; `dwFlags` takes the standard SND_ bit flags, and a
    ''' nonzero return means the sound was started.
    ''' </summary>
    Public Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" ( _
    <MarshalAs(UnmanagedType.VBByRefStr)> ByRef Name As String, _
        ByVal hModule As Integer, ByVal dwFlags As Integer) As Integer
    ''' <summary>
    ''' Returns the number of MIDI output devices present, so 0 means there is nothing to send MIDI
    ''' to.
    ''' </summary>
    Public Declare Function midiOutGetNumDevs Lib "winmm.dll" () As Integer
    ' ボリューム変更
    Public Declare Function midiOutSetVolume Lib "winmm.dll" ( _
      ByVal uDeviceID As Integer, ByVal dwVolume As Integer) As Integer
    ''' <summary>
    ''' `dwVolume` packs two 16-bit levels, with the left channel in the low word and the right
    ''' channel in the high word, each from 0 (silent) to &amp;HFFFF (full). Half volume on both
    ''' channels is &amp;H7FFF7FFF; full volume on both is &amp;HFFFFFFFF, which is -1 as an
    ''' Integer. A return of 0 means success.
    ''' </summary>
    Public Declare Function waveOutSetVolume Lib "WINMM.DLL" (
        ByVal wDeviceID As Short,
        ByVal dwVolume As Integer) As Short

    ''' <summary>
    ''' Fills `lpdwVolume` with the same packed left/right layout that `waveOutSetVolume` accepts; a
    ''' return of 0 means the value is valid.
    ''' </summary>
    Public Declare Function waveOutGetVolume Lib "WINMM.DLL" (
        ByVal wDeviceID As Short,
        ByRef lpdwVolume As Integer) As Short


End Module
