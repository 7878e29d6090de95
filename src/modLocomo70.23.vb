' Holds the program's settings as shared module fields, loads them from a settings file beside the
' executable and saves them back, and adds small helpers for stereo volume and waiting.
' W920_設定ファイル出力処理 writes one value per line in Shift_JIS, with a marker line before each group.
' W910_設定ファイル入力処理 reads the same lines back in the same order and discards the markers, so the two
' methods must always be changed together. The loader also works out the locomotive totals from
' the five per-type counts. W930_ステレオ音量設定 turns a train position into left and right channel
' levels for waveOutSetVolume.
Option Strict Off
Option Explicit On
Imports System.IO
Imports System.Text

Module modLocomo70
    Public pubint表示位置 As Integer         '表示位置変更
    '指令パネル移動
    Public pubint指令パネルＸ As Integer
    Public pubint指令パネルＹ As Integer

    '走行方法
    Public pubint走行方法 As Integer
    '運行速度
    Public pubsin運行速度 As Single

    '車両編成タイプ
    Public pubint車両編成タイプ As String

    '機関車A編成数
    Public pubint機関車Ａ編成数 As Integer
    '機関車B編成数
    Public pubint機関車Ｂ編成数 As Integer
    '機関車C編成数
    Public pubint機関車Ｃ編成数 As Integer
    '機関車D編成数
    Public pubint機関車Ｄ編成数 As Integer
    '機関車E編成数
    Public pubint機関車Ｅ編成数 As Integer
    '機関車E車体色
    Public pubstr機関車Ｅ車体色 As String
    '機関車編成数
    Public pubint機関車編成数 As Integer
    '蒸気機関車編成数
    Public pubint蒸気機関車編成数 As Integer
    '内燃機関車編成数
    Public pubint内燃機関車編成数 As Integer
    '電気機関車編成数
    Public pubint電気機関車編成数 As Integer
    'ブルートレインA編成数
    Public pubintブルトレＡ編成数 As Integer
    'ブルートレインB編成数
    Public pubintブルトレＢ編成数 As Integer
    'ブルートレインC編成数
    Public pubintブルトレＣ編成数 As Integer
    'ブルートレインD編成数
    Public pubintブルトレＤ編成数 As Integer
    'ブルートレインE編成数
    Public pubintブルトレＥ編成数 As Integer
    '客車A編成数
    Public pubint客車Ａ編成数 As Integer
    '客車B編成数
    Public pubint客車Ｂ編成数 As Integer
    '客車C編成数
    Public pubint客車Ｃ編成数 As Integer
    '客車D編成数
    Public pubint客車Ｄ編成数 As Integer
    '客車E編成数
    Public pubint客車Ｅ編成数 As Integer
    '客車F編成数
    Public pubint客車Ｆ編成数 As Integer
    '客車G編成数
    Public pubint客車Ｇ編成数 As Integer
    '客車H編成数
    Public pubint客車Ｈ編成数 As Integer
    '貨車A編成数
    Public pubint貨車Ａ編成数 As Integer
    '貨車B編成数
    Public pubint貨車Ｂ編成数 As Integer
    '貨車C編成数
    Public pubint貨車Ｃ編成数 As Integer
    '貨車D編成数
    Public pubint貨車Ｄ編成数 As Integer
    '貨車E編成数
    Public pubint貨車Ｅ編成数 As Integer
    '貨車F編成数
    Public pubint貨車Ｆ編成数 As Integer
    '貨車G編成数
    Public pubint貨車Ｇ編成数 As Integer
    '貨車H編成数
    Public pubint貨車Ｈ編成数 As Integer
    '貨車I編成数
    Public pubint貨車Ｉ編成数 As Integer
    '貨車J編成数
    Public pubint貨車Ｊ編成数 As Integer
    '特急ゆふいんの森A編成数
    Public pubintゆふいんの森Ａ編成数 As Integer
    '特急ゆふいんの森B編成数
    Public pubintゆふいんの森Ｂ編成数 As Integer
    '特急ゆふいんの森C編成数
    Public pubintゆふいんの森Ｃ編成数 As Integer
    '特急ゆふいんの森D編成数
    Public pubintゆふいんの森Ｄ編成数 As Integer
    '特急こだまA編成数
    Public pubintこだまＡ編成数 As Integer
    '特急こだまB編成数
    Public pubintこだまＢ編成数 As Integer
    '特急こだまC編成数
    Public pubintこだまＣ編成数 As Integer
    '特急こだまD編成数
    Public pubintこだまＤ編成数 As Integer
    '特急こだまE編成数
    Public pubintこだまＥ編成数 As Integer
    '新幹線A編成数
    Public pubint新幹線Ａ編成数 As Integer
    '新幹線B編成数
    Public pubint新幹線Ｂ編成数 As Integer
    '新幹線C編成数
    Public pubint新幹線Ｃ編成数 As Integer
    '新幹線D編成数
    Public pubint新幹線Ｄ編成数 As Integer
    '新幹線E編成数
    Public pubint新幹線Ｅ編成数 As Integer
    'リニアモーターカーA編成数
    Public pubintリニアＡ編成数 As Integer
    'リニアモーターカーB編成数
    Public pubintリニアＢ編成数 As Integer
    'リニアモーターカーC編成数
    Public pubintリニアＣ編成数 As Integer
    '保線車A編成数
    Public pubint保線車Ａ編成数 As Integer
    '保線車B編成数
    Public pubint保線車Ｂ編成数 As Integer
    '保線車C編成数
    Public pubint保線車Ｃ編成数 As Integer
    '保線車D編成数
    Public pubint保線車Ｄ編成数 As Integer
    '保線車E編成数
    Public pubint保線車Ｅ編成数 As Integer
    '駅運行
    Public pubint駅運行 As Integer
    '富士山
    Public pubint富士山 As String
    '競艇実施
    Public pubint競艇実施 As Integer
    '道路交通量
    Public pubint道路交通量 As Integer
    '効果音再生
    Public pubint効果音再生 As String
    'ＢＧＭ曲グループ
    Public pubstrBgm曲Gr As String
    ''' <summary>
    ''' Loaded with CInt, so its line must hold a whole number; in the file it follows the
    ''' sound-effect line in the E2 group.
    ''' </summary>
    Public pubintＢＧＭ再生 As Integer

    '歌詞表示
    Public pubintBgm歌詞Ｘ As Integer
    ''' <summary>
    ''' The lyric X and Y are the last two lines of the file, in both the reader and the writer.
    ''' </summary>
    Public pubintBgm歌詞Ｙ As Integer


    '設定Fileの読み込み処理
    '
    Public Sub W910_設定ファイル入力処理()

        ' These receive the marker lines only so that the lines are consumed. Their text is never
        ' checked, so if a line is added or dropped, later values shift into the wrong fields.
        Dim HStr1 As String
        Dim HstrGR As String
        Dim HStrGK As String
        Dim HStrYU As String
        Dim HstrSI As String
        Dim HstrLI As String

        Dim Path As String
        Dim strFile設定 As String
        Dim strRead As String

        '------------
        Path = Application.StartupPath
        ' The path is plain concatenation with no separator added, so pubstr設定Ｆ名 must supply its
        ' own leading separator.
        strFile設定 = Path & pubstr設定Ｆ名

        ' The reader is opened before Try, so a missing file throws here without reaching Finally.
        ' Once the file is open, Finally closes it even if a conversion below throws, and that
        ' exception still reaches the caller.
        Dim SR As New System.IO.StreamReader("" & strFile設定 & "", System.Text.Encoding.GetEncoding("shift_jis"))
        Try

        '++++++
        HStr1 = SR.ReadLine '+++++


        '機関車A編成数
        pubint機関車Ａ編成数 = SR.ReadLine()
        '機関車B編成数
        pubint機関車Ｂ編成数 = SR.ReadLine()
        '機関車C編成数
        pubint機関車Ｃ編成数 = SR.ReadLine()
        '機関車D編成数
        pubint機関車Ｄ編成数 = SR.ReadLine()
        '機関車E編成数
        pubint機関車Ｅ編成数 = SR.ReadLine()
        '機関車E車体色
        pubstr機関車Ｅ車体色 = SR.ReadLine()
        ' The totals are derived here and never read from the file. Steam is the sum of A to C,
        ' diesel is D, electric is E, and the overall count is the sum of all five. Example: A=1,
        ' B=2, C=0, D=1, E=3 gives steam 3, diesel 1, electric 3 and total 7.
        pubint蒸気機関車編成数 = pubint機関車Ａ編成数 + pubint機関車Ｂ編成数 + pubint機関車Ｃ編成数
        pubint内燃機関車編成数 = pubint機関車Ｄ編成数
        pubint電気機関車編成数 = pubint機関車Ｅ編成数
        pubint機関車編成数 = pubint機関車Ａ編成数 + pubint機関車Ｂ編成数 + pubint機関車Ｃ編成数 + pubint機関車Ｄ編成数 + pubint機関車Ｅ編成数

        '++++++
        HStr1 = SR.ReadLine()

        '客車:ブルートレインＡ編成数
        pubintブルトレＡ編成数 = SR.ReadLine()
        '客車:ブルートレインＢ編成数
        pubintブルトレＢ編成数 = SR.ReadLine()
        '客車:ブルートレインＣ編成数
        pubintブルトレＣ編成数 = SR.ReadLine()
        '客車:ブルートレインＤ編成数
        pubintブルトレＤ編成数 = SR.ReadLine()
        '客車:ブルートレインＥ編成数
        pubintブルトレＥ編成数 = SR.ReadLine()

        '++++++
        HStrGK = SR.ReadLine()

        '客車Ａ編成数
        pubint客車Ａ編成数 = SR.ReadLine()
        '客車Ｂ編成数
        pubint客車Ｂ編成数 = SR.ReadLine()
        '客車Ｃ編成数
        pubint客車Ｃ編成数 = SR.ReadLine()
        '客車Ｄ編成数
        pubint客車Ｄ編成数 = SR.ReadLine()
        '客車Ｅ編成数
        pubint客車Ｅ編成数 = SR.ReadLine()
        '客車Ｆ編成数
        pubint客車Ｆ編成数 = SR.ReadLine()
        '客車Ｇ編成数
        pubint客車Ｇ編成数 = SR.ReadLine()
        '客車Ｈ編成数
        pubint客車Ｈ編成数 = SR.ReadLine()

        '++++++
        HstrGR = SR.ReadLine()

        '貨車A編成数
        pubint貨車Ａ編成数 = SR.ReadLine()
        '貨車B編成数
        pubint貨車Ｂ編成数 = SR.ReadLine()
        '貨車C編成数
        pubint貨車Ｃ編成数 = SR.ReadLine()
        '貨車D編成数
        pubint貨車Ｄ編成数 = SR.ReadLine()
        '貨車E編成数
        pubint貨車Ｅ編成数 = SR.ReadLine()
        '貨車F編成数
        pubint貨車Ｆ編成数 = SR.ReadLine()
        '貨車G編成数
        pubint貨車Ｇ編成数 = SR.ReadLine()
        '貨車H編成数
        pubint貨車Ｈ編成数 = SR.ReadLine()
        '貨車I編成数
        pubint貨車Ｉ編成数 = SR.ReadLine()
        '貨車J編成数
        pubint貨車Ｊ編成数 = SR.ReadLine()

        '++++++
        HStrYU = SR.ReadLine()

        '客車:特急ゆふいんの森Ａ編成数
        pubintゆふいんの森Ａ編成数 = SR.ReadLine()
        '客車:特急ゆふいんの森Ｂ編成数
        pubintゆふいんの森Ｂ編成数 = SR.ReadLine()
        '客車:特急ゆふいんの森Ｃ編成数
        pubintゆふいんの森Ｃ編成数 = SR.ReadLine()
        '客車:特急ゆふいんの森Ｄ編成数
        pubintゆふいんの森Ｄ編成数 = SR.ReadLine()

        '++++++
        HStrYU = SR.ReadLine()

        '客車:特急こだまＡ編成数
        pubintこだまＡ編成数 = SR.ReadLine()
        '客車:特急こだまＢ編成数
        pubintこだまＢ編成数 = SR.ReadLine()
        '客車:特急こだまＣ編成数
        pubintこだまＣ編成数 = SR.ReadLine()
        '客車:特急こだまＤ編成数
        pubintこだまＤ編成数 = SR.ReadLine()
        '客車:特急こだまＥ編成数
        pubintこだまＥ編成数 = SR.ReadLine()


        '++++++
        HstrSI = SR.ReadLine()

        '客車:新幹線Ａ編成数
        pubint新幹線Ａ編成数 = SR.ReadLine()
        '客車:新幹線Ｂ編成数
        pubint新幹線Ｂ編成数 = SR.ReadLine()
        '客車:新幹線Ｃ編成数
        pubint新幹線Ｃ編成数 = SR.ReadLine()
        '客車:新幹線Ｄ編成数
        pubint新幹線Ｄ編成数 = SR.ReadLine()
        '客車:新幹線Ｅ編成数
        pubint新幹線Ｅ編成数 = SR.ReadLine()

        '++++++
        HstrLI = SR.ReadLine()


        'リニアモーターカーA編成数
        pubintリニアＡ編成数 = SR.ReadLine()
        'リニアモーターカーB編成数
        pubintリニアＢ編成数 = SR.ReadLine()
        'リニアモーターカーC編成数
        pubintリニアＣ編成数 = SR.ReadLine()

        '++++++
        strRead = SR.ReadLine '+++++++++++++++
        ' Like the counts above, each line is converted to Integer implicitly under Option Strict
        ' Off. Text that is not a number throws InvalidCastException and ends the load, and every
        ' field after it keeps its previous value.
        pubint保線車Ａ編成数 = SR.ReadLine
        pubint保線車Ｂ編成数 = SR.ReadLine
        pubint保線車Ｃ編成数 = SR.ReadLine
        pubint保線車Ｄ編成数 = SR.ReadLine
        pubint保線車Ｅ編成数 = SR.ReadLine

        '++++++
        strRead = SR.ReadLine '+++++++++++++++

        ' The E1 group has a fixed sequence: panel X, panel Y, display position, consist type,
        ' running mode, speed, station running, boat race, Mt. Fuji and road traffic. W920 writes
        ' the same sequence.
        pubint指令パネルＸ = CInt(SR.ReadLine)
        pubint指令パネルＹ = CInt(SR.ReadLine)
        pubint表示位置 = CInt(SR.ReadLine)
        ' This field is declared As String, so the line is stored as read with no numeric check.
        ' The same holds for pubint富士山 and pubint効果音再生.
        pubint車両編成タイプ = SR.ReadLine
        '走行方法
        pubint走行方法 = SR.ReadLine
        '運行速度
        pubsin運行速度 = SR.ReadLine
        '駅運行
        pubint駅運行 = SR.ReadLine
        ' The order here, 競艇実施, then 富士山, then 道路交通量, matches the writer, not the order of the
        ' field declarations.
        pubint競艇実施 = CInt(SR.ReadLine)
        pubint富士山 = SR.ReadLine
        pubint道路交通量 = CInt(SR.ReadLine)

        ' This skips the E2 marker written by W920 before the sound settings.
        strRead = SR.ReadLine '+++++++++++++++
        pubint効果音再生 = SR.ReadLine '######
        pubintＢＧＭ再生 = CInt(SR.ReadLine)
        pubstrBgm曲Gr = SR.ReadLine
        ' Converted with CInt like its neighbours, so a blank or non-numeric line stops the load
        ' before the lyric position is read.
        pubintBgm歌曲番号 = CInt(SR.ReadLine)
        pubintBgm歌詞Ｘ = CInt(SR.ReadLine)
        pubintBgm歌詞Ｙ = CInt(SR.ReadLine)
        Finally
            ' Closing here releases the file handle, so W920 can delete and rewrite the same file
            ' later in the run.
            SR.Close()
        End Try
    End Sub

    '設定Fileの書き込み処理
    '
    Public Sub W920_設定ファイル出力処理()
        Dim Path As String
        Dim strFile設定 As String



        '------------
        Path = Application.StartupPath
        ' This builds the same path the loader reads, so a save is picked up by the next load.
        strFile設定 = Path & pubstr設定Ｆ名
        ' The writer below opens the file in append mode. The old file is deleted first because
        ' otherwise the new block would follow the old one, and the loader, which reads from the
        ' top, would get the old values.
        If System.IO.File.Exists("" & strFile設定 & "") Then
            Kill("" & strFile設定 & "")
        End If
        ' Writes in Shift_JIS, the same encoding the loader reads with. Each value goes on
        ' its own line, with a marker line before each group. The order and number of lines must
        ' match W910_設定ファイル入力処理 exactly.
        Dim SW As New System.IO.StreamWriter("" & strFile設定 & "", True, System.Text.Encoding.GetEncoding("shift_jis"))


        '機関車Ａ編成数
        SW.WriteLine("KI--------")
        ' The first line written is the KI marker, which the loader reads into HStr1 and discards;
        ' each later group follows the same pattern of marker then values.
        SW.WriteLine(pubint機関車Ａ編成数)
        '機関車Ｂ編成数
        SW.WriteLine(pubint機関車Ｂ編成数)
        '機関車Ｃ編成数
        SW.WriteLine(pubint機関車Ｃ編成数)
        '機関車Ｄ編成数
        SW.WriteLine(pubint機関車Ｄ編成数)
        '機関車Ｅ編成数
        SW.WriteLine(pubint機関車Ｅ編成数)
        '機関車Ｅ車体色
        SW.WriteLine(pubstr機関車Ｅ車体色)

        'ブルートレインＡ編成数
        SW.WriteLine("BL--------")
        SW.WriteLine(pubintブルトレＡ編成数)
        'ブルートレインＢ編成数
        SW.WriteLine(pubintブルトレＢ編成数)
        'ブルートレインＣ編成数
        SW.WriteLine(pubintブルトレＣ編成数)
        'ブルートレインＤ編成数
        SW.WriteLine(pubintブルトレＤ編成数)
        'ブルートレインＥ編成数
        SW.WriteLine(pubintブルトレＥ編成数)

        '客車Ａ編成数
        SW.WriteLine("KY--------")
        SW.WriteLine(pubint客車Ａ編成数)
        '客車Ｂ編成数
        SW.WriteLine(pubint客車Ｂ編成数)
        '客車Ｃ編成数
        SW.WriteLine(pubint客車Ｃ編成数)
        '客車Ｄ編成数
        SW.WriteLine(pubint客車Ｄ編成数)
        '客車Ｅ編成数
        SW.WriteLine(pubint客車Ｅ編成数)
        '客車Ｆ編成数
        SW.WriteLine(pubint客車Ｆ編成数)
        '客車Ｇ編成数
        SW.WriteLine(pubint客車Ｇ編成数)
        '客車Ｈ編成数
        SW.WriteLine(pubint客車Ｈ編成数)

        '貨車A編成数
        SW.WriteLine("KA--------")
        SW.WriteLine(pubint貨車Ａ編成数)
        '貨車B編成数
        SW.WriteLine(pubint貨車Ｂ編成数)
        '貨車C編成数
        SW.WriteLine(pubint貨車Ｃ編成数)
        '貨車D編成数
        SW.WriteLine(pubint貨車Ｄ編成数)
        '貨車E編成数
        SW.WriteLine(pubint貨車Ｅ編成数)
        '貨車F編成数
        SW.WriteLine(pubint貨車Ｆ編成数)
        '貨車G編成数
        SW.WriteLine(pubint貨車Ｇ編成数)
        '貨車H編成数
        SW.WriteLine(pubint貨車Ｈ編成数)
        '貨車I編成数
        SW.WriteLine(pubint貨車Ｉ編成数)
        '貨車J編成数
        SW.WriteLine(pubint貨車Ｊ編成数)

        '特急ゆふいんの森A編成数
        SW.WriteLine("YU--------")
        SW.WriteLine(pubintゆふいんの森Ａ編成数)
        '特急ゆふいんの森B編成数
        SW.WriteLine(pubintゆふいんの森Ｂ編成数)
        '特急ゆふいんの森C編成数
        SW.WriteLine(pubintゆふいんの森Ｃ編成数)
        '特急ゆふいんの森D編成数
        SW.WriteLine(pubintゆふいんの森Ｄ編成数)

        '特急こだまＡ編成数
        SW.WriteLine("KD--------")
        SW.WriteLine(pubintこだまＡ編成数)
        '特急こだまＢ編成数
        SW.WriteLine(pubintこだまＢ編成数)
        '特急こだまＣ編成数
        SW.WriteLine(pubintこだまＣ編成数)
        '特急こだまＤ編成数
        SW.WriteLine(pubintこだまＤ編成数)
        '特急こだまＥ編成数
        SW.WriteLine(pubintこだまＥ編成数)

        '新幹線A編成数
        SW.WriteLine("SI--------")
        SW.WriteLine(pubint新幹線Ａ編成数)
        '新幹線B編成数
        SW.WriteLine(pubint新幹線Ｂ編成数)
        '新幹線C編成数
        SW.WriteLine(pubint新幹線Ｃ編成数)
        '新幹線D編成数
        SW.WriteLine(pubint新幹線Ｄ編成数)
        '新幹線E編成数
        SW.WriteLine(pubint新幹線Ｅ編成数)

        'リニアモーターカーA編成数
        SW.WriteLine("LI--------")
        SW.WriteLine(pubintリニアＡ編成数)
        'リニアモーターカーB編成数
        SW.WriteLine(pubintリニアＢ編成数)
        'リニアモーターカーC編成数
        SW.WriteLine(pubintリニアＣ編成数)

        '保線車A編成数
        SW.WriteLine("HO--------")
        SW.WriteLine(pubint保線車Ａ編成数)
        '保線車B編成数
        SW.WriteLine(pubint保線車Ｂ編成数)
        '保線車C編成数
        SW.WriteLine(pubint保線車Ｃ編成数)
        '保線車D編成数
        SW.WriteLine(pubint保線車Ｄ編成数)
        '保線車E編成数
        SW.WriteLine(pubint保線車Ｅ編成数)


        '指令パネルＸ
        SW.WriteLine("E1--------")
        ' Ten values follow the E1 marker, and their order must match the reads in W910.
        SW.WriteLine(pubint指令パネルＸ)
        '指令パネルＹ
        SW.WriteLine(pubint指令パネルＹ)

        '表示位置
        SW.WriteLine(pubint表示位置)
        '車両編成タイプ
        SW.WriteLine(pubint車両編成タイプ)
        '走行方法
        SW.WriteLine(pubint走行方法)
        '運行速度
        SW.WriteLine(pubsin運行速度)
        '駅運行
        SW.WriteLine(pubint駅運行)
        '競艇実施
        SW.WriteLine(pubint競艇実施)
        '富士山
        SW.WriteLine(pubint富士山)
        '道路交通量
        SW.WriteLine(pubint道路交通量)

        '効果音再生
        SW.WriteLine("E2--------")
        ' This field is a String, so whatever text is stored is written unchanged and read back as
        ' text.
        SW.WriteLine(pubint効果音再生)
        'ＢＧＭ再生
        SW.WriteLine(pubintＢＧＭ再生)
        'ＢＧＭ曲グループ
        SW.WriteLine(pubstrBgm曲Gr)
        'ＢＧＭ歌曲番号
        SW.WriteLine(pubintBgm歌曲番号)
        ' The lyric position is written as the last two lines. SW.Close below flushes the buffered
        ' text, so nothing reaches the file until it runs.
        SW.WriteLine(pubintBgm歌詞Ｘ)
        SW.WriteLine(pubintBgm歌詞Ｙ)
        '書込み完了
        SW.Close()
    End Sub

    'ステレオ音量設定処理：列車の位置(8:右から進入 … 0:左端、-1,-2:左へ退出)で左右の音量を決める
    '
    Public Sub W930_ステレオ音量設定(ByVal int位置 As Integer)
        ' The position is clamped to 0..8 and divided by 8, giving the right-channel share from 0
        ' to 1. Example: position 6 gives 0.75, and positions -1 or -2 clamp to 0, so the sound
        ' sits fully on the left.
        Dim sin右 As Single = Math.Max(0, Math.Min(8, int位置)) / 8
        ' pubint音量係数 is used as a percentage, with 100 giving full scale. The second factor is 1
        ' for any position from 0 up, then fades as the train leaves: position -1 gives 2/3, -2
        ' gives 1/3 and -3 gives 0.
        Dim sin音量 As Single = pubint音量係数 / 100 * Math.Min(1, (int位置 + 3) / 3)
        ' Each channel reaches full level at the centre and fades only on the far side. Example:
        ' with coefficient 100 and position 6, the right channel gets min(1, 1.5) = 1, so 65535,
        ' and the left gets min(1, 0.5), so 65535 × 0.5 = 32767.5, which CInt rounds to even as
        ' 32768. At position 4 both channels are full.
        Dim int左 As Integer = CInt(&HFFFF * sin音量 * Math.Min(1, 2 * (1 - sin右)))
        Dim int右 As Integer = CInt(&HFFFF * sin音量 * Math.Min(1, 2 * sin右))
        ' waveOutSetVolume takes the left level in the low 16 bits and the right level in the high
        ' 16 bits. Device 0 is passed, and each level is in the range 0 to 0xFFFF.
        waveOutSetVolume(0, (int右 << 16) Or int左)
    End Sub

    'スリープ処理：指定ミリ秒待つ
    '
    Public Sub W990_スリープ処理(ByVal intミリ秒 As Integer)
        ' This blocks the calling thread for the whole wait, so a call from the UI thread also
        ' stops the window from repainting or responding until it returns.
        System.Threading.Thread.Sleep(intミリ秒)
    End Sub

End Module
