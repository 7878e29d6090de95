' Handles changes to the vehicle-count spinners on frmSyaryoHensei and copies each count into the
' shared pubint work fields. Each routine receives the name of the control that changed. It does
' nothing while pubstrＳＷ車両編成画面 is "1st"; otherwise it ticks the locomotive-hauled radio button
' first. For the changed spinner it stores the count and calls W520_ワーク列車車両編成数計算 with a local
' count. When that count is positive afterwards, it takes the count off the same spinner and
' stores the reduced value again. The locomotive routine also caps the locomotive total and shows
' warnings before that call.
Partial Module modLocomo70
    '----------------------------------------------------------------------------------------
    '　処理名　：　機関車編成処理
    '
    '　機能　：　入力された車両をワーク列車編成数に計算する
    '
    '　備考　：　1st, 2nd, 3rd
    '----------------------------------------------------------------------------------------
    Public Sub W310_機関車編成処理(strFromCTL As String)
        ' While the screen switch holds "1st" the routine returns before touching the form or any
        ' work field, so spinner changes made in that state leave every work count unchanged.
        If pubstrＳＷ車両編成画面 = "1st" Then
            Exit Sub
        End If
        ' Any locomotive change selects the locomotive-hauled formation option, whatever was
        ' selected before.
        frmSyaryoHensei.rad機関車牽引編成.Checked = True
        ' The totals are rebuilt from all five spinners on every call rather than adjusted by the
        ' change, so they are right whichever spinner moved. Example: A=2, B=1, D=1 gives a total
        ' of 4, an A–C figure of 3, a D figure of 1 and an E figure of 0.
        pubintワーク機関車編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value + frmSyaryoHensei.nud機関車Ｂ編成.Value + _
                                    frmSyaryoHensei.nud機関車Ｃ編成.Value + frmSyaryoHensei.nud機関車Ｄ編成.Value + frmSyaryoHensei.nud機関車Ｅ編成.Value
        ' A, B and C are summed into one figure, while D and E each feed a figure of their own
        ' below.
        pubintワーク蒸気機関車編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value + frmSyaryoHensei.nud機関車Ｂ編成.Value + _
                                      frmSyaryoHensei.nud機関車Ｃ編成.Value
        pubintワーク内燃機関車編成数 = frmSyaryoHensei.nud機関車Ｄ編成.Value
        pubintワーク電気機関車編成数 = frmSyaryoHensei.nud機関車Ｅ編成.Value
        ' Clearing the label first means a warning left by an earlier call disappears once the
        ' total is back in range.
        frmSyaryoHensei.lbl牽引車両msg.Text = ""
        ' strFromCTL is matched against control names; a name not listed leaves only the totals
        ' above updated, and W520 is not called.
        Select Case strFromCTL
            Case "nud機関車Ａ編成"
                '機関車Ａが加算される
                Select Case pubintワーク機関車編成数
                    Case Is >= 4   '機関車の合計連結数４以上の場合
                        MsgBox("機関車の合計連結数が上限(３両)をオーバーしました、これ以上連結できません。", _
                                MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Ｌｏｃｏｍｏ７０")
                        ' Only one unit is removed. With A=2, B=1, D=1 and A just raised, A drops
                        ' to 1 and the total is re-read as 3.
                        frmSyaryoHensei.nud機関車Ａ編成.Value = frmSyaryoHensei.nud機関車Ａ編成.Value - 1
                        ' The total is re-read from the spinners after the rollback, so the value
                        ' is current before W520 is called.
                        pubintワーク機関車編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value + frmSyaryoHensei.nud機関車Ｂ編成.Value + _
                                    frmSyaryoHensei.nud機関車Ｃ編成.Value + frmSyaryoHensei.nud機関車Ｄ編成.Value + frmSyaryoHensei.nud機関車Ｅ編成.Value
                        Beep()
                    Case 1, 2
                        '1,2、どれでもＯＫ
                    Case Is <= 0     '機関車の合計連結数が０以下の場合
                        frmSyaryoHensei.lbl牽引車両msg.Text = "機関車が連結されていません。機関車を１～２両連結して下さい。"
                        Beep()
                End Select
                ' A fresh local for each case; as an Integer it starts at 0, so nothing is
                ' subtracted unless it is positive after the call.
                Dim intスルー機関車昇圧数 As Integer
                ' Called after the cap check, so it runs with the already capped spinner values.
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    ' The positive count is taken off the spinner that triggered the call; for
                    ' example, A at 3 with a count of 2 becomes 1. The totals are then re-read so
                    ' they agree with the reduced spinner.
                    frmSyaryoHensei.nud機関車Ａ編成.Value = frmSyaryoHensei.nud機関車Ａ編成.Value - intスルー機関車昇圧数
                    pubintワーク機関車編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value + frmSyaryoHensei.nud機関車Ｂ編成.Value + _
                                frmSyaryoHensei.nud機関車Ｃ編成.Value + frmSyaryoHensei.nud機関車Ｄ編成.Value + frmSyaryoHensei.nud機関車Ｅ編成.Value
                    ' Only the A–C figure contains A, so the D and E figures need no refresh here.
                    pubintワーク蒸気機関車編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value + frmSyaryoHensei.nud機関車Ｂ編成.Value + _
                                  frmSyaryoHensei.nud機関車Ｃ編成.Value
                End If
                ' The per-spinner work count is stored last, so it reflects both the rollback and
                ' the W520 reduction.
                pubintワーク機関車Ａ編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value
            ' Same steps as the A case, with B rolled back, reduced and stored.
            Case "nud機関車Ｂ編成"
                '機関車Ｂが加算される
                Select Case pubintワーク機関車編成数
                    Case Is >= 4   '機関車の合計連結数４以上の場合
                        MsgBox("機関車の合計連結数が上限(３両)をオーバーしました、これ以上連結できません。", _
                                MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Ｌｏｃｏｍｏ７０")
                        frmSyaryoHensei.nud機関車Ｂ編成.Value = frmSyaryoHensei.nud機関車Ｂ編成.Value - 1
                        pubintワーク機関車編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value + frmSyaryoHensei.nud機関車Ｂ編成.Value + _
                                    frmSyaryoHensei.nud機関車Ｃ編成.Value + frmSyaryoHensei.nud機関車Ｄ編成.Value + frmSyaryoHensei.nud機関車Ｅ編成.Value
                        Beep()
                    Case 1, 2
                        '1,2、どれでもＯＫ
                    Case Is <= 0     '機関車の合計連結数が０以下の場合
                        frmSyaryoHensei.lbl牽引車両msg.Text = "機関車が連結されていません。機関車を１～２両連結して下さい。"
                        Beep()
                End Select
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nud機関車Ｂ編成.Value = frmSyaryoHensei.nud機関車Ｂ編成.Value - intスルー機関車昇圧数
                    pubintワーク機関車編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value + frmSyaryoHensei.nud機関車Ｂ編成.Value + _
                                frmSyaryoHensei.nud機関車Ｃ編成.Value + frmSyaryoHensei.nud機関車Ｄ編成.Value + frmSyaryoHensei.nud機関車Ｅ編成.Value
                    pubintワーク蒸気機関車編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value + frmSyaryoHensei.nud機関車Ｂ編成.Value + _
                                  frmSyaryoHensei.nud機関車Ｃ編成.Value
                End If
                pubintワーク機関車Ｂ編成数 = frmSyaryoHensei.nud機関車Ｂ編成.Value
            ' Same steps as the A case, with C rolled back, reduced and stored.
            Case "nud機関車Ｃ編成"
                '機関車Ｃが加算される
                Select Case pubintワーク機関車編成数
                    Case Is >= 4   '機関車の合計連結数４以上の場合
                        MsgBox("機関車の合計連結数が上限(３両)をオーバーしました、これ以上連結できません。", _
                                MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Ｌｏｃｏｍｏ７０")
                        frmSyaryoHensei.nud機関車Ｃ編成.Value = frmSyaryoHensei.nud機関車Ｃ編成.Value - 1
                        pubintワーク機関車編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value + frmSyaryoHensei.nud機関車Ｂ編成.Value + _
                                    frmSyaryoHensei.nud機関車Ｃ編成.Value + frmSyaryoHensei.nud機関車Ｄ編成.Value + frmSyaryoHensei.nud機関車Ｅ編成.Value
                        Beep()
                    Case 1, 2
                        '1,2、どれでもＯＫ
                    Case Is <= 0     '機関車の合計連結数が０以下の場合
                        frmSyaryoHensei.lbl牽引車両msg.Text = "機関車が連結されていません。機関車を１～２両連結して下さい。"
                        Beep()
                End Select
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nud機関車Ｃ編成.Value = frmSyaryoHensei.nud機関車Ｃ編成.Value - intスルー機関車昇圧数
                    pubintワーク機関車編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value + frmSyaryoHensei.nud機関車Ｂ編成.Value + _
                                frmSyaryoHensei.nud機関車Ｃ編成.Value + frmSyaryoHensei.nud機関車Ｄ編成.Value + frmSyaryoHensei.nud機関車Ｅ編成.Value
                    pubintワーク蒸気機関車編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value + frmSyaryoHensei.nud機関車Ｂ編成.Value + _
                                  frmSyaryoHensei.nud機関車Ｃ編成.Value
                End If
                pubintワーク機関車Ｃ編成数 = frmSyaryoHensei.nud機関車Ｃ編成.Value
            ' Same cap and warning as the A case, but after the W520 reduction the D figure is
            ' refreshed instead of the A–C figure.
            Case "nud機関車Ｄ編成"
                '機関車Ｄが加算される
                Select Case pubintワーク機関車編成数
                    Case Is >= 4   '機関車の合計連結数４以上の場合
                        MsgBox("機関車の合計連結数が上限(３両)をオーバーしました、これ以上連結できません。", _
                                MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Ｌｏｃｏｍｏ７０")
                        frmSyaryoHensei.nud機関車Ｄ編成.Value = frmSyaryoHensei.nud機関車Ｄ編成.Value - 1
                        pubintワーク機関車編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value + frmSyaryoHensei.nud機関車Ｂ編成.Value + _
                                    frmSyaryoHensei.nud機関車Ｃ編成.Value + frmSyaryoHensei.nud機関車Ｄ編成.Value + frmSyaryoHensei.nud機関車Ｅ編成.Value
                        Beep()
                    Case 1, 2
                        '1,2、どれでもＯＫ
                    Case Is <= 0     '機関車の合計連結数が０以下の場合
                        frmSyaryoHensei.lbl牽引車両msg.Text = "機関車が連結されていません。機関車を１～２両連結して下さい。"
                        Beep()
                End Select
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nud機関車Ｄ編成.Value = frmSyaryoHensei.nud機関車Ｄ編成.Value - intスルー機関車昇圧数
                    pubintワーク機関車編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value + frmSyaryoHensei.nud機関車Ｂ編成.Value + _
                                frmSyaryoHensei.nud機関車Ｃ編成.Value + frmSyaryoHensei.nud機関車Ｄ編成.Value + frmSyaryoHensei.nud機関車Ｅ編成.Value
                    ' D is not part of the A–C sum, so only the D figure and the grand total are
                    ' re-read.
                    pubintワーク内燃機関車編成数 = frmSyaryoHensei.nud機関車Ｄ編成.Value
                End If
                pubintワーク機関車Ｄ編成数 = frmSyaryoHensei.nud機関車Ｄ編成.Value
            ' Same steps again for E; after the reduction the E figure is refreshed.
            Case "nud機関車Ｅ編成"
                '機関車Ｅが加算される
                Select Case pubintワーク機関車編成数
                    Case Is >= 4   '機関車の合計連結数４以上の場合
                        MsgBox("機関車の合計連結数が上限(３両)をオーバーしました、これ以上連結できません。", _
                                MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Ｌｏｃｏｍｏ７０")
                        frmSyaryoHensei.nud機関車Ｅ編成.Value = frmSyaryoHensei.nud機関車Ｅ編成.Value - 1
                        pubintワーク機関車編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value + frmSyaryoHensei.nud機関車Ｂ編成.Value + _
                                    frmSyaryoHensei.nud機関車Ｃ編成.Value + frmSyaryoHensei.nud機関車Ｄ編成.Value + frmSyaryoHensei.nud機関車Ｅ編成.Value
                        Beep()
                    Case 1, 2
                        '1,2、どれでもＯＫ
                    Case Is <= 0     '機関車の合計連結数が０以下の場合
                        frmSyaryoHensei.lbl牽引車両msg.Text = "機関車が連結されていません。機関車を１～２両連結して下さい。"
                        Beep()
                End Select
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nud機関車Ｅ編成.Value = frmSyaryoHensei.nud機関車Ｅ編成.Value - intスルー機関車昇圧数
                    pubintワーク機関車編成数 = frmSyaryoHensei.nud機関車Ａ編成.Value + frmSyaryoHensei.nud機関車Ｂ編成.Value + _
                                frmSyaryoHensei.nud機関車Ｃ編成.Value + frmSyaryoHensei.nud機関車Ｄ編成.Value + frmSyaryoHensei.nud機関車Ｅ編成.Value
                    ' Only the E figure and the grand total include E, so only they are re-read
                    ' here.
                    pubintワーク電気機関車編成数 = frmSyaryoHensei.nud機関車Ｅ編成.Value
                End If
                pubintワーク機関車Ｅ編成数 = frmSyaryoHensei.nud機関車Ｅ編成.Value
        End Select

    End Sub
    '----------------------------------------------------------------------------------------
    '　処理名　：　ブルトレ編成処理
    '
    '　機能　：　入力されたブルトレをワークブルトレ編成数に計算する
    '
    '　備考　：　1st, 2nd, 3rd
    '----------------------------------------------------------------------------------------
    Public Sub W320_ブルトレ編成処理(strFromCTL As String)
        ' Same guard as the locomotive routine: in the "1st" state neither the radio button nor
        ' any work count changes.
        If pubstrＳＷ車両編成画面 = "1st" Then
            Exit Sub
        End If
        ' Changing a ブルトレ count also selects the locomotive-hauled option.
        frmSyaryoHensei.rad機関車牽引編成.Checked = True
        ' Unlike the locomotive routine there is no cap, warning or label reset here; each case
        ' stores the new count first, so the work field is already current when W520 is called.
        Select Case strFromCTL
            Case "nudブルトレＡ編成"
                ' The Value is read straight into the work field; no range check is made in this
                ' routine.
                pubintワークブルトレＡ編成数 = frmSyaryoHensei.nudブルトレＡ編成.Value
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    ' Example: a spinner at 8 with a count of 3 becomes 5, and the work field is
                    ' stored again as 5 so it matches the form.
                    frmSyaryoHensei.nudブルトレＡ編成.Value = frmSyaryoHensei.nudブルトレＡ編成.Value - intスルー機関車昇圧数
                    pubintワークブルトレＡ編成数 = frmSyaryoHensei.nudブルトレＡ編成.Value
                End If
            ' Same store, call and reduce steps for B.
            Case "nudブルトレＢ編成"
                pubintワークブルトレＢ編成数 = frmSyaryoHensei.nudブルトレＢ編成.Value
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nudブルトレＢ編成.Value = frmSyaryoHensei.nudブルトレＢ編成.Value - intスルー機関車昇圧数
                    pubintワークブルトレＢ編成数 = frmSyaryoHensei.nudブルトレＢ編成.Value
                End If
            ' Same steps for C.
            Case "nudブルトレＣ編成"
                pubintワークブルトレＣ編成数 = frmSyaryoHensei.nudブルトレＣ編成.Value
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nudブルトレＣ編成.Value = frmSyaryoHensei.nudブルトレＣ編成.Value - intスルー機関車昇圧数
                    pubintワークブルトレＣ編成数 = frmSyaryoHensei.nudブルトレＣ編成.Value
                End If
            ' Same steps for D.
            Case "nudブルトレＤ編成"
                pubintワークブルトレＤ編成数 = frmSyaryoHensei.nudブルトレＤ編成.Value
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nudブルトレＤ編成.Value = frmSyaryoHensei.nudブルトレＤ編成.Value - intスルー機関車昇圧数
                    pubintワークブルトレＤ編成数 = frmSyaryoHensei.nudブルトレＤ編成.Value
                End If
            ' Same steps for E; any other control name matches no case and leaves all ブルトレ work
            ' fields as they were.
            Case "nudブルトレＥ編成"
                pubintワークブルトレＥ編成数 = frmSyaryoHensei.nudブルトレＥ編成.Value
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nudブルトレＥ編成.Value = frmSyaryoHensei.nudブルトレＥ編成.Value - intスルー機関車昇圧数
                    pubintワークブルトレＥ編成数 = frmSyaryoHensei.nudブルトレＥ編成.Value
                End If
        End Select
    End Sub
    '----------------------------------------------------------------------------------------
    '　処理名　：　客車編成処理
    '
    '　機能　：　入力された客車をワーク客車編成数に計算する
    '
    '　備考　：　1st, 2nd, 3rd
    '----------------------------------------------------------------------------------------
    Public Sub W330_客車編成処理(strFromCTL As String)
        ' Same "1st" guard as the other two routines.
        If pubstrＳＷ車両編成画面 = "1st" Then
            Exit Sub
        End If
        ' Changing a 客車 count also selects the locomotive-hauled option.
        frmSyaryoHensei.rad機関車牽引編成.Checked = True
        ' Eight cases, A to H, each follow one pattern: store the spinner value, call W520, and on
        ' a positive count take it off the same spinner and store again.
        Select Case strFromCTL
            Case "nud客車Ａ編成"
                ' Stored before the W520 call, so the work field already holds the new A count.
                pubintワーク客車Ａ編成数 = frmSyaryoHensei.nud客車Ａ編成.Value
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nud客車Ａ編成.Value = frmSyaryoHensei.nud客車Ａ編成.Value - intスルー機関車昇圧数
                    pubintワーク客車Ａ編成数 = frmSyaryoHensei.nud客車Ａ編成.Value
                End If
            ' Same steps for B.
            Case "nud客車Ｂ編成"
                pubintワーク客車Ｂ編成数 = frmSyaryoHensei.nud客車Ｂ編成.Value
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nud客車Ｂ編成.Value = frmSyaryoHensei.nud客車Ｂ編成.Value - intスルー機関車昇圧数
                    pubintワーク客車Ｂ編成数 = frmSyaryoHensei.nud客車Ｂ編成.Value
                End If
            ' Same steps for C.
            Case "nud客車Ｃ編成"
                pubintワーク客車Ｃ編成数 = frmSyaryoHensei.nud客車Ｃ編成.Value
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nud客車Ｃ編成.Value = frmSyaryoHensei.nud客車Ｃ編成.Value - intスルー機関車昇圧数
                    pubintワーク客車Ｃ編成数 = frmSyaryoHensei.nud客車Ｃ編成.Value
                End If
            ' Same steps for D.
            Case "nud客車Ｄ編成"
                pubintワーク客車Ｄ編成数 = frmSyaryoHensei.nud客車Ｄ編成.Value
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nud客車Ｄ編成.Value = frmSyaryoHensei.nud客車Ｄ編成.Value - intスルー機関車昇圧数
                    pubintワーク客車Ｄ編成数 = frmSyaryoHensei.nud客車Ｄ編成.Value
                End If
            ' Same steps for E.
            Case "nud客車Ｅ編成"
                pubintワーク客車Ｅ編成数 = frmSyaryoHensei.nud客車Ｅ編成.Value
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nud客車Ｅ編成.Value = frmSyaryoHensei.nud客車Ｅ編成.Value - intスルー機関車昇圧数
                    pubintワーク客車Ｅ編成数 = frmSyaryoHensei.nud客車Ｅ編成.Value
                End If
            ' Same steps for F.
            Case "nud客車Ｆ編成"
                pubintワーク客車Ｆ編成数 = frmSyaryoHensei.nud客車Ｆ編成.Value
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nud客車Ｆ編成.Value = frmSyaryoHensei.nud客車Ｆ編成.Value - intスルー機関車昇圧数
                    pubintワーク客車Ｆ編成数 = frmSyaryoHensei.nud客車Ｆ編成.Value
                End If
            ' Same steps for G.
            Case "nud客車Ｇ編成"
                pubintワーク客車Ｇ編成数 = frmSyaryoHensei.nud客車Ｇ編成.Value
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nud客車Ｇ編成.Value = frmSyaryoHensei.nud客車Ｇ編成.Value - intスルー機関車昇圧数
                    pubintワーク客車Ｇ編成数 = frmSyaryoHensei.nud客車Ｇ編成.Value
                End If
            ' Same steps for H; a name outside A–H matches no case, so no work field changes and
            ' W520 is not called.
            Case "nud客車Ｈ編成"
                pubintワーク客車Ｈ編成数 = frmSyaryoHensei.nud客車Ｈ編成.Value
                Dim intスルー機関車昇圧数 As Integer
                W520_ワーク列車車両編成数計算(intスルー機関車昇圧数)
                If intスルー機関車昇圧数 > 0 Then
                    frmSyaryoHensei.nud客車Ｈ編成.Value = frmSyaryoHensei.nud客車Ｈ編成.Value - intスルー機関車昇圧数
                    pubintワーク客車Ｈ編成数 = frmSyaryoHensei.nud客車Ｈ編成.Value
                End If
        End Select
    End Sub

End Module
