' Timer handlers drive the form's five-line message panel, memory gauge, background-music
' sequencing and a load toggle, sharing state through pub-prefixed variables. The line timer takes
' the head of the message table, scrolls the labels down one row, then starts the character timer.
' That timer types the line out one character per tick and clears the shared busy flag, which lets
' the line timer proceed again. The playback timer and the monitor timer are each one-shot per
' tick and advance pubstrBgm処理状態 step by step, each re-arming the other or itself.
Option Explicit On

Partial Public Class frmRemoCon
    Inherits System.Windows.Forms.Form

    Private Sub timMsg一行処理_Tick(sender As Object, e As EventArgs) Handles timMsg一行処理.Tick
        '========================================================================================
        '　メッセージ処理行　メインサブルーチン
        '========================================================================================
        Dim intW As Integer

        '----------------------------------------------------------------------------------------
        ' １字処理中チェック
        '----------------------------------------------------------------------------------------
        If pubstrTSW_Msg一行処理 = "kick" Then
            pubstrTSW_Msg一行処理 = "on"
        End If
        ' While a line is still being typed out, return with this timer still enabled so the same
        ' check repeats on the next tick; in that case W870 is not called.
        If pubstrTSW_Msg一字処理 = "on" Then
            Exit Sub
        End If
        timMsg一行処理.Enabled = False

        '----------------------------------------------------------------------------------------
        ' メッセージが設定されているかチェック
        '----------------------------------------------------------------------------------------
        If pubstrMSG(0) = "" Then
        ElseIf pubstrMSG(0) <> "" Then
            '----------------------------------------------------------------------------------------
            ' メッセージを更新する
            '----------------------------------------------------------------------------------------
            For intW = 4 To 1 Step -1
                ' Copy from index 4 down to 1 so each row takes the one above it before it is
                ' overwritten; looping upward would copy row 0 into every row.
                lblMsgLine(intW).Font = lblMsgLine(intW - 1).Font
                lblMsgLine(intW).ForeColor = lblMsgLine(intW - 1).ForeColor
                lblMsgLine(intW).Text = lblMsgLine(intW - 1).Text
            Next intW
            lblMsgLine(0).Text = ""
            ' A color name outside these eight leaves label 0 with the color it had before, which
            ' was also just copied to row 1; the font Select below behaves the same way for styles
            ' other than R, B and I.
            Select Case pubstrColor(0)
                Case "黒"
                    lblMsgLine(0).ForeColor = Color.Black
                Case "赤"
                    lblMsgLine(0).ForeColor = Color.Red
                Case "桃"
                    lblMsgLine(0).ForeColor = Color.Magenta
                Case "茶"
                    lblMsgLine(0).ForeColor = Color.SaddleBrown
                Case "黄"
                    lblMsgLine(0).ForeColor = Color.Yellow
                Case "橙"
                    lblMsgLine(0).ForeColor = Color.Orange
                Case "青"
                    lblMsgLine(0).ForeColor = Color.Blue
                Case "緑"
                    lblMsgLine(0).ForeColor = Color.Green
            End Select

            Select Case pubstrStyle(0)
                Case "R"
                    lblMsgLine(0).Font = New System.Drawing.Font("MS UI Gothic", 9, FontStyle.Regular)
                Case "B"
                    lblMsgLine(0).Font = New System.Drawing.Font("MS UI Gothic", 9, FontStyle.Bold)
                Case "I"
                    lblMsgLine(0).Font = New System.Drawing.Font("MS UI Gothic", 9, FontStyle.Italic)
            End Select

            '----------------------------------------------------------------------------------------
            ' 表示メッセージの初期処理
            '----------------------------------------------------------------------------------------
            pubstrMsgLine = pubstrMSG(0)
            ' pubstrMSG(0) is non-empty here, so the length is at least 1 and the character timer
            ' always reaches its stop condition.
            publenMsgLine = Len(pubstrMsgLine)
            pubintMsgCol = 0
            '----------------------------------------------------------------------------------------
            ' 一字処理パラメータ設定＆処理起動
            '----------------------------------------------------------------------------------------
            pubstrTSW_Msg一字処理 = "on"
            ' The character timer runs while this handler continues, so the table shift below
            ' happens while the new line is already being typed.
            timMsg一字処理.Enabled = True

            ' Waits for the table status to become empty and then claims it as 繰上中, so this shift
            ' and the table-adding code do not touch the arrays at the same time. Only an empty
            ' status ends the loop; 追加中 or any other value keeps it spinning.
            Do
                If pubstrMsgTblStatus = "追加中" Then
                ElseIf pubstrMsgTblStatus = "" Then
                    pubstrMsgTblStatus = "繰上中"   'ステータス更新：メッセージテーブル繰上中
                    Exit Do
                End If
            Loop
            If pubstrMsgTblStatus = "繰上中" Then
                pubstrMSG(0) = ""
                ' A single pass moves the whole table up by one: with slot 0 cleared and A, B in
                ' slots 1 and 2, step 0 moves A into 0, then step 1 finds slot 1 empty and moves B
                ' into it. Indexes 0 through 30 are read. Empty slots in the middle of the table
                ' are closed the same way.
                For intW = 0 To 29
                    If pubstrMSG(intW) = "" Then
                        pubstrMSG(intW) = pubstrMSG(intW + 1)
                        pubstrColor(intW) = pubstrColor(intW + 1)
                        pubstrStyle(intW) = pubstrStyle(intW + 1)
                        pubstrMSG(intW + 1) = ""
                        pubstrColor(intW + 1) = ""
                        pubstrStyle(intW + 1) = ""
                    End If
                Next
                pubstrMsgTblStatus = ""
            End If
            '----------------------------------------------------------------------------------------
        End If
        ' Reached both when no message is waiting and after a line has been started.
        W870_Msg一行処理タイマー制御("on")
    End Sub

    Private Sub timMsg一字処理_Tick(sender As Object, e As EventArgs) Handles timMsg一字処理.Tick
        '========================================================================================
        '　メッセージ処理一字　メインサブルーチン
        '
        '========================================================================================
        '----------------------------------------------------------------------------------------
        ' 表示済文字数カウンタを更新→メッセージラベルに表示済文字を追加
        '----------------------------------------------------------------------------------------
        pubintMsgCol = pubintMsgCol + 1
        ' Mid is 1-based, and the counter was 0 before the increment, so the first tick adds the
        ' first character. For "ABC", successive ticks show "A", "AB", then "ABC", and the timer
        ' stops at 3.
        lblMsgLine(0).Text = lblMsgLine(0).Text & Mid(pubstrMsgLine, pubintMsgCol, 1)
        '----------------------------------------------------------------------------------------
        ' 表示済文字数 > メッセージ行文字数　なら終了
        '----------------------------------------------------------------------------------------
        If pubintMsgCol >= publenMsgLine Then
            '----------------------------------------------------------------------------------------
            ' 一字処理パラメータ設定
            '----------------------------------------------------------------------------------------
            pubstrTSW_Msg一字処理 = "off"
            timMsg一字処理.Enabled = False
            '----------------------------------------------------------------------------------------
        End If
    End Sub

    Private Sub timパフォーマンス_Tick(sender As Object, e As EventArgs) Handles timパフォーマンス.Tick
        '----------------------------------------------------------------------------------------
        ' 利用可メモリ、使用中メモリ、Chart表示更新
        '----------------------------------------------------------------------------------------
        Dim lng利用可メモリ As Integer
        Dim lng計測対象メモリ As Integer
        Dim lng利用可メモリPer As Integer
        ' Dividing gives a Double, and assigning it to an Integer rounds it. The total on the next
        ' line uses a divisor of 1024000, not 1024.
        lng利用可メモリ = PerCnts(0).NextValue / 1024    'メモリー空き容量 → KByte
        lng計測対象メモリ = My.Computer.Info.TotalPhysicalMemory / 1024000    '物理メモリサイズ byte → KByte

        ' The percentage is rounded to an Integer and sets the bar height. For example, 4,000,000
        ' out of 8,000,000 gives 50, so the bar is 125 - 50 = 75 high.
        lng利用可メモリPer = lng利用可メモリ * 100 / lng計測対象メモリ   '計測対象メモリに対する利用可メモリの％を算出
        pic利用可メモリ.Height = 125 - lng利用可メモリPer

        lbl利用可メモリ.Text = lng利用可メモリ
        ' The used figure is the total minus the available figure, both in the units computed
        ' above.
        lbl使用中メモリ.Text = lng計測対象メモリ - lng利用可メモリ
    End Sub

    '========================================================================================
    'BGMタイマー処理
    '========================================================================================
    Private Sub timBgm再生_Tick(sender As Object, e As EventArgs) Handles timBgm再生.Tick
        '----------------------------------------------------------------------------------------
        ' 歌曲決定→０秒後再生処理（アプリタスクから再生処理を起動後、イベント毎に本処理が起動する）
        '----------------------------------------------------------------------------------------
        timBgm再生.Enabled = False

        ' 歌曲決定 starts playback through W710 before it begins timing. 再生再開 only restarts timing.
        ' Both then hand over to the monitor after 100 ms. Any other state marks playback as none,
        ' and no timer is re-armed.
        Select Case pubstrBgm処理状態
            Case "②歌曲決定"
                W710_ＭＣＩオペレーション("play_bgm_sound")
                pubstrBgm処理状態 = "③再生開始"

                pubstrBgm再生開始時刻 = Now    '再生開始時刻退避
                timBgm監視.Interval = 100
                timBgm監視.Enabled = True

                '----------------------------------------------------------------------------------------
                ' 再生再開→０秒後再生処理（アプリタスクから再生処理を起動後、イベント毎に本処理が起動する）
                '----------------------------------------------------------------------------------------
            Case "⑥再生再開"
                pubstrBgm処理状態 = "③再生開始"
                pubstrBgm再生開始時刻 = Now    '再生開始時刻退避
                timBgm監視.Interval = 100
                timBgm監視.Enabled = True
            Case Else
                pubstrBgm処理状態 = "○再生なし"
        End Select
    End Sub

    '========================================================================================
    'BGM再生管理-----------------------------------------------------------------------------
    Private Sub timBgm監視_Tick(sender As Object, e As EventArgs) Handles timBgm監視.Tick
        '----------------------------------------------------------------------------------------
        ' 再生開始（再生処理起動は、アプリタスク or タイマー0秒後処理に依る）
        '----------------------------------------------------------------------------------------
        timBgm監視.Enabled = False

        ' Each tick disables the timer first, so it fires again only when a branch below
        ' re-enables it. A state other than these two leaves the chain stopped.
        Select Case pubstrBgm処理状態
            Case "③再生開始"
                pubstrBgm処理状態 = "④再生実行"
                Select Case pubstrBgm曲Gr
                    Case "kob"
                        ' For the kob group, the interval is raised to at least 1100 so that
                        ' subtracting 1000 leaves at least 100 ms. For example, 5000 becomes 4000,
                        ' and 800 becomes 1100 and then 100.
                        If publngBgmInterval < 1100 Then
                            publngBgmInterval = 1100
                        End If
                        timBgm監視.Interval = publngBgmInterval - 1000
                    Case Else
                        timBgm監視.Interval = publngBgmInterval
                End Select
                timBgm監視.Enabled = True

                '----------------------------------------------------------------------------------------
                ' 次回再生の設定
                '----------------------------------------------------------------------------------------
            Case "④再生実行"
                ' 再生終了 is always overwritten by one of the two branches below before W700 runs.
                ' Only the kob branch reloads the interval, from the current song number's entry
                ' in publngBgmTime.
                pubstrBgm処理状態 = "⑦再生終了"
                Select Case pubstrBgm曲Gr
                    Case "kob"    '８秒幕間同一楽曲再生
                        pubstrBgm処理状態 = "⑧同曲再生"
                        publngBgmInterval = publngBgmTime(pubintBgm歌曲番号)
                    Case Else
                        pubstrBgm処理状態 = "⑧次曲再生"
                End Select
                publngBgm再生済時間 = 0
                ' The played-time counter is reset before W700 decides the next song, which uses
                ' the current song number.
                W700_ＢＧＭ再生歌曲決定処理(pubintBgm歌曲番号)
        End Select
    End Sub

    Private Sub cmd負荷_開放_Click(sender As Object, e As EventArgs) Handles cmd負荷_開放.Click
        ' The button caption holds the toggle state. 負荷 starts the timer and switches the caption
        ' to 開放, and a second click reverses both.
        If cmd負荷_開放.Text = "負荷" Then
            cmd負荷_開放.Text = "開放"
            tim負荷_開放.Enabled = True
        Else
            cmd負荷_開放.Text = "負荷"
            tim負荷_開放.Enabled = False
        End If
    End Sub

    Private Sub tim負荷_開放_Tick(sender As Object, e As EventArgs) Handles tim負荷_開放.Tick
        ' Each tick passes 5000 to W990 for as long as the toggle is on.
        W990_スリープ処理(5000)
    End Sub
End Class
