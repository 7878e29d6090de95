' Event handlers for a train composition dialog that keeps its state in shared public variables
' and reads or writes controls on frmTrain and frmRemoCon. Each numeric up-down handler passes its
' own control name as a string to the processing routine for its group. The confirm button checks
' the locomotive count, then stops running, sounds and timers, puts away scene pictures, builds
' the composition and redraws the track before closing. Cancel restarts only the timers whose
' switches read "pause". Clear buttons reset each group's counts, and panel clicks select a
' composition type and recount.
Option Strict Off
Option Explicit On
Partial Public Class frmSyaryoHensei
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The string literal is the only thing W340 receives, so it alone tells the routine which of
    ''' the freight spinners fired.
    ''' </summary>
    Private Sub nud貨車Ｃ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud貨車Ｃ編成.ValueChanged
        Call W340_貨車編成処理("nud貨車Ｃ編成")
    End Sub
    Private Sub nud貨車Ｄ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud貨車Ｄ編成.ValueChanged
        Call W340_貨車編成処理("nud貨車Ｄ編成")
    End Sub
    Private Sub nud貨車Ｅ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud貨車Ｅ編成.ValueChanged
        Call W340_貨車編成処理("nud貨車Ｅ編成")
    End Sub
    Private Sub nud貨車Ｆ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud貨車Ｆ編成.ValueChanged
        Call W340_貨車編成処理("nud貨車Ｆ編成")
    End Sub
    Private Sub nud貨車Ｇ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud貨車Ｇ編成.ValueChanged
        Call W340_貨車編成処理("nud貨車Ｇ編成")
    End Sub
    Private Sub nud貨車Ｈ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud貨車Ｈ編成.ValueChanged
        Call W340_貨車編成処理("nud貨車Ｈ編成")
    End Sub
    Private Sub nud貨車Ｉ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud貨車Ｉ編成.ValueChanged
        Call W340_貨車編成処理("nud貨車Ｉ編成")
    End Sub
    Private Sub nud貨車Ｊ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud貨車Ｊ編成.ValueChanged
        Call W340_貨車編成処理("nud貨車Ｊ編成")
    End Sub
    ''' <summary>
    ''' A and D are wired to Click, unlike B and C, so W350 runs on a click in the control. A change
    ''' made in code, such as by the clear button, raises ValueChanged but not Click.
    ''' </summary>
    Private Sub nudゆふいんの森Ａ編成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudゆふいんの森Ａ編成.Click
        Call W350_ゆふいんの森編成処理("nudゆふいんの森Ａ編成")
    End Sub
    Private Sub nudゆふいんの森Ｂ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudゆふいんの森Ｂ編成.ValueChanged
        Call W350_ゆふいんの森編成処理("nudゆふいんの森Ｂ編成")
    End Sub
    Private Sub nudゆふいんの森Ｃ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudゆふいんの森Ｃ編成.ValueChanged
        Call W350_ゆふいんの森編成処理("nudゆふいんの森Ｃ編成")
    End Sub
    Private Sub nudゆふいんの森Ｄ編成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudゆふいんの森Ｄ編成.Click
        Call W350_ゆふいんの森編成処理("nudゆふいんの森Ｄ編成")
    End Sub
    ''' <summary>
    ''' As with the other group, the end spinners A and E handle Click while B to D handle
    ''' ValueChanged.
    ''' </summary>
    Private Sub nudこだまＡ編成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudこだまＡ編成.Click
        Call W360_こだま編成処理("nudこだまＡ編成")
    End Sub
    Private Sub nudこだまＢ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudこだまＢ編成.ValueChanged
        Call W360_こだま編成処理("nudこだまＢ編成")
    End Sub
    Private Sub nudこだまＣ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudこだまＣ編成.ValueChanged
        Call W360_こだま編成処理("nudこだまＣ編成")
    End Sub
    Private Sub nudこだまＤ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudこだまＤ編成.ValueChanged
        Call W360_こだま編成処理("nudこだまＤ編成")
    End Sub
    Private Sub nudこだまＥ編成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudこだまＥ編成.Click
        Call W360_こだま編成処理("nudこだまＥ編成")
    End Sub
    ''' <summary>
    ''' Same split as the other groups: A and E react to Click, B to D to ValueChanged.
    ''' </summary>
    Private Sub nud新幹線Ａ編成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud新幹線Ａ編成.Click
        Call W370_新幹線編成処理("nud新幹線Ａ編成")
    End Sub
    Private Sub nud新幹線Ｂ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud新幹線Ｂ編成.ValueChanged
        Call W370_新幹線編成処理("nud新幹線Ｂ編成")
    End Sub
    Private Sub nud新幹線Ｃ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud新幹線Ｃ編成.ValueChanged
        Call W370_新幹線編成処理("nud新幹線Ｃ編成")
    End Sub
    Private Sub nud新幹線Ｄ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud新幹線Ｄ編成.ValueChanged
        Call W370_新幹線編成処理("nud新幹線Ｄ編成")
    End Sub
    Private Sub nud新幹線Ｅ編成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud新幹線Ｅ編成.Click
        Call W370_新幹線編成処理("nud新幹線Ｅ編成")
    End Sub
    ''' <summary>
    ''' Only B uses ValueChanged here; A and C react to Click.
    ''' </summary>
    Private Sub nudリニアＡ編成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudリニアＡ編成.Click
        Call W380_リニア編成処理("nudリニアＡ編成")
    End Sub
    Private Sub nudリニアＢ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudリニアＢ編成.ValueChanged
        Call W380_リニア編成処理("nudリニアＢ編成")
    End Sub
    Private Sub nudリニアＣ編成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudリニアＣ編成.Click
        Call W380_リニア編成処理("nudリニアＣ編成")
    End Sub
    ''' <summary>
    ''' All five spinners in this group use ValueChanged, so a change made in code also reaches
    ''' W390.
    ''' </summary>
    Private Sub nud保線車Ａ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud保線車Ａ編成.ValueChanged
        Call W390_保線車編成処理("nud保線車Ａ編成")
    End Sub
    Private Sub nud保線車Ｂ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud保線車Ｂ編成.ValueChanged
        Call W390_保線車編成処理("nud保線車Ｂ編成")
    End Sub
    Private Sub nud保線車Ｃ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud保線車Ｃ編成.ValueChanged
        Call W390_保線車編成処理("nud保線車Ｃ編成")
    End Sub

    Private Sub nud保線車Ｄ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud保線車Ｄ編成.ValueChanged
        Call W390_保線車編成処理("nud保線車Ｄ編成")
    End Sub

    Private Sub nud保線車Ｅ編成_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud保線車Ｅ編成.ValueChanged
        Call W390_保線車編成処理("nud保線車Ｅ編成")
    End Sub
    ''' <summary>
    ''' The count check applies only when the composition type is 1. For example, a count of 0 or 4
    ''' shows an error and returns with the form still open and no shared state changed.
    ''' </summary>
    Private Sub cmd編成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd編成.Click
        If pubintワーク車両編成タイプ = 1 Then
            If pubintワーク機関車編成数 < 1 Then
                MsgBox("機関車が連結されていません。機関車を１～３両連結して下さい。", MsgBoxStyle.Critical, "Locomo70")
                Exit Sub
            End If
            If pubintワーク機関車編成数 > 3 Then
                MsgBox("機関車の連結数が多すぎます。機関車は１～３両連結して下さい。", MsgBoxStyle.Critical, "Locomo70")
                Exit Sub
            End If
        End If
        ' The form is hidden first and closed only at the end, after the composition and track
        ' routines have run.
        Me.Hide()

        ' The current running method and speed are saved into the 旧 variables before the speed is
        ' forced to 0 below.
        pubint旧走行方法 = pubint走行方法
        pubint旧運行速度 = pubsin運行速度
        ' The button for the current display speed is released, the speed is zeroed, and then the
        ' speed button is pressed.
        Call W590_リモコンボタン凸処理("運行速度", pubint表示速度ボタン)
        pubsin運行速度 = 0
        Call W600_リモコンボタン凹処理("運行速度")
        'スムーズな走行のためタイマー間隔をアップ
        frmTrain.tim列車走行.Interval = pubintインターバル
        ' The car timer is restarted if it was paused, while the train running timer is switched
        ' off on the next step.
        If pubstrTSW_自動車運行 = "pause" Then
            Call W850_自動車運行タイマー制御("on")
        End If
        '運行を一時停止する
        Call W810_列車運行タイマー制御("off")

        'スクーリングする
        Call W510_前場面のピクチャー収納(e_SamenInPic.食堂車)
        ' Each scene picture group, 食堂車 through 保線車, is put away before the front view is turned
        ' off.
        Call W510_前場面のピクチャー収納(e_SamenInPic.寝台車)
        Call W510_前場面のピクチャー収納(e_SamenInPic.自転車置場)
        Call W510_前場面のピクチャー収納(e_SamenInPic.掘割)
        Call W510_前場面のピクチャー収納(e_SamenInPic.森用トロッコ)
        Call W510_前場面のピクチャー収納(e_SamenInPic.保線車)
        pubstr正面表示 = "off"
        Call W680_残存_排気_排煙_消去処理()

        ' The running sound and the bridge, crossing and running sound timers are stopped before
        ' the composition is rebuilt.
        Call W710_ＭＣＩオペレーション("stop_run_sound")
        Call W830_列車鉄橋音タイマー制御("off")
        Call W840_列車踏切音タイマー制御("off")
        Call W820_列車走行音タイマー制御("off")

        ' The status is set before W630 and W640 are called, and the track is drawn after the
        ' composition.
        pubstr車両編成状況 = "編成完了"
        Call W630_車両編成()
        Call W640_線路表示()

        ' The switch is reset to "1st" on both confirm and cancel, but not when the count check
        ' above returns early.
        pubstrＳＷ車両編成画面 = "1st"

        Me.Close()
    End Sub


    ''' <summary>
    ''' Nothing from the working composition is written back here. Each timer is restarted only if
    ''' its switch reads "pause", and timers in any other state are left alone.
    ''' </summary>
    Private Sub cmdキャンセル_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdキャンセル.Click
        If pubstrTSW_列車運行 = "pause" Then
            Call W810_列車運行タイマー制御("on")
        End If

        If pubstrTSW_列車走行音 = "pause" Then
            Call W820_列車走行音タイマー制御("on")
        End If
        If pubstrTSW_列車鉄橋音 = "pause" Then
            Call W830_列車鉄橋音タイマー制御("on")
        End If
        If pubstrTSW_列車踏切音 = "pause" Then
            Call W840_列車踏切音タイマー制御("on")
        End If
        If pubstrTSW_自動車運行 = "pause" Then
            Call W850_自動車運行タイマー制御("on")
        End If
        If pubstrTSW_Msg一行処理 = "pause" Then
            Call W870_Msg一行処理タイマー制御("on")
        End If
        If pubstrTSW_列車速度計 = "pause" Then
            Call W880_速度計タイマー制御("on")
        End If

        pubstrＳＷ車両編成画面 = "1st"

        Me.Close()
    End Sub

    ''' <summary>
    ''' This acts as a one-shot timer. It copies the working count to this form and to the remote
    ''' control label, then disables itself, so it runs once each time it is enabled.
    ''' </summary>
    Private Sub tim編成数初期表示_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim編成数初期表示.Tick
        lbl編成車両数.Text = CStr(pubintワーク列車車両編成数)
        frmRemoCon.lbl車両編成数.Text = CStr(pubintワーク列車車両編成数)
        Me.tim編成数初期表示.Enabled = False
    End Sub


    ''' <summary>
    ''' Locomotive A is reset to 1 and the others to 0. A cleared type 1 train therefore still
    ''' passes the 1 to 3 check in cmd編成.
    ''' </summary>
    Private Sub cmd機関車編成クリア_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd機関車編成クリア.Click
        Me.nud機関車Ａ編成.Value = 1
        Me.nud機関車Ｂ編成.Value = 0
        Me.nud機関車Ｃ編成.Value = 0
        Me.nud機関車Ｄ編成.Value = 0
        Me.nud機関車Ｅ編成.Value = 0
    End Sub

    ''' <summary>
    ''' Setting Value raises ValueChanged only when the value actually differs, so only spinners
    ''' that were nonzero trigger their handlers.
    ''' </summary>
    Private Sub cmdブルトレ編成クリアー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdブルトレ編成クリア.Click
        Me.nudブルトレＡ編成.Value = 0
        Me.nudブルトレＢ編成.Value = 0
        Me.nudブルトレＣ編成.Value = 0
        Me.nudブルトレＤ編成.Value = 0
        Me.nudブルトレＥ編成.Value = 0
    End Sub
    Private Sub cmd客車編成クリアー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd客車編成クリア.Click
        Me.nud客車Ａ編成.Value = 0
        Me.nud客車Ｂ編成.Value = 0
        Me.nud客車Ｃ編成.Value = 0
        Me.nud客車Ｄ編成.Value = 0
        Me.nud客車Ｅ編成.Value = 0
        Me.nud客車Ｆ編成.Value = 0
        Me.nud客車Ｇ編成.Value = 0
        Me.nud客車Ｈ編成.Value = 0
    End Sub
    ''' <summary>
    ''' Resetting C through J reaches W340 through their ValueChanged handlers, but A and B have no
    ''' handler in this file.
    ''' </summary>
    Private Sub cmd貨車編成クリアー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd貨車編成クリア.Click
        Me.nud貨車Ａ編成.Value = 0
        Me.nud貨車Ｂ編成.Value = 0
        Me.nud貨車Ｃ編成.Value = 0
        Me.nud貨車Ｄ編成.Value = 0
        Me.nud貨車Ｅ編成.Value = 0
        Me.nud貨車Ｆ編成.Value = 0
        Me.nud貨車Ｇ編成.Value = 0
        Me.nud貨車Ｈ編成.Value = 0
        Me.nud貨車Ｉ編成.Value = 0
        Me.nud貨車Ｊ編成.Value = 0
    End Sub
    ''' <summary>
    ''' A and D are set to 1 through Value, and their handlers listen to Click. As a result, only
    ''' changes to B and C reach W350 from here.
    ''' </summary>
    Private Sub cmdゆふいん編成クリア_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdゆふいん編成クリア.Click
        Me.nudゆふいんの森Ａ編成.Value = 1
        Me.nudゆふいんの森Ｂ編成.Value = 0
        Me.nudゆふいんの森Ｃ編成.Value = 0
        Me.nudゆふいんの森Ｄ編成.Value = 1
    End Sub
    ''' <summary>
    ''' As above, only the B to D resets reach W360, since A and E are handled on Click.
    ''' </summary>
    Private Sub cmdこだま編成クリアー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdこだま編成クリア.Click
        Me.nudこだまＡ編成.Value = 1
        Me.nudこだまＢ編成.Value = 0
        Me.nudこだまＣ編成.Value = 0
        Me.nudこだまＤ編成.Value = 0
        Me.nudこだまＥ編成.Value = 1
    End Sub
    ''' <summary>
    ''' Only the B to D resets reach W370, because A and E are handled on Click.
    ''' </summary>
    Private Sub cmd新幹線編成クリアー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd新幹線編成クリア.Click
        Me.nud新幹線Ａ編成.Value = 1
        Me.nud新幹線Ｂ編成.Value = 0
        Me.nud新幹線Ｃ編成.Value = 0
        Me.nud新幹線Ｄ編成.Value = 0
        Me.nud新幹線Ｅ編成.Value = 1
    End Sub
    ''' <summary>
    ''' Only the B reset reaches W380, because A and C are handled on Click.
    ''' </summary>
    Private Sub cmdリニア編成クリア_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdリニア編成クリア.Click
        Me.nudリニアＡ編成.Value = 1
        Me.nudリニアＢ編成.Value = 0
        Me.nudリニアＣ編成.Value = 1
    End Sub
    ''' <summary>
    ''' A goes to 1 and the rest to 0, and because every spinner here uses ValueChanged, each reset
    ''' that changes a value calls W390.
    ''' </summary>
    Private Sub cmd保線車編成クリアー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd保線車編成クリア.Click
        Me.nud保線車Ａ編成.Value = 1
        Me.nud保線車Ｂ編成.Value = 0
        Me.nud保線車Ｃ編成.Value = 0
        Me.nud保線車Ｄ編成.Value = 0
        Me.nud保線車Ｅ編成.Value = 0
    End Sub


    ''' <summary>
    ''' The rules panel is shown here and hidden by cmdgrpルール閉じる.
    ''' </summary>
    Private Sub cmd車両編成ルール表示_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd車両編成ルール表示.Click
        Me.pan車両編成ルール.Visible = True
    End Sub
    Private Sub cmdgrpルール閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgrpルール閉じる.Click
        Me.pan車両編成ルール.Visible = False
    End Sub
    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck. The Checked test means one colour switch
    ''' calls W780 once, for the newly checked button only, with the one-letter code stored first.
    ''' </summary>
    Private Sub rad赤_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad赤.CheckedChanged
        If Me.rad赤.Checked = True Then
            pubstrワーク機関車Ｅ車体色 = "R"
            Call W780_機関車Ｅ車体色設定処理(pubstrワーク機関車Ｅ車体色)
        End If
    End Sub
    Private Sub rad緑_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad緑.CheckedChanged
        If Me.rad緑.Checked = True Then
            pubstrワーク機関車Ｅ車体色 = "G"
            Call W780_機関車Ｅ車体色設定処理(pubstrワーク機関車Ｅ車体色)
        End If
    End Sub
    Private Sub rad青_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad青.CheckedChanged
        If Me.rad青.Checked = True Then
            pubstrワーク機関車Ｅ車体色 = "B"
            Call W780_機関車Ｅ車体色設定処理(pubstrワーク機関車Ｅ車体色)
        End If
    End Sub

    ''' <summary>
    ''' A click on a type's panel checks its radio button and then recomputes the working count with
    ''' argument 0. The other panel handlers below follow the same pattern.
    ''' </summary>
    Private Sub pan機関車牽引車両編成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pan機関車牽引車両編成.Click
        Me.rad機関車牽引編成.Checked = True
        Call W520_ワーク列車車両編成数計算(0)
    End Sub
    Private Sub panゆふいんの森車両編成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles panゆふいんの森車両編成.Click
        Me.radゆふいんの森編成.Checked = True
        Call W520_ワーク列車車両編成数計算(0)
    End Sub
    Private Sub panこだま車両編成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles panこだま車両編成.Click
        Me.radこだま編成.Checked = True
        Call W520_ワーク列車車両編成数計算(0)
    End Sub
    Private Sub pan新幹線車両編成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pan新幹線車両編成.Click
        Me.rad新幹線編成.Checked = True
        Call W520_ワーク列車車両編成数計算(0)
    End Sub
    Private Sub panリニア車両編成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles panリニア車両編成.Click
        Me.radリニア編成.Checked = True
        Call W520_ワーク列車車両編成数計算(0)
    End Sub
    Private Sub pan保線車両編成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pan保線車両編成.Click
        Me.rad保線編成.Checked = True
        Call W520_ワーク列車車両編成数計算(0)
    End Sub

End Class
