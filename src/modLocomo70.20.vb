' Composes passenger figures onto the pictures of train cars shown on frmTrain. The single routine
' takes a car name and copies that car's current picture box image onto a fresh 32-bit canvas. It
' overlays sprites picked at random from the left- and right-facing passenger image arrays at
' fixed seat positions, then puts the canvas back into the same picture box. For the 客車 cars it
' also advances a shared count of processed cars, and the call that makes the count reach the
' total draws pic車掌 over pic車掌_白, so call order decides which car gets it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Drawing
Imports System.Math
Imports System.Drawing.Imaging

Partial Module modLocomo70
    ''' <summary>
    ''' The car name selects one picture box and a hard-coded seat layout. Seat x positions come
    ''' from For loops whose start, end and step are tuned to that car's artwork. A name matching no
    ''' Case draws nothing and leaves every picture box unchanged. Each call builds on the image the
    ''' box holds at that moment, so sprites from an earlier call on the same car stay beneath the
    ''' new ones.
    ''' </summary>
    Public Sub W800_客車乗客設置処理(ByVal str客車名 As String)

        Dim b1 As Bitmap, b2 As Bitmap, BG As Bitmap, g1 As Graphics
        Dim i As Integer, j As Integer

        ' The shared counter is added to the tick count so that calls landing within the same tick
        ' still get different seeds, and therefore different passenger picks. Without it,
        ' consecutive cars set up in quick succession could show identical passenger rows.
        pubint種用連番 = pubint種用連番 + 1
        Dim rnd As New Random(Environment.TickCount + pubint種用連番)

        ' Every branch follows one pattern: build the canvas, copy the base image, draw sprites
        ' left to right, and assign the canvas back. Any unlisted name skips all of this and
        ' leaves g1 as Nothing.
        Select Case str客車名

            Case "ブルトレＢ"
                ' The canvas takes the box's width but always 100 pixels of height. The base image
                ' is drawn at its own size, so any part wider than the box or taller than 100
                ' pixels falls outside the canvas and is cut off.
                BG = New Bitmap(frmTrain.pic寝台車前部.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                ' Clearing to white first fills any transparent areas of the base image with white
                ' in the result, instead of leaving them transparent in the ARGB canvas.
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic寝台車前部.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' The loop runs j = 69, 107, …, 373, which is 9 seats. Each seat gets a
                ' left-facing figure at j and a right-facing one 17 pixels further, 18 sprites in
                ' all.
                For j = 69 To 373 Step 38
                    ' Next(0, 24) returns 0 through 23, so both passenger arrays must hold at
                    ' least 24 images or indexing fails.
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客左(i).Image)
                    g1.DrawImage(b1, j, 49, b1.Width, b1.Height)
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j + 17, 49, b1.Width, b1.Height)
                Next j
                ' Assigning the canvas replaces the box's image; the next call for this car will
                ' use this composed picture as its base.
                frmTrain.pic寝台車前部.Image = BG

            Case "ブルトレＣ"
                BG = New Bitmap(frmTrain.pic食堂車.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic食堂車.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' The loop runs j = 214, 258, 302, 346, 390, 434: 6 seat pairs spaced 44 apart.
                ' The right-facing figure sits 15 pixels after the left one.
                For j = 214 To 434 Step 44
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客左(i).Image)
                    g1.DrawImage(b1, j, 49, b1.Width, b1.Height)
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j + 15, 49, b1.Width, b1.Height)
                Next j
                frmTrain.pic食堂車.Image = BG

            Case "ブルトレＤ"
                BG = New Bitmap(frmTrain.pic寝台車後部.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic寝台車後部.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' Same seat grid as ブルトレＢ: 9 pairs from 69 to 373, with the right-facing figure
                ' offset by 17.
                For j = 69 To 373 Step 38
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客左(i).Image)
                    g1.DrawImage(b1, j, 49, b1.Width, b1.Height)
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j + 17, 49, b1.Width, b1.Height)
                Next j
                frmTrain.pic寝台車後部.Image = BG

            Case "ブルトレＥ"
                BG = New Bitmap(frmTrain.pic最後尾.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic最後尾.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' The loop visits j = 72, 110, 148, 186, 224, 262, 300, 338. The inner Select
                ' leaves seats 72, 186 and 224 empty, so only 5 pairs are drawn (110, 148, 262,
                ' 300, 338).
                For j = 72 To 338 Step 38
                    ' The empty Case relies on j landing exactly on 72, 186 and 224. If the loop
                    ' start or step is changed so these values are no longer hit, no seat is
                    ' skipped.
                    Select Case j
                        Case 72, 186, 224
                        Case Else
                            i = rnd.Next(0, 24)
                            b1 = New Bitmap(frmTrain.pic乗客左(i).Image)
                            g1.DrawImage(b1, j, 49, b1.Width, b1.Height)
                            i = rnd.Next(0, 24)
                            b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                            g1.DrawImage(b1, j + 15, 49, b1.Width, b1.Height)
                    End Select
                Next j
                frmTrain.pic最後尾.Image = BG

            Case "客車Ａ"
                BG = New Bitmap(frmTrain.pic客車Ａ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic客車Ａ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' The pic車掌_白 figure is drawn unconditionally at the car's conductor spot. It may
                ' later be overdrawn by pic車掌 at the same coordinates.
                b1 = New Bitmap(frmTrain.pic車掌_白.Image)
                g1.DrawImage(b1, 470, 44, b1.Width, b1.Height)
                ' The loop runs j = 104 to 392 in steps of 32, giving 10 right-facing figures at y
                ' 48. They stay well left of the conductor spot at x 470.
                For j = 104 To 392 Step 32
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 48, b1.Width, b1.Height)
                Next j
                ' pubint客車編成番目 is only incremented here, never reset. Whether this car matches
                ' pubint合計客車編成数 therefore depends on the value it held before the call. Example:
                ' with a total of 3 and the counter starting at 0, only the third 客車 call draws
                ' pic車掌.
                pubint客車編成番目 = pubint客車編成番目 + 1
                ' The check uses equality, so once the counter passes the total, no later call
                ' draws pic車掌.
                If pubint客車編成番目 = pubint合計客車編成数 Then
                    b1 = New Bitmap(frmTrain.pic車掌.Image)
                    g1.DrawImage(b1, 470, 44, b1.Width, b1.Height)
                End If
                frmTrain.pic客車Ａ.Image = BG

            Case "客車Ｂ"
                BG = New Bitmap(frmTrain.pic客車Ｂ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic客車Ｂ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                b1 = New Bitmap(frmTrain.pic車掌_白.Image)
                g1.DrawImage(b1, 470, 44, b1.Width, b1.Height)
                ' The loop runs j = 81 to 401 step 32, giving 11 right-facing figures. The
                ' conductor handling matches 客車Ａ.
                For j = 81 To 401 Step 32
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 48, b1.Width, b1.Height)
                Next j
                pubint客車編成番目 = pubint客車編成番目 + 1
                If pubint客車編成番目 = pubint合計客車編成数 Then
                    b1 = New Bitmap(frmTrain.pic車掌.Image)
                    g1.DrawImage(b1, 470, 44, b1.Width, b1.Height)
                End If
                frmTrain.pic客車Ｂ.Image = BG

            Case "客車Ｃ"
                BG = New Bitmap(frmTrain.pic客車Ｃ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic客車Ｃ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                b1 = New Bitmap(frmTrain.pic車掌_白.Image)
                g1.DrawImage(b1, 470, 44, b1.Width, b1.Height)
                ' Same layout as 客車Ｂ: 11 right-facing figures from 81 to 401, with the conductor
                ' spot at (470, 44).
                For j = 81 To 401 Step 32
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 48, b1.Width, b1.Height)
                Next j
                pubint客車編成番目 = pubint客車編成番目 + 1
                If pubint客車編成番目 = pubint合計客車編成数 Then
                    b1 = New Bitmap(frmTrain.pic車掌.Image)
                    g1.DrawImage(b1, 470, 44, b1.Width, b1.Height)
                End If
                frmTrain.pic客車Ｃ.Image = BG

            Case "客車Ｄ"
                BG = New Bitmap(frmTrain.pic客車Ｄ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic客車Ｄ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                b1 = New Bitmap(frmTrain.pic車掌_白.Image)
                ' This car's conductor spot is at x 466. The pic車掌 draw below reuses the same
                ' coordinates so it exactly covers the white figure.
                g1.DrawImage(b1, 466, 44, b1.Width, b1.Height)
                ' The loop runs j = 79 to 399 step 32, giving 11 right-facing figures.
                For j = 79 To 399 Step 32
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 48, b1.Width, b1.Height)
                Next j
                pubint客車編成番目 = pubint客車編成番目 + 1
                If pubint客車編成番目 = pubint合計客車編成数 Then
                    b1 = New Bitmap(frmTrain.pic車掌.Image)
                    g1.DrawImage(b1, 466, 44, b1.Width, b1.Height)
                End If
                frmTrain.pic客車Ｄ.Image = BG

            Case "客車Ｅ"
                BG = New Bitmap(frmTrain.pic客車Ｅ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic客車Ｅ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                b1 = New Bitmap(frmTrain.pic車掌_白.Image)
                ' The conductor spot moves to x 467. The loop below runs 111 to 399 step 32 for 10
                ' figures.
                g1.DrawImage(b1, 467, 44, b1.Width, b1.Height)
                For j = 111 To 399 Step 32
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 48, b1.Width, b1.Height)
                Next j
                pubint客車編成番目 = pubint客車編成番目 + 1
                If pubint客車編成番目 = pubint合計客車編成数 Then
                    b1 = New Bitmap(frmTrain.pic車掌.Image)
                    g1.DrawImage(b1, 467, 44, b1.Width, b1.Height)
                End If
                frmTrain.pic客車Ｅ.Image = BG

            Case "客車Ｆ"
                BG = New Bitmap(frmTrain.pic客車Ｆ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic客車Ｆ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                b1 = New Bitmap(frmTrain.pic車掌_白.Image)
                ' This car puts the conductor one pixel lower, at (471, 45). Passengers run 86 to
                ' 406 step 32, giving 11 figures at y 48.
                g1.DrawImage(b1, 471, 45, b1.Width, b1.Height)
                For j = 86 To 406 Step 32
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 48, b1.Width, b1.Height)
                Next j
                pubint客車編成番目 = pubint客車編成番目 + 1
                If pubint客車編成番目 = pubint合計客車編成数 Then
                    b1 = New Bitmap(frmTrain.pic車掌.Image)
                    g1.DrawImage(b1, 471, 45, b1.Width, b1.Height)
                End If
                frmTrain.pic客車Ｆ.Image = BG

            Case "客車Ｇ"
                BG = New Bitmap(frmTrain.pic客車Ｇ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic客車Ｇ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                b1 = New Bitmap(frmTrain.pic車掌_白.Image)
                g1.DrawImage(b1, 472, 45, b1.Width, b1.Height)
                ' The loop runs j = 73, 111, …, 377. The next value, 415, exceeds 406, so the 406
                ' bound is never reached. That gives 9 left/right pairs at y 47, the right-facing
                ' figure 17 pixels after the left.
                For j = 73 To 406 Step 38
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客左(i).Image)
                    g1.DrawImage(b1, j, 47, b1.Width, b1.Height)
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j + 17, 47, b1.Width, b1.Height)
                Next j
                pubint客車編成番目 = pubint客車編成番目 + 1
                If pubint客車編成番目 = pubint合計客車編成数 Then
                    b1 = New Bitmap(frmTrain.pic車掌.Image)
                    g1.DrawImage(b1, 472, 45, b1.Width, b1.Height)
                End If
                frmTrain.pic客車Ｇ.Image = BG

            Case "客車Ｈ"
                BG = New Bitmap(frmTrain.pic客車Ｈ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic客車Ｈ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' A fixed right-facing figure, always image 0, is placed at (165, 47) before the
                ' conductor. The pic車掌_白 drawn next at (169, 44) therefore sits on top of it.
                b1 = New Bitmap(frmTrain.pic乗客右(0).Image)
                g1.DrawImage(b1, 165, 47, b1.Width, b1.Height)
                b1 = New Bitmap(frmTrain.pic車掌_白.Image)
                g1.DrawImage(b1, 169, 44, b1.Width, b1.Height)
                ' The loop runs j = 32, 70, 108, 146, giving 4 pairs, the right-facing figure 19
                ' pixels after the left. All of them lie left of the conductor spot at x 169.
                For j = 32 To 146 Step 38
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客左(i).Image)
                    g1.DrawImage(b1, j, 47, b1.Width, b1.Height)
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j + 19, 47, b1.Width, b1.Height)
                Next j
                pubint客車編成番目 = pubint客車編成番目 + 1
                If pubint客車編成番目 = pubint合計客車編成数 Then
                    ' The conductor spot here is at x 169, unlike the other 客車 cars, so the final
                    ' pic車掌 must use the same coordinates as the white figure above.
                    b1 = New Bitmap(frmTrain.pic車掌.Image)
                    g1.DrawImage(b1, 169, 44, b1.Width, b1.Height)
                End If
                frmTrain.pic客車Ｈ.Image = BG

            Case "貨車Ｇ"
                BG = New Bitmap(frmTrain.pic貨車Ｇ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic貨車Ｇ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' The passengers are laid out in three separate groups rather than one loop,
                ' leaving a wider gap between groups (77 to 112, 162 to 197) than the 25-pixel
                ' seat step. Each group covers 3 seats, drawing a left figure at j and a right
                ' figure at j + 12.
                For j = 27 To 77 Step 25
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客左(i).Image)
                    g1.DrawImage(b1, j, 45, b1.Width, b1.Height)
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j + 12, 45, b1.Width, b1.Height)
                Next j
                ' Second group: j = 112, 137, 162.
                For j = 112 To 162 Step 25
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客左(i).Image)
                    g1.DrawImage(b1, j, 45, b1.Width, b1.Height)
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j + 12, 45, b1.Width, b1.Height)
                Next j
                ' Third group: j = 197, 222, 247. Together the three groups make 18 sprites at y
                ' 45.
                For j = 197 To 247 Step 25
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客左(i).Image)
                    g1.DrawImage(b1, j, 45, b1.Width, b1.Height)
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j + 12, 45, b1.Width, b1.Height)
                Next j
                frmTrain.pic貨車Ｇ.Image = BG

            Case "ゆふいんの森Ａ"
                BG = New Bitmap(frmTrain.picゆふいんの森Ａ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.picゆふいんの森Ａ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' The loop runs j = 67, 119, 171, 223, 275, 327, 379. Every figure is right-facing
                ' at y 33, placed two per step at j and j + 24.
                For j = 67 To 400 Step 52
                    ' Only the last step, j = 379, fails this test. It gets a single figure at 385
                    ' instead of a pair, giving 13 sprites in total.
                    If j < 379 Then
                        i = rnd.Next(0, 24)
                        b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                        g1.DrawImage(b1, j, 33, b1.Width, b1.Height)
                        i = rnd.Next(0, 24)
                        b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                        g1.DrawImage(b1, j + 24, 33, b1.Width, b1.Height)
                    Else
                        i = rnd.Next(0, 24)
                        b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                        g1.DrawImage(b1, j + 6, 33, b1.Width, b1.Height)
                    End If
                Next j
                frmTrain.picゆふいんの森Ａ.Image = BG

            Case "ゆふいんの森Ｂ"
                BG = New Bitmap(frmTrain.picゆふいんの森Ｂ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.picゆふいんの森Ｂ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' The loop runs j = 51, 103, …, 363. Only the first step, j = 51, is below 103 and
                ' gets a single figure at 75; the other six steps get pairs at j and j + 24.
                For j = 51 To 363 Step 52
                    If j < 103 Then
                        i = rnd.Next(0, 24)
                        b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                        g1.DrawImage(b1, j + 24, 33, b1.Width, b1.Height)
                    Else
                        i = rnd.Next(0, 24)
                        b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                        g1.DrawImage(b1, j, 33, b1.Width, b1.Height)
                        i = rnd.Next(0, 24)
                        b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                        g1.DrawImage(b1, j + 24, 33, b1.Width, b1.Height)
                    End If
                Next j
                frmTrain.picゆふいんの森Ｂ.Image = BG

            Case "ゆふいんの森Ｃ"
                BG = New Bitmap(frmTrain.picゆふいんの森Ｃ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.picゆふいんの森Ｃ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' The loop runs j = 97, 149, …, 409. The first step, 97 < 149, draws one figure at
                ' 121; the remaining six draw pairs, giving 13 sprites.
                For j = 97 To 409 Step 52
                    If j < 149 Then
                        i = rnd.Next(0, 24)
                        b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                        g1.DrawImage(b1, j + 24, 33, b1.Width, b1.Height)
                    Else
                        i = rnd.Next(0, 24)
                        b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                        g1.DrawImage(b1, j, 33, b1.Width, b1.Height)
                        i = rnd.Next(0, 24)
                        b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                        g1.DrawImage(b1, j + 24, 33, b1.Width, b1.Height)
                    End If
                Next j
                frmTrain.picゆふいんの森Ｃ.Image = BG

            Case "ゆふいんの森Ｄ"
                BG = New Bitmap(frmTrain.picゆふいんの森Ｄ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.picゆふいんの森Ｄ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' The loop runs j = 119, 171, …, 431. The first step, 119 < 171, draws one figure
                ' at 143; the remaining six draw pairs.
                For j = 119 To 431 Step 52
                    If j < 171 Then
                        i = rnd.Next(0, 24)
                        b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                        g1.DrawImage(b1, j + 24, 33, b1.Width, b1.Height)
                    Else
                        i = rnd.Next(0, 24)
                        b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                        g1.DrawImage(b1, j, 33, b1.Width, b1.Height)
                        i = rnd.Next(0, 24)
                        b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                        g1.DrawImage(b1, j + 24, 33, b1.Width, b1.Height)
                    End If
                Next j
                frmTrain.picゆふいんの森Ｄ.Image = BG

            Case "こだまＡ"
                BG = New Bitmap(frmTrain.picこだまＡ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.picこだまＡ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' The loop runs j = 131, 175, …, 395; the next value, 439, exceeds 401. That gives
                ' 7 steps, each with two right-facing figures at j and j + 18, at y 39.
                For j = 131 To 401 Step 44
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 39, b1.Width, b1.Height)
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j + 18, 39, b1.Width, b1.Height)
                Next j
                frmTrain.picこだまＡ.Image = BG

            Case "こだまＢ"
                BG = New Bitmap(frmTrain.picこだまＢ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.picこだまＢ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' The loop runs j = 88 to 396 in steps of 44: 8 steps and 16 right-facing figures.
                For j = 88 To 403 Step 44
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 39, b1.Width, b1.Height)
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j + 18, 39, b1.Width, b1.Height)
                Next j
                frmTrain.picこだまＢ.Image = BG

            Case "こだまＣ"
                BG = New Bitmap(frmTrain.picこだまＣ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.picこだまＣ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' The loop runs j = 258, 302, 346, 390: 4 pairs with a left figure at j and a
                ' right figure at j + 20.
                For j = 258 To 390 Step 44
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客左(i).Image)
                    g1.DrawImage(b1, j, 39, b1.Width, b1.Height)
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j + 20, 39, b1.Width, b1.Height)
                Next j
                ' One more right-facing figure at x 439 is added after the loop. It stands outside
                ' the 44-pixel grid, which would have put the next seat at 434.
                i = rnd.Next(0, 24)
                b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                g1.DrawImage(b1, 439, 39, b1.Width, b1.Height)
                frmTrain.picこだまＣ.Image = BG

            Case "こだまＤ"
                BG = New Bitmap(frmTrain.picこだまＤ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.picこだまＤ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' The loop runs j = 37, 81, …, 389; the next value, 433, exceeds 395. That gives 9
                ' steps.
                For j = 37 To 395 Step 44
                    ' At the first step only the figure at j + 18 = 55 is drawn. This skip also
                    ' means one fewer random number is consumed, so the rest of the sequence
                    ' shifts.
                    If j > 37 Then
                        i = rnd.Next(0, 24)
                        b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                        g1.DrawImage(b1, j, 39, b1.Width, b1.Height)
                    End If
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j + 18, 39, b1.Width, b1.Height)
                Next j
                frmTrain.picこだまＤ.Image = BG

            Case "こだまＥ"
                BG = New Bitmap(frmTrain.picこだまＥ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.picこだまＥ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' The loop runs j = 82 to 346 in steps of 44: 7 pairs of right-facing figures at j
                ' and j + 18.
                For j = 82 To 346 Step 44
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 39, b1.Width, b1.Height)
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j + 18, 39, b1.Width, b1.Height)
                Next j
                frmTrain.picこだまＥ.Image = BG

            Case "新幹線Ａ"
                BG = New Bitmap(frmTrain.pic新幹線Ａ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic新幹線Ａ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' Single right-facing figures are placed every 20 pixels from 131 to 391, 14 in
                ' all, at y 42.
                For j = 131 To 391 Step 20
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 42, b1.Width, b1.Height)
                Next j
                frmTrain.pic新幹線Ａ.Image = BG

            Case "新幹線Ｂ"
                BG = New Bitmap(frmTrain.pic新幹線Ｂ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic新幹線Ｂ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' 19 figures from 44 to 404, spaced 20 apart.
                For j = 44 To 404 Step 20
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 42, b1.Width, b1.Height)
                Next j
                frmTrain.pic新幹線Ｂ.Image = BG

            Case "新幹線Ｃ"
                BG = New Bitmap(frmTrain.pic新幹線Ｃ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic新幹線Ｃ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' The loop runs j = 201, 241, 281, 321: 4 pairs with a left figure at j and a
                ' right figure at j + 23.
                For j = 201 To 321 Step 40
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客左(i).Image)
                    g1.DrawImage(b1, j, 42, b1.Width, b1.Height)
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j + 23, 42, b1.Width, b1.Height)
                Next j
                frmTrain.pic新幹線Ｃ.Image = BG

            Case "新幹線Ｄ"
                BG = New Bitmap(frmTrain.pic新幹線Ｄ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic新幹線Ｄ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' 20 figures from 56 to 436, spaced 20 apart.
                For j = 56 To 436 Step 20
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 42, b1.Width, b1.Height)
                Next j
                frmTrain.pic新幹線Ｄ.Image = BG

            Case "新幹線Ｅ"
                BG = New Bitmap(frmTrain.pic新幹線Ｅ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.pic新幹線Ｅ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' 14 figures from 100 to 360, spaced 20 apart.
                For j = 100 To 360 Step 20
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 42, b1.Width, b1.Height)
                Next j
                frmTrain.pic新幹線Ｅ.Image = BG

            Case "リニアＡ"
                BG = New Bitmap(frmTrain.picリニアＡ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.picリニアＡ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' Seats start far right, at 440, and run to 594 in steps of 22: 8 figures at y 49.
                For j = 440 To 594 Step 22
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 49, b1.Width, b1.Height)
                Next j
                frmTrain.picリニアＡ.Image = BG

            Case "リニアＢ"
                BG = New Bitmap(frmTrain.picリニアＢ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.picリニアＢ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' 18 figures from 49 to 423, spaced 22 apart.
                For j = 49 To 423 Step 22
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 49, b1.Width, b1.Height)
                Next j
                frmTrain.picリニアＢ.Image = BG

            Case "リニアＣ"
                BG = New Bitmap(frmTrain.picリニアＣ.Width, 100, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
                g1 = Graphics.FromImage(BG)
                g1.Clear(Color.White)
                b2 = New Bitmap(frmTrain.picリニアＣ.Image)
                g1.DrawImage(b2, 0, 0, b2.Width, b2.Height)
                ' 8 figures from 98 to 252, spaced 22 apart.
                For j = 98 To 252 Step 22
                    i = rnd.Next(0, 24)
                    b1 = New Bitmap(frmTrain.pic乗客右(i).Image)
                    g1.DrawImage(b1, j, 49, b1.Width, b1.Height)
                Next j
                frmTrain.picリニアＣ.Image = BG

        End Select

        ' g1 is Nothing when the name matched no Case, so the guard avoids calling Dispose on a
        ' null reference. Each matched branch creates exactly one Graphics, so this single Dispose
        ' covers it.
        If g1 IsNot Nothing Then g1.Dispose()

    End Sub
End Module
