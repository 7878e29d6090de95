' Lets the user edit a train's consist: how many cars of each type it has and which consist type
' is selected. On load it pauses the running, track-sound, bridge-sound and crossing-sound timers
' and keeps the form on top. It then copies the shared per-car counts into the numeric boxes and
' highlights the panel for the stored consist type. That type is copied into a working value and
' the working car total is recalculated through W520. The radio-button handlers switch the
' highlight, set the working type and recalculate the total. Each numeric box passes its own
' control name to one shared routine per car family (W310 to W340).
Partial Public Class frmSyaryoHensei
    Inherits System.Windows.Forms.Form

    Private Sub frmSyaryoHensei_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' 車両編成_load
        If pubstrTSW_列車運行 = "on" Then Call W810_列車運行タイマー制御("pause")
        If pubstrTSW_列車走行音 = "on" Then pubstr_走行効果音_status = "一時停止" : Call W820_列車走行音タイマー制御("pause")
        If pubstrTSW_列車鉄橋音 = "on" Then pubstr_鉄橋効果音_status = "一時停止" : Call W830_列車鉄橋音タイマー制御("off")
        If pubstrTSW_列車踏切音 = "on" Then pubstr_踏切効果音_status = "一時停止" : Call W840_列車踏切音タイマー制御("off")
        ' Keeps the form above the main screen while the timers stay paused.
        Me.TopMost = True                                                       ' form最前面表示用
        ' StrConv with Wide turns the count into full-width digits, so a count of 12 shows as
        ' "１２".
        lbl編成車両数.Text = StrConv(pubint列車車両編成数, VbStrConv.Wide)
        ' The remote-control form's label gets the working count held when the form loads, before
        ' W520 recalculates it further down.
        frmRemoCon.lbl車両編成数.Text = pubintワーク列車車両編成数
        ' Setting Value to a number different from the current one raises ValueChanged, so each
        ' assignment here can run the matching W310 to W340 handler. A value outside the control's
        ' Minimum to Maximum range throws ArgumentOutOfRangeException.
        nud機関車Ａ編成.Value = pubint機関車Ａ編成数
        nud機関車Ｂ編成.Value = pubint機関車Ｂ編成数
        nud機関車Ｃ編成.Value = pubint機関車Ｃ編成数
        nud機関車Ｄ編成.Value = pubint機関車Ｄ編成数
        nud機関車Ｅ編成.Value = pubint機関車Ｅ編成数
        nudブルトレＡ編成.Value = pubintブルトレＡ編成数
        nudブルトレＢ編成.Value = pubintブルトレＢ編成数
        nudブルトレＣ編成.Value = pubintブルトレＣ編成数
        nudブルトレＤ編成.Value = pubintブルトレＤ編成数
        nudブルトレＥ編成.Value = pubintブルトレＥ編成数
        nud客車Ａ編成.Value = pubint客車Ａ編成数
        nud客車Ｂ編成.Value = pubint客車Ｂ編成数
        nud客車Ｃ編成.Value = pubint客車Ｃ編成数
        nud客車Ｄ編成.Value = pubint客車Ｄ編成数
        nud客車Ｅ編成.Value = pubint客車Ｅ編成数
        nud客車Ｆ編成.Value = pubint客車Ｆ編成数
        nud客車Ｇ編成.Value = pubint客車Ｇ編成数
        nud客車Ｈ編成.Value = pubint客車Ｈ編成数
        nud貨車Ａ編成.Value = pubint貨車Ａ編成数
        nud貨車Ｂ編成.Value = pubint貨車Ｂ編成数
        nud貨車Ｃ編成.Value = pubint貨車Ｃ編成数
        nud貨車Ｄ編成.Value = pubint貨車Ｄ編成数
        nud貨車Ｅ編成.Value = pubint貨車Ｅ編成数
        nud貨車Ｆ編成.Value = pubint貨車Ｆ編成数
        nud貨車Ｇ編成.Value = pubint貨車Ｇ編成数
        nud貨車Ｈ編成.Value = pubint貨車Ｈ編成数
        nud貨車Ｉ編成.Value = pubint貨車Ｉ編成数
        nud貨車Ｊ編成.Value = pubint貨車Ｊ編成数
        nudゆふいんの森Ａ編成.Value = pubintゆふいんの森Ａ編成数
        nudゆふいんの森Ｂ編成.Value = pubintゆふいんの森Ｂ編成数
        nudゆふいんの森Ｃ編成.Value = pubintゆふいんの森Ｃ編成数
        nudゆふいんの森Ｄ編成.Value = pubintゆふいんの森Ｄ編成数
        nudこだまＡ編成.Value = pubintこだまＡ編成数
        nudこだまＢ編成.Value = pubintこだまＢ編成数
        nudこだまＣ編成.Value = pubintこだまＣ編成数
        nudこだまＤ編成.Value = pubintこだまＤ編成数
        nudこだまＥ編成.Value = pubintこだまＥ編成数
        nud新幹線Ａ編成.Value = pubint新幹線Ａ編成数
        nud新幹線Ｂ編成.Value = pubint新幹線Ｂ編成数
        nud新幹線Ｃ編成.Value = pubint新幹線Ｃ編成数
        nud新幹線Ｄ編成.Value = pubint新幹線Ｄ編成数
        nud新幹線Ｅ編成.Value = pubint新幹線Ｅ編成数
        nudリニアＡ編成.Value = pubintリニアＡ編成数
        nudリニアＢ編成.Value = pubintリニアＢ編成数
        nudリニアＣ編成.Value = pubintリニアＣ編成数
        nud保線車Ａ編成.Value = pubint保線車Ａ編成数
        nud保線車Ｂ編成.Value = pubint保線車Ｂ編成数
        nud保線車Ｃ編成.Value = pubint保線車Ｃ編成数
        nud保線車Ｄ編成.Value = pubint保線車Ｄ編成数
        nud保線車Ｅ編成.Value = pubint保線車Ｅ編成数
        '編成車両数
        pan機関車牽引車両編成.BackColor = Color.LightGray
        panゆふいんの森車両編成.BackColor = Color.LightGray
        panこだま車両編成.BackColor = Color.LightGray
        pan新幹線車両編成.BackColor = Color.LightGray
        pan保線車両編成.BackColor = Color.LightGray
        ' Type codes 1 to 6 match the values the radio handlers below write. Any other value
        ' leaves no panel highlighted and no radio button set by this block.
        Select Case pubint車両編成タイプ
            Case 1
                ' Setting Checked to True raises CheckedChanged when the button was not already
                ' checked, so the matching handler below also runs and sets the working type.
                pan機関車牽引車両編成.BackColor = Color.Moccasin : rad機関車牽引編成.Checked = True
            Case 2
                panゆふいんの森車両編成.BackColor = Color.Moccasin : radゆふいんの森編成.Checked = True
            Case 3
                panこだま車両編成.BackColor = Color.Moccasin : radこだま編成.Checked = True
            Case 4
                pan新幹線車両編成.BackColor = Color.Moccasin : rad新幹線編成.Checked = True
            Case 5
                panリニア車両編成.BackColor = Color.Moccasin : radリニア編成.Checked = True
            Case 6
                pan保線車両編成.BackColor = Color.Moccasin : rad保線編成.Checked = True
        End Select
        ' Edits on this form work on the working copy of the type. The stored pubint車両編成タイプ is not
        ' changed here.
        pubintワーク車両編成タイプ = pubint車両編成タイプ
        Dim xintloop As Integer = 0
        ' Recalculates the working car total from the current type and counts once all the boxes
        ' have been filled.
        Call W520_ワーク列車車両編成数計算(xintloop)
        Call W780_機関車Ｅ車体色設定処理(pubstr機関車Ｅ車体色)
        ' Records that the consist screen has been opened, for code that reads this switch.
        pubstrＳＷ車両編成画面 = "2nd"
        lbl牽引車両msg.Text = ""
        ' Starts the timer that handles the first display of the counts. Its Tick handler is not
        ' in this class.
        tim編成数初期表示.Enabled = True
    End Sub

    ''' <summary>
    ''' Each of the six type handlers follows the same pattern. It highlights only its own panel,
    ''' stores its type code (1 to 6, as in the Load Select Case) in the working type, and
    ''' recalculates the working total.
    ''' </summary>
    Private Sub rad機関車牽引編成_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rad機関車牽引編成.CheckedChanged
        ' 編成車両選択処理(機関車＋客車・貨車牽引)
        pan機関車牽引車両編成.BackColor = Color.Moccasin
        panゆふいんの森車両編成.BackColor = Color.LightGray
        panこだま車両編成.BackColor = Color.LightGray
        pan新幹線車両編成.BackColor = Color.LightGray
        panリニア車両編成.BackColor = Color.LightGray
        pan保線車両編成.BackColor = Color.LightGray
        ' Code 1 is the locomotive-hauled consist.
        pubintワーク車両編成タイプ = 1
        Dim xintloop As Integer = 0
        Call W520_ワーク列車車両編成数計算(xintloop)
    End Sub

    Private Sub radゆふいんの森車両編成_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radゆふいんの森編成.CheckedChanged
        pan機関車牽引車両編成.BackColor = Color.LightGray
        panゆふいんの森車両編成.BackColor = Color.Moccasin
        panこだま車両編成.BackColor = Color.LightGray
        pan新幹線車両編成.BackColor = Color.LightGray
        panリニア車両編成.BackColor = Color.LightGray
        pan保線車両編成.BackColor = Color.LightGray
        ' Code 2 is the ゆふいんの森 consist.
        pubintワーク車両編成タイプ = 2
        Dim xintloop As Integer = 0
        Call W520_ワーク列車車両編成数計算(xintloop)
    End Sub

    Private Sub radこだま車両編成_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radこだま編成.CheckedChanged
        pan機関車牽引車両編成.BackColor = Color.LightGray
        panゆふいんの森車両編成.BackColor = Color.LightGray
        panこだま車両編成.BackColor = Color.Moccasin
        pan新幹線車両編成.BackColor = Color.LightGray
        panリニア車両編成.BackColor = Color.LightGray
        pan保線車両編成.BackColor = Color.LightGray
        ' Code 3 is the こだま consist.
        pubintワーク車両編成タイプ = 3
        Dim xintloop As Integer = 0
        Call W520_ワーク列車車両編成数計算(xintloop)
    End Sub

    Private Sub rad新幹線車両編成_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rad新幹線編成.CheckedChanged
        pan機関車牽引車両編成.BackColor = Color.LightGray
        panゆふいんの森車両編成.BackColor = Color.LightGray
        panこだま車両編成.BackColor = Color.LightGray
        pan新幹線車両編成.BackColor = Color.Moccasin
        panリニア車両編成.BackColor = Color.LightGray
        pan保線車両編成.BackColor = Color.LightGray
        ' Code 4 is the 新幹線 consist.
        pubintワーク車両編成タイプ = 4
        Dim xintloop As Integer = 0
        Call W520_ワーク列車車両編成数計算(xintloop)
    End Sub
    Private Sub radリニア車両編成_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radリニア編成.CheckedChanged
        pan機関車牽引車両編成.BackColor = Color.LightGray
        panゆふいんの森車両編成.BackColor = Color.LightGray
        panこだま車両編成.BackColor = Color.LightGray
        pan新幹線車両編成.BackColor = Color.LightGray
        panリニア車両編成.BackColor = Color.Moccasin
        pan保線車両編成.BackColor = Color.LightGray
        ' Code 5 is the リニア consist.
        pubintワーク車両編成タイプ = 5
        Dim xintloop As Integer = 0
        Call W520_ワーク列車車両編成数計算(xintloop)
    End Sub

    Private Sub rad保線車両編成_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rad保線編成.CheckedChanged
        pan機関車牽引車両編成.BackColor = Color.LightGray
        panゆふいんの森車両編成.BackColor = Color.LightGray
        panこだま車両編成.BackColor = Color.LightGray
        pan新幹線車両編成.BackColor = Color.LightGray
        panリニア車両編成.BackColor = Color.LightGray
        pan保線車両編成.BackColor = Color.Moccasin
        ' Code 6 is the 保線 consist.
        pubintワーク車両編成タイプ = 6
        Dim xintloop As Integer = 0
        Call W520_ワーク列車車両編成数計算(xintloop)
    End Sub
    ''' <summary>
    ''' Every locomotive box hands its own name to W310, so one routine serves all five boxes and
    ''' uses the name to tell which count changed.
    ''' </summary>
    Private Sub nud機関車Ａ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud機関車Ａ編成.ValueChanged
        W310_機関車編成処理("nud機関車Ａ編成")
    End Sub
    Private Sub nud機関車Ｂ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud機関車Ｂ編成.ValueChanged
        W310_機関車編成処理("nud機関車Ｂ編成")
    End Sub
    Private Sub nud機関車Ｃ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud機関車Ｃ編成.ValueChanged
        W310_機関車編成処理("nud機関車Ｃ編成")
    End Sub
    Private Sub nud機関車Ｄ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud機関車Ｄ編成.ValueChanged
        W310_機関車編成処理("nud機関車Ｄ編成")
    End Sub
    Private Sub nud機関車Ｅ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud機関車Ｅ編成.ValueChanged
        W310_機関車編成処理("nud機関車Ｅ編成")
    End Sub
    ''' <summary>
    ''' The ブルトレ boxes A to E share W320 in the same way, each passing its control name as a string.
    ''' </summary>
    Private Sub nudブルトレＡ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudブルトレＡ編成.ValueChanged
        W320_ブルトレ編成処理("nudブルトレＡ編成")
    End Sub
    Private Sub nudブルトレＢ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudブルトレＢ編成.ValueChanged
        W320_ブルトレ編成処理("nudブルトレＢ編成")
    End Sub
    Private Sub nudブルトレＣ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudブルトレＣ編成.ValueChanged
        W320_ブルトレ編成処理("nudブルトレＣ編成")
    End Sub
    Private Sub nudブルトレＤ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudブルトレＤ編成.ValueChanged
        W320_ブルトレ編成処理("nudブルトレＤ編成")
    End Sub
    Private Sub nudブルトレＥ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudブルトレＥ編成.ValueChanged
        W320_ブルトレ編成処理("nudブルトレＥ編成")
    End Sub
    ''' <summary>
    ''' The 客車 boxes A to H share W330, each identified by its control name.
    ''' </summary>
    Private Sub nud客車Ａ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud客車Ａ編成.ValueChanged
        W330_客車編成処理("nud客車Ａ編成")
    End Sub
    Private Sub nud客車Ｂ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud客車Ｂ編成.ValueChanged
        W330_客車編成処理("nud客車Ｂ編成")
    End Sub
    Private Sub nud客車Ｃ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud客車Ｃ編成.ValueChanged
        W330_客車編成処理("nud客車Ｃ編成")
    End Sub
    Private Sub nud客車Ｄ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud客車Ｄ編成.ValueChanged
        W330_客車編成処理("nud客車Ｄ編成")
    End Sub
    Private Sub nud客車Ｅ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud客車Ｅ編成.ValueChanged
        W330_客車編成処理("nud客車Ｅ編成")
    End Sub
    Private Sub nud客車Ｆ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud客車Ｆ編成.ValueChanged
        W330_客車編成処理("nud客車Ｆ編成")
    End Sub
    Private Sub nud客車Ｇ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud客車Ｇ編成.ValueChanged
        W330_客車編成処理("nud客車Ｇ編成")
    End Sub
    Private Sub nud客車Ｈ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud客車Ｈ編成.ValueChanged
        W330_客車編成処理("nud客車Ｈ編成")
    End Sub
    ''' <summary>
    ''' The 貨車 boxes share W340, each identified by its control name.
    ''' </summary>
    Private Sub nud貨車Ａ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud貨車Ａ編成.ValueChanged
        W340_貨車編成処理("nud貨車Ａ編成")
    End Sub
    Private Sub nud貨車Ｂ編成_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud貨車Ｂ編成.ValueChanged
        W340_貨車編成処理("nud貨車Ｂ編成")
    End Sub

End Class
