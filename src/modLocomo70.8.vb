' Handles formation-count edits on the vehicle formation screen and places the smoke and steam
' effect forms. Each W3x0 routine does nothing while pubstrＳＷ車両編成画面 is "1st". Otherwise it checks
' its train type's radio button, copies the changed up-down value into the matching public work
' count, and calls W520_ワーク列車車両編成数計算. The freight and maintenance routines then take any positive
' intNumber back off the control. W410 sizes each steam locomotive's smoke picture on frmSmoke
' from the scene number and the train head position, and W420 moves frmSmoke and frmSteam relative
' to frmTrain by running method and speed.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module modLocomo70

	''' <summary>
	''' strFromCTL names the up-down control that changed and picks which freight work count is
	''' refreshed; intNumber starts at 0 before it is passed to W520.
	''' </summary>
	Public Sub W340_貨車編成処理(ByVal strFromCTL As String)
		Dim intNumber As Integer

		' While the switch holds "1st", the routine leaves without touching the radio button, the
		' controls or the work counts.
		Select Case pubstrＳＷ車両編成画面

			Case "1st"
				Exit Sub
		End Select

        ' Any change on a freight control selects locomotive-hauled formation, even when
        ' strFromCTL matches none of the cases below.
        frmSyaryoHensei.rad機関車牽引編成.Checked = True

        Select Case strFromCTL
            Case "nud貨車Ａ編成"
                pubintワーク貨車Ａ編成数 = frmSyaryoHensei.nud貨車Ａ編成.Value
                ' Every work count must already hold its control's value before this call, which
                ' is why the assignment comes first.
                Call W520_ワーク列車車両編成数計算(intNumber)
                If intNumber > 0 Then
                    ' Worked example: the control holds 8 and intNumber comes back as 3, so the
                    ' control drops to 5.
                    frmSyaryoHensei.nud貨車Ａ編成.Value -= intNumber
                    ' The count is read again from the control after the subtraction, so the
                    ' control and the work count both show 5.
                    pubintワーク貨車Ａ編成数 = frmSyaryoHensei.nud貨車Ａ編成.Value
                End If

            Case "nud貨車Ｂ編成"
                pubintワーク貨車Ｂ編成数 = frmSyaryoHensei.nud貨車Ｂ編成.Value
                Call W520_ワーク列車車両編成数計算(intNumber)
                If intNumber > 0 Then
                    frmSyaryoHensei.nud貨車Ｂ編成.Value -= intNumber
                    pubintワーク貨車Ｂ編成数 = frmSyaryoHensei.nud貨車Ｂ編成.Value
                End If

            Case "nud貨車Ｃ編成"
                pubintワーク貨車Ｃ編成数 = frmSyaryoHensei.nud貨車Ｃ編成.Value
                Call W520_ワーク列車車両編成数計算(intNumber)
                If intNumber > 0 Then
                    frmSyaryoHensei.nud貨車Ｃ編成.Value -= intNumber
                    pubintワーク貨車Ｃ編成数 = frmSyaryoHensei.nud貨車Ｃ編成.Value
                End If

            Case "nud貨車Ｄ編成"
                pubintワーク貨車Ｄ編成数 = frmSyaryoHensei.nud貨車Ｄ編成.Value
                Call W520_ワーク列車車両編成数計算(intNumber)
                If intNumber > 0 Then
                    frmSyaryoHensei.nud貨車Ｄ編成.Value -= intNumber
                    pubintワーク貨車Ｄ編成数 = frmSyaryoHensei.nud貨車Ｄ編成.Value
                End If

            Case "nud貨車Ｅ編成"
                pubintワーク貨車Ｅ編成数 = frmSyaryoHensei.nud貨車Ｅ編成.Value
                Call W520_ワーク列車車両編成数計算(intNumber)
                If intNumber > 0 Then
                    frmSyaryoHensei.nud貨車Ｅ編成.Value -= intNumber
                    pubintワーク貨車Ｅ編成数 = frmSyaryoHensei.nud貨車Ｅ編成.Value
                End If

            Case "nud貨車Ｆ編成"
                pubintワーク貨車Ｆ編成数 = frmSyaryoHensei.nud貨車Ｆ編成.Value
                Call W520_ワーク列車車両編成数計算(intNumber)
                If intNumber > 0 Then
                    frmSyaryoHensei.nud貨車Ｆ編成.Value -= intNumber
                    pubintワーク貨車Ｆ編成数 = frmSyaryoHensei.nud貨車Ｆ編成.Value
                End If

            Case "nud貨車Ｇ編成"
                pubintワーク貨車Ｇ編成数 = frmSyaryoHensei.nud貨車Ｇ編成.Value
                Call W520_ワーク列車車両編成数計算(intNumber)
                If intNumber > 0 Then
                    frmSyaryoHensei.nud貨車Ｇ編成.Value -= intNumber
                    pubintワーク貨車Ｇ編成数 = frmSyaryoHensei.nud貨車Ｇ編成.Value
                End If

            Case "nud貨車Ｈ編成"
                pubintワーク貨車Ｈ編成数 = frmSyaryoHensei.nud貨車Ｈ編成.Value
                Call W520_ワーク列車車両編成数計算(intNumber)
                If intNumber > 0 Then
                    frmSyaryoHensei.nud貨車Ｈ編成.Value -= intNumber
                    pubintワーク貨車Ｈ編成数 = frmSyaryoHensei.nud貨車Ｈ編成.Value
                End If

            Case "nud貨車Ｉ編成"
                pubintワーク貨車Ｉ編成数 = frmSyaryoHensei.nud貨車Ｉ編成.Value
                Call W520_ワーク列車車両編成数計算(intNumber)
                If intNumber > 0 Then
                    frmSyaryoHensei.nud貨車Ｉ編成.Value -= intNumber
                    pubintワーク貨車Ｉ編成数 = frmSyaryoHensei.nud貨車Ｉ編成.Value
                End If

            Case "nud貨車Ｊ編成"
                pubintワーク貨車Ｊ編成数 = frmSyaryoHensei.nud貨車Ｊ編成.Value
                Call W520_ワーク列車車両編成数計算(intNumber)
                If intNumber > 0 Then
                    frmSyaryoHensei.nud貨車Ｊ編成.Value -= intNumber
                    pubintワーク貨車Ｊ編成数 = frmSyaryoHensei.nud貨車Ｊ編成.Value
                End If
        End Select
    End Sub

	''' <summary>
	''' Unlike the freight routine, nothing is taken back off the control here, and the intNumber
	''' value is not examined.
	''' </summary>
	Public Sub W350_ゆふいんの森編成処理(ByVal strFromCTL As String)
		Dim intNumber As Integer

		Select Case pubstrＳＷ車両編成画面

			Case "1st"
				Exit Sub
		End Select

        frmSyaryoHensei.radゆふいんの森編成.Checked = True

		Select Case strFromCTL

			Case "nudゆふいんの森Ａ編成"
                pubintワークゆふいんの森Ａ編成数 = frmSyaryoHensei.nudゆふいんの森Ａ編成.Value
            Case "nudゆふいんの森Ｂ編成"
                pubintワークゆふいんの森Ｂ編成数 = frmSyaryoHensei.nudゆふいんの森Ｂ編成.Value
            Case "nudゆふいんの森Ｃ編成"
                pubintワークゆふいんの森Ｃ編成数 = frmSyaryoHensei.nudゆふいんの森Ｃ編成.Value
            Case "nudゆふいんの森Ｄ編成"
                pubintワークゆふいんの森Ｄ編成数 = frmSyaryoHensei.nudゆふいんの森Ｄ編成.Value
		End Select

		' This runs even when strFromCTL matches no case, so the totals are recalculated from the
		' unchanged work counts.
		Call W520_ワーク列車車両編成数計算(intNumber)

	End Sub

	''' <summary>
	''' Same flow as the Yufuin no Mori routine, for five Kodama controls, A to E, and with no
	''' trimming.
	''' </summary>
	Public Sub W360_こだま編成処理(ByVal strFromCTL As String)
		Dim intNumber As Integer

		Select Case pubstrＳＷ車両編成画面

			Case "1st"
				Exit Sub
		End Select

        frmSyaryoHensei.radこだま編成.Checked = True

		Select Case strFromCTL

			Case "nudこだまＡ編成"
                pubintワークこだまＡ編成数 = frmSyaryoHensei.nudこだまＡ編成.Value
            Case "nudこだまＢ編成"
                pubintワークこだまＢ編成数 = frmSyaryoHensei.nudこだまＢ編成.Value
            Case "nudこだまＣ編成"
                pubintワークこだまＣ編成数 = frmSyaryoHensei.nudこだまＣ編成.Value
            Case "nudこだまＤ編成"
                pubintワークこだまＤ編成数 = frmSyaryoHensei.nudこだまＤ編成.Value
            Case "nudこだまＥ編成"
                pubintワークこだまＥ編成数 = frmSyaryoHensei.nudこだまＥ編成.Value
		End Select

		Call W520_ワーク列車車両編成数計算(intNumber)

	End Sub

	''' <summary>
	''' Same flow for five Shinkansen controls, A to E; intNumber is passed to W520 but not read
	''' afterwards.
	''' </summary>
	Public Sub W370_新幹線編成処理(ByVal strFromCTL As String)
		Dim intNumber As Integer

		Select Case pubstrＳＷ車両編成画面

			Case "1st"
				Exit Sub
		End Select

        frmSyaryoHensei.rad新幹線編成.Checked = True

		Select Case strFromCTL

			Case "nud新幹線Ａ編成"
                pubintワーク新幹線Ａ編成数 = frmSyaryoHensei.nud新幹線Ａ編成.Value
            Case "nud新幹線Ｂ編成"
                pubintワーク新幹線Ｂ編成数 = frmSyaryoHensei.nud新幹線Ｂ編成.Value
            Case "nud新幹線Ｃ編成"
                pubintワーク新幹線Ｃ編成数 = frmSyaryoHensei.nud新幹線Ｃ編成.Value
            Case "nud新幹線Ｄ編成"
                pubintワーク新幹線Ｄ編成数 = frmSyaryoHensei.nud新幹線Ｄ編成.Value
            Case "nud新幹線Ｅ編成"
                pubintワーク新幹線Ｅ編成数 = frmSyaryoHensei.nud新幹線Ｅ編成.Value
		End Select

		Call W520_ワーク列車車両編成数計算(intNumber)

	End Sub

	''' <summary>
	''' Same flow for three linear controls, A to C.
	''' </summary>
	Public Sub W380_リニア編成処理(ByVal strFromCTL As String)
		Dim intNumber As Integer

		Select Case pubstrＳＷ車両編成画面

			Case "1st"
				Exit Sub
		End Select

        frmSyaryoHensei.radリニア編成.Checked = True

		Select Case strFromCTL

			Case "nudリニアＡ編成"
                pubintワークリニアＡ編成数 = frmSyaryoHensei.nudリニアＡ編成.Value
            Case "nudリニアＢ編成"
                pubintワークリニアＢ編成数 = frmSyaryoHensei.nudリニアＢ編成.Value
            Case "nudリニアＣ編成"
                pubintワークリニアＣ編成数 = frmSyaryoHensei.nudリニアＣ編成.Value
		End Select

		Call W520_ワーク列車車両編成数計算(intNumber)

	End Sub

	''' <summary>
	''' Follows the freight routine: after W520, a positive intNumber is subtracted from the
	''' maintenance-car control and the count is re-read.
	''' </summary>
	Public Sub W390_保線車編成処理(ByVal strFromCTL As String)
		Dim intNumber As Integer

		Select Case pubstrＳＷ車両編成画面

			Case "1st"
				Exit Sub
		End Select

        frmSyaryoHensei.rad保線編成.Checked = True

		Select Case strFromCTL

			Case "nud保線車Ａ編成"
                pubintワーク保線車Ａ編成数 = frmSyaryoHensei.nud保線車Ａ編成.Value
                Call W520_ワーク列車車両編成数計算(intNumber)
                If intNumber > 0 Then
                    frmSyaryoHensei.nud保線車Ａ編成.Value -= intNumber
                    pubintワーク保線車Ａ編成数 = frmSyaryoHensei.nud保線車Ａ編成.Value
                End If
            Case "nud保線車Ｂ編成"
                pubintワーク保線車Ｂ編成数 = frmSyaryoHensei.nud保線車Ｂ編成.Value
                Call W520_ワーク列車車両編成数計算(intNumber)
                If intNumber > 0 Then
                    frmSyaryoHensei.nud保線車Ｂ編成.Value -= intNumber
                    pubintワーク保線車Ｂ編成数 = frmSyaryoHensei.nud保線車Ｂ編成.Value
                End If

            Case "nud保線車Ｃ編成"
                pubintワーク保線車Ｃ編成数 = frmSyaryoHensei.nud保線車Ｃ編成.Value
                Call W520_ワーク列車車両編成数計算(intNumber)
                If intNumber > 0 Then
                    frmSyaryoHensei.nud保線車Ｃ編成.Value -= intNumber
                    pubintワーク保線車Ｃ編成数 = frmSyaryoHensei.nud保線車Ｃ編成.Value
                End If

            Case "nud保線車Ｄ編成"
                pubintワーク保線車Ｄ編成数 = frmSyaryoHensei.nud保線車Ｄ編成.Value
                Call W520_ワーク列車車両編成数計算(intNumber)
                If intNumber > 0 Then
                    frmSyaryoHensei.nud保線車Ｄ編成.Value -= intNumber
                    pubintワーク保線車Ｄ編成数 = frmSyaryoHensei.nud保線車Ｄ編成.Value
                End If

            Case "nud保線車Ｅ編成"
                pubintワーク保線車Ｅ編成数 = frmSyaryoHensei.nud保線車Ｅ編成.Value
                Call W520_ワーク列車車両編成数計算(intNumber)
                If intNumber > 0 Then
                    frmSyaryoHensei.nud保線車Ｅ編成.Value -= intNumber
                    pubintワーク保線車Ｅ編成数 = frmSyaryoHensei.nud保線車Ｅ編成.Value
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Sets Top and Height of up to three smoke pictures, one per steam locomotive counted in
    ''' pubint蒸気機関車編成数, or hands a picture to W560 to animate.
    ''' </summary>
    Public Sub W410_排煙形状処理()
        Dim int基準点, intスクリーン幅 As Integer
        Dim int基準点１, int基準点２, int基準点３, int基準点４ As Integer
        Dim int基準点５, int基準点６, int基準点７ As Integer
        Dim int旧基準点 As Integer
        Dim int基準左距離１, int基準左距離２, int基準左距離３ As Integer
        Dim int排煙設定長, int排気設定長 As Integer
        Dim int基準距離 As Integer

        intスクリーン幅 = pubintスクリーン幅
        ' The picture heights below use only point 1 and point 4. With a screen width of 1000,
        ' they are 800 and 500.
        int基準点１ = pubintスクリーン幅 - 200
        int基準点２ = pubintスクリーン幅 - 300
        int基準点３ = pubintスクリーン幅 - 400
        int基準点４ = pubintスクリーン幅 - 500
        int基準点５ = pubintスクリーン幅 - 600
        int基準点６ = pubintスクリーン幅 - 700
        int基準点７ = pubintスクリーン幅 - 800

        int旧基準点 = 0
        ' Threshold used only in scene 10: a locomotive whose position is past 70 gets animated
        ' smoke.
        int基準点 = 70

        int排気設定長 = 40
        ' Heights in the transition band run from 40, the exhaust length, up to 40 + 60 = 100.
        int排煙設定長 = 100 - int排気設定長

        ' Always 300, because the two points are a fixed 300 apart.
        int基準距離 = int基準点１ - int基準点４

        ' Each locomotive's distance left of point 1. The second and third locomotives sit one and
        ' two locomotive lengths behind the head.
        int基準左距離１ = int基準点１ - publng列車先頭位置
        int基準左距離２ = int基準点１ - (publng列車先頭位置 + pubint機関車両長 * 1)
        int基準左距離３ = int基準点１ - (publng列車先頭位置 + pubint機関車両長 * 2)

        ' The scene number picks the behaviour: 10 and 12 carry their own handling, and every
        ' other value falls to Case Else.
        Select Case pubint全景場面番目
            Case 10 '---フェードアウト
                If pubint蒸気機関車編成数 >= 1 Then
                    ' A position exactly equal to 70 matches the empty case and leaves the picture
                    ' as it was.
                    Select Case publng列車先頭位置
                        Case Is > int基準点
                            frmSmoke.pic排煙01.Top = 5
                            Call W560_排煙もくもく処理(1)
                        Case Is < int基準点
                            ' Height is set before Top so that Top = 105 − 50 = 55 keeps the
                            ' bottom edge at 105.
                            frmSmoke.pic排煙01.Height = 50
                            frmSmoke.pic排煙01.Top = 105 - frmSmoke.pic排煙01.Height
                        Case int基準点
                    End Select
                End If

                If pubint蒸気機関車編成数 >= 2 Then
                    ' The second locomotive's position is the head plus one locomotive length.
                    Select Case publng列車先頭位置 + pubint機関車両長 * 1
                        Case Is > int基準点
                            frmSmoke.pic排煙02.Top = 5
                            Call W560_排煙もくもく処理(2)
                        Case Is < int基準点
                            frmSmoke.pic排煙02.Top = 50
                            frmSmoke.pic排煙02.Height = 30
                        Case int基準点
                    End Select
                End If

                If pubint蒸気機関車編成数 >= 3 Then
                    Select Case publng列車先頭位置 + pubint機関車両長 * 2
                        Case Is > int基準点
                            frmSmoke.pic排煙03.Top = 5
                            Call W560_排煙もくもく処理(3)
                        Case Is < int基準点
                            frmSmoke.pic排煙03.Top = 50
                            frmSmoke.pic排煙03.Height = 30
                        Case int基準点
                    End Select
                End If

            Case 12 '---フェードアウト

                If pubint蒸気機関車編成数 >= 1 Then
                    Select Case publng列車先頭位置
                        ' Past point 1 the first picture is fixed at height 50.
                        Case Is > int基準点１ '-------------１の状態
                            frmSmoke.pic排煙01.Height = 50
                            frmSmoke.pic排煙01.Top = 105 - frmSmoke.pic排煙01.Height
                        ' The range is inclusive at both ends. Example with width 1000 and the
                        ' head at 650: distance 150, height 60/300*150 + 40 = 70, Top = 35. At 800
                        ' the height is 40, and at 500 it is 100.
                        Case int基準点４ To int基準点１ '-----２の状態
                            frmSmoke.pic排煙01.Height = int排煙設定長 / int基準距離 * int基準左距離１ + int排気設定長
                            frmSmoke.pic排煙01.Top = 105 - frmSmoke.pic排煙01.Height
                        ' Positions below point 4 switch to animated smoke through W560.
                        Case Else '---------------------------３の状態
                            frmSmoke.pic排煙01.Top = 5
                            Call W560_排煙もくもく処理(1)
                    End Select
                End If

                If pubint蒸気機関車編成数 >= 2 Then
                    Select Case publng列車先頭位置 + pubint機関車両長 * 1
                        ' The second and third pictures use Top 50 and height 30 past point 1, not
                        ' the first picture's 50-high setting.
                        Case Is > int基準点１
                            frmSmoke.pic排煙02.Top = 50
                            frmSmoke.pic排煙02.Height = 30
                        Case int基準点４ To int基準点１
                            frmSmoke.pic排煙02.Height = int排煙設定長 / int基準距離 * int基準左距離２ + int排気設定長
                            frmSmoke.pic排煙02.Top = 105 - frmSmoke.pic排煙02.Height
                        Case Else '-------------------------３の状態
                            frmSmoke.pic排煙02.Top = 5
                            Call W560_排煙もくもく処理(2)
                    End Select
                End If

                If pubint蒸気機関車編成数 >= 3 Then
                    Select Case publng列車先頭位置 + pubint機関車両長 * 2
                        Case Is > int基準点１
                            frmSmoke.pic排煙03.Top = 50
                            frmSmoke.pic排煙03.Height = 30
                        Case int基準点４ To int基準点１
                            frmSmoke.pic排煙03.Height = int排煙設定長 / int基準距離 * int基準左距離３ + int排気設定長
                            frmSmoke.pic排煙03.Top = 105 - frmSmoke.pic排煙03.Height
                        Case Else '-------------------------３の状態
                            frmSmoke.pic排煙03.Top = 5
                            Call W560_排煙もくもく処理(3)
                    End Select
                End If

            ' Whatever the comment lists, every scene number other than 10 and 12 lands here and
            ' animates each present locomotive.
            Case Else '11、13-20
                If pubint蒸気機関車編成数 >= 1 Then
                    frmSmoke.pic排煙01.Top = 5
                    Call W560_排煙もくもく処理(1)
                End If

                If pubint蒸気機関車編成数 >= 2 Then
                    frmSmoke.pic排煙02.Top = 5
                    Call W560_排煙もくもく処理(2)
                End If

                If pubint蒸気機関車編成数 >= 3 Then
                    frmSmoke.pic排煙03.Top = 5
                    Call W560_排煙もくもく処理(3)
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Positions frmSmoke and frmSteam against frmTrain. The vertical offset comes from the running
    ''' method and, for smoke only, grows with speed.
    ''' </summary>
    Public Sub W420_排煙排気フォームＸＹ位置編集()
        Dim int排煙Ｙ位置, int排気Ｙ位置 As Integer

        ' Methods 0 and 1 add 90 and method 2 adds 85. Method 3 uses the raw positions, and any
        ' other value leaves both offsets at 0.
        Select Case pubint走行方法
            Case 0
                int排煙Ｙ位置 = pubint排煙位置_126 + 90
                int排気Ｙ位置 = pubint排気位置_217 + 90

            Case 1
                int排煙Ｙ位置 = pubint排煙位置_126 + 90
                int排気Ｙ位置 = pubint排気位置_217 + 90

            Case 2 '--- 2000B用
                int排煙Ｙ位置 = pubint排煙位置_126 + 85
                int排気Ｙ位置 = pubint排気位置_217 + 85

            Case 3
                int排煙Ｙ位置 = pubint排煙位置_126
                int排気Ｙ位置 = pubint排気位置_217

        End Select

        ' Declared Single. Int truncates toward negative infinity, so a speed of 0.7 gives 0 and
        ' −0.5 gives −1.
        Dim int運行速度 As Single

        int運行速度 = Int(pubsin運行速度)

        '---排煙排気の位置を変更
        Select Case int運行速度
            ' A negative truncated speed moves neither form.
            Case Is < 0

            Case 0
                frmSmoke.Top = frmTrain.Top + int排煙Ｙ位置     '--- 排煙の向き調整
                ' In every moving case both forms sit 12 to the right of the train head, and the
                ' steam form never takes a speed offset.
                frmSmoke.Left = publng列車先頭位置 + 12&

                frmSteam.Top = frmTrain.Top + int排気Ｙ位置
                frmSteam.Left = publng列車先頭位置 + 12&

            Case 1 To 5
                ' The band is picked from the truncated speed, but the offset uses the raw one. A
                ' speed of 3.5 falls in 1 To 5 and adds 2 × 3.5 = 7.
                frmSmoke.Top = frmTrain.Top + int排煙Ｙ位置 + 2 * pubsin運行速度    '--- 排煙の向き調整
                frmSmoke.Left = publng列車先頭位置 + 12&

                frmSteam.Top = frmTrain.Top + int排気Ｙ位置
                frmSteam.Left = publng列車先頭位置 + 12&

            Case 6 To 10
                ' The factor rises with each band: a speed of 10 adds 2.1 × 10 = 21.
                frmSmoke.Top = frmTrain.Top + int排煙Ｙ位置 + 2.1 * pubsin運行速度    '--- 排煙の向き調整
                frmSmoke.Left = publng列車先頭位置 + 12&

                frmSteam.Top = frmTrain.Top + int排気Ｙ位置
                frmSteam.Left = publng列車先頭位置 + 12&

            Case 11 To 20
                ' A speed of 15 adds 2.2 × 15 = 33.
                frmSmoke.Top = frmTrain.Top + int排煙Ｙ位置 + 2.2 * pubsin運行速度    '--- 排煙の向き調整
                frmSmoke.Left = publng列車先頭位置 + 12&

                frmSteam.Top = frmTrain.Top + int排気Ｙ位置
                frmSteam.Left = publng列車先頭位置 + 12&

            Case Else
                ' Speeds of 21 and above use factor 2.3, so a speed of 30 adds 69.
                frmSmoke.Top = frmTrain.Top + int排煙Ｙ位置 + 2.3 * pubsin運行速度    '--- 排煙の向き調整
                frmSmoke.Left = publng列車先頭位置 + 12&

                frmSteam.Top = frmTrain.Top + int排気Ｙ位置
                frmSteam.Left = publng列車先頭位置 + 12&

        End Select
    End Sub

End Module
