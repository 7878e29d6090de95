' Runs the animated train and road traffic on frmTrain, frmRoadL and frmRoadR through the module's
' public variables and the forms' controls. P260 advances the steam-locomotive wheel frame and
' copies the matching images into the pictures pic機関車a to c. P270 builds the consist by drawing
' each locomotive's picture side by side through gTrain, so the wheel frame it shows comes from
' the last P260 call. P280 fills the left- and right-bound car slots with random car images,
' speeds and gaps, scaled by the chosen street.
Option Explicit On          '変数宣言必須
Option Strict On            '厳密な型チェック

Partial Module modLocomo70


    '機関車の動輪の設定

    '編集に必要な変数・配列

    '機関車の動輪の設定
    Sub P260_動輪回転処理()

        ' Runs only when the consist has a steam locomotive; the frame counter is a Single, so
        ' fractional per-tick rotations add up, e.g. 3.4 plus 0.8 gives 4.2, which shows frame 4.
        If pubint蒸気機関車編成数 > 0 Then
            pubsin蒸気動輪番目 += pubsin列車走行タイマ単位回転
            ' Frames run from 1 to 12; a value past 12, such as 11.5 + 1 = 12.5, restarts at 1,
            ' and a step below 1 also lands on 1 instead of wrapping back to 12.
            If pubsin蒸気動輪番目 > 12 Then
                pubsin蒸気動輪番目 = 1
            ElseIf pubsin蒸気動輪番目 < 1 Then
                pubsin蒸気動輪番目 = 1
            End If
            ' Int rounds down before CInt converts, so 4.6 becomes frame 4; CInt alone would round
            ' it to 5.
            pubint蒸気機関車番目 = CInt(Int(pubsin蒸気動輪番目))

            '機関車の動輪の表示
            frmTrain.pic機関車a.Image = frmTrain.pic蒸気機関車a(pubint蒸気機関車番目).Image
            ' Each of the three pictures takes the same frame index from its own image array,
            ' which keeps the wheels of every locomotive type in step.
            frmTrain.pic機関車b.Image = frmTrain.pic蒸気機関車b(pubint蒸気機関車番目).Image
            frmTrain.pic機関車c.Image = frmTrain.pic蒸気機関車c(pubint蒸気機関車番目).Image
        End If
    End Sub

    ''' <summary>
    ''' Places locomotives left to right at the running total of the earlier widths and stretches
    ''' each to a height of 100, e.g. types A then D with widths 200 and 300 are drawn at x 0 and x
    ''' 200, leaving the total at 500.
    ''' </summary>
    Sub P270_機関車編集処理()

        '編集機関車数　機関車の数だけ処理を繰り返す
        Dim intScreenWidth機関車 As Integer = 0
        Dim int機関車幅 As Integer
        Dim int幅 As Integer
        Dim i As Integer

        For i = 1 To pubint機関車編成数
            int機関車幅 = intScreenWidth機関車
            ' Holds the previous bitmap so it can be disposed once its replacement has been made.
            Dim bmp前 As Bitmap = pubbmpTemp
            '編集
            Select Case pubstr機関車種類(i)
                ' A letter outside A to E matches no case, so the previous bitmap and width are
                ' reused and the offset does not advance.
                Case "A"
                    pubbmpTemp = New Bitmap(frmTrain.pic機関車a.Image)
                    int幅 = frmTrain.pic機関車a.Width
                    intScreenWidth機関車 = int機関車幅 + int幅
                Case "B"
                    pubbmpTemp = New Bitmap(frmTrain.pic機関車b.Image)
                    int幅 = frmTrain.pic機関車b.Width
                    intScreenWidth機関車 = int機関車幅 + int幅
                Case "C"
                    pubbmpTemp = New Bitmap(frmTrain.pic機関車c.Image)
                    int幅 = frmTrain.pic機関車c.Width
                    intScreenWidth機関車 = int機関車幅 + int幅
                Case "D"
                    pubbmpTemp = New Bitmap(frmTrain.picDD00.Image)
                    int幅 = frmTrain.picDD00.Width
                    intScreenWidth機関車 = int機関車幅 + int幅
                Case "E"
                    pubbmpTemp = New Bitmap(frmTrain.picED00.Image)
                    int幅 = frmTrain.picED00.Width
                    intScreenWidth機関車 = int機関車幅 + int幅
            End Select
            ' The identity check keeps the bitmap from being disposed when no case matched and it
            ' is about to be drawn again.
            If bmp前 IsNot Nothing AndAlso bmp前 IsNot pubbmpTemp Then bmp前.Dispose()
            gTrain.DrawImage(pubbmpTemp, CSng(int機関車幅), 0.0F, CSng(int幅), 100.0F)

        Next i
        frmTrain.picＳＬポッポ.Image = pubbmpＳＬポッポ

    End Sub

    Sub P280_自動車編成処理()

        Dim i, j, k As Integer
        Dim intScreenWidth車両 As Integer
        ' The seed comes from the last two characters of the current date-time string; this
        ' generator draws k, and k plus 1 to 6 seed the purpose-specific generators.
        Dim rdm As New Random(CInt(Val(Right(CStr(Now), 2))))

        k = rdm.Next(1, 1000)
        Dim rdm車種Ａ As New Random(k + 1)
        Dim rdm車種Ｂ As New Random(k + 2)
        Dim rdm車速度 As New Random(k + 3)

        Dim rdm間隔Ａ As New Random(k + 4)
        Dim rdm間隔Ｂ As New Random(k + 5)
        Dim rdm間隔速度 As New Random(k + 6)

        '地下道の右口の位置
        frmRoadL.pic車地下道右口.Left = pubintスクリーン幅 - frmRoadL.pic車地下道右口.Width


        ' Sets the base speed for each car type: types 1 to 3 get 4, types 4 to 7 get 6, and type
        ' 8 and above get 8.
        For i = 1 To pubint車車種Ｍａｘ
            Select Case i
                Case 1 To 3
                    pubint車原本速度(i) = 4
                Case 4 To 7
                    pubint車原本速度(i) = 6
                Case Is >= 8
                    pubint車原本速度(i) = 8
            End Select
        Next

        ' Lays out the left-bound cars from x 0 rightwards: each slot adds a gap of 150 to 400,
        ' takes that x as its Left, then adds its own scaled width, e.g. gap 200 and width 150 put
        ' car 1 at 200 and car 2 at 350 plus the next gap.
        For j = 1 To pubint車走行車Ｍａｘ
            intScreenWidth車両 += rdm車速度.Next(150, 401)
            i = rdm車種Ａ.Next(1, pubint車車種Ｍａｘ + 1)
            k = rdm.Next(1, 100)

            frmRoadL.pic車左(j).Top = 0
            ' At traffic 0 every slot is blank. From 1 to 99 a slot gets a car only when k is at
            ' most the level, so 30 fills it for k 1 to 30, and 99 always fills it. Any other
            ' value always puts a car in the slot. Blank slots move at the top speed.
            Select Case pubint道路交通量
                Case 0
                    frmRoadL.pic車左(j).Image = frmRoadL.pic車左空白.Image
                    frmRoadL.pic車左(j).Width = frmRoadL.pic車左空白.Width
                    frmRoadL.pic車左(j).Height = frmRoadL.pic車左空白.Height
                    pubint車左速度(j) = pubint車最高速度
                Case 1 To 99
                    Select Case k
                        Case Is <= pubint道路交通量
                            frmRoadL.pic車左(j).Image = frmRoadL.pic原本車左(i).Image
                            frmRoadL.pic車左(j).Width = frmRoadL.pic原本車左(i).Width
                            frmRoadL.pic車左(j).Height = frmRoadL.pic原本車左(i).Height
                            pubint車左速度(j) = pubint車原本速度(i)
                        Case Else
                            frmRoadL.pic車左(j).Image = frmRoadL.pic車左空白.Image
                            frmRoadL.pic車左(j).Width = frmRoadL.pic車左空白.Width
                            frmRoadL.pic車左(j).Height = frmRoadL.pic車左空白.Height
                            pubint車左速度(j) = pubint車最高速度
                    End Select
                Case Else
                    frmRoadL.pic車左(j).Image = frmRoadL.pic原本車左(i).Image
                    frmRoadL.pic車左(j).Width = frmRoadL.pic原本車左(i).Width
                    frmRoadL.pic車左(j).Height = frmRoadL.pic原本車左(i).Height
                    pubint車左速度(j) = pubint車原本速度(i)
            End Select

            frmRoadL.pic車左(j).Left = intScreenWidth車両
            ' On the back street cars shrink to 70 percent; the front street and any other setting
            ' keep the original size.
            Select Case pubstr道路設定位置
                Case "表通り"
                    frmRoadL.pic車左(j).Width = frmRoadL.pic車左(j).Width * 1
                    frmRoadL.pic車左(j).Height = frmRoadL.pic車左(j).Height * 1
                Case "裏通り"
                    frmRoadL.pic車左(j).Width = CInt(frmRoadL.pic車左(j).Width * 0.7)
                    frmRoadL.pic車左(j).Height = CInt(frmRoadL.pic車左(j).Height * 0.7)
            End Select
            '除外 
            intScreenWidth車両 += frmRoadL.pic車左(j).Width
        Next

        ' Lays out the right-bound cars from the screen's right edge leftwards: each slot
        ' subtracts a gap of 150 to 300, takes that as its Left, then subtracts its own scaled
        ' width.
        intScreenWidth車両 = pubintスクリーン幅
        For j = 1 To pubint車走行車Ｍａｘ
            intScreenWidth車両 -= rdm間隔速度.Next(150, 301)
            i = rdm間隔Ａ.Next(1, pubint車車種Ｍａｘ + 1)
            ' This draw comes from rdm, the same generator the left row used, so this row's
            ' show-or-blank pattern does not repeat the left row's.
            k = rdm.Next(1, 100)

            frmRoadR.pic車右(j).Top = 0
            Select Case pubint道路交通量
                Case 0
                    frmRoadR.pic車右(j).Image = frmRoadR.pic車右空白.Image
                    frmRoadR.pic車右(j).Width = frmRoadR.pic車右空白.Width
                    frmRoadR.pic車右(j).Height = frmRoadR.pic車右空白.Height
                    pubint車右速度(j) = pubint車最高速度
                Case 1 To 99
                    Select Case k
                        Case Is <= pubint道路交通量
                            frmRoadR.pic車右(j).Image = frmRoadR.pic原本車右(i).Image
                            frmRoadR.pic車右(j).Width = frmRoadR.pic原本車右(i).Width
                            frmRoadR.pic車右(j).Height = frmRoadR.pic原本車右(i).Height
                            pubint車右速度(j) = pubint車原本速度(i)
                        Case Else
                            frmRoadR.pic車右(j).Image = frmRoadR.pic車右空白.Image
                            frmRoadR.pic車右(j).Width = frmRoadR.pic車右空白.Width
                            frmRoadR.pic車右(j).Height = frmRoadR.pic車右空白.Height
                            pubint車右速度(j) = pubint車最高速度
                    End Select
                Case Else
                    frmRoadR.pic車右(j).Image = frmRoadR.pic原本車右(i).Image
                    frmRoadR.pic車右(j).Width = frmRoadR.pic原本車右(i).Width
                    frmRoadR.pic車右(j).Height = frmRoadR.pic原本車右(i).Height
                    pubint車右速度(j) = pubint車原本速度(i)
            End Select

            frmRoadR.pic車右(j).Left = intScreenWidth車両
            ' The right-bound row is scaled smaller than the left row: 90 percent on the front
            ' street and 60 percent on the back street.
            Select Case pubstr道路設定位置
                Case "表通り"
                    frmRoadR.pic車右(j).Width = CInt(frmRoadR.pic車右(j).Width * 0.9)
                    frmRoadR.pic車右(j).Height = CInt(frmRoadR.pic車右(j).Height * 0.9)
                Case "裏通り"
                    frmRoadR.pic車右(j).Width = CInt(frmRoadR.pic車右(j).Width * 0.6)
                    frmRoadR.pic車右(j).Height = CInt(frmRoadR.pic車右(j).Height * 0.6)
            End Select
            '除外 
            intScreenWidth車両 -= frmRoadR.pic車右(j).Width
        Next
        If frmRoadR.Left <> 0 Then frmRoadR.Left = frmRoadR.Left  '除外
        If frmRoadR.Width <> 1920 Then frmRoadR.Left = frmRoadR.Left  '除外
        If frmRoadL.Left <> 0 Then frmRoadL.Left = frmRoadL.Left  '除外
        If frmRoadL.Width <> 1920 Then frmRoadL.Left = frmRoadL.Left  '除外
    End Sub


End Module
