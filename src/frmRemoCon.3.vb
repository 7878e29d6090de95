' Runs the remote-control window of the train scene: on load it groups its buttons into arrays
' sharing one click handler each, restores every button's pressed or raised look from the public
' settings, moves labels into drag containers, fills the BGM list and hooks drag handlers. Each
' selection handler reads the chosen value from digits in the clicked button's Name and compares
' it with the stored public value, beeping on a repeat. On a change it raises the old button
' (W590), stores the new value, presses the new button (W600) and, in most handlers, rewrites the
' settings file (W920). The exit button stops and closes the MCI sounds, deletes sound files,
' saves the settings and ends the application.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Drawing

Partial Public Class frmRemoCon
    Inherits System.Windows.Forms.Form

    Private Sub frmRemoCon_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' Array order only matters for registering handlers; cmd走行方法_Click takes the mode from the
        ' digit in the button Name, not from its array index.
        cmd走行方法 = New Button() {cmd3全景走行, cmd2バラスト走行, cmd1レール走行, cmd0空中走行}
        For i = 0 To 3
            AddHandler cmd走行方法(i).Click, AddressOf cmd走行方法_Click
        Next

        cmd駅運行 = New Button() {cmd0自動, cmd1停車, cmd2通過}
        For i = 0 To 2
            AddHandler cmd駅運行(i).Click, AddressOf cmd駅運行_Click
        Next

        ' Eleven elements, index 0 holding cmd０速, while the loop below runs from 1.
        cmd列車速度 = New Button() {cmd０速, cmd01速, cmd02速, cmd03速, cmd04速, cmd05速, _
                                     cmd06速, cmd07速, cmd08速, cmd09速, cmd10速}
        ' Starting at 1 means cmd０速 is not hooked to cmd列車速度_Click by this loop.
        For i = 1 To 10
            AddHandler cmd列車速度(i).Click, AddressOf cmd列車速度_Click
        Next

        ' The Name ends in a three-digit percentage, which cmd自動車通行量_Click reads back as the
        ' traffic value.
        cmd自動車通行量 = New Button() {cmd自動車通行量000pc, cmd自動車通行量025pc, cmd自動車通行量050pc, _
                                            cmd自動車通行量075pc, cmd自動車通行量100pc}
        For i = 0 To 4
            AddHandler cmd自動車通行量(i).Click, AddressOf cmd自動車通行量_Click
        Next

        cmd富士山 = New Button() {cmd0富士山無景, cmd1富士山近景, cmd2富士山中景, cmd3富士山遠景}
        For i = 0 To 3
            AddHandler cmd富士山(i).Click, AddressOf cmd富士山_Click
        Next

        Me.Cursor = New Cursor(My.Resources.手ぱー03.Handle)

        Me.panリモコン中中.Top = 76

        ' Form position comes from public settings, so it must be set before the window is first
        ' drawn.
        Me.Top = pubint指令パネルＹ   '中段パネルのY座標値=100,100
        Me.Left = pubint指令パネルＸ  '中段パネルのｘ座標値= 33, 33

        ' Any phase other than these two leaves the test panel as the designer set it.
        Select Case pubstrフェーズ
            Case "テスト"
                Me.panTestButton.Left = 80
                Me.panTestButton.Top = 0
                Me.panTestButton.Visible = True
            Case "本番"
                Me.panTestButton.Visible = False
        End Select

        'PerCntsオブジェクトの作成
        PerCnts(0) = New System.Diagnostics.PerformanceCounter
        'カテゴリを指定する
        PerCnts(0).CategoryName = "Memory"
        'カウンタ名を指定する
        PerCnts(0).CounterName = "Available KBytes"
        'カウンタの値が取れない場合を避けるため、
        '取得しない値を一度取得しておく
        PerCnts(0).NextValue()

        ''タイマー使用可能とする。パフォーマンスカウンター稼働
        timパフォーマンス.Enabled = True

        W750_列車走行インターバル設定処理()

        W600_リモコンボタン凹処理("駅運行")
        W600_リモコンボタン凹処理("道路交通量")

        W850_自動車運行タイマー制御("on")

        ' The Fuji buttons are enabled only in mode 3, the whole-scene mode (cmd3全景走行); every
        ' other mode restricts them.
        If pubint走行方法 = 3 Then
            W610_リモコンボタン制御("解除_富士山")
        Else
            W610_リモコンボタン制御("制限_富士山")
        End If
        ' Pressing the boat button here only shows the stored on state; whether it may be changed
        ' is decided just below.
        If pubint競艇実施 = 1 Then  'リモコンの開始時設定条件
            '走行方法="全景走行" の場合、競艇実施="on" でスタートする。
            W600_リモコンボタン凹処理("競艇")
        End If
        '解除・制限の条件は、走行方法="全景走行" と同じ
        If pubint走行方法 = 3 Then
            W610_リモコンボタン制御("解除_競艇")
        Else
            W610_リモコンボタン制御("制限_競艇")
        End If

        '表示位置の凸凹
        Select Case pubint表示位置
            ' Other values leave the indicator at its designer colour.
            Case 1
                pic最前面.BackColor = Color.Lime
            Case 0
                pic最前面.BackColor = Color.Black
        End Select

        '効果音再生の凸凹
        Select Case pubint効果音再生
            Case 1
                pic効果音.BackColor = Color.Lime
                'タイマー使用可能。列車走行音スタート。
                W820_列車走行音タイマー制御("on")
            ' With sound off, the whistle button is disabled and all three sound timers are
            ' stopped, so none can start from load.
            Case 0
                pic効果音.BackColor = Color.Black
                Me.cmd汽笛.Enabled = False
                W820_列車走行音タイマー制御("off")
                W830_列車鉄橋音タイマー制御("off")
                W840_列車踏切音タイマー制御("off")
        End Select

        '待機列車＆待機線路の左位置を見えなくする。
        Me.pic待機線路.Left = 100
        Me.pic待機列車.Left = 100

        'ドラッグ可能なモノをコンテナに集める

        picリモコン上.Controls.Add(lbl車輛編成)
        ' Once the label is added to the container its Top and Left are measured from the
        ' container, so subtracting the container's offset keeps it on the same spot; e.g. Top 200
        ' on the form with the container at Top 150 becomes 50.
        lbl車輛編成.Top = lbl車輛編成.Top - Me.picリモコン上.Top
        lbl車輛編成.Left = lbl車輛編成.Left - Me.picリモコン上.Left

        picリモコン上.Controls.Add(lbl駅運行)
        lbl駅運行.Top = lbl駅運行.Top - Me.picリモコン上.Top
        lbl駅運行.Left = lbl駅運行.Left - Me.picリモコン上.Left

        picリモコン上.Controls.Add(lbl列車信号)
        lbl列車信号.Top = lbl列車信号.Top - Me.picリモコン上.Top
        lbl列車信号.Left = lbl列車信号.Left - Me.picリモコン上.Left

        picリモコン上.Controls.Add(lbl列車走行方法)
        lbl列車走行方法.Top = lbl列車走行方法.Top - Me.picリモコン上.Top
        lbl列車走行方法.Left = lbl列車走行方法.Left - Me.picリモコン上.Left

        picリモコン上.Controls.Add(lbl列車速度)
        lbl列車速度.Top = lbl列車速度.Top - Me.picリモコン上.Top
        lbl列車速度.Left = lbl列車速度.Left - Me.picリモコン上.Left

        picリモコン上.Controls.Add(lblBGM)
        lblBGM.Top = lblBGM.Top - Me.picリモコン上.Top
        lblBGM.Left = lblBGM.Left - Me.picリモコン上.Left

        picリモコン上.Controls.Add(lbl富士山)
        lbl富士山.Top = lbl富士山.Top - Me.picリモコン上.Top
        lbl富士山.Left = lbl富士山.Left - Me.picリモコン上.Left

        picリモコン上.Controls.Add(lbl競艇)
        lbl競艇.Top = lbl競艇.Top - Me.picリモコン上.Top
        lbl競艇.Left = lbl競艇.Left - Me.picリモコン上.Left

        picリモコン上.Controls.Add(lbl道路交通量)
        lbl道路交通量.Top = lbl道路交通量.Top - Me.picリモコン上.Top
        lbl道路交通量.Left = lbl道路交通量.Left - Me.picリモコン上.Left

        ' Same reparenting, but into the lower container.
        picリモコン下.Controls.Add(chkRestart)
        chkRestart.Top = chkRestart.Top - Me.picリモコン下.Top
        chkRestart.Left = chkRestart.Left - Me.picリモコン下.Left

        picリモコン下.Controls.Add(chkNewStart)
        chkNewStart.Top = chkNewStart.Top - Me.picリモコン下.Top
        chkNewStart.Left = chkNewStart.Left - Me.picリモコン下.Left

        '表通り、裏通り、ホーム１、ホーム２の左位置を見えなくする。
        pic表通り.Left = 100
        pic裏通り.Left = 100
        picホーム１.Left = 100
        picホーム２.Left = 100

        frmBGM.Show()

        Me.lblMsgLine = New Label() {lblMsg0, lblMsg1, lblMsg2, lblMsg3, lblMsg4}

        W870_Msg一行処理タイマー制御("on")

        'ＢＧＭの指定。
        Me.cmbBgm.Items.Add("ＢＧＭ未指定　　　　　　　　　　00")
        ' The position of each item in the list equals its trailing two-digit number, so item
        ' index 0 is "no BGM" and 31 to 37 are the medleys.
        Me.cmbBgm.Items.Add("アマリリス　　　　♪みんなで聞　01")
        Me.cmbBgm.Items.Add("アルプス１万尺　　♪アルプス１　02")
        Me.cmbBgm.Items.Add("おおスザンナ　　　♪私ゃアラバ　03")
        Me.cmbBgm.Items.Add("オー・ソレ・ミオ　♪Che bella 　04")
        Me.cmbBgm.Items.Add("おお牧場はみどり　♪おお牧場は　05")
        Me.cmbBgm.Items.Add("帰れソレントへ　　♪うるわしの　06")
        Me.cmbBgm.Items.Add("汽車　　　　　　　♪今は山中　　07")
        Me.cmbBgm.Items.Add("汽車ポッポ　　　　♪汽車汽車ポ　08")
        Me.cmbBgm.Items.Add("希望のささやき　　♪あまつ御使　09")
        Me.cmbBgm.Items.Add("故郷の空　　　　　♪夕空はれて　10")
        Me.cmbBgm.Items.Add("サンタ・ルチア　　♪月は高く海　11")
        Me.cmbBgm.Items.Add("静かな湖畔　　　　♪しずかな湖　12")
        Me.cmbBgm.Items.Add("聖者の行進　　　　♪Oh, when t　13")
        Me.cmbBgm.Items.Add("線路はつづくよ　　♪線路はつづ　14")
        Me.cmbBgm.Items.Add("鉄道唱歌　　　　　♪汽笛一声　　15")
        Me.cmbBgm.Items.Add("灯台守　　　　　　♪こおれる月　16")
        Me.cmbBgm.Items.Add("ともしび　　　　　♪夜霧のかな　17")
        Me.cmbBgm.Items.Add("夏は来ぬ　　　　　♪卯の花の　　18")
        Me.cmbBgm.Items.Add("春の小川　　　　　♪春の小川は　19")
        Me.cmbBgm.Items.Add("冬の星座　　　　　♪木枯しとだ　20")
        Me.cmbBgm.Items.Add("星の界　　　　　　♪月なきみ空　21")
        Me.cmbBgm.Items.Add("菩提樹　　　　　　♪泉に添いて　22")
        Me.cmbBgm.Items.Add("牧場の朝　　　　　♪ただ一面に　23")
        Me.cmbBgm.Items.Add("みどりのそよ風　　♪みどりのそ　24")
        Me.cmbBgm.Items.Add("村祭　　　　　　　♪村の鎮守の　25")
        Me.cmbBgm.Items.Add("紅葉　　　　　　　♪秋の夕日に　26")
        Me.cmbBgm.Items.Add("夜汽車　　　　　　♪いつもいつ　27")
        Me.cmbBgm.Items.Add("よさこい節　　　　♪土佐の高知　28")
        Me.cmbBgm.Items.Add("旅愁　　　　　　　♪ふけゆく秋　29")
        Me.cmbBgm.Items.Add("われは海の子　　　♪我は海の子　30")
        Me.cmbBgm.Items.Add("美しい歌メドレー　全４曲　　　　31")
        Me.cmbBgm.Items.Add("軽快な歌メドレー　全６曲　　　　32")
        Me.cmbBgm.Items.Add("情熱の歌メドレー　全３曲　　　　33")
        Me.cmbBgm.Items.Add("汽車の歌メドレー　全５曲　　　　34")
        Me.cmbBgm.Items.Add("叙情の歌メドレー　全７曲　　　　35")
        Me.cmbBgm.Items.Add("四季の歌メドレー　全５曲　　　　36")
        Me.cmbBgm.Items.Add("全ての歌メドレー　全３０曲　　　37")

        '初期検索ＢＧＭ曲の設定
        Select Case pubstrBgm曲Gr
            ' An empty group selects item 0; a group not listed here leaves the box text
            ' unchanged.
            Case ""
                cmbBgm.Text = cmbBgm.Items(0)
            Case "kob"
                ' Selects by index, so pubintBgm歌曲番号 must lie within 0 to 37, or Items throws
                ' ArgumentOutOfRangeException.
                cmbBgm.Text = cmbBgm.Items(pubintBgm歌曲番号)
            Case "utu"
                ' The medley cases set the text directly, so these strings must match the list
                ' items exactly, full-width spaces included.
                cmbBgm.Text = "美しい歌メドレー　全４曲　　　　31"
            Case "kei"
                cmbBgm.Text = "軽快な歌メドレー　全６曲　　　　32"
            Case "jyo"
                cmbBgm.Text = "情熱の歌メドレー　全３曲　　　　33"
            Case "kis"
                cmbBgm.Text = "汽車の歌メドレー　全５曲　　　　34"
            Case "joj"
                cmbBgm.Text = "叙情の歌メドレー　全７曲　　　　35"
            Case "sik"
                cmbBgm.Text = "四季の歌メドレー　全５曲　　　　36"
            Case "sub"
                cmbBgm.Text = "全ての歌メドレー　全３０曲　　　37"
        End Select

        pic効果音量レバー.Top = 143

        W710_ＭＣＩオペレーション("set_audio_volume")


        ' Bird's-eye scale is the panel width divided by the screen width; e.g. a 256-pixel panel
        ' on a 1024-pixel screen gives 0.25.
        pubsinバードアイ縮尺率 = CSng(Me.panバードアイ.Width / pubintスクリーン幅)

        ' Thirty PictureBoxes, matching the loop bound 0 To 29; the bound must change with the
        ' array.
        Me.picドラッグ = New PictureBox() {picリモコン上, picリモコン中左白, picリモコン中左エッジ, picリモコン中右エッジ, picリモコン中右白, _
                                    pic速度計, picコメント, pic利用可メモリ, pic使用中メモリ, picスピーカー, picリモコン下, _
                                    pic表通り, pic裏通り, picホーム１, picホーム２, _
                                    pic線路, pic列車, pic駅舎表, pic駅舎通路, pic駅舎裏, _
                                    pic分岐レールa, pic分岐レールb, _
                                    pic隧道山, _
                                    pic裏道路線路交差右, pic裏斜行右口, pic表斜行右口, pic裏地下道左口, pic表地下道左口, pic裏地下道右口, pic表地下道右口}
        For i = 0 To 29
            AddHandler picドラッグ(i).MouseDown, AddressOf picドラッグ_MouseDown
            AddHandler picドラッグ(i).MouseMove, AddressOf picドラッグ_MouseMove
            AddHandler picドラッグ(i).MouseUp, AddressOf picドラッグ_MouseUp
        Next

        ' Thirty-two labels, matching the loop bound 0 To 31.
        Me.lblドラッグ = New Label() {lbl列車走行方法, lbl制限_列車走行方法, lbl駅運行, lbl制限_駅運行, lbl競艇, lbl制限_競艇, lbl車輛編成, _
                                      lbl列車速度, lbl制限_列車速度, lbl道路交通量, lbl列車信号, lbl制限_列車信号, _
                                      lblBGM, lbl富士山, lbl制限_富士山, _
                                      lbl運行モニター, lbl列車速度計, _
                                      lblMSG, lbl走行情報, lbl制限情報, lbl解除情報, lbl注意情報, lbl指差喚呼, lblメモリ, _
                                      lbl車両編成, lbl車両編成数, lbl両, _
                                      lblMsg0, lblMsg1, lblMsg2, lblMsg3, lblMsg4}
        For i = 0 To 31
            AddHandler lblドラッグ(i).MouseDown, AddressOf lblドラッグ_MouseDown
            AddHandler lblドラッグ(i).MouseMove, AddressOf lblドラッグ_MouseMove
            AddHandler lblドラッグ(i).MouseUp, AddressOf lblドラッグ_MouseUp
        Next

        ' Any pixel painted DarkGreen on the form is drawn transparent and lets clicks pass
        ' through.
        Me.TransparencyKey = Color.DarkGreen

    End Sub

    ''' <summary>
    ''' Switches the train running mode chosen from the four mode buttons.
    ''' </summary>
    Private Sub cmd走行方法_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim int新方法, i, j As Integer
        Dim str旧方法, str新方法 As String

        str新方法 = CType(sender, Button).Name
        ' For "cmd2バラスト走行" this gives 2, and the next line gives "バラスト走行", the text the Select
        ' Case tests.
        int新方法 = Val(Mid(str新方法, 4, 1))
        str新方法 = Trim(Mid(str新方法, 5, 6))

        If int新方法 = pubint走行方法 Then   'int旧方法
            Beep()
            Exit Sub
        Else
            ' All sound timers and the run timer are stopped before the mode changes, then the run
            ' timer is restarted further down.
            W820_列車走行音タイマー制御("off")
            W830_列車鉄橋音タイマー制御("off")
            W840_列車踏切音タイマー制御("off")
            W810_列車運行タイマー制御("off")

            ' Passing 0 raises the mode buttons before the new one is pressed.
            W590_リモコンボタン凸処理("走行方法", 0)

            ''＜旧走行方法＞の状態を整理
            pubint旧線路表示 = pubint走行方法           'int旧方法
            pubint走行方法 = int新方法                      'int新方法

            W600_リモコンボタン凹処理("走行方法")

            Select Case str新方法
                Case "全景走行"

                    frmLandscape.pic富士山.Visible = True
                    W610_リモコンボタン制御("解除_富士山")
                Case Else   ' Case "バラスト走行," "レール走行", "空中走行"
                    frmLandscape.pic富士山.Visible = False
                    W610_リモコンボタン制御("制限_富士山")

                    ' For every mode except the whole-scene one, the previous scene's pictures are
                    ' stored away and the ten waiting-train images are disposed and cleared.
                    W510_前場面のピクチャー収納(4)      '"トンネル通路"
                    W510_前場面のピクチャー収納(8)      '"分岐表通り,切"
                    W510_前場面のピクチャー収納(11)     '"分岐表通りＭ２,切"
                    W510_前場面のピクチャー収納(12)     '"分岐表通りＭ３,切"
                    W510_前場面のピクチャー収納(13)     '"分岐表通りＭ４,切"
                    For j = 0 To 9
                        If frmWaitingTrain.pic通過待車両(j).Image Is Nothing Then
                        Else
                            frmWaitingTrain.pic通過待車両(j).Image.Dispose()
                            frmWaitingTrain.pic通過待車両(j).Image = Nothing
                        End If
                    Next
            End Select

            Select Case str新方法
                Case "空中走行"

                Case Else  'Case "全景走行","バラスト走行", "レール走行"

                    ' Only modes other than the aerial one need a screen width from 1024 to
                    ' pubint有効最大スクリーン幅.
                    Select Case pubintスクリーン幅
                        Case 1024 To pubint有効最大スクリーン幅
                            '画面解像度幅・推奨スクリーン幅値内であるか、調べる。
                        Case Else
                            MsgBox("全景・バラスト・レール走行の場合、画面解像度幅は、1024～" & Trim(pubint有効最大スクリーン幅) & " をお薦めします。", vbOKOnly, "Ｌｏｃｏｍｏ７０")
                            ' This exit comes after the new mode is stored and the button pressed,
                            ' but before the track is redrawn, so the run and sound timers stay
                            ' off and no settings are written.
                            Exit Sub
                    End Select
            End Select

            W580_リモコン線路表示処理()    '画像の左右方向は、この関数で実行。

            ''＜新走行方法＞で、線路とバードアイを表示
            W640_線路表示()

            ' The interval is set before the run timer is enabled so the first tick already uses
            ' it.
            frmTrain.tim列車走行.Interval = pubintインターバル
            W810_列車運行タイマー制御("on")

            '効果音再生が"on" なら、＜新走行方法＞で、タイマーをスタート
            If pubint効果音再生 = 1 Then
                pubsin運行速度_走行old = CSng(-1)
                W820_列車走行音タイマー制御("on")
            End If

            ' Settings are written only after a completed mode change.
            W920_設定ファイル出力処理()
        End If

        Select Case str新方法
            Case "全景走行"
                ' Reached only after a change the width check allowed; entering the whole-scene
                ' mode restarts at scene 1.
                pubint全景場面番目 = 1
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Changes station handling; the digit after "cmd" gives 0, 1 or 2, e.g. "cmd1停車" gives 1.
    ''' </summary>
    Private Sub cmd駅運行_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim int新運行, i, j As Integer
        Dim str新運行 As String

        str新運行 = CType(sender, Button).Name
        int新運行 = Val(Mid(str新運行, 4, 1))

        If int新運行 = pubint駅運行 Then
            Beep()
            Exit Sub
        Else
            ' Here the current value is passed to W590, not 0 as in the mode handler.
            W590_リモコンボタン凸処理("駅運行", pubint駅運行)

            pubint駅運行 = int新運行
            W600_リモコンボタン凹処理("駅運行")

            W920_設定ファイル出力処理()
        End If

    End Sub


    ''' <summary>
    ''' Toggles the boat race on or off, refused while the whole scene is at scene 3.
    ''' </summary>
    Private Sub cmd競艇_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd競艇.Click

        Dim i, j As Integer

        If pubint全景場面番目 = 3 Then
            Beep()
            Exit Sub
        Else
            ' A value other than 0 or 1 changes nothing, yet the settings are still written.
            Select Case pubint競艇実施
                Case 1          'on
                    pubint競艇実施 = 0          'off
                    W590_リモコンボタン凸処理("競艇", 0)

                Case 0          'off
                    pubint競艇実施 = 1          'on
                    W600_リモコンボタン凹処理("競艇")
            End Select

            W920_設定ファイル出力処理()
        End If

    End Sub

    Private Sub cmd列車速度_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim int速度ボタン, i, j As Integer
        Dim str速度ボタン As String

        str速度ボタン = CType(sender, Button).Name
        ' Two digits are read, so "cmd05速" gives 5 and "cmd10速" gives 10.
        int速度ボタン = Val(Mid(str速度ボタン, 4, 2))
        If int速度ボタン = pubint表示速度ボタン Then
            Beep()
            W690_ＭＳＧ_Ｑｉｎｇ処理("注意情報", "変速できません", "桃", "R")
            Exit Sub
        End If

        ' W550 carries out the speed change; this handler writes no settings itself.
        W550_加減速処理(int速度ボタン)

    End Sub

    ''' <summary>
    ''' Sets road traffic from the percentage buttons.
    ''' </summary>
    Private Sub cmd自動車通行量_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim int台数, intPC, intCOL, i, j As Integer
        Dim str自動車通行量 As String

        str自動車通行量 = CType(sender, Button).Name
        ' Characters 10 to 12 follow "cmd" and the six-character label, so "cmd自動車通行量025pc" gives
        ' 25.
        intPC = Val(Mid(str自動車通行量, 10, 3))
        If intPC = pubint道路交通量 Then
            ' Unlike the other handlers, a repeat only beeps and the same value is applied again.
            Beep()
        End If

        Select Case intPC
            Case 0
                ' At 0 percent each car slot 1 to pubint車走行車Ｍａｘ on both road forms is given the
                ' blank image and its size.
                For i = 1 To pubint車走行車Ｍａｘ
                    frmRoadL.pic車左(i).Image = frmRoadL.pic車左空白.Image
                    frmRoadL.pic車左(i).Width = frmRoadL.pic車左空白.Width
                    frmRoadL.pic車左(i).Height = frmRoadL.pic車左空白.Height

                    frmRoadR.pic車右(i).Image = frmRoadR.pic車右空白.Image
                    frmRoadR.pic車右(i).Width = frmRoadR.pic車右空白.Width
                    frmRoadR.pic車右(i).Height = frmRoadR.pic車右空白.Height
                Next
            Case Else
                W850_自動車運行タイマー制御("on")
        End Select

        W590_リモコンボタン凸処理("道路交通量", pubint道路交通量)

        pubint道路交通量 = intPC
        W600_リモコンボタン凹処理("道路交通量")

        W920_設定ファイル出力処理()

        ' The vehicle timer is stopped only after the buttons and settings are updated.
        If pubint道路交通量 = 0 Then
            W850_自動車運行タイマー制御("off")
        End If

    End Sub

    ''' <summary>
    ''' Chooses Mount Fuji's view: 0 none, 1 near, 2 middle, 3 far.
    ''' </summary>
    Private Sub cmd富士山_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim int富士山, i, j As Integer
        Dim str富士山 As String

        str富士山 = CType(sender, Button).Name
        int富士山 = Val(Mid(str富士山, 4, 1))

        If int富士山 = pubint富士山 Then
            Beep()
            Exit Sub
        End If

        W590_リモコンボタン凸処理("富士山", 0)

        ' CStr turns the number to a string and, with Option Strict Off, it is converted back on
        ' assignment.
        pubint富士山 = CStr(int富士山)
        Select Case int富士山
            Case 0
                frmLandscape.pic富士山.Visible = False
            Case 1
                frmLandscape.pic富士山.Image = frmLandscape.pic富士山近景.Image
                ' Near, middle and far views are placed at Top 0, 20 and 40.
                frmLandscape.pic富士山.Top = 0
                frmLandscape.pic富士山.Visible = True
            Case 2
                frmLandscape.pic富士山.Image = frmLandscape.pic富士山中景.Image
                frmLandscape.pic富士山.Top = 20
                frmLandscape.pic富士山.Visible = True
            Case 3
                frmLandscape.pic富士山.Image = frmLandscape.pic富士山遠景.Image
                frmLandscape.pic富士山.Top = 40
                frmLandscape.pic富士山.Visible = True
        End Select

        W600_リモコンボタン凹処理("富士山")
        W920_設定ファイル出力処理()

    End Sub

    ''' <summary>
    ''' Stops and closes the sounds, removes sound files, saves the settings and ends the program.
    ''' </summary>
    Private Sub cmd終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd終了.Click

        'テンポラリーディレクトリの中のコピーｗavファイルを削除。
        'テンポラリーディレクトリの中のコピーｍidファイルを削除。
        '終了のメソッドを使用する。

        Dim strFilePath, strFileName As String
        Dim i As Integer

        ' Each sound is stopped before it is closed, run sound and BGM alike.
        W710_ＭＣＩオペレーション("stop_run_sound")
        W710_ＭＣＩオペレーション("stop_bgm_sound")
        W710_ＭＣＩオペレーション("close_run_sound")
        W710_ＭＣＩオペレーション("close_bgm_sound")

        'タイマー、フォームの終了と設定ファイルの書き込みをする。

        'ファイルパス名を取得
        For Each strFilePath In System.IO.Directory.GetFiles(Application.StartupPath & "\", "*.wav")
            '.wav ファイルを削除
            System.IO.File.Delete(strFilePath)
        Next

        For Each strFilePath In System.IO.Directory.GetFiles(Application.StartupPath & "\", "*.mid")
            '.mid ファイルを削除
            System.IO.File.Delete(strFilePath)
        Next

        ' Settings are saved last, just before the application closes.
        W920_設定ファイル出力処理()

        ' Application.Exit closes all open forms, frmBGM and the scene forms included.
        Application.Exit()

    End Sub


End Class
