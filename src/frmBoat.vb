''' <summary>
''' Animates a race of six boats on a form whose white areas are transparent. On load, the
''' left-facing boat images are mirrored into right-facing copies, and all running sprites are
''' parked off to one side. The race timer moves each boat by a random step, reorders the shared
''' arrays so index 1 to 6 always follows race position, and turns the field around once it is far
''' enough off screen. Boat numbers are kept in rank order in pubint走行号艇. The ranking timer reads
''' that array and reports when the top three change.
''' </summary>
Public Class frmBoat
    Public pic艇左原本上() As PictureBox
    Public pic艇左原本下() As PictureBox
    Public pic艇右原本上() As PictureBox
    Public pic艇右原本下() As PictureBox
    Public pic回転原本() As PictureBox
    Public pic走行号艇上() As PictureBox
    Public pic走行号艇下() As PictureBox
    Public pic走行航跡() As PictureBox

    Private Sub frmBoat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ig As Graphics
        Dim orgImg As Image
        Dim newImg As Bitmap
        Dim w As Integer


        ' White pixels on the form and in the sprites are not drawn, so only the boat shapes show
        ' over what lies behind the form.
        Me.TransparencyKey = Color.White
        ' Each array holds slots 0 to 6, but the race loops use only slots 1 to 6 as boats; slot 0
        ' is only parked and restacked.
        pic艇左原本上 = New PictureBox() {pic艇左原本0上, pic艇左原本1上, pic艇左原本2上, pic艇左原本3上, pic艇左原本4上, pic艇左原本5上, pic艇左原本6上}
        pic艇左原本下 = New PictureBox() {pic艇左原本0下, pic艇左原本1下, pic艇左原本2下, pic艇左原本3下, pic艇左原本4下, pic艇左原本5下, pic艇左原本6下}
        pic艇右原本上 = New PictureBox() {pic艇右原本0上, pic艇右原本1上, pic艇右原本2上, pic艇右原本3上, pic艇右原本4上, pic艇右原本5上, pic艇右原本6上}
        pic艇右原本下 = New PictureBox() {pic艇右原本0下, pic艇右原本1下, pic艇右原本2下, pic艇右原本3下, pic艇右原本4下, pic艇右原本5下, pic艇右原本6下}
        pic走行号艇上 = New PictureBox() {pic走行号艇0上, pic走行号艇1上, pic走行号艇2上, pic走行号艇3上, pic走行号艇4上, pic走行号艇5上, pic走行号艇6上}
        pic走行号艇下 = New PictureBox() {pic走行号艇0下, pic走行号艇1下, pic走行号艇2下, pic走行号艇3下, pic走行号艇4下, pic走行号艇5下, pic走行号艇6下}
        pic走行航跡 = New PictureBox() {pic走行航跡0, pic走行航跡1, pic走行航跡2, pic走行航跡3, pic走行航跡4, pic走行航跡5, pic走行航跡6}

        ' Slot 0 is not mirrored because only boats 1 to 6 race.
        For w = 1 To 6
            orgImg = pic艇左原本上(w).Image
            newImg = New Bitmap(15, 8)
            ig = Graphics.FromImage(newImg)
            ' A negative width with the origin at the right edge (x=15) draws the image flipped
            ' horizontally into the new bitmap. The lower sprite uses the same trick at 65 pixels.
            ig.DrawImage(orgImg, 15, 0, -15, 8)
            ig.Dispose()
            pic艇右原本上(w).Image = newImg

            orgImg = pic艇左原本下(w).Image
            newImg = New Bitmap(65, 12)
            ig = Graphics.FromImage(newImg)
            ig.DrawImage(orgImg, 65, 0, -65, 12)
            ig.Dispose()
            pic艇右原本下(w).Image = newImg
        Next

        '走艇用配置
        For w = 0 To 6
            pic走行号艇上(w).Left = pubintボート収納位置_M300
            pic走行号艇下(w).Left = pubintボート収納位置_M300
            pic走行航跡(w).Left = pubintボート収納位置_M300
        Next
        Me.Width = pubintスクリーン幅
        Me.Height = pubintフォーム高_400
    End Sub

    Private Sub tim競艇_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim競艇.Tick
        Dim w1 As Integer, w As Integer, w_temp As Integer, w_差 As Integer, w_OK As Integer
        Dim str_OK As String
        Dim pic_temp As PictureBox
        ' The seed adds a counter that grows every tick, so two ticks within the same TickCount
        ' value still get different random sequences.
        Dim rnd As New Random(Environment.TickCount + pubint種用連番)
        w_temp = 0
        ' A boat must lead its neighbour by more than 15 pixels to count as having passed it.
        w_差 = 15
        pubint種用連番 += 1


        ' This is a single bubble pass from front to back. A boat that is overtaken can sink
        ' several places in one tick, but a boat that overtakes rises only one place per tick.
        For w = 1 To 5
            str_OK = "off"
            Select Case pubstr走行方向
                Case "左"
                    If pic走行号艇下(w + 1).Left + w_差 < pic走行号艇下(w).Left Then
                        str_OK = "on"
                    End If
                Case "右"
                    If pic走行号艇下(w + 1).Left - w_差 > pic走行号艇下(w).Left Then
                        str_OK = "on"
                    End If
            End Select
            ' Swapping the PictureBox references along with the boat numbers keeps index w meaning
            ' "position w" in every array.
            If str_OK = "on" Then
                w_temp = pubint走行号艇(w)
                pubint走行号艇(w) = pubint走行号艇(w + 1)
                pubint走行号艇(w + 1) = w_temp
                pic_temp = pic走行号艇上(w)
                pic走行号艇上(w) = pic走行号艇上(w + 1)
                pic走行号艇上(w + 1) = pic_temp
                pic_temp = pic走行号艇下(w)
                pic走行号艇下(w) = pic走行号艇下(w + 1)
                pic走行号艇下(w + 1) = pic_temp
                pic_temp = pic走行航跡(w)
                pic走行航跡(w) = pic走行航跡(w + 1)
                pic走行航跡(w + 1) = pic_temp
                ' Calling BringToFront from the back of the field to the front leaves the leader
                ' drawn on top.
                For w1 = 6 To 1 Step -1
                    pic走行号艇上(w1).BringToFront()
                    pic走行号艇下(w1).BringToFront()
                    pic走行航跡(w1).BringToFront()
                Next
            End If
        Next

        If pubstr走行方向 = "左" Then
            ' The turn happens only when even the last boat is a full screen width past the left
            ' edge, so the whole field is out of view.
            If pic走行号艇上(6).Left + pubintスクリーン幅 < 0 Then
                pubstr走行方向 = "右"
                pubsin水面移動代 = 0
                pubstr競艇表示位置 = "手前"
                W540_フォームＺ位置設定処理()

                For w = 6 To 0 Step -1
                    pic走行号艇上(w).BringToFront()
                    pic走行号艇下(w).BringToFront()
                    pic走行航跡(w).BringToFront()
                Next
                ' The new Left equals the leader's old Left minus each boat's old Left. For
                ' example, a leader at -2000 and a boat at -1950 become 0 and -50, so the gaps are
                ' mirrored behind the leader.
                w_temp = pic走行号艇上(1).Left + pubintスクリーン幅
                For w = 1 To 6
                    pic走行号艇上(w).Image = pic艇右原本上(pubint走行号艇(w)).Image
                    pic走行号艇上(w).Top = pubint右向艇位置上_375
                    pic走行号艇上(w).Left = w_temp - (pic走行号艇上(w).Left + pubintスクリーン幅)
                    pic走行号艇下(w).Image = pic艇右原本下(pubint走行号艇(w)).Image
                    pic走行号艇下(w).Top = pubint右向艇位置下_383
                    pic走行号艇下(w).Left = pic走行号艇上(w).Left - 15

                    pic走行航跡(w).Image = pic跡右原本.Image
                    pic走行航跡(w).Width = 65
                    pic走行航跡(w).Top = pubint右向航跡位置_392
                    pic走行航跡(w).Height = 3
                    pic走行航跡(w).Left = pic走行号艇下(w).Left - pic走行航跡(w).Width
                Next
            End If
        Else
            If pubstr走行方向 = "右" Then
                ' The turn back happens once the last boat is more than two screen widths to the
                ' right.
                If pic走行号艇上(6).Left > pubintスクリーン幅 * 2 Then
                    pubstr走行方向 = "左"
                    pubsin水面移動代 = 0
                    pubstr競艇表示位置 = "向後"
                    W540_フォームＺ位置設定処理()

                    For w = 6 To 0 Step -1
                        pic走行号艇上(w).BringToFront()
                        pic走行号艇下(w).BringToFront()
                        pic走行航跡(w).BringToFront()
                    Next

                    w_temp = (pubintスクリーン幅 * 3) - pic走行号艇上(1).Left
                    For w = 1 To 6
                        pic走行号艇上(w).Image = pic艇左原本上(pubint走行号艇(w)).Image
                        pic走行号艇上(w).Top = pubint左向艇位置上_365
                        ' This simplifies to screen width + leader Left - own Left. With a width
                        ' of 1000, a leader at 2500 and a boat at 2440, the leader goes to 1000
                        ' and the boat to 1060, trailing on the right.
                        pic走行号艇上(w).Left = pubintスクリーン幅 + (((pubintスクリーン幅) * 3) - pic走行号艇上(w).Left - (w_temp))
                        pic走行号艇下(w).Image = pic艇左原本下(pubint走行号艇(w)).Image
                        pic走行号艇下(w).Top = pubint左向艇位置下_373
                        pic走行号艇下(w).Left = pic走行号艇上(w).Left - 35

                        pic走行航跡(w).Image = pic跡左原本.Image
                        pic走行航跡(w).Width = 30
                        pic走行航跡(w).Top = pubint左向航跡位置_382
                        pic走行航跡(w).Height = 3
                        pic走行航跡(w).Left = pic走行号艇下(w).Left + pic走行号艇下(w).Width
                    Next
                End If
            End If
        End If

        For w = 1 To 6
            Select Case pubstr走行方向
                Case "左"
                    ' Next(5, 11) excludes 11, so each step is 5 to 10 pixels.
                    w1 = rnd.Next(5, 11)
                    pic走行号艇上(w).Left = pic走行号艇上(w).Left - w1
                    pic走行号艇下(w).Left = pic走行号艇上(w).Left - 35
                    ' The wake length jitters by -3 to +3 every tick, with a floor of 5 pixels so
                    ' it never vanishes.
                    pic走行航跡(w).Width = pic走行航跡(w).Width + rnd.Next(-3, 4)
                    If pic走行航跡(w).Width < 5 Then pic走行航跡(w).Width = 5
                    pic走行航跡(w).Left = pic走行号艇下(w).Left + pic走行号艇下(w).Width
                    ' The first boat to reach the bridge's right end plus 30 pixels in scene 3
                    ' switches the display to the front layer, but only while the drift is still
                    ' 0.
                    If pubint全景場面子番 = 3 And pic走行号艇上(w).Left <= frmTrain.pic鉄橋Ａ台00.Left + frmTrain.pic鉄橋Ａ台00.Width + 30 Then
                        If pubsin水面移動代 = 0 Then
                            pubstr競艇表示位置 = "手前"
                            W540_フォームＺ位置設定処理()
                        End If
                        ' One drift value is shared by all boats and is added once for each boat
                        ' inside the zone, so it grows by up to 6 × 0.015 per tick. Because Top is
                        ' an integer, the boats creep down about one pixel per 0.5 of drift.
                        If pubsin水面移動代 < 10 Then pubsin水面移動代 += 0.015
                        For w1 = 6 To 0 Step -1
                            pic走行号艇上(w).Top = (pubint左向艇位置上_365 + pubsin水面移動代)
                            pic走行号艇下(w).Top = (pubint左向艇位置下_373 + pubsin水面移動代)
                            pic走行航跡(w).Top = (pubint左向航跡位置_382 + pubsin水面移動代)
                        Next
                    End If
                Case "右"
                    w1 = rnd.Next(5, 11)
                    pic走行号艇上(w).Left = pic走行号艇上(w).Left + w1
                    pic走行号艇下(w).Left = pic走行号艇上(w).Left - 15
                    pic走行航跡(w).Width = pic走行航跡(w).Width + rnd.Next(-3, 4)
                    If pic走行航跡(w).Width < 5 Then pic走行航跡(w).Width = 5
                    pic走行航跡(w).Left = pic走行号艇下(w).Left - pic走行航跡(w).Width
                    ' In scene 1 the drift is subtracted instead, so boats past the screen centre
                    ' rise as they go.
                    If pubint全景場面子番 = 1 And pic走行号艇上(w).Left + pic走行号艇上(w).Width >= pubintスクリーン中央_x Then
                        If pubsin水面移動代 < 10 Then
                            pubsin水面移動代 += 0.015
                            If pubsin水面移動代 >= 10 Then pubsin水面移動代 = pubsin水面移動代
                        End If

                        ' The window is as wide as the step the leader just took, so the leader
                        ' cannot jump over it; the switch to the rear layer fires once, as the
                        ' leader crosses 260 pixels from the right edge.
                        If pic走行号艇上(1).Left >= pubintスクリーン幅 - 260 And pic走行号艇上(1).Left <= pubintスクリーン幅 - 260 + w1 Then
                            If pubstr競艇表示位置 = "手前" And w = 1 Then
                                pubstr競艇表示位置 = "向後"
                                W540_フォームＺ位置設定処理()
                            End If
                        End If
                        For w1 = 6 To 0 Step -1
                            pic走行号艇上(w).Top = (pubint右向艇位置上_375 - pubsin水面移動代)
                            pic走行号艇下(w).Top = (pubint右向艇位置下_383 - pubsin水面移動代)
                            pic走行航跡(w).Top = (pubint右向航跡位置_392 - pubsin水面移動代)
                        Next
                    End If
            End Select
        Next

    End Sub

    Private Sub tim順位監視_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim順位監視.Tick
        ' Str puts a leading space before positive numbers, which Trim removes. Boats ranked 3, 1,
        ' 5 give "3-1-5".
        pubstr３連単 = Trim(Str(pubint走行号艇(1))) & "-" & Trim(Str(pubint走行号艇(2))) & "-" & Trim(Str(pubint走行号艇(3)))
        ' A message is queued only when the top three differ from the last reported result, not on
        ' every tick.
        If pubstr３連単 <> pubstr３連単_old Then
            W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "Ｌｏｃｏｍｏ競艇 順位は変わって、" & pubstr３連単 & " ・・・", "緑", "I")
            pubstr３連単_old = pubstr３連単
        End If

    End Sub
End Class
