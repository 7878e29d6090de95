Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Module modLocomo70
    '通過待列車編成処理モジュール
    '最終処理日 2002/10/08
    Public Sub W900_通過待列車編成処理()
        ' Seeds from the last two characters of Now's text, whose form follows the current
        ' culture. Val turns that text into at most 0 to 99, so only a small set of seeds exists,
        ' and two calls with the same ending pick the same train. Val gives 0 for text with no
        ' leading digits.
        Dim MyrndW As New System.Random(Val(VB.Right(Now, 2)))
        ' inti walks the ten car slots of frmWaitingTrain.pic通過待車両, 0 to 9, in both the build loop
        ' and the layout loop of whichever train is picked. intX holds the left edge for the next
        ' car in the layout loop.
        Dim inti, intX As Integer
        Dim intZ As Integer
        ' Only one Case runs per call, so intX starting at 0 means the first car placed sits at x
        ' = 0. Each later car is placed to its right.
        intX = 0
        intZ = 1
        ' Must start at 0 because every car's width is added to this running total, which is also
        ' the stop test and the panel width.
        pubint合計通過待列車編成長 = 0
        ' These are used by the Case 1 head car, the Case 8 head car and the Case 12 cars from
        ' index 7 on. Every other branch declares its own locals inside its Case block instead.
        Dim fg As Drawing.Graphics
        Dim fi As Drawing.Image
        Dim fbmp As Drawing.Bitmap
        ' Next(1, 19) returns 1 to 18; its upper bound is exclusive. Only 1 to 12 have a Case, so
        ' for 13 to 18 no car is built, the total stays 0 and the panel width is left untouched. A
        ' train appears on about 12 of 18 picks.
        Select Case MyrndW.Next(1, 19)
            ' Case 1 builds a head car from picSL00a followed by up to nine identical passenger
            ' cars from pic客車Ｄ. Each passenger car is first passed through W800_客車乗客設置処理.
            Case 1  '常磐線
                '通過待列車停車時編成処理
                For inti = 0 To 9
                    ' Index 0 is the head car. The later indexes follow it toward the rear, and
                    ' the layout loop below reverses that order.
                    Select Case inti
                        ' Index 0 makes no call to W800_客車乗客設置処理, unlike every later car of this
                        ' train, so only the passenger cars go through it.
                        Case 0
                            '先頭車両編成処理
                            fi = frmTrain.picSL00a.Image
                            ' The new bitmap takes its size from the PictureBox, while DrawImage
                            ' below uses the image's own size. Where the two differ, the copy is
                            ' padded or clipped.
                            fbmp = New Drawing.Bitmap(frmTrain.picSL00a.Width, frmTrain.picSL00a.Height)
                            ' The Graphics draws onto the new bitmap, not onto the source image.
                            ' The mirrored copy is made without drawing on frmTrain.picSL00a's own
                            ' picture.
                            fg = Drawing.Graphics.FromImage(fbmp)
                            ' A negative width with the start at x = width draws the image flipped
                            ' left to right, so it still fills 0 to width of the bitmap. The copy
                            ' faces the other way from the picture on frmTrain.
                            fg.DrawImage(fi, fi.Width, 0, -fi.Width, fi.Height)
                            ' The Graphics is released as soon as drawing ends. The bitmap stays
                            ' in use as the PictureBox image.
                            fg.Dispose()
                            ' Each car's slot is nine tenths of its picture width, and the layout
                            ' steps by this width. Width is an Integer, so the Double is rounded
                            ' to even: 100 * 0.9 = 90, and 105 * 0.9 = 94.5 becomes 94.
                            frmWaitingTrain.pic通過待車両(inti).Width = fi.Width * 0.9
                            ' The slot width is set before the image, and only the width enters
                            ' the running total below. The total therefore follows the source
                            ' picture's width, not the size of the new bitmap.
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp
                        ' Every index from 1 to 9 falls here, so all passenger cars share one
                        ' picture. Each still gets its own Bitmap, so no two slots are given the
                        ' same image object.
                        Case Else
                            '中間車両編成処理
                            W800_客車乗客設置処理("客車Ｄ")
                            ' The picture is read only after W800_客車乗客設置処理 has run for this car.
                            ' Whatever that call leaves on frmTrain.pic客車Ｄ at that moment is what
                            ' this car's copy shows.
                            Dim ficar As System.Drawing.Image = frmTrain.pic客車Ｄ.Image
                            ' This is the same coupling picture that Cases 4 and 6 use. It is read
                            ' for every car here but drawn only when the index test below passes.
                            Dim ficon As System.Drawing.Image = frmTrain.pic客車_幌連結.Image
                            ' One bitmap per car holds both the body and, from index 2, the
                            ' coupling. Both are drawn onto it before the Graphics is released.
                            Dim fbmpcar As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic客車Ｄ.Width, frmTrain.pic客車Ｄ.Height)
                            Dim fgcar As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmpcar)
                            ' The car body is drawn first, so the coupling drawn next lies on top
                            ' of it where the two overlap.
                            fgcar.DrawImage(ficar, ficar.Width, 0, -ficar.Width, ficar.Height)
                            ' The coupling is drawn from index 2 on, so the car next to the head
                            ' car at index 1 never gets one.
                            If inti > 1 Then
                                ' Drawn flipped into the rightmost coupling-width pixels of the
                                ' car picture, 32 pixels down. A coupling taller than the car
                                ' minus 32 is cut off at the bottom.
                                fgcar.DrawImage(ficon, ficar.Width, 32, -ficon.Width, ficon.Height)
                            End If
                            ' Released only after both the body and the coupling are drawn.
                            ' Calling DrawImage on a disposed Graphics throws, so the release must
                            ' stay after the second draw.
                            fgcar.Dispose()
                            ' The coupling does not change the width, because the slot is 0.9 of
                            ' the body picture's width alone. Example: a 400-wide body with a
                            ' 30-wide coupling still gives a slot of 360.
                            frmWaitingTrain.pic通過待車両(inti).Width = ficar.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmpcar
                    End Select
                    ' Added after each car is built, so the car that crosses the limit is still
                    ' part of the train.
                    pubint合計通過待列車編成長 = pubint合計通過待列車編成長 + frmWaitingTrain.pic通過待車両(inti).Width
                    ' Example: with a screen width of 800 the limit is 2000. With 450-wide cars
                    ' the total is 1800 after four cars and 2250 after five, so the loop stops at
                    ' five. The train can overrun the limit by up to one car. If the limit is
                    ' never passed, all ten slots are filled.
                    If pubint合計通過待列車編成長 > pubintスクリーン幅 * 2.5 Then
                        ' Exit For skips only the remaining slots of the build loop. The layout
                        ' loop below still runs over all ten slots.
                        Exit For
                    End If
                Next inti
                '通過待列車停車時現在処理
                For inti = 9 To 0 Step -1
                    ' Placement relies on unbuilt slots having no image. This routine never clears
                    ' slots past the last car built, so any image left in such a slot would be
                    ' placed as a car too.
                    If frmWaitingTrain.pic通過待車両(inti).Image Is Nothing = False Then
                        ' The loop runs from slot 9 down, so the last car built starts at x = 0
                        ' and the head car at index 0 ends up at the right end. Example: widths
                        ' 90, 80, 80 for slots 0 to 2 give Left 160, 80 and 0.
                        frmWaitingTrain.pic通過待車両(inti).Left = intX
                        ' Cars touch edge to edge because each step adds the slot width set above,
                        ' not the full picture width.
                        intX = intX + frmWaitingTrain.pic通過待車両(inti).Width
                    End If
                Next inti
                ' Uses the total from the build loop, not intX. The two are equal only when the
                ' slots holding images are exactly the cars just built.
                frmWaitingTrain.pan通過待列車.Width = pubint合計通過待列車編成長
            ' Case 2 makes no call to W800_客車乗客設置処理 for any car. It builds a mirrored head from
            ' picSL00b, two pic貨車Ａ cars, two pic貨車Ｂ, four pic貨車Ｉ and a mirrored pic貨車Ｊ at the
            ' rear.
            Case 2  '東北，高崎線
                '通過待列車停車時編成処理
                For inti = 0 To 9
                    ' The inner Select picks the picture by slot index alone. The mix of cars in
                    ' the finished train depends only on how far the loop gets before the limit
                    ' stops it.
                    Select Case inti
                        ' The head car repeats the Case 1 steps with picSL00b: a mirrored copy, a
                        ' slot of 0.9 of its width, and no passenger call.
                        Case 0
                            '先頭車両編成処理
                            Dim fi6 As System.Drawing.Image = frmTrain.picSL00b.Image
                            ' Declared inside this Case block, so fi6, fbmp6 and fg6 exist only
                            ' for this car. Names of the same kind can be declared again in other
                            ' branches without clashing.
                            Dim fbmp6 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picSL00b.Width, frmTrain.picSL00b.Height)
                            Dim fg6 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp6)
                            fg6.DrawImage(fi6, fi6.Width, 0, -fi6.Width, fi6.Height)
                            fg6.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi6.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp6
                        ' These cars are drawn unflipped, unlike the head and rear cars of this
                        ' train. They keep the facing of their frmTrain pictures.
                        Case 1 To 2
                            '通常先頭車両編成処理
                            Dim fi1 As System.Drawing.Image = frmTrain.pic貨車Ａ.Image
                            Dim fbmp1 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic貨車Ａ.Width, frmTrain.pic貨車Ａ.Height)
                            Dim fg1 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp1)
                            ' Plain copy at full size with no mirroring.
                            fg1.DrawImage(fi1, 0, 0, fi1.Width, fi1.Height)
                            fg1.Dispose()
                            ' Indexes 1 and 2 both land here, so two identical freight cars follow
                            ' the head. Each slot takes its width from pic貨車Ａ's image.
                            frmWaitingTrain.pic通過待車両(inti).Width = fi1.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp1
                        ' Indexes 3 and 4 take pic貨車Ｂ, again unflipped and drawn at full size from
                        ' the origin. The copy keeps the frmTrain picture pixel for pixel within
                        ' the bitmap's bounds.
                        Case 3 To 4
                            '通常中間車両編成処理
                            Dim fi2 As System.Drawing.Image = frmTrain.pic貨車Ｂ.Image
                            Dim fbmp2 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic貨車Ｂ.Width, frmTrain.pic貨車Ｂ.Height)
                            Dim fg2 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp2)
                            fg2.DrawImage(fi2, 0, 0, fi2.Width, fi2.Height)
                            fg2.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi2.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp2
                        ' Four pic貨車Ｉ cars at indexes 5 to 8 form the longest run in this train.
                        ' Example: with a 640 screen the limit is 1600, and 200-wide pictures give
                        ' 180-wide slots. Nine slots total 1620, so the loop stops at index 8 and
                        ' the rear car at index 9 is left out.
                        Case 5 To 8
                            '通常中間車両編成処理
                            Dim fi3 As System.Drawing.Image = frmTrain.pic貨車Ｉ.Image
                            Dim fbmp3 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic貨車Ｉ.Width, frmTrain.pic貨車Ｉ.Height)
                            Dim fg3 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp3)
                            fg3.DrawImage(fi3, 0, 0, fi3.Width, fi3.Height)
                            fg3.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi3.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp3
                        ' Reached only for index 9, so this rear car appears only when the first
                        ' nine cars stay within the limit.
                        Case Else
                            '通常最後尾車両編成処理
                            Dim fi4 As System.Drawing.Image = frmTrain.pic貨車Ｊ.Image
                            Dim fbmp4 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic貨車Ｊ.Width, frmTrain.pic貨車Ｊ.Height)
                            Dim fg4 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp4)
                            ' The rear car is flipped again, unlike the cars in the middle.
                            fg4.DrawImage(fi4, fi4.Width, 0, -fi4.Width, fi4.Height)
                            fg4.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi4.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp4
                    End Select
                    pubint合計通過待列車編成長 = pubint合計通過待列車編成長 + frmWaitingTrain.pic通過待車両(inti).Width
                    ' An Integer total is compared with a Double product, so the limit can fall
                    ' between whole numbers. Example: a screen width of 801 gives 2002.5, so a
                    ' total of 2002 continues and 2003 stops the loop.
                    If pubint合計通過待列車編成長 > pubintスクリーン幅 * 2.5 Then
                        Exit For
                    End If
                Next inti
                '通過待列車停車時現在処理
                For inti = 9 To 0 Step -1
                    ' Example for this train with nine 180-wide slots built: slot 8 gets Left 0
                    ' and slot 7 gets 180. The steps continue down to the head in slot 0 at 1440,
                    ' and intX ends at 1620.
                    If frmWaitingTrain.pic通過待車両(inti).Image Is Nothing = False Then
                        frmWaitingTrain.pic通過待車両(inti).Left = intX
                        intX = intX + frmWaitingTrain.pic通過待車両(inti).Width
                    End If
                Next inti
                ' In the example above both this total and intX end at 1620, so the panel is
                ' exactly as wide as the placed cars.
                frmWaitingTrain.pan通過待列車.Width = pubint合計通過待列車編成長
            ' Case 3 pairs a mirrored head from picSL00c with up to nine pic貨車Ｇ cars. Each of
            ' those cars goes through W800_客車乗客設置処理 with the name "貨車Ｇ" before its picture is
            ' read.
            Case 3
                '通過待列車停車時編成処理
                For inti = 0 To 9
                    Select Case inti
                        ' The head car follows the same steps as in Cases 1 and 2; only the source
                        ' picture differs.
                        Case 0
                            '先頭車両編成処理
                            Dim fi7 As System.Drawing.Image = frmTrain.picSL00c.Image
                            Dim fbmp7 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picSL00c.Width, frmTrain.picSL00c.Height)
                            Dim fg7 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp7)
                            fg7.DrawImage(fi7, fi7.Width, 0, -fi7.Width, fi7.Height)
                            fg7.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi7.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp7
                        ' Every car after the head is the same freight picture. No coupling is
                        ' drawn on these cars.
                        Case Else
                            '中間車両編成処理
                            W800_客車乗客設置処理("貨車Ｇ")
                            ' Read after the W800_客車乗客設置処理 call for this car. Each of the up to
                            ' nine cars copies the picture as that call has left it at that
                            ' moment.
                            Dim ficar As System.Drawing.Image = frmTrain.pic貨車Ｇ.Image
                            Dim fbmpcar As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic貨車Ｇ.Width, frmTrain.pic貨車Ｇ.Height)
                            Dim fgcar As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmpcar)
                            ' Mirrored like the head car, so every car of this train is flipped.
                            ' In Case 2 the middle cars keep the frmTrain facing instead.
                            fgcar.DrawImage(ficar, ficar.Width, 0, -ficar.Width, ficar.Height)
                            fgcar.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = ficar.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmpcar
                    End Select
                    pubint合計通過待列車編成長 = pubint合計通過待列車編成長 + frmWaitingTrain.pic通過待車両(inti).Width
                    ' Example: with an 800 screen the limit is 2000. A 180-wide head slot and
                    ' 360-wide car slots give 1980 after index 5 and 2340 after index 6, so slots
                    ' 0 to 6 are built.
                    If pubint合計通過待列車編成長 > pubintスクリーン幅 * 2.5 Then
                        Exit For
                    End If
                Next inti
                '通過待列車停車時現在処理
                For inti = 9 To 0 Step -1
                    ' Layout runs once per call, after the build loop has finished. Each slot's
                    ' Width is therefore final before any Left is set.
                    If frmWaitingTrain.pic通過待車両(inti).Image Is Nothing = False Then
                        frmWaitingTrain.pic通過待車両(inti).Left = intX
                        intX = intX + frmWaitingTrain.pic通過待車両(inti).Width
                    End If
                Next inti
                frmWaitingTrain.pan通過待列車.Width = pubint合計通過待列車編成長
            Case 4 '上越，長野新幹線
                '通過待列車停車時編成処理
                For inti = 0 To 9
                    ' Same pattern as Case 1 with other pictures. The coupling again starts at
                    ' index 2.
                    Select Case inti
                        Case 0
                            '先頭車両編成処理
                            Dim fi7 As System.Drawing.Image = frmTrain.picDD00.Image
                            Dim fbmp7 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picDD00.Width, frmTrain.picDD00.Height)
                            Dim fg7 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp7)
                            fg7.DrawImage(fi7, fi7.Width, 0, -fi7.Width, fi7.Height)
                            fg7.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi7.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp7
                        ' Indexes 1 to 9 all come here, so this train has up to nine pic客車Ｆ cars.
                        ' Only the car at index 1 skips the coupling.
                        Case Else
                            '中間車両編成処理
                            W800_客車乗客設置処理("客車Ｆ")
                            Dim ficar As System.Drawing.Image = frmTrain.pic客車Ｆ.Image
                            Dim ficon As System.Drawing.Image = frmTrain.pic客車_幌連結.Image
                            Dim fbmpcar As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic客車Ｆ.Width, frmTrain.pic客車Ｆ.Height)
                            Dim fgcar As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmpcar)
                            fgcar.DrawImage(ficar, ficar.Width, 0, -ficar.Width, ficar.Height)
                            If inti > 1 Then
                                ' The coupling spans from pic客車Ｆ's width back by the coupling's
                                ' width. If pic客車Ｆ were narrower than the coupling, the part left
                                ' of x = 0 would be cut off.
                                fgcar.DrawImage(ficon, ficar.Width, 32, -ficon.Width, ficon.Height)
                            End If
                            fgcar.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = ficar.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmpcar
                    End Select
                    pubint合計通過待列車編成長 = pubint合計通過待列車編成長 + frmWaitingTrain.pic通過待車両(inti).Width
                    ' The test runs after the car is added, the same as in the other trains. A
                    ' train of pic客車Ｆ cars can therefore end one car past the limit.
                    If pubint合計通過待列車編成長 > pubintスクリーン幅 * 2.5 Then
                        Exit For
                    End If
                Next inti
                '通過待列車停車時現在処理
                For inti = 9 To 0 Step -1
                    If frmWaitingTrain.pic通過待車両(inti).Image Is Nothing = False Then
                        frmWaitingTrain.pic通過待車両(inti).Left = intX
                        intX = intX + frmWaitingTrain.pic通過待車両(inti).Width
                    End If
                Next inti
                frmWaitingTrain.pan通過待列車.Width = pubint合計通過待列車編成長
            ' Case 5 makes no passenger call for any car. Its rear is the mirrored pic貨車Ｊ picture
            ' that Case 2 also ends with, and its head comes from picED0R.
            Case 5  '山陽新幹線先頭＆７両固定車両
                '通過待列車停車時編成処理
                For inti = 0 To 9
                    ' Up to ten cars. Indexes 1 to 8 are copied unflipped in pairs of one picture
                    ' each, and only the head and the index 9 car are mirrored.
                    Select Case inti
                        Case 0
                            '先頭車両編成処理
                            Dim fi15 As System.Drawing.Image = frmTrain.picED0R.Image
                            ' The head bitmap takes picED0R's PictureBox size, while the mirrored
                            ' draw uses the image's own width and height.
                            Dim fbmp15 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picED0R.Width, frmTrain.picED0R.Height)
                            Dim fg15 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp15)
                            fg15.DrawImage(fi15, fi15.Width, 0, -fi15.Width, fi15.Height)
                            fg15.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi15.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp15
                        Case 1 To 2
                            '貨物先頭車両編成処理
                            Dim fi16 As System.Drawing.Image = frmTrain.pic貨車Ｃ.Image
                            Dim fbmp16 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic貨車Ｃ.Width, frmTrain.pic貨車Ｃ.Height)
                            Dim fg16 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp16)
                            fg16.DrawImage(fi16, 0, 0, fi16.Width, fi16.Height)
                            fg16.Dispose()
                            ' Example: with a 640 screen the limit is 1600. If every slot here is
                            ' 270 wide, the total reaches 1620 after the sixth car, so slots 0 to
                            ' 5 are built: head, two Ｃ, two Ｄ and one Ｅ.
                            frmWaitingTrain.pic通過待車両(inti).Width = fi16.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp16
                        Case 3 To 4
                            '貨物中間車両編成処理
                            Dim fi17 As System.Drawing.Image = frmTrain.pic貨車Ｄ.Image
                            Dim fbmp17 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic貨車Ｄ.Width, frmTrain.pic貨車Ｄ.Height)
                            Dim fg17 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp17)
                            fg17.DrawImage(fi17, 0, 0, fi17.Width, fi17.Height)
                            fg17.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi17.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp17
                        ' Indexes 5 and 6 take pic貨車Ｅ. In the example above only index 5 is built
                        ' before the limit stops the loop.
                        Case 5 To 6
                            Dim fi18 As System.Drawing.Image = frmTrain.pic貨車Ｅ.Image
                            Dim fbmp18 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic貨車Ｅ.Width, frmTrain.pic貨車Ｅ.Height)
                            Dim fg18 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp18)
                            fg18.DrawImage(fi18, 0, 0, fi18.Width, fi18.Height)
                            fg18.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi18.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp18
                        ' Indexes 7 and 8 take pic貨車Ｆ. They are reached only when the seven cars
                        ' before them keep the total at or under the limit.
                        Case 7 To 8
                            Dim fi19 As System.Drawing.Image = frmTrain.pic貨車Ｆ.Image
                            Dim fbmp19 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic貨車Ｆ.Width, frmTrain.pic貨車Ｆ.Height)
                            Dim fg19 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp19)
                            fg19.DrawImage(fi19, 0, 0, fi19.Width, fi19.Height)
                            fg19.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi19.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp19
                        ' Only index 9 reaches here. The rear freight picture is mirrored like the
                        ' head, and unlike the pairs in between.
                        Case Else
                            '通常最後尾車両編成処理
                            Dim fi8 As System.Drawing.Image = frmTrain.pic貨車Ｊ.Image
                            Dim fbmp8 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic貨車Ｊ.Width, frmTrain.pic貨車Ｊ.Height)
                            Dim fg8 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp8)
                            fg8.DrawImage(fi8, fi8.Width, 0, -fi8.Width, fi8.Height)
                            fg8.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi8.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp8
                    End Select
                    pubint合計通過待列車編成長 = pubint合計通過待列車編成長 + frmWaitingTrain.pic通過待車両(inti).Width
                    If pubint合計通過待列車編成長 > pubintスクリーン幅 * 2.5 Then
                        Exit For
                    End If
                Next inti
                '通過待列車停車時現在処理
                For inti = 9 To 0 Step -1
                    ' The slots built by this train are placed in reverse index order, so the
                    ' pic貨車Ｊ rear at slot 9, when built, starts at x = 0.
                    If frmWaitingTrain.pic通過待車両(inti).Image Is Nothing = False Then
                        frmWaitingTrain.pic通過待車両(inti).Left = intX
                        intX = intX + frmWaitingTrain.pic通過待車両(inti).Width
                    End If
                Next inti
                frmWaitingTrain.pan通過待列車.Width = pubint合計通過待列車編成長
            ' Case 6 has the same shape as Case 4. Its head comes from picED0G, and its passenger
            ' cars come from pic客車Ｇ under the name "客車Ｇ".
            Case 6  '山陽新幹線先頭＆５両固定車両
                '通過待列車停車時編成処理
                For inti = 0 To 9
                    Select Case inti
                        Case 0
                            '先頭車両編成処理
                            Dim fi15 As System.Drawing.Image = frmTrain.picED0G.Image
                            ' The head again skips W800_客車乗客設置処理. That call is made only for the
                            ' cars in Case Else.
                            Dim fbmp15 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picED0G.Width, frmTrain.picED0G.Height)
                            Dim fg15 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp15)
                            fg15.DrawImage(fi15, fi15.Width, 0, -fi15.Width, fi15.Height)
                            fg15.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi15.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp15
                        Case Else
                            '中間車両編成処理
                            W800_客車乗客設置処理("客車Ｇ")
                            Dim ficar As System.Drawing.Image = frmTrain.pic客車Ｇ.Image
                            Dim ficon As System.Drawing.Image = frmTrain.pic客車_幌連結.Image
                            Dim fbmpcar As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic客車Ｇ.Width, frmTrain.pic客車Ｇ.Height)
                            Dim fgcar As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmpcar)
                            fgcar.DrawImage(ficar, ficar.Width, 0, -ficar.Width, ficar.Height)
                            If inti > 1 Then
                                ' Example: a 400-wide pic客車Ｇ picture with a 30-wide coupling gets
                                ' the coupling over x = 370 to 400, starting 32 pixels down.
                                fgcar.DrawImage(ficon, ficar.Width, 32, -ficon.Width, ficon.Height)
                            End If
                            fgcar.Dispose()
                            ' Up to nine identical slot widths follow the head, so the car count
                            ' is set by the head width, the pic客車Ｇ width and the screen width
                            ' alone.
                            frmWaitingTrain.pic通過待車両(inti).Width = ficar.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmpcar
                    End Select
                    pubint合計通過待列車編成長 = pubint合計通過待列車編成長 + frmWaitingTrain.pic通過待車両(inti).Width
                    If pubint合計通過待列車編成長 > pubintスクリーン幅 * 2.5 Then
                        Exit For
                    End If
                Next inti
                '通過待列車停車時現在処理
                For inti = 9 To 0 Step -1
                    ' Example: a 360-wide head slot and three 360-wide cars give Left 1080 for the
                    ' head in slot 0 and Left 0 for slot 3.
                    If frmWaitingTrain.pic通過待車両(inti).Image Is Nothing = False Then
                        frmWaitingTrain.pic通過待車両(inti).Left = intX
                        intX = intX + frmWaitingTrain.pic通過待車両(inti).Width
                    End If
                Next inti
                frmWaitingTrain.pan通過待列車.Width = pubint合計通過待列車編成長
            ' Case 7 builds a mirrored picED0B head and a single pic電源車 car. Sleeper and dining
            ' cars follow in runs of three, two and two, then a pic最後尾 rear at index 9. Each
            ' passenger car is named for W800_客車乗客設置処理.
            Case 7  '山陽新幹線先頭＆ブルトレＢ
                '通過待列車停車時編成処理
                For inti = 0 To 9
                    Select Case inti
                        Case 0
                            '先頭車両編成処理
                            Dim fi15 As System.Drawing.Image = frmTrain.picED0B.Image
                            ' Same head steps as the other trains: a PictureBox-sized bitmap, a
                            ' mirrored draw and a slot of 0.9 of the image width.
                            Dim fbmp15 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picED0B.Width, frmTrain.picED0B.Height)
                            Dim fg15 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp15)
                            fg15.DrawImage(fi15, fi15.Width, 0, -fi15.Width, fi15.Height)
                            fg15.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi15.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp15
                        ' Index 1 is a single car with no passenger call, and it is mirrored like
                        ' the rest of this train.
                        Case 1
                            ' pic電源車's slot width is 0.9 of its image width, like every other car.
                            ' It adds to the total before the sleeper cars are reached.
                            Dim fi16 As System.Drawing.Image = frmTrain.pic電源車.Image
                            Dim fbmp16 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic電源車.Width, frmTrain.pic電源車.Height)
                            Dim fg16 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp16)
                            fg16.DrawImage(fi16, fi16.Width, 0, -fi16.Width, fi16.Height)
                            fg16.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi16.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp16
                        ' Indexes 2 to 4 share one picture, then 5 to 6 and 7 to 8 share others.
                        ' Each car gets its own passenger call before its copy.
                        Case 2 To 4
                            W800_客車乗客設置処理("ブルトレＢ")
                            Dim fi17 As System.Drawing.Image = frmTrain.pic寝台車前部.Image
                            Dim fbmp17 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic寝台車前部.Width, frmTrain.pic寝台車前部.Height)
                            Dim fg17 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp17)
                            fg17.DrawImage(fi17, fi17.Width, 0, -fi17.Width, fi17.Height)
                            fg17.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi17.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp17
                        Case 5 To 6
                            ' Indexes 5 and 6 call W800_客車乗客設置処理 with "ブルトレＣ" and copy pic食堂車.
                            ' Each of the two cars makes its own call.
                            W800_客車乗客設置処理("ブルトレＣ")
                            Dim fi18 As System.Drawing.Image = frmTrain.pic食堂車.Image
                            Dim fbmp18 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic食堂車.Width, frmTrain.pic食堂車.Height)
                            Dim fg18 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp18)
                            fg18.DrawImage(fi18, fi18.Width, 0, -fi18.Width, fi18.Height)
                            fg18.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi18.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp18
                        Case 7 To 8
                            ' Indexes 7 and 8 use "ブルトレＤ" with pic寝台車後部, the last pair before the
                            ' rear car.
                            W800_客車乗客設置処理("ブルトレＤ")
                            Dim fi19 As System.Drawing.Image = frmTrain.pic寝台車後部.Image
                            Dim fbmp19 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic寝台車後部.Width, frmTrain.pic寝台車後部.Height)
                            Dim fg19 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp19)
                            fg19.DrawImage(fi19, fi19.Width, 0, -fi19.Width, fi19.Height)
                            fg19.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi19.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp19
                        ' Index 9 only. It is reached when the nine cars before it stay within the
                        ' limit.
                        Case Else
                            W800_客車乗客設置処理("ブルトレＥ")
                            Dim fi1 As System.Drawing.Image = frmTrain.pic最後尾.Image
                            Dim fbmp1 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic最後尾.Width, frmTrain.pic最後尾.Height)
                            Dim fg1 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp1)
                            fg1.DrawImage(fi1, fi1.Width, 0, -fi1.Width, fi1.Height)
                            fg1.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi1.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp1
                    End Select
                    pubint合計通過待列車編成長 = pubint合計通過待列車編成長 + frmWaitingTrain.pic通過待車両(inti).Width
                    ' Example: with a 1024 screen the limit is 2560. If every slot is 280 wide,
                    ' nine cars total 2520 and stay within it. The tenth car from pic最後尾 is then
                    ' built and the total ends at 2800.
                    If pubint合計通過待列車編成長 > pubintスクリーン幅 * 2.5 Then
                        Exit For
                    End If
                Next inti
                '通過待列車停車時現在処理
                For inti = 9 To 0 Step -1
                    ' With all ten cars built, the pic最後尾 rear in slot 9 starts at x = 0 and the
                    ' picED0B head in slot 0 is placed last, at the right end.
                    If frmWaitingTrain.pic通過待車両(inti).Image Is Nothing = False Then
                        frmWaitingTrain.pic通過待車両(inti).Left = intX
                        intX = intX + frmWaitingTrain.pic通過待車両(inti).Width
                    End If
                Next inti
                frmWaitingTrain.pan通過待列車.Width = pubint合計通過待列車編成長
            ' Unlike Cases 1 to 7, even the head car of this train gets a W800_客車乗客設置処理 call, here
            ' with "ゆふいんの森Ａ".
            Case 8  '指宿温泉
                '通過待列車停車時編成処理
                For inti = 0 To 5
                    ' This loop stops at index 5, so the train has at most six cars. Case Else
                    ' covers only index 5, and slots 6 to 9 are never built here.
                    Select Case inti
                        Case 0
                            '先頭車両編成処理
                            W800_客車乗客設置処理("ゆふいんの森Ａ")
                            ' Reuses the variables declared at the top instead of new locals. They
                            ' only need to hold this one car until its Graphics is disposed.
                            fi = frmTrain.picゆふいんの森Ａ.Image
                            fbmp = New System.Drawing.Bitmap(frmTrain.picゆふいんの森Ａ.Width, frmTrain.picゆふいんの森Ａ.Height)
                            fg = System.Drawing.Graphics.FromImage(fbmp)
                            fg.DrawImage(fi, fi.Width, 0, -fi.Width, fi.Height)
                            fg.Dispose()
                            ' The slot width comes from fi, the picture read for this head car
                            ' just before its bitmap was made.
                            frmWaitingTrain.pic通過待車両(inti).Width = fi.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp
                        ' Indexes 1 and 2 take picゆふいんの森Ｂ and indexes 3 and 4 take picゆふいんの森Ｃ. A
                        ' full train reads Ａ, Ｂ, Ｂ, Ｃ, Ｃ, Ｄ from head to rear.
                        Case 1 To 2
                            W800_客車乗客設置処理("ゆふいんの森Ｂ")
                            Dim fi1 As System.Drawing.Image = frmTrain.picゆふいんの森Ｂ.Image
                            Dim fbmp1 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picゆふいんの森Ｂ.Width, frmTrain.picゆふいんの森Ｂ.Height)
                            Dim fg1 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp1)
                            fg1.DrawImage(fi1, fi1.Width, 0, -fi1.Width, fi1.Height)
                            fg1.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi1.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp1
                        Case 3 To 4
                            W800_客車乗客設置処理("ゆふいんの森Ｃ")
                            Dim fi2 As System.Drawing.Image = frmTrain.picゆふいんの森Ｃ.Image
                            Dim fbmp2 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picゆふいんの森Ｃ.Width, frmTrain.picゆふいんの森Ｃ.Height)
                            Dim fg2 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp2)
                            fg2.DrawImage(fi2, fi2.Width, 0, -fi2.Width, fi2.Height)
                            fg2.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi2.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp2
                        ' Only index 5 arrives here, so picゆふいんの森Ｄ appears at most once. It is
                        ' built only when the first five cars stay within the limit.
                        Case Else
                            W800_客車乗客設置処理("ゆふいんの森Ｄ")
                            Dim fi4 As System.Drawing.Image = frmTrain.picゆふいんの森Ｄ.Image
                            Dim fbmp4 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picゆふいんの森Ｄ.Width, frmTrain.picゆふいんの森Ｄ.Height)
                            Dim fg4 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp4)
                            fg4.DrawImage(fi4, fi4.Width, 0, -fi4.Width, fi4.Height)
                            fg4.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi4.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp4
                    End Select
                    pubint合計通過待列車編成長 = pubint合計通過待列車編成長 + frmWaitingTrain.pic通過待車両(inti).Width
                    ' Example: with a 1024 screen the limit is 2560. Six slots of 400 total 2400,
                    ' so the loop ends by reaching index 5, not by Exit For, and all six cars are
                    ' built.
                    If pubint合計通過待列車編成長 > pubintスクリーン幅 * 2.5 Then
                        Exit For
                    End If
                Next inti
                '通過待列車停車時現在処理
                For inti = 9 To 0 Step -1
                    If frmWaitingTrain.pic通過待車両(inti).Image Is Nothing = False Then
                        frmWaitingTrain.pic通過待車両(inti).Left = intX
                        intX = intX + frmWaitingTrain.pic通過待車両(inti).Width
                    End If
                Next inti
                ' When all six cars are built, the panel width is the sum of six slot widths, 2400
                ' in the example above.
                frmWaitingTrain.pan通過待列車.Width = pubint合計通過待列車編成長
            ' Case 9 takes pictures named こだまＡ to こだまＥ, each mirrored and each named for
            ' W800_客車乗客設置処理. A full train of eight reads Ａ, Ｂ, Ｂ, Ｃ, Ｃ, Ｄ, Ｄ, Ｅ.
            Case 9  '山陽新幹線こだま
                '通過待列車停車時編成処理
                For inti = 0 To 7
                    ' The loop stops at index 7, so this train has at most eight cars. Case Else
                    ' covers only index 7.
                    Select Case inti
                        Case 0
                            '先頭車両編成処理
                            W800_客車乗客設置処理("こだまＡ")
                            ' The head picture is read after its own passenger call, in the same
                            ' order as every later car of this train.
                            Dim fi15 As System.Drawing.Image = frmTrain.picこだまＡ.Image
                            Dim fbmp15 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picこだまＡ.Width, frmTrain.picこだまＡ.Height)
                            Dim fg15 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp15)
                            fg15.DrawImage(fi15, fi15.Width, 0, -fi15.Width, fi15.Height)
                            fg15.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi15.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp15
                        Case 1 To 2
                            W800_客車乗客設置処理("こだまＢ")
                            Dim fi16 As System.Drawing.Image = frmTrain.picこだまＢ.Image
                            Dim fbmp16 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picこだまＢ.Width, frmTrain.picこだまＢ.Height)
                            Dim fg16 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp16)
                            fg16.DrawImage(fi16, fi16.Width, 0, -fi16.Width, fi16.Height)
                            fg16.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi16.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp16
                        Case 3 To 4
                            W800_客車乗客設置処理("こだまＣ")
                            Dim fi17 As System.Drawing.Image = frmTrain.picこだまＣ.Image
                            Dim fbmp17 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picこだまＣ.Width, frmTrain.picこだまＣ.Height)
                            Dim fg17 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp17)
                            fg17.DrawImage(fi17, fi17.Width, 0, -fi17.Width, fi17.Height)
                            fg17.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi17.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp17
                        Case 5 To 6
                            W800_客車乗客設置処理("こだまＤ")
                            Dim fi18 As System.Drawing.Image = frmTrain.picこだまＤ.Image
                            Dim fbmp18 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picこだまＤ.Width, frmTrain.picこだまＤ.Height)
                            Dim fg18 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp18)
                            fg18.DrawImage(fi18, fi18.Width, 0, -fi18.Width, fi18.Height)
                            fg18.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi18.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp18
                        ' Index 7 only. The こだまＥ car is the last one this loop can build.
                        Case Else
                            W800_客車乗客設置処理("こだまＥ")
                            Dim fi19 As System.Drawing.Image = frmTrain.picこだまＥ.Image
                            Dim fbmp19 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picこだまＥ.Width, frmTrain.picこだまＥ.Height)
                            Dim fg19 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp19)
                            fg19.DrawImage(fi19, fi19.Width, 0, -fi19.Width, fi19.Height)
                            fg19.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi19.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp19
                    End Select
                    pubint合計通過待列車編成長 = pubint合計通過待列車編成長 + frmWaitingTrain.pic通過待車両(inti).Width
                    ' Example: with a 640 screen the limit is 1600. Eight slots of 210 pass it
                    ' only at index 7, where the total is 1680, so the Ｅ car is still built and
                    ' Exit For fires on the last pass.
                    If pubint合計通過待列車編成長 > pubintスクリーン幅 * 2.5 Then
                        Exit For
                    End If
                Next inti
                '通過待列車停車時現在処理
                For inti = 9 To 0 Step -1
                    ' All ten slots are scanned even though this train built at most eight, so
                    ' slots 8 and 9 must hold no image for the layout to match the total.
                    If frmWaitingTrain.pic通過待車両(inti).Image Is Nothing = False Then
                        frmWaitingTrain.pic通過待車両(inti).Left = intX
                        intX = intX + frmWaitingTrain.pic通過待車両(inti).Width
                    End If
                Next inti
                ' Equals the sum of the slot widths built above, 1680 in the example.
                frmWaitingTrain.pan通過待列車.Width = pubint合計通過待列車編成長
            ' Case 10 uses pictures 新幹線Ａ to 新幹線Ｅ: the head, then pairs at indexes 1-2, 3-4 and
            ' 5-6, and one rear car at index 7.
            Case 10 '新幹線
                '通過待列車停車時編成処理
                For inti = 0 To 7
                    ' The loop stops at index 7 as well, with at most eight cars. Case Else covers
                    ' index 7 alone.
                    Select Case inti
                        Case 0
                            '先頭車両編成処理
                            W800_客車乗客設置処理("新幹線Ａ")
                            Dim fi15 As System.Drawing.Image = frmTrain.pic新幹線Ａ.Image
                            Dim fbmp15 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic新幹線Ａ.Width, frmTrain.pic新幹線Ａ.Height)
                            Dim fg15 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp15)
                            fg15.DrawImage(fi15, fi15.Width, 0, -fi15.Width, fi15.Height)
                            fg15.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi15.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp15
                        ' Each of these branches declares its own ficar, fbmpcar and fgcar. Being
                        ' scoped to their Case blocks, the repeated names do not clash.
                        Case 1 To 2
                            W800_客車乗客設置処理("新幹線Ｂ")
                            Dim ficar As System.Drawing.Image = frmTrain.pic新幹線Ｂ.Image
                            Dim fbmpcar As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic新幹線Ｂ.Width, frmTrain.pic新幹線Ｂ.Height)
                            Dim fgcar As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmpcar)
                            fgcar.DrawImage(ficar, ficar.Width, 0, -ficar.Width, ficar.Height)
                            fgcar.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = ficar.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmpcar
                        Case 3 To 4
                            W800_客車乗客設置処理("新幹線Ｃ")
                            Dim ficar As System.Drawing.Image = frmTrain.pic新幹線Ｃ.Image
                            Dim fbmpcar As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic新幹線Ｃ.Width, frmTrain.pic新幹線Ｃ.Height)
                            Dim fgcar As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmpcar)
                            fgcar.DrawImage(ficar, ficar.Width, 0, -ficar.Width, ficar.Height)
                            fgcar.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = ficar.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmpcar
                        Case 5 To 6
                            W800_客車乗客設置処理("新幹線Ｄ")
                            Dim ficar As System.Drawing.Image = frmTrain.pic新幹線Ｄ.Image
                            Dim fbmpcar As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic新幹線Ｄ.Width, frmTrain.pic新幹線Ｄ.Height)
                            Dim fgcar As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmpcar)
                            fgcar.DrawImage(ficar, ficar.Width, 0, -ficar.Width, ficar.Height)
                            fgcar.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = ficar.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmpcar
                        Case Else
                            W800_客車乗客設置処理("新幹線Ｅ")
                            Dim ficar As System.Drawing.Image = frmTrain.pic新幹線Ｅ.Image
                            Dim fbmpcar As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic新幹線Ｅ.Width, frmTrain.pic新幹線Ｅ.Height)
                            Dim fgcar As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmpcar)
                            fgcar.DrawImage(ficar, ficar.Width, 0, -ficar.Width, ficar.Height)
                            fgcar.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = ficar.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmpcar
                    End Select
                    pubint合計通過待列車編成長 = pubint合計通過待列車編成長 + frmWaitingTrain.pic通過待車両(inti).Width
                    ' Example: with a 1280 screen the limit is 3200. Eight 360-wide slots total
                    ' 2880, so the loop finishes all eight cars without Exit For.
                    If pubint合計通過待列車編成長 > pubintスクリーン幅 * 2.5 Then
                        Exit For
                    End If
                Next inti
                '通過待列車停車時現在処理
                For inti = 9 To 0 Step -1
                    ' In that example the head in slot 0 gets Left 2520 and the rear in slot 7
                    ' gets 0. intX ends at 2880, matching the total.
                    If frmWaitingTrain.pic通過待車両(inti).Image Is Nothing = False Then
                        frmWaitingTrain.pic通過待車両(inti).Left = intX
                        intX = intX + frmWaitingTrain.pic通過待車両(inti).Width
                    End If
                Next inti
                frmWaitingTrain.pan通過待列車.Width = pubint合計通過待列車編成長
            ' Case 11 builds a picリニアＡ head, picリニアＢ cars and a picリニアＣ rear. Every car is
            ' mirrored and passed through W800_客車乗客設置処理 with the name of its picture.
            Case 11 'リニア
                '通過待列車停車時編成処理
                For inti = 0 To 9
                    Select Case inti
                        Case 0
                            '先頭車両編成処理
                            W800_客車乗客設置処理("リニアＡ")
                            ' Even the head of this train goes through W800_客車乗客設置処理, with "リニアＡ",
                            ' before its picture is read.
                            Dim ficar As System.Drawing.Image = frmTrain.picリニアＡ.Image
                            Dim fbmpcar As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picリニアＡ.Width, frmTrain.picリニアＡ.Height)
                            Dim fgcar As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmpcar)
                            fgcar.DrawImage(ficar, ficar.Width, 0, -ficar.Width, ficar.Height)
                            fgcar.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = ficar.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmpcar
                        ' Eight identical middle cars. The picture in Case Else is used only for
                        ' index 9, the tenth car.
                        Case 1 To 8
                            '中間車両編成処理
                            W800_客車乗客設置処理("リニアＢ")
                            Dim ficar As System.Drawing.Image = frmTrain.picリニアＢ.Image
                            Dim fbmpcar As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picリニアＢ.Width, frmTrain.picリニアＢ.Height)
                            Dim fgcar As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmpcar)
                            fgcar.DrawImage(ficar, ficar.Width, 0, -ficar.Width, ficar.Height)
                            fgcar.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = ficar.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmpcar
                        Case Else
                            W800_客車乗客設置処理("リニアＣ")
                            Dim ficar As System.Drawing.Image = frmTrain.picリニアＣ.Image
                            Dim fbmpcar As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.picリニアＣ.Width, frmTrain.picリニアＣ.Height)
                            Dim fgcar As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmpcar)
                            fgcar.DrawImage(ficar, ficar.Width, 0, -ficar.Width, ficar.Height)
                            fgcar.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = ficar.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmpcar
                    End Select
                    pubint合計通過待列車編成長 = pubint合計通過待列車編成長 + frmWaitingTrain.pic通過待車両(inti).Width
                    ' Example: with an 800 screen the limit is 2000. A 450-wide head slot and
                    ' 315-wide middle slots give 1710 after index 4 and 2025 after index 5, so six
                    ' cars are built and no リニアＣ car appears.
                    If pubint合計通過待列車編成長 > pubintスクリーン幅 * 2.5 Then
                        Exit For
                    End If
                Next inti
                '通過待列車停車時現在処理
                For inti = 9 To 0 Step -1
                    ' With those six cars, slot 5 starts at 0 and each lower slot starts 315
                    ' further right. The head in slot 0 starts at 1575, and intX ends at 2025.
                    If frmWaitingTrain.pic通過待車両(inti).Image Is Nothing = False Then
                        frmWaitingTrain.pic通過待車両(inti).Left = intX
                        intX = intX + frmWaitingTrain.pic通過待車両(inti).Width
                    End If
                Next inti
                frmWaitingTrain.pan通過待列車.Width = pubint合計通過待列車編成長
            ' Case 12 is the maintenance train, built from five pictures pic保線車Ａ to pic保線車Ｅ.
            Case 12  '保線
                '通過待列車停車時編成処理
                For inti = 0 To 9
                    ' No passenger call is made for any car in this train. Every car is mirrored,
                    ' with pictures paired by index as in the trains above.
                    Select Case inti
                        Case 0
                            '先頭車両編成処理
                            Dim fi16 As System.Drawing.Image = frmTrain.pic保線車Ａ.Image
                            Dim fbmp16 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic保線車Ａ.Width, frmTrain.pic保線車Ａ.Height)
                            Dim fg16 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp16)
                            fg16.DrawImage(fi16, fi16.Width, 0, -fi16.Width, fi16.Height)
                            fg16.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi16.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp16
                        ' Indexes 1 and 2 take pic保線車Ｂ, 3 and 4 take pic保線車Ｃ, and 5 and 6 take
                        ' pic保線車Ｄ.
                        Case 1 To 2
                            Dim fi17 As System.Drawing.Image = frmTrain.pic保線車Ｂ.Image
                            Dim fbmp17 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic保線車Ｂ.Width, frmTrain.pic保線車Ｂ.Height)
                            Dim fg17 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp17)
                            fg17.DrawImage(fi17, fi17.Width, 0, -fi17.Width, fi17.Height)
                            fg17.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi17.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp17
                        Case 3 To 4
                            Dim fi18 As System.Drawing.Image = frmTrain.pic保線車Ｃ.Image
                            Dim fbmp18 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic保線車Ｃ.Width, frmTrain.pic保線車Ｃ.Height)
                            Dim fg18 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp18)
                            fg18.DrawImage(fi18, fi18.Width, 0, -fi18.Width, fi18.Height)
                            fg18.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi18.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp18
                        Case 5 To 6
                            Dim fi19 As System.Drawing.Image = frmTrain.pic保線車Ｄ.Image
                            Dim fbmp19 As System.Drawing.Bitmap = New System.Drawing.Bitmap(frmTrain.pic保線車Ｄ.Width, frmTrain.pic保線車Ｄ.Height)
                            Dim fg19 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(fbmp19)
                            fg19.DrawImage(fi19, fi19.Width, 0, -fi19.Width, fi19.Height)
                            fg19.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi19.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp19
                        Case Else
                            ' Shares the variables declared at the top with Case 1 and Case 8.
                            ' They are written again before each use, so no earlier value carries
                            ' over.
                            fi = frmTrain.pic保線車Ｅ.Image
                            ' Indexes 7, 8 and 9 all fall into Case Else, so up to three pic保線車Ｅ
                            ' cars end the train. fbmp gets a new Bitmap on each pass, so each
                            ' slot still holds a separate image.
                            fbmp = New System.Drawing.Bitmap(frmTrain.pic保線車Ｅ.Width, frmTrain.pic保線車Ｅ.Height)
                            fg = System.Drawing.Graphics.FromImage(fbmp)
                            fg.DrawImage(fi, fi.Width, 0, -fi.Width, fi.Height)
                            fg.Dispose()
                            frmWaitingTrain.pic通過待車両(inti).Width = fi.Width * 0.9
                            frmWaitingTrain.pic通過待車両(inti).Image = fbmp
                    End Select
                    pubint合計通過待列車編成長 = pubint合計通過待列車編成長 + frmWaitingTrain.pic通過待車両(inti).Width
                    ' Example: with a 1280 screen the limit is 3200. Ten slots of 300 total 3000,
                    ' so all ten cars are built, the last three from pic保線車Ｅ.
                    If pubint合計通過待列車編成長 > pubintスクリーン幅 * 2.5 Then
                        Exit For
                    End If
                Next inti
                '通過待列車停車時現在処理
                For inti = 9 To 0 Step -1
                    ' In that example slot 9 starts at 0 and the pic保線車Ａ head in slot 0 starts at
                    ' 2700, with intX ending at 3000.
                    If frmWaitingTrain.pic通過待車両(inti).Image Is Nothing = False Then
                        frmWaitingTrain.pic通過待車両(inti).Left = intX
                        intX = intX + frmWaitingTrain.pic通過待車両(inti).Width
                    End If
                Next inti
                ' This is the routine's last assignment. When a train was built, pubint合計通過待列車編成長
                ' holds the same value as this panel width.
                frmWaitingTrain.pan通過待列車.Width = pubint合計通過待列車編成長
        End Select
    End Sub
End Module
