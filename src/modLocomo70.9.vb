' Helpers for the scene animation, driven by module-wide scene numbers, train position and screen
' sizes, which act directly on the controls of frmSteam, frmPeople, frmStreet, frmFigure and
' frmTrain. W430 turns the exhaust pictures of up to three locomotives on or off by comparing the
' train head position with thresholds that shift by one locomotive length per engine. W440 returns
' the walking-character image for a character letter, direction and step. W450 and W460 lay out a
' random row of buildings and the figures around the station; both bump the shared seed counter
' pubint種用連番 first, so that two calls in the same tick still seed their Random differently.
Option Explicit On

Partial Module modLocomo70

    ''' <summary>
    ''' Called with the current scene state and changes only Visible on pic排気01 to pic排気03, and only
    ''' when the current value differs from the new one.
    ''' </summary>
    Public Sub W430_例外_排気表示制御処理()

        ' Only scenes 7 (sub-step 3), 10 and 12 are handled; any other scene leaves every exhaust
        ' picture as it is.
        Select Case pubint全景場面番目
            Case 7
                If (pubint全景場面子番 = 3) Then
                    If (pubint蒸気機関車編成数 >= 1) Then
                        ' Select Case takes the first matching branch, so a position below 0 hides
                        ' and a position from 0 to 199 shows; at 200 or more nothing changes.
                        Select Case publng列車先頭位置
                            Case Is < 0 'フォームから消えたら
                                If frmSteam.pic排気01.Visible = True Then
                                    frmSteam.pic排気01.Visible = False
                                End If
                            Case Is < 200 '登場してきたら
                                If frmSteam.pic排気01.Visible = False Then
                                    frmSteam.pic排気01.Visible = True
                                End If
                        End Select
                    End If
                    If (pubint蒸気機関車編成数 >= 2) Then
                        Select Case publng列車先頭位置
                            ' The second engine's thresholds move left by one locomotive length.
                            ' With a length of 150 and a position of 100, engine 1 shows (100 <
                            ' 200), but engine 2 does nothing because 100 is not below 50.
                            Case Is < (0 - pubint機関車両長) 'フォームから消えたら
                                If frmSteam.pic排気02.Visible = True Then
                                    frmSteam.pic排気02.Visible = False
                                End If
                            Case Is < (200 - pubint機関車両長) '登場してきたら
                                If frmSteam.pic排気02.Visible = False Then
                                    frmSteam.pic排気02.Visible = True
                                End If
                        End Select
                    End If
                    If (pubint蒸気機関車編成数 >= 3) Then
                        Select Case publng列車先頭位置
                            ' The third engine sits two locomotive lengths behind, so its hide and
                            ' show limits are 0 - 2L and 200 - 2L.
                            Case Is < (0 - (pubint機関車両長 * 2)) 'フォームから消えたら
                                If frmSteam.pic排気03.Visible = True Then
                                    frmSteam.pic排気03.Visible = False
                                End If
                            Case Is < (200 - (pubint機関車両長 * 2)) '登場してきたら
                                If frmSteam.pic排気03.Visible = False Then
                                    frmSteam.pic排気03.Visible = True
                                End If
                        End Select
                    End If
                End If
            Case 10
                ' A single Select handles all three engines here, so one call hides at most one
                ' picture, chosen by the deepest threshold reached. With L = 100 and a position of
                ' 50, only pic排気01 is hidden (50 is not below -130 or -30). The locomotive count
                ' is not checked in this scene.
                Select Case publng列車先頭位置
                    Case Is < (70 - (pubint機関車両長 * 2))
                        If frmSteam.pic排気03.Visible = True Then
                            frmSteam.pic排気03.Visible = False
                        End If
                    Case Is < (70 - pubint機関車両長)
                        If frmSteam.pic排気02.Visible = True Then
                            frmSteam.pic排気02.Visible = False
                        End If
                    Case Is < 70
                        If frmSteam.pic排気01.Visible = True Then
                            frmSteam.pic排気01.Visible = False
                        End If
                End Select
            ' In this scene exhaust is only ever switched on. Hiding is left to other code.
            Case 12
                If (pubint蒸気機関車編成数 >= 1) Then
                    Select Case publng列車先頭位置
                        ' Example: with a screen width of 1000, engine 1's exhaust appears once
                        ' the position is below 750, engine 2's below 750 - L and engine 3's below
                        ' 750 - 2L.
                        Case Is < (pubintスクリーン幅 - 250)
                            If frmSteam.pic排気01.Visible = False Then
                                frmSteam.pic排気01.Visible = True
                            End If
                    End Select
                End If
                If (pubint蒸気機関車編成数 >= 2) Then
                    Select Case publng列車先頭位置
                        Case Is < (pubintスクリーン幅 - 250 - (pubint機関車両長))
                            If frmSteam.pic排気02.Visible = False Then
                                frmSteam.pic排気02.Visible = True
                            End If
                    End Select
                End If
                If (pubint蒸気機関車編成数 >= 3) Then
                    Select Case publng列車先頭位置
                        Case Is < (pubintスクリーン幅 - 250 - (pubint機関車両長 * 2))
                            If frmSteam.pic排気03.Visible = False Then
                                frmSteam.pic排気03.Visible = True
                            End If
                    End Select
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Puts the chosen Image into objImage, which is ByRef. If the direction or letter matches no
    ''' case, objImage keeps the value the caller passed in.
    ''' </summary>
    Public Sub W440_キャラクターデータ選択(ByVal strキャラクター As String, ByVal str歩行方向 As String, ByVal int枠 As Integer, ByRef objImage As Object, ByVal int歩み番目 As Integer)

        Dim int歩み番目用 As Integer

        ' With frame 0 the caller's step number is used. Frames 1 to 10 take the step kept per
        ' frame for the given direction. Any other frame, or the direction "中" with frames 1 to
        ' 10, leaves the index at 0.
        Select Case int枠
            Case 0
                int歩み番目用 = int歩み番目
            Case 1, 2, 3, 4, 5, 6, 7, 8, 9, 10
                Select Case str歩行方向
                    Case "左"
                        int歩み番目用 = pubint枠別歩み番目L(int枠)
                    Case "右"
                        int歩み番目用 = pubint枠別歩み番目R(int枠)
                End Select
        End Select

        ' "左" and "右" index the per-letter control arrays (letters A to J) by the step. "中"
        ' ignores the step.
        Select Case str歩行方向
            Case "左"
                Select Case strキャラクター
                    Case "A"
                        objImage = frmPeople.picManAL(int歩み番目用).Image
                    Case "B"
                        objImage = frmPeople.picManBL(int歩み番目用).Image
                    Case "C"
                        objImage = frmPeople.picManCL(int歩み番目用).Image
                    Case "D"
                        objImage = frmPeople.picManDL(int歩み番目用).Image
                    Case "E"
                        objImage = frmPeople.picManEL(int歩み番目用).Image
                    Case "F"
                        objImage = frmPeople.picManFL(int歩み番目用).Image
                    Case "G"
                        objImage = frmPeople.picManGL(int歩み番目用).Image
                    Case "H"
                        objImage = frmPeople.picManHL(int歩み番目用).Image
                    Case "I"
                        objImage = frmPeople.picManIL(int歩み番目用).Image
                    Case "J"
                        objImage = frmPeople.picManJL(int歩み番目用).Image
                End Select
            ' The facing-forward pose is one fixed picture per letter and covers more letters (A
            ' to P) than the walking arrays do.
            Case "中"
                Select Case strキャラクター
                    Case "A"
                        objImage = frmPeople.picManA00.Image
                    Case "B"
                        objImage = frmPeople.picManB00.Image
                    Case "C"
                        objImage = frmPeople.picManC00.Image
                    Case "D"
                        objImage = frmPeople.picManD00.Image
                    Case "E"
                        objImage = frmPeople.picManE00.Image
                    Case "F"
                        objImage = frmPeople.picManF00.Image
                    Case "G"
                        objImage = frmPeople.picManG00.Image
                    Case "H"
                        objImage = frmPeople.picManH00.Image
                    Case "I"
                        objImage = frmPeople.picManI00.Image
                    Case "J"
                        objImage = frmPeople.picManJ00.Image
                    Case "K"
                        objImage = frmPeople.picManK00.Image
                    Case "L"
                        objImage = frmPeople.picManL00.Image
                    Case "M"
                        objImage = frmPeople.picManM00.Image
                    Case "N"
                        objImage = frmPeople.picManN00.Image
                    Case "O"
                        objImage = frmPeople.picManO00.Image
                    Case "P"
                        objImage = frmPeople.picManP00.Image
                End Select
            Case "右"
                Select Case strキャラクター
                    Case "A"
                        objImage = frmPeople.picManAR(int歩み番目用).Image
                    Case "B"
                        objImage = frmPeople.picManBR(int歩み番目用).Image
                    Case "C"
                        objImage = frmPeople.picManCR(int歩み番目用).Image
                    Case "D"
                        objImage = frmPeople.picManDR(int歩み番目用).Image
                    Case "E"
                        objImage = frmPeople.picManER(int歩み番目用).Image
                    Case "F"
                        objImage = frmPeople.picManFR(int歩み番目用).Image
                    Case "G"
                        objImage = frmPeople.picManGR(int歩み番目用).Image
                    Case "H"
                        objImage = frmPeople.picManHR(int歩み番目用).Image
                    Case "I"
                        objImage = frmPeople.picManIR(int歩み番目用).Image
                    Case "J"
                        objImage = frmPeople.picManJR(int歩み番目用).Image
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Fills slots 1 to 7 of pubint建物対応 with distinct building types allowed for the current scene.
    ''' It sizes and places each chosen pic建物 left to right from pubint街並現在右端, which it advances as
    ''' it goes.
    ''' </summary>
    Public Sub W450_街並整備処理()

        pubint種用連番 = pubint種用連番 + 1

        Dim int建物種 As Integer = 0
        Dim int建物間隔 As Integer
        Dim intループ As Integer
        ' The seed adds the call counter to TickCount so that calls made within the same tick
        ' still get different sequences.
        Dim objRandom範囲 As New Random(Environment.TickCount + pubint種用連番)
        Dim objRandom幅 As Random
        Dim objRandomタテ高さ As Random

        int建物間隔 = 0
        ' The width and height generators take their seeds from the range generator, so their
        ' draws follow separate sequences.
        objRandomタテ高さ = New Random(objRandom範囲.Next())
        objRandom幅 = New Random(objRandom範囲.Next())

        ' Clearing the slots is required because a slot value of 0 is what marks it as free in the
        ' loop below.
        For intループ = 1 To 7
            pubint建物対応(intループ) = 0
        Next

        ' Each pass draws one type and either places it in the first free slot or discards it. The
        ' loop ends only once slot 7 holds a type.
        Do While (pubint建物対応(7) <= 0)

            ' Next's upper bound is exclusive, so types run from 1 to 26.
            int建物種 = objRandom範囲.Next(1, 27)

            For intループ = 1 To 7

                ' Slots fill strictly in order, so the filled ones always form a prefix and the
                ' first 0 reached is the next free slot.
                If (pubint建物対応(intループ) = 0) Then

                    Select Case pubint全景場面番目
                        Case 7
                            ' Scene 7: types 15 to 19 are refused at three named stations and
                            ' accepted elsewhere. Types 20 to 22 are accepted only at "ふるさとの". All
                            ' other types are accepted.
                            Select Case int建物種
                                Case 15 To 19
                                    Select Case pubstr駅名
                                        Case "サラダ池田"
                                        Case "北の丘美瑛"
                                        Case "ふるさとの"

                                        Case Else
                                            pubint建物対応(intループ) = int建物種
                                    End Select
                                Case 20 To 22
                                    Select Case pubstr駅名
                                        Case "ふるさとの"
                                            pubint建物対応(intループ) = int建物種

                                    End Select

                                Case Else
                                    pubint建物対応(intループ) = int建物種
                            End Select

                        ' Scenes 10 and 12 refuse types 8 to 19, which still leaves 14 eligible
                        ' types for the 7 slots.
                        Case 10, 12
                            Select Case int建物種
                                Case 8 To 19

                                Case Else
                                    pubint建物対応(intループ) = int建物種
                            End Select

                        Case Else
                            Select Case int建物種
                                Case 15 To 19

                                Case Else
                                    pubint建物対応(intループ) = int建物種
                            End Select


                    End Select

                    ' A refused type leaves the slot at 0. Leaving the For loop makes the Do loop
                    ' draw again.
                    If (pubint建物対応(intループ) <= 0) Then
                        Exit For
                    End If

                    ' Types 1 to 22 get a width factor from 0.7 to 1.3 (Next(7, 14) gives 7 to 13,
                    ' times 0.1). For example, an original width of 100 with a draw of 9 becomes
                    ' 90. Types 23 to 26 keep their current width.
                    If ((int建物種 >= 1) And (int建物種 <= 22)) Then
                        frmStreet.pic建物(int建物種).Width = pubint建物幅org(int建物種) * (objRandom幅.Next(7, 14) * 0.1)
                    End If
                    ' The height factor ranges from 1.0 to 1.9 for every type, so buildings are
                    ' never shorter than their original height.
                    frmStreet.pic建物(int建物種).Height = pubint建物高org(int建物種) * (objRandomタテ高さ.Next(10, 20) * 0.1)

                    ' If the passage position lies within 300 to the right of the current edge,
                    ' the edge jumps 500. For example, an edge of 1000 with a passage at 1200
                    ' moves the building's left to 1500.
                    If (pubint街並現在右端 <= pubint通路位置) And (pubint通路位置 <= (pubint街並現在右端 + 300)) Then
                        pubint街並現在右端 = pubint街並現在右端 + 500
                    End If

                    ' Setting Top to the rail reference minus the height keeps every building's
                    ' bottom on the same line whatever height was drawn.
                    frmStreet.pic建物(int建物種).Top = pubintレール位置_300 - frmStreet.pic建物(int建物種).Height
                    frmStreet.pic建物(int建物種).Left = pubint街並現在右端


                    ' The gap to the next building is 1 to 50, so the next left edge is this Left
                    ' plus Width plus the gap.
                    int建物間隔 = objRandom範囲.Next(1, 51)
                    pubint街並現在右端 = pubint街並現在右端 + frmStreet.pic建物(int建物種).Width + int建物間隔
                    Exit For
                Else
                    ' Finding the drawn type in an earlier slot ends the scan without placing it,
                    ' so the 7 slots always hold distinct types.
                    If (pubint建物対応(intループ) = int建物種) Then
                        Exit For
                    ElseIf (pubint建物対応(intループ) <> int建物種) Then
                    End If
                End If


            Next
        Loop


    End Sub

    ''' <summary>
    ''' Chooses a reference left from the station building for the current pubint駅舎種類, then places
    ''' the post, bus stop and two telephone boxes at fixed offsets from it. The box layout is one
    ''' of five variants picked at random.
    ''' </summary>
    Public Sub W460_フィギュア設置処理()

        pubint種用連番 = pubint種用連番 + 1

        Dim int公衆電話ボックス種 As Integer = 0
        Dim int公衆電話ボックスＡ種 As Integer
        Dim int公衆電話ボックスＢ種 As Integer
        Dim int郵便ポスト種 As Integer
        Dim int異国標識種 As Integer
        Dim int消火栓A種 As Integer
        Dim int消火栓B種 As Integer

        Dim intループ As Integer
        Dim int基準左 As Integer
        Dim objRandom範囲 As New Random(Environment.TickCount + pubint種用連番)

        int公衆電話ボックス種 = 0
        int公衆電話ボックスＡ種 = 0
        int公衆電話ボックスＢ種 = 0
        int郵便ポスト種 = 0
        int異国標識種 = 0
        int消火栓A種 = 0
        int消火栓B種 = 0

        int基準左 = 0

        int公衆電話ボックス種 = objRandom範囲.Next(1, 4)


        ' Each figure's bottom is aligned with the top of pic盛土０.
        frmFigure.picBusStop.Top = frmTrain.pic盛土０.Top - frmFigure.picBusStop.Height
        frmFigure.picPost.Top = frmTrain.pic盛土０.Top - frmFigure.picPost.Height
        frmFigure.picTelephoneBoxA.Top = frmTrain.pic盛土０.Top - frmFigure.picTelephoneBoxA.Height
        frmFigure.picTelephoneBoxB.Top = frmTrain.pic盛土０.Top - frmFigure.picTelephoneBoxB.Height

        ' Each station kind has its own reference control and offsets. Any unlisted kind falls
        ' back to pic駅舎田舎１.
        Select Case pubint駅舎種類
            Case 1
                int基準左 = frmTrain.pic駅舎阿波池田ダミー.Left
                int公衆電話ボックス種 = objRandom範囲.Next(0, 5)

                frmFigure.picPost.Left = int基準左 + 225
                frmFigure.picBusStop.Left = int基準左 + 470

                ' Variant 1 puts both boxes left of the reference, with B 40 to the right of A.
                ' Variant 2 moves only A, variant 3 moves only B far right, and variant 4 moves
                ' both far right. For example, a reference of 1000 in variant 4 gives A = 1670 and
                ' B = 1710.
                Select Case int公衆電話ボックス種
                    ' Variant 0, and any box a variant does not move, keeps whatever Left it
                    ' already had. Visibility is not changed here.
                    Case 0

                    Case 1
                        frmFigure.picTelephoneBoxA.Left = int基準左 - 50
                        frmFigure.picTelephoneBoxB.Left = int基準左 - 10

                    Case 2
                        frmFigure.picTelephoneBoxA.Left = int基準左 - 10
                    Case 3
                        frmFigure.picTelephoneBoxB.Left = int基準左 + 670
                    Case 4
                        frmFigure.picTelephoneBoxA.Left = int基準左 + 670
                        frmFigure.picTelephoneBoxB.Left = int基準左 + 710

                End Select

            Case 2
                int基準左 = frmTrain.pic駅舎直方１左.Left
                int公衆電話ボックス種 = objRandom範囲.Next(0, 5)

                frmFigure.picPost.Left = int基準左 + 180
                frmFigure.picBusStop.Left = int基準左 + 480

                Select Case int公衆電話ボックス種
                    Case 0

                    Case 1
                        frmFigure.picTelephoneBoxA.Left = int基準左 - 50
                        frmFigure.picTelephoneBoxB.Left = int基準左 - 10
                    Case 2
                        frmFigure.picTelephoneBoxA.Left = int基準左 - 10
                    Case 3
                        frmFigure.picTelephoneBoxB.Left = int基準左 + 670

                    Case 4
                        frmFigure.picTelephoneBoxA.Left = int基準左 + 660
                        frmFigure.picTelephoneBoxB.Left = int基準左 + 700

                End Select
            Case 3
                int基準左 = frmTrain.pic駅舎東京１左.Left
                int公衆電話ボックス種 = objRandom範囲.Next(0, 5)

                frmFigure.picPost.Left = int基準左 + 180
                frmFigure.picBusStop.Left = int基準左 + 480

                Select Case int公衆電話ボックス種
                    Case 0

                    Case 1
                        frmFigure.picTelephoneBoxA.Left = int基準左 - 50
                        frmFigure.picTelephoneBoxB.Left = int基準左 - 10
                    Case 2
                        frmFigure.picTelephoneBoxA.Left = int基準左 - 10
                    Case 3
                        frmFigure.picTelephoneBoxB.Left = int基準左 + 670

                    Case 4
                        frmFigure.picTelephoneBoxA.Left = int基準左 + 660
                        frmFigure.picTelephoneBoxB.Left = int基準左 + 700

                End Select
            Case 4
                int基準左 = frmTrain.pic駅舎美瑛１.Left
                int公衆電話ボックス種 = objRandom範囲.Next(0, 5)

                frmFigure.picPost.Left = int基準左 + 400
                frmFigure.picBusStop.Left = int基準左 + 560

                Select Case int公衆電話ボックス種
                    Case 0

                    Case 1
                        frmFigure.picTelephoneBoxA.Left = int基準左 + 130
                        frmFigure.picTelephoneBoxB.Left = int基準左 + 170
                    Case 2
                        frmFigure.picTelephoneBoxA.Left = int基準左 + 130
                    Case 3
                        frmFigure.picTelephoneBoxB.Left = int基準左 + 670

                    Case 4
                        frmFigure.picTelephoneBoxA.Left = int基準左 + 660
                        frmFigure.picTelephoneBoxB.Left = int基準左 + 700

                End Select
            ' For this station kind the post's Left is not set, so it stays where it was.
            Case 5
                int基準左 = frmTrain.pic駅舎門司港ダミー.Left
                int公衆電話ボックス種 = objRandom範囲.Next(0, 5)

                frmFigure.picBusStop.Left = int基準左 + 510

                Select Case int公衆電話ボックス種
                    Case 0

                    Case 1
                        frmFigure.picTelephoneBoxA.Left = int基準左 - 70
                        frmFigure.picTelephoneBoxB.Left = int基準左 - 30
                    Case 2
                        frmFigure.picTelephoneBoxA.Left = int基準左 - 30
                    Case 3
                        frmFigure.picTelephoneBoxB.Left = int基準左 + 680

                    Case 4
                        frmFigure.picTelephoneBoxA.Left = int基準左 + 680
                        frmFigure.picTelephoneBoxB.Left = int基準左 + 720

                End Select
            ' The fallback station uses smaller offsets for the right-side boxes (470 and 510)
            ' than the other kinds do.
            Case Else
                int基準左 = frmTrain.pic駅舎田舎１.Left
                int公衆電話ボックス種 = objRandom範囲.Next(0, 5)

                frmFigure.picPost.Left = int基準左 + 110
                frmFigure.picBusStop.Left = int基準左 + 305

                Select Case int公衆電話ボックス種
                    Case 0

                    Case 1
                        frmFigure.picTelephoneBoxA.Left = int基準左 - 50
                        frmFigure.picTelephoneBoxB.Left = int基準左 - 10
                    Case 2
                        frmFigure.picTelephoneBoxA.Left = int基準左 - 10
                    Case 3
                        frmFigure.picTelephoneBoxB.Left = int基準左 + 470

                    Case 4
                        frmFigure.picTelephoneBoxA.Left = int基準左 + 470
                        frmFigure.picTelephoneBoxB.Left = int基準左 + 510

                End Select
        End Select


    End Sub

End Module
