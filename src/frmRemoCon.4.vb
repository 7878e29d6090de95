' Handles the event handlers of the remote-control panel form, which reads and writes shared pub*
' globals and drives the frmTrain, frmBoat and frmBGM forms. The yellow, red and blue signal
' buttons update pubstr信号色, show the matching lamp picture and pass a target speed to W550_加減速処理;
' pubstr旧青信号速度 is saved whenever a signal leaves blue, so a later blue press can restore that
' speed. The sound, BGM and topmost toggles flip a 0/1 flag and an indicator colour, then save
' settings through W920_設定ファイル出力処理. Dragging needs MouseDown to store the grab point in
' pubpoi_MousePoint before MouseMove uses it, and MouseUp saves the panel position. The remaining
' handlers restart the program, pause timers, time an efficiency run, set effect-sound volume from
' a lever and reorder or focus controls on the other forms.
Partial Public Class frmRemoCon
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Yes calls Application.Restart, which ends this run; No unchecks the box, which raises this
    ''' event again, and the Checked test then skips a second prompt.
    ''' </summary>
    Private Sub chkRestart_CheckedChanged(sender As Object, e As EventArgs) Handles chkRestart.CheckedChanged
        If chkRestart.Checked Then
            Dim r = MsgBox("再実行します。よろしいですか？", vbYesNo, "Locomo70")
            Select Case r
                Case MsgBoxResult.Yes
                    Application.Restart()

                Case MsgBoxResult.No
                    chkRestart.Checked = False

            End Select
        End If
    End Sub


    ''' <summary>
    ''' Yes deletes the settings file under the startup folder and then restarts; No unchecks the
    ''' box.
    ''' </summary>
    Private Sub chkNewStart_CheckedChanged(sender As Object, e As EventArgs) Handles chkNewStart.CheckedChanged
        ' Unchecking, including the reset at the No branch, raises this event too, so this exit
        ' keeps the prompt from showing twice.
        If chkNewStart.Checked = False Then Exit Sub

        Dim r As MsgBoxResult
        Dim str起動Ｆ名 As String

        r = MsgBox("初期(インストール時の)状態に戻して再実行します。よろしいですか？", vbYesNo, "Locomo70")
        Select Case r
            Case MsgBoxResult.Yes
                ' The path is a plain concatenation, so pubstr設定Ｆ名 has to supply any separator it
                ' needs after StartupPath.
                str起動Ｆ名 = Application.StartupPath & pubstr設定Ｆ名
                ' Kill raises an error when no file matches, so it runs only when the file exists.
                If (System.IO.File.Exists(str起動Ｆ名) = True) Then
                    Kill(str起動Ｆ名)
                End If
                Application.Restart()

            Case MsgBoxResult.No
                chkNewStart.Checked = False

        End Select

    End Sub


    Private Sub cmd最小化_Click(sender As Object, e As System.EventArgs) Handles cmd最小化.Click

        Me.WindowState = FormWindowState.Minimized

    End Sub


    ''' <summary>
    ''' Each timer group whose pub*TSW flag is "on" is told to pause before the vehicle-composition
    ''' form opens; the flags are only read here, so they still record which groups were paused.
    ''' </summary>
    Private Sub cmd車両編成_Click(sender As Object, e As System.EventArgs) Handles cmd車両編成.Click

        If pubstrTSW_列車運行 = "on" Then W810_列車運行タイマー制御("pause")
        If pubstrTSW_列車走行音 = "on" Then W820_列車走行音タイマー制御("pause")
        If pubstrTSW_列車鉄橋音 = "on" Then W830_列車鉄橋音タイマー制御("pause")
        If pubstrTSW_列車踏切音 = "on" Then W840_列車踏切音タイマー制御("pause")
        If pubstrTSW_自動車運行 = "on" Then W850_自動車運行タイマー制御("pause")
        If pubstrTSW_Msg一行処理 = "on" Then W870_Msg一行処理タイマー制御("pause")
        If pubstrTSW_列車速度計 = "on" Then W880_速度計タイマー制御("pause")
        frmSyaryoHensei.Show()

    End Sub


    ''' <summary>
    ''' Refuses at speeds of 1 or less, does nothing if already yellow, and otherwise slows to 70%
    ''' of the current speed, cut down to a whole number, e.g. 85 gives Int(59.5) = 59.
    ''' </summary>
    Private Sub cmd黄信号_Click(sender As Object, e As System.EventArgs) Handles cmd黄信号.Click

        If pubsin運行速度 <= 1 Then
            W690_ＭＳＧ_Ｑｉｎｇ処理("注意情報", "最低速のため黄信号に変更できません", "桃", "R")
            Exit Sub
        End If

        If pubstr信号色 = "黄" Then Exit Sub

        If pubstr信号色 = "青" Then
            ' Speed is remembered only when leaving blue, so going red then yellow keeps the
            ' earlier blue speed for the blue button to restore.
            pubstr旧青信号速度 = pubsin運行速度
        End If

        W590_リモコンボタン凸処理("列車信号", 0)
        ' Lamps are separate pictures; bringing one to the front is what shows it.
        frmTrain.pic信号機_黄.BringToFront()
        pubstr信号色 = "黄"

        '信号制御Ｓｗ
        pubstr列車制御ＳＷ = "フリー"

        W690_ＭＳＧ_Ｑｉｎｇ処理("制限情報", "黄信号指示", "赤", "R")

        '  列車制御ボタンの押しボタン消去
        W600_リモコンボタン凹処理("列車信号")

        '速度減
        W550_加減速処理(Int(pubsin運行速度 * 0.7))


    End Sub


    ''' <summary>
    ''' Stops the train by passing 0 to W550_加減速処理 and records the last blue speed when coming from
    ''' blue.
    ''' </summary>
    Private Sub cmd赤信号_Click(sender As System.Object, e As System.EventArgs) Handles cmd赤信号.Click

        If pubstr信号色 = "赤" Then Exit Sub

        If pubstr信号色 = "青" Then
            pubstr旧青信号速度 = pubsin運行速度
        End If

        W590_リモコンボタン凸処理("列車信号", 0)
        frmTrain.pic信号機_赤.BringToFront()
        pubstr信号色 = "赤"

        '信号制御Ｓｗ
        pubstr列車制御ＳＷ = "フリー"

        W690_ＭＳＧ_Ｑｉｎｇ処理("制限情報", "赤信号指示", "赤", "R")

        '  列車制御ボタンの押しボタン消去
        W600_リモコンボタン凹処理("列車信号")

        ' The yellow button is shifted 2 pixels below its row and disabled along with red, so only
        ' blue can change the signal next; the blue handler puts Top back.
        cmd黄信号.Top = pubintリモコン３行 + 2
        cmd黄信号.Enabled = False
        cmd赤信号.Enabled = False

        '速度減
        W550_加減速処理(0)

    End Sub


    ''' <summary>
    ''' The previous colour is saved first because pubstr信号色 is overwritten further down and the
    ''' manual branch needs the old value.
    ''' </summary>
    Private Sub cmd青信号_Click(sender As System.Object, e As System.EventArgs) Handles cmd青信号.Click

        pubstr旧信号色 = pubstr信号色

        ' Blue while already blue exits only when moving, so pressing blue at a standstill still
        ' runs the start-up sequence.
        If pubstr信号色 = "青" AndAlso pubsin運行速度 <> 0 Then Exit Sub

        cmd黄信号.Enabled = True

        W590_リモコンボタン凸処理("列車信号", 0)
        cmd黄信号.Top = pubintリモコン３行
        frmTrain.pic信号機_青.BringToFront()
        pubstr信号色 = "青"

        '信号制御Ｓｗ
        pubstr列車制御ＳＷ = "フリー"

        W600_リモコンボタン凹処理("列車信号")

        ' Manual mode chooses the new speed from the old colour: red gives 1 and yellow gives the
        ' saved blue speed; coming from blue matches neither case, so the speed is left alone.
        Select Case pubstr_列車運転モード
            Case "手動"
                cmd青信号.Enabled = False

                If pubint効果音再生 = 1 Then
                    W650_警笛_短音_効果音再生処理()
                End If


                Select Case pubstr旧信号色
                    Case "赤"
                        '信号赤から青(0 km/h ⇒ 1 km/h)
                        W550_加減速処理(1)

                    Case "黄"
                        '信号黄から青(現速度 ⇒ 青信号速度)
                        W550_加減速処理(pubstr旧青信号速度)

                End Select

                W690_ＭＳＧ_Ｑｉｎｇ処理("解除情報", "青信号指示", "青", "R")
                W690_ＭＳＧ_Ｑｉｎｇ処理("指差喚呼", "発車！", "茶", "B")
                W690_ＭＳＧ_Ｑｉｎｇ処理("注意情報", "予定速度を指示して下さい", "桃", "R")

            ' Automatic mode disables all three signal buttons and moves to the station-entry
            ' speed whatever the old colour was.
            Case "自動"

                cmd青信号.Enabled = False
                cmd黄信号.Enabled = False
                cmd赤信号.Enabled = False

                Me.lbl制限_列車信号.Visible = True

                '停車場進入速度
                W550_加減速処理(pubint駅進入時速度)

                W690_ＭＳＧ_Ｑｉｎｇ処理("指差喚呼", "発車！", "茶", "B")

        End Select


    End Sub


    ''' <summary>
    ''' The button is disabled even when sound is off; only the effect-sound toggle turns it back
    ''' on. Select Case True runs the first checked radio button, and nothing plays if neither is
    ''' checked.
    ''' </summary>
    Private Sub cmd汽笛_Click(sender As System.Object, e As System.EventArgs) Handles cmd汽笛.Click

        cmd汽笛.Enabled = False

        Select Case True
            Case rad汽笛_短音.Checked
                If pubint効果音再生 = 1 Then
                    W650_警笛_短音_効果音再生処理()
                End If
            Case rad汽笛_長音.Checked
                If pubint効果音再生 = 1 Then
                    W660_警笛_長音_効果音再生処理()
                End If
        End Select

    End Sub


    ''' <summary>
    ''' Switches between normal and topmost window order, applies it through W540_フォームＺ位置設定処理 and
    ''' saves the choice.
    ''' </summary>
    Private Sub cmd最前面_Click(sender As System.Object, e As System.EventArgs) Handles cmd最前面.Click
        '--- 表示順Ｚ位置（0: なし (黒) ／ 1: 最上位 (緑)） ---
        If pubint表示位置 = 1 Then
            Me.pic最前面.BackColor = Color.Black
            pubint表示位置 = 0
            W540_フォームＺ位置設定処理()
        Else
            Me.pic最前面.BackColor = Color.Lime
            pubint表示位置 = 1
            W540_フォームＺ位置設定処理()
        End If

        W920_設定ファイル出力処理()

    End Sub


    Private Sub cmdOpen_Click(sender As System.Object, e As System.EventArgs) Handles cmdOpen.Click

        ' Only the direction flag and the timer are set here; the opening and closing is left to
        ' the ticks of timリモコン開閉.
        pubstrリモコン開閉 = "open"
        cmdOpen.Enabled = False
        timリモコン開閉.Enabled = True

    End Sub


    Private Sub cmdClose_Click(sender As System.Object, e As System.EventArgs) Handles cmdClose.Click

        pubstrリモコン開閉 = "close"
        cmdClose.Enabled = False
        timリモコン開閉.Enabled = True

    End Sub


    ''' <summary>
    ''' Stores the start time that the end handler subtracts from.
    ''' </summary>
    Private Sub cmd効率テスト開始_Click(sender As System.Object, e As System.EventArgs) Handles cmd効率テスト開始.Click

        pubstr効率_状態 = "Process"
        pubstr効率_開始時刻 = Now


    End Sub


    Private Sub cmd効率テスト終了_Click(sender As Object, e As System.EventArgs) Handles cmd効率テスト終了.Click

        pubstr効率_終了時刻 = Now
        ' DateDiff with "s" gives whole seconds, which are then split across the entry and exit
        ' counts, e.g. 120 s and 40 entries give 3.0 s each; since / is floating-point division, a
        ' zero count gives Infinity, not an error.
        publng効率_経過秒数 = DateDiff("s", pubstr効率_開始時刻, pubstr効率_終了時刻, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        pubsin効率_入口での１タイム当たり平均処理秒数 = publng効率_経過秒数 / pubint効率_入口cnt
        pubsin効率_出口での１タイム当たり平均処理秒数 = publng効率_経過秒数 / pubint効率_出口cnt
        pubintインターバル = pubintインターバル
        pubstr効率_状態 = "Terminate"

    End Sub


    ''' <summary>
    ''' The song number is read from the last two characters of the combo text, e.g. text ending in
    ''' "07" gives 7, and text without trailing digits gives 0.
    ''' </summary>
    Private Sub cmbBgm_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbBgm.SelectedIndexChanged

        Dim sin再生歌曲 As Integer

        sin再生歌曲 = Val(Microsoft.VisualBasic.Right(cmbBgm.Text, 2))
        pubstrBgm処理状態 = "①歌曲選択"

        W700_ＢＧＭ再生歌曲決定処理(sin再生歌曲)

        ' Clearing ActiveControl takes focus off the combo box, so later wheel or arrow input
        ' cannot change the selection.
        Me.ActiveControl = Nothing

    End Sub


    ''' <summary>
    ''' Turning sound off stops all three sound timers; turning it on always starts the running
    ''' sound but restarts the bridge and crossing sounds only when their scene or lamp is active.
    ''' The new state is saved in every case.
    ''' </summary>
    Private Sub cmd効果音_Click(sender As Object, e As System.EventArgs) Handles cmd効果音.Click

        If pubint効果音再生 = 1 Then
            Me.pic効果音.BackColor = Color.Black
            pubint効果音再生 = 0

            cmd汽笛.Enabled = False

            W820_列車走行音タイマー制御("off")
            W830_列車鉄橋音タイマー制御("off")
            W840_列車踏切音タイマー制御("off")

        Else
            Me.pic効果音.BackColor = Color.Lime
            pubint効果音再生 = 1

            cmd汽笛.Enabled = True

            W820_列車走行音タイマー制御("on")

            ' Bridge sound is tied to scene number 3 only.
            If pubint全景場面番目 = 3 Then
                W830_列車鉄橋音タイマー制御("on")
            End If

            ' Crossing sound resumes only while the crossing lamp timer on frmTrain is running.
            If frmTrain.tim踏切信号灯.Enabled = True Then
                W840_列車踏切音タイマー制御("on")
            End If

        End If

        W920_設定ファイル出力処理()

    End Sub


    ''' <summary>
    ''' Off minimizes the BGM window and, if a song is playing, pauses it and records how much is
    ''' left; on restores the window and either resumes a paused song or replays the current song
    ''' number.
    ''' </summary>
    Private Sub cmdＢＧＭ_Click(sender As Object, e As System.EventArgs) Handles cmdＢＧＭ.Click

        If pubintＢＧＭ再生 = 1 Then
            Me.picＢＧＭ.BackColor = Color.Black
            pubintＢＧＭ再生 = 0

            '■全景窓が通常表示なら転移
            If frmBGM.WindowState = FormWindowState.Normal Then
                frmBGM.WindowState = FormWindowState.Minimized
            End If

            If pubstrBgm処理状態 = "④再生実行" Then
                ' Played time grows by whole elapsed seconds times 1000, e.g. a 90 s play adds
                ' 90000 ms, and a 240000 ms song that started at 0 then has 150000 ms left.
                W710_ＭＣＩオペレーション("pause_bgm_sound")
                '休止時刻登録
                pubstrBgm再生休止時刻 = Now

                '前回再生済時間の更新（ｓ単位）
                publngBgm再生済時間 = publngBgm再生済時間 + (DateDiff("s", pubstrBgm再生開始時刻, pubstrBgm再生休止時刻, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) * 1000)
                '前回再生残り時間の更新（ｍｓ単位）
                publngBgm再生残時間 = publngBgmTime(pubintBgm歌曲番号) - publngBgm再生済時間
                pubstrBgm処理状態 = "⑤再生休止"
            End If

        Else
            Me.picＢＧＭ.BackColor = Color.Lime
            pubintＢＧＭ再生 = 1

            '■全景窓が最小表示なら転移
            If frmBGM.WindowState = FormWindowState.Minimized Then
                frmBGM.WindowState = FormWindowState.Normal
            End If

            ' Only the paused state resumes where it stopped; any other state replays the current
            ' song through W700_ＢＧＭ再生歌曲決定処理.
            If pubstrBgm処理状態 = "⑤再生休止" Then
                W710_ＭＣＩオペレーション("resume_bgm_sound")

                '再生処理済処理状態更新

                pubstrBgm処理状態 = "⑥再生再開"

                '■ＢＧＭ再生タイマＯＮ
                timBgm再生.Enabled = True

            Else

                ' Song number 0 means no song has been chosen, so nothing is started.
                If pubintBgm歌曲番号 > 0 Then
                    W700_ＢＧＭ再生歌曲決定処理(pubintBgm歌曲番号)
                End If

            End If

        End If

        '--- 設定ファイル出力処理
        W920_設定ファイル出力処理()

    End Sub


    ''' <summary>
    ''' Each MouseDown handler stores the grab point relative to the pressed control; the matching
    ''' MouseMove handler measures movement from it.
    ''' </summary>
    Private Sub lblドラッグ_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        pubpoi_MousePoint = New Point(e.X, e.Y)
    End Sub

    Private Sub picドラッグ_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        pubpoi_MousePoint = New Point(e.X, e.Y)
    End Sub

    Private Sub panバードアイ_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles panバードアイ.MouseDown
        pubpoi_MousePoint = New Point(e.X, e.Y)
    End Sub

    Private Sub pic効果音量レバー_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic効果音量レバー.MouseDown
        pubpoi_MousePoint = New Point(e.X, e.Y)
    End Sub

    ''' <summary>
    ''' Hand icons and cursors are created once, on first use, and reused by every drag handler.
    ''' </summary>
    Private ico手ぱー As Icon
    Private ico手ぐー As Icon
    Private cur手ぱー As System.Windows.Forms.Cursor
    Private cur手ぐー As System.Windows.Forms.Cursor

    Private Sub P手カーソル準備()
        ' Only cur手ぱー is tested because both pairs are always created together.
        If cur手ぱー Is Nothing Then
            ico手ぱー = My.Resources.手ぱー03 : cur手ぱー = New System.Windows.Forms.Cursor(ico手ぱー.Handle)
            ico手ぐー = My.Resources.手ぐー03 : cur手ぐー = New System.Windows.Forms.Cursor(ico手ぐー.Handle)
        End If
    End Sub

    ''' <summary>
    ''' Shows the open hand and, while the left button is down (other buttons may be pressed too),
    ''' shows the closed hand and moves the form. The offset from the grab point is the distance
    ''' moved: a grab at (10,5) and an event at (14,3) shift the form by +4 and −2.
    ''' </summary>
    Private Sub lblドラッグ_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)

        'マウスカーソル変更
        P手カーソル準備()
        System.Windows.Forms.Cursor.Current = cur手ぱー

        '// マウスボタンが左だけ押されている
        If (e.Button And System.Windows.Forms.MouseButtons.Left) = _
            System.Windows.Forms.MouseButtons.Left Then
            System.Windows.Forms.Cursor.Current = cur手ぐー

            '// フォームを移動する
            Me.Location = New System.Drawing.Point( _
                Me.Location.X + e.X - pubpoi_MousePoint.X, _
                Me.Location.Y + e.Y - pubpoi_MousePoint.Y)

        End If

    End Sub


    ''' <summary>
    ''' Saves the final panel position to the shared globals and writes it to the settings file.
    ''' </summary>
    Private Sub lblドラッグ_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)

        pubint指令パネルＸ = Me.Left
        pubint指令パネルＹ = Me.Top

        W920_設定ファイル出力処理()

    End Sub


    ''' <summary>
    ''' Same dragging as lblドラッグ_MouseMove, but for the bird's-eye panel.
    ''' </summary>
    Private Sub panバードアイ_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles panバードアイ.MouseMove

        'マウスカーソル変更
        P手カーソル準備()
        System.Windows.Forms.Cursor.Current = cur手ぱー

        '// マウスボタンが左だけ押されている
        If (e.Button And System.Windows.Forms.MouseButtons.Left) = _
            System.Windows.Forms.MouseButtons.Left Then
            System.Windows.Forms.Cursor.Current = cur手ぐー

            '// フォームを移動する
            Me.Location = New System.Drawing.Point( _
                Me.Location.X + e.X - pubpoi_MousePoint.X, _
                Me.Location.Y + e.Y - pubpoi_MousePoint.Y)

        End If

    End Sub


    ''' <summary>
    ''' Same saving of the panel position as lblドラッグ_MouseUp.
    ''' </summary>
    Private Sub panバードアイ_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles panバードアイ.MouseUp

        pubint指令パネルＸ = Me.Left
        pubint指令パネルＹ = Me.Top

        W920_設定ファイル出力処理()

    End Sub


    ''' <summary>
    ''' Same dragging as lblドラッグ_MouseMove.
    ''' </summary>
    Private Sub picドラッグ_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        '■picホイール専用左ボタンドラッグ（lbl、picは頭文字で選択）
        'マウスカーソル変更
        P手カーソル準備()
        System.Windows.Forms.Cursor.Current = cur手ぱー

        '// マウスボタンが左だけ押されている
        If (e.Button And System.Windows.Forms.MouseButtons.Left) = _
            System.Windows.Forms.MouseButtons.Left Then
            System.Windows.Forms.Cursor.Current = cur手ぐー

            '// フォームを移動する
            Me.Location = New System.Drawing.Point( _
                Me.Location.X + e.X - pubpoi_MousePoint.X, _
                Me.Location.Y + e.Y - pubpoi_MousePoint.Y)

        End If

    End Sub


    ''' <summary>
    ''' Same saving of the panel position as lblドラッグ_MouseUp.
    ''' </summary>
    Private Sub picドラッグ_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)

        pubint指令パネルＸ = Me.Left
        pubint指令パネルＹ = Me.Top

        W920_設定ファイル出力処理()

    End Sub


    ''' <summary>
    ''' The lever's Y is clamped to 101–184. The top stop gives volume 100, the bottom stop gives 0,
    ''' and a value between gives (184 − Y) × 1.2, rounded into the Integer, e.g. Y = 142 gives
    ''' 50.4, stored as 50.
    ''' </summary>
    Private Sub pic効果音量レバー_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pic効果音量レバー.MouseMove

        Dim int_Y As Integer
        Dim int接点0 As Integer = 101
        Dim int接点100 As Integer = 184
        Dim sin改良係数 As Single = 1.2

        If (e.Button And System.Windows.Forms.MouseButtons.Left) = _
                   System.Windows.Forms.MouseButtons.Left Then

            int_Y = pic効果音量レバー.Location.Y + e.Y - pubpoi_MousePoint.Y

            Select Case int_Y
                Case Is < int接点0
                    int_Y = int接点0
                Case Is > int接点100
                    int_Y = int接点100
            End Select

            pic効果音量レバー.Location = New System.Drawing.Point(pic効果音量レバー.Location.X, int_Y)

            Select Case int_Y
                Case int接点0
                    pubint音量係数 = 100
                Case int接点100
                    pubint音量係数 = 0
                Case Else
                    pubint音量係数 = (int接点100 - int_Y) * sin改良係数
            End Select


        End If

    End Sub

    ''' <summary>
    ''' The click's Y within the guide is added to the top stop, e.g. e.Y = 30 puts the lever at 131
    ''' and gives (184 − 131) × 1.2 = 63.6, stored as 64; e.Y = 0 gives 100.
    ''' </summary>
    Private Sub pic効果音量ガイド_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pic効果音量ガイド.MouseClick

        Dim tmp_Y As Integer
        Dim int接点0 As Integer = 101
        Dim int接点100 As Integer = 184
        Dim sin改良係数 As Single = 1.2

        tmp_Y = int接点0 + e.Y
        Select Case tmp_Y
            Case Is <= int接点0
                pubint音量係数 = 100
                Me.pic効果音量レバー.Top = int接点0
            Case Is >= int接点100
                pubint音量係数 = 0
                Me.pic効果音量レバー.Top = int接点100
            Case Else
                pubint音量係数 = (int接点100 - tmp_Y) * sin改良係数
                Me.pic効果音量レバー.Top = tmp_Y
        End Select


    End Sub


    ''' <summary>
    ''' BringToFront moves each control to the front of its own parent's order. The loop runs 6 down
    ''' to 0, so index 0 ends frontmost, and within each index the wake picture ends in front of
    ''' both hull pictures.
    ''' </summary>
    Private Sub Test_P140a_Click(sender As System.Object, e As System.EventArgs) Handles Test_T140a.Click


        frmTrain.pan鉄橋Ａ.BringToFront()

        Dim int走行号艇通番 As Integer

        For int走行号艇通番 = 6 To 0 Step -1
            frmBoat.pic走行号艇上(int走行号艇通番).BringToFront()
            frmBoat.pic走行号艇下(int走行号艇通番).BringToFront()
            frmBoat.pic走行航跡(int走行号艇通番).BringToFront()
        Next

    End Sub

    ''' <summary>
    ''' Same boat reordering as Test_P140a_Click, with the bridge panel moved last instead of first.
    ''' </summary>
    Private Sub Test_P140b_Click(sender As System.Object, e As System.EventArgs) Handles Test_P140b.Click

        Dim int走行号艇通番 As Integer

        For int走行号艇通番 = 6 To 0 Step -1
            frmBoat.pic走行号艇上(int走行号艇通番).BringToFront()
            frmBoat.pic走行号艇下(int走行号艇通番).BringToFront()
            frmBoat.pic走行航跡(int走行号艇通番).BringToFront()
        Next

        frmTrain.pan鉄橋Ａ.BringToFront()

    End Sub


    ''' <summary>
    ''' Activates both forms and makes them topmost; the form activated last, here frmBoat, is the
    ''' active window.
    ''' </summary>
    Private Sub Test_W540a_Click(sender As System.Object, e As System.EventArgs) Handles Test_W540a.Click

        frmTrain.Activate()
        frmTrain.TopMost = True

        frmBoat.Activate()
        frmBoat.TopMost = True

    End Sub

    ''' <summary>
    ''' Same as Test_W540a_Click in the opposite order, so frmTrain ends active.
    ''' </summary>
    Private Sub Test_W540b_Click(sender As System.Object, e As System.EventArgs) Handles Test_W540b.Click

        frmBoat.Activate()
        frmBoat.TopMost = True

        frmTrain.Activate()
        frmTrain.TopMost = True

    End Sub


    ''' <summary>
    ''' Calls Focus on the bridge and sea pictures, then on the boat pictures for indexes 1 to 6;
    ''' unlike the BringToFront tests, index 0 is not included.
    ''' </summary>
    Private Sub Test_W720a_Click(sender As System.Object, e As System.EventArgs) Handles Test_W720a.Click

        frmTrain.pic鉄橋Ａ左.Focus()

        frmTrain.pic鉄橋Ａ海面00.Focus()
        frmTrain.pic鉄橋Ａ海面01.Focus()
        frmTrain.pic鉄橋Ａ海面02.Focus()
        frmTrain.pic鉄橋Ａ海面03.Focus()
        frmTrain.pic鉄橋Ａ海面04.Focus()
        frmTrain.pic鉄橋Ａ海面05.Focus()

        Dim int走行号艇通番 As Integer

        For int走行号艇通番 = 1 To 6
            frmBoat.pic走行号艇上(int走行号艇通番).Focus()
            frmBoat.pic走行号艇下(int走行号艇通番).Focus()
            frmBoat.pic走行航跡(int走行号艇通番).Focus()
        Next

    End Sub

    ''' <summary>
    ''' Same Focus calls as Test_W720a_Click, with the boat pictures first and the bridge pictures
    ''' last.
    ''' </summary>
    Private Sub Test_W720b_Click(sender As System.Object, e As System.EventArgs) Handles Test_W720b.Click

        Dim int走行号艇通番 As Integer

        For int走行号艇通番 = 1 To 6
            frmBoat.pic走行号艇上(int走行号艇通番).Focus()
            frmBoat.pic走行号艇下(int走行号艇通番).Focus()
            frmBoat.pic走行航跡(int走行号艇通番).Focus()
        Next

        frmTrain.pic鉄橋Ａ左.Focus()

        frmTrain.pic鉄橋Ａ海面00.Focus()
        frmTrain.pic鉄橋Ａ海面01.Focus()
        frmTrain.pic鉄橋Ａ海面02.Focus()
        frmTrain.pic鉄橋Ａ海面03.Focus()
        frmTrain.pic鉄橋Ａ海面04.Focus()
        frmTrain.pic鉄橋Ａ海面05.Focus()


    End Sub


End Class
