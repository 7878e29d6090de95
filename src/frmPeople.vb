''' <summary>
''' Animates walking figures and boarding passengers on an overlay that spans the full screen width,
''' with white pixels made transparent. On load it groups picture boxes into frame arrays for each
''' letter, builds the right-facing frames by mirroring the left-facing ones, and moves every rider
''' box to a parking x-coordinate. Four timer handlers each advance a frame counter for each slot
''' through 1 to 5, pass that frame to W440_キャラクターデータ選択 with the character, direction and slot, and
''' shift the box 3 pixels per tick. The R and L frame counters for a slot index are shared between
''' the walker timers and the boarding timers.
''' </summary>
Public Class frmPeople

  ''' <summary>
  ''' Left-facing frames for letters A to J: element 0 is the standing frame and elements 1 to 5 are
  ''' walking frames, grouped in frmPeople_Load.
  ''' </summary>
  Public picManAL() As PictureBox
  Public picManBL() As PictureBox
  Public picManCL() As PictureBox
  Public picManDL() As PictureBox
  Public picManEL() As PictureBox
  Public picManFL() As PictureBox
  Public picManGL() As PictureBox
  Public picManHL() As PictureBox
  Public picManIL() As PictureBox
  Public picManJL() As PictureBox
  ''' <summary>
  ''' Right-facing frames share element 0 with the matching left array; elements 1 to 5 get mirrored
  ''' copies of the left frames at load time.
  ''' </summary>
  Public picManAR() As PictureBox
  Public picManBR() As PictureBox
  Public picManCR() As PictureBox
  Public picManDR() As PictureBox
  Public picManER() As PictureBox
  Public picManFR() As PictureBox
  Public picManGR() As PictureBox
  Public picManHR() As PictureBox
  Public picManIR() As PictureBox
  Public picManJR() As PictureBox
  ''' <summary>
  ''' Index 0 holds picManDummy so letters A to P map to indexes 1 to 16.
  ''' </summary>
  Public picWaitMan() As PictureBox
  ''' <summary>
  ''' New walkers, slots 1 to 10; picManDummy at index 0 keeps indexes aligned with the 1-based
  ''' timer loops.
  ''' </summary>
  Public picFormMan() As PictureBox
  ''' <summary>
  ''' Boarding passengers, slots 1 to 10; index 0 is picRider00, which the loops here never touch.
  ''' </summary>
  Public picRidMan() As PictureBox

  '----------------------------
  'フォームロード
  '----------------------------
  Private Sub frmPeople_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    '------------------
    '歩行者のイメージ
    '------------------
    Dim gr As Graphics
    Dim img As Image

    ' Element 0 is the same control in the L and R arrays, so the standing frame is never
    ' mirrored.
    picManAL = {Me.picManA00, Me.picManA01L, Me.picManA02L, Me.picManA03L, Me.picManA04L, Me.picManA05L}
    picManBL = {Me.picManB00, Me.picManB01L, Me.picManB02L, Me.picManB03L, Me.picManB04L, Me.picManB05L}
    picManCL = {Me.picManC00, Me.picManC01L, Me.picManC02L, Me.picManC03L, Me.picManC04L, Me.picManC05L}
    picManDL = {Me.picManD00, Me.picManD01L, Me.picManD02L, Me.picManD03L, Me.picManD04L, Me.picManD05L}
    picManEL = {Me.picManE00, Me.picManE01L, Me.picManE02L, Me.picManE03L, Me.picManE04L, Me.picManE05L}
    picManFL = {Me.picManF00, Me.picManF01L, Me.picManF02L, Me.picManF03L, Me.picManF04L, Me.picManF05L}
    picManGL = {Me.picManG00, Me.picManG01L, Me.picManG02L, Me.picManG03L, Me.picManG04L, Me.picManG05L}
    picManHL = {Me.picManH00, Me.picManH01L, Me.picManH02L, Me.picManH03L, Me.picManH04L, Me.picManH05L}
    picManIL = {Me.picManI00, Me.picManI01L, Me.picManI02L, Me.picManI03L, Me.picManI04L, Me.picManI05L}
    picManJL = {Me.picManJ00, Me.picManJ01L, Me.picManJ02L, Me.picManJ03L, Me.picManJ04L, Me.picManJ05L}

    picManAR = {Me.picManA00, Me.picManA01R, Me.picManA02R, Me.picManA03R, Me.picManA04R, Me.picManA05R}
    picManBR = {Me.picManB00, Me.picManB01R, Me.picManB02R, Me.picManB03R, Me.picManB04R, Me.picManB05R}
    picManCR = {Me.picManC00, Me.picManC01R, Me.picManC02R, Me.picManC03R, Me.picManC04R, Me.picManC05R}
    picManDR = {Me.picManD00, Me.picManD01R, Me.picManD02R, Me.picManD03R, Me.picManD04R, Me.picManD05R}
    picManER = {Me.picManE00, Me.picManE01R, Me.picManE02R, Me.picManE03R, Me.picManE04R, Me.picManE05R}
    picManFR = {Me.picManF00, Me.picManF01R, Me.picManF02R, Me.picManF03R, Me.picManF04R, Me.picManF05R}
    picManGR = {Me.picManG00, Me.picManG01R, Me.picManG02R, Me.picManG03R, Me.picManG04R, Me.picManG05R}
    picManHR = {Me.picManH00, Me.picManH01R, Me.picManH02R, Me.picManH03R, Me.picManH04R, Me.picManH05R}
    picManIR = {Me.picManI00, Me.picManI01R, Me.picManI02R, Me.picManI03R, Me.picManI04R, Me.picManI05R}
    picManJR = {Me.picManJ00, Me.picManJ01R, Me.picManJ02R, Me.picManJ03R, Me.picManJ04R, Me.picManJ05R}

    ' Only indexes 1 to 10 are used, one per letter, and each is overwritten on every pass after
    ' its bitmap has been given to a picture box.
    Dim bmp(11) As Bitmap

    '鏡に反転
    For pubint化粧 As Integer = 1 To 5

      'A乗降口
      img = picManAL(pubint化粧).Image
      bmp(1) = New Bitmap(28, 52)
      gr = Graphics.FromImage(bmp(1))
      ' Drawing at x 28 with width -28 flips the left frame horizontally into the 28 by 52 bitmap;
      ' the Graphics is disposed, but the bitmap lives on as the image of the right-facing box.
      gr.DrawImage(img, 28, 0, -28, 52)
      gr.Dispose()
      Me.picManAR(pubint化粧).Image = bmp(1)

      'B乗降口
      img = picManBL(pubint化粧).Image
      ' Door B repeats the same mirroring, as do C to J below, each with its own bitmap slot.
      bmp(2) = New Bitmap(28, 52)
      gr = Graphics.FromImage(bmp(2))
      gr.DrawImage(img, 28, 0, -28, 52)
      gr.Dispose()
      Me.picManBR(pubint化粧).Image = bmp(2)

      'C乗降口
      img = picManCL(pubint化粧).Image
      bmp(3) = New Bitmap(28, 52)
      gr = Graphics.FromImage(bmp(3))
      gr.DrawImage(img, 28, 0, -28, 52)
      gr.Dispose()
      Me.picManCR(pubint化粧).Image = bmp(3)

      'D乗降口
      img = picManDL(pubint化粧).Image
      bmp(4) = New Bitmap(28, 52)
      gr = Graphics.FromImage(bmp(4))
      gr.DrawImage(img, 28, 0, -28, 52)
      gr.Dispose()
      Me.picManDR(pubint化粧).Image = bmp(4)

      'E乗降口
      img = picManEL(pubint化粧).Image
      bmp(5) = New Bitmap(28, 52)
      gr = Graphics.FromImage(bmp(5))
      gr.DrawImage(img, 28, 0, -28, 52)
      gr.Dispose()
      Me.picManER(pubint化粧).Image = bmp(5)

      'F乗降口
      img = picManFL(pubint化粧).Image
      bmp(6) = New Bitmap(28, 52)
      gr = Graphics.FromImage(bmp(6))
      gr.DrawImage(img, 28, 0, -28, 52)
      gr.Dispose()
      Me.picManFR(pubint化粧).Image = bmp(6)

      'G乗降口
      img = picManGL(pubint化粧).Image
      bmp(7) = New Bitmap(28, 52)
      gr = Graphics.FromImage(bmp(7))
      gr.DrawImage(img, 28, 0, -28, 52)
      gr.Dispose()
      Me.picManGR(pubint化粧).Image = bmp(7)

      'H乗降口
      img = picManHL(pubint化粧).Image
      bmp(8) = New Bitmap(28, 52)
      gr = Graphics.FromImage(bmp(8))
      gr.DrawImage(img, 28, 0, -28, 52)
      gr.Dispose()
      Me.picManHR(pubint化粧).Image = bmp(8)

      'I乗降口
      img = picManIL(pubint化粧).Image
      bmp(9) = New Bitmap(28, 52)
      gr = Graphics.FromImage(bmp(9))
      gr.DrawImage(img, 28, 0, -28, 52)
      gr.Dispose()
      Me.picManIR(pubint化粧).Image = bmp(9)

      'J乗降口
      img = picManJL(pubint化粧).Image
      bmp(10) = New Bitmap(28, 52)
      gr = Graphics.FromImage(bmp(10))
      gr.DrawImage(img, 28, 0, -28, 52)
      gr.Dispose()
      Me.picManJR(pubint化粧).Image = bmp(10)

    Next

    '-------------------------------------------------------
    '歩行者収納位置 待機歩行者
    '-------------------------------------------------------

    picWaitMan = {Me.picManDummy, Me.picManA00, Me.picManB00, Me.picManC00, Me.picManD00, Me.picManE00, Me.picManF00, Me.picManG00, Me.picManH00, Me.picManI00, Me.picManJ00, Me.picManK00, Me.picManL00, Me.picManM00, Me.picManN00, Me.picManO00, Me.picManP00}

    '-------------------------------------------------------
    '歩行者収納位置 新しい利用者
    '-------------------------------------------------------

    Me.picFormMan = {Me.picManDummy, Me.picMan01, Me.picMan02, Me.picMan03, Me.picMan04, Me.picMan05, Me.picMan06, Me.picMan07, Me.picMan08, Me.picMan09, Me.picMan10}

    '-------------------------------------------------------
    '乗客収納位置
    '-------------------------------------------------------

    picRidMan = {Me.picRider00, Me.picRider01, Me.picRider02, Me.picRider03, Me.picRider04, Me.picRider05, Me.picRider06, Me.picRider07, Me.picRider08, Me.picRider09, Me.picRider10}

    ' Starts at 1, so picRider00 stays where it is; every other rider is moved to
    ' pubint歩行者収納位置_M30, the value the boarding timers treat as an idle target.
    For liofrm部品機能 As Integer = 1 To 10
      '乗客収納位置
      picRidMan(liofrm部品機能).Left = pubint歩行者収納位置_M30
    Next

    '--------------------------------------------------------------------------------------------------------------------

    'フォームサイズ
    Me.Left = 0
    ' Fills the screen width from the left edge; the white TransparencyKey set below lets white
    ' areas of the form and images show through.
    Me.Width = pubintスクリーン幅

    '背景を透明にする
    Me.TransparencyKey = Color.White


  End Sub

  '------------------------------------------------------
  '歩行者の移動 (右向き）
  '------------------------------------------------------
  Private Sub timWalkR_Tick(sender As System.Object, e As System.EventArgs) Handles timWalkR.Tick
    ' Each tick advances every slot's right-facing counter through 1, 2, 3, 4, 5, 1, whether or
    ' not that slot moves.
    For liofrm部品機能 As Integer = 1 To 10
      '枠別歩き番目に１を加算
      pubint枠別歩み番目R(liofrm部品機能) += 1
      '枠別歩き番目が５を超えた場合には１を代入
      If pubint枠別歩み番目R(liofrm部品機能) > 5 Then
        pubint枠別歩み番目R(liofrm部品機能) = 1
      End If
      '現在のイメージを右向きのイメージに差し替え
      If picFormMan(liofrm部品機能).Left < pubint歩行終点R(liofrm部品機能) Then
        W440_キャラクターデータ選択(pubstr歩行キャラ対応(liofrm部品機能), "右", liofrm部品機能, picFormMan(liofrm部品機能).Image, pubint枠別歩み番目R(liofrm部品機能))
        'キャラクタ位置修正右側

        '+++++++++++++++++++++++++++++++++歩行者++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        If picFormMan(liofrm部品機能).Left > 0 Then
          ' Moves only when Left is positive, so a box at x 0 or beyond the left edge changes
          ' frame but stays in place.
          picFormMan(liofrm部品機能).Left = picFormMan(liofrm部品機能).Left + 3
        End If
      Else
        ' At or past the end point, the left counter is zeroed so the next timWalkL tick starts at
        ' frame 1; the right-facing frame is still refreshed in place.
        pubint枠別歩み番目L(liofrm部品機能) = 0
        W440_キャラクターデータ選択(pubstr歩行キャラ対応(liofrm部品機能), "右", liofrm部品機能, picFormMan(liofrm部品機能).Image, pubint枠別歩み番目R(liofrm部品機能))
      End If

    Next

  End Sub

  '------------------------------------------------------
  '歩行者の移動 (左向き）
  '------------------------------------------------------
  Private Sub timWalkL_Tick(sender As System.Object, e As System.EventArgs) Handles timWalkL.Tick
    ' Same 1 to 5 cycle as timWalkR, using the left-facing counters.
    For liofrm部品機能 As Integer = 1 To 10
      '枠別歩き番目に１を加算
      pubint枠別歩み番目L(liofrm部品機能) += 1
      '枠別歩き番目が５を超えた場合には１を代入
      If pubint枠別歩み番目L(liofrm部品機能) > 5 Then
        pubint枠別歩み番目L(liofrm部品機能) = 1
      End If
      '現在のイメージを左向きのイメージに差し替え
      If picFormMan(liofrm部品機能).Left > pubintスクリーン中央_x + 80 Then
        ' Movement stops once Left is no longer beyond the centre plus 80; with a centre of 640, a
        ' box at 722 moves to 719 and halts, and with no else branch its image stops updating.
        W440_キャラクターデータ選択(pubstr歩行キャラ対応(liofrm部品機能), "左", liofrm部品機能, picFormMan(liofrm部品機能).Image, pubint枠別歩み番目L(liofrm部品機能))
        '+++++++++++++++++++++++++++++++++歩行者++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        'キャラクタ位置修正左向はみ出し
        picFormMan(liofrm部品機能).Left = picFormMan(liofrm部品機能).Left - 3
      End If
    Next
  End Sub

  ''' <summary>
  ''' Front-door boarding: odd slots walk right toward their seat target and are parked on arrival.
  ''' </summary>
  Private Sub tim前口乗車_右向移動_Tick(sender As System.Object, e As System.EventArgs) Handles tim前口乗車_右向移動.Tick

    ' With pubint乗降口_Max at 10, this visits 1, 3, 5, 7 and 9; the even slots belong to
    ' tim後口乗車_左向移動.
    For liofrm部品機能 As Integer = 1 To pubint乗降口_Max - 1 Step 2
      '枠別歩き番目に１を加算
      pubint枠別歩み番目R(liofrm部品機能) += 1
      '枠別歩き番目が５を超えた場合には１を代入
      If pubint枠別歩み番目R(liofrm部品機能) > 5 Then
        pubint枠別歩み番目R(liofrm部品機能) = 1
      End If

      '目標座標とサイドの位置が同じなら

      If pubint着席予定位置(liofrm部品機能) = pubint歩行者収納位置_M30 Then
        ' A target equal to the parking x marks the slot idle, so the rider is held at parking and
        ' the rest of the step is skipped.
        picRidMan(liofrm部品機能).Left = pubint歩行者収納位置_M30
        GoTo LRiterhNext
      End If
      '目標座標より、サイドの位置が左にあった場合には移動
      If picRidMan(liofrm部品機能).Left < pubint着席予定位置(liofrm部品機能) Then
        W440_キャラクターデータ選択(pubstr乗車キャラ対応10(liofrm部品機能), "右", liofrm部品機能, picRidMan(liofrm部品機能).Image, pubint枠別歩み番目R(liofrm部品機能))
        ' Steps of 3 can overshoot: from 100 toward 105 the box goes 100, 103, 106, and at 106 the
        ' else branch parks it.
        picRidMan(liofrm部品機能).Left = picRidMan(liofrm部品機能).Left + 3
      Else
        '移動完了
        picRidMan(liofrm部品機能).Left = pubint歩行者収納位置_M30
        ' Setting the target to the parking x makes the slot idle, so later ticks take the early
        ' exit until a new target is assigned.
        pubint着席予定位置(liofrm部品機能) = pubint歩行者収納位置_M30
      End If
LRiterhNext:
    Next liofrm部品機能

  End Sub

  ''' <summary>
  ''' Back-door boarding for even slots 2, 4, and so on up to pubint乗降口_Max, moving left with the L
  ''' counters; the ElseIf chain replaces the GoTo skip.
  ''' </summary>
  Private Sub tim後口乗車_左向移動_Tick(sender As System.Object, e As System.EventArgs) Handles tim後口乗車_左向移動.Tick
    For liofrm部品機能 As Integer = 2 To pubint乗降口_Max Step 2
      '枠別歩き番目に１を加算
      pubint枠別歩み番目L(liofrm部品機能) += 1
      '枠別歩き番目が５を超えた場合には１を代入
      If pubint枠別歩み番目L(liofrm部品機能) > 5 Then
        pubint枠別歩み番目L(liofrm部品機能) = 1
      End If

      '目標座標とサイドの位置が同じなら
      If pubint着席予定位置(liofrm部品機能) = pubint歩行者収納位置_M30 Then
        picRidMan(liofrm部品機能).Left = pubint歩行者収納位置_M30
        '次の人へ
      ElseIf picRidMan(liofrm部品機能).Left > pubint着席予定位置(liofrm部品機能) Then
        ' The rider moves while still right of the target: from 110 toward 105 it goes 110, 107,
        ' 104, and is then parked.
        W440_キャラクターデータ選択(pubstr乗車キャラ対応10(liofrm部品機能), "左", liofrm部品機能, picRidMan(liofrm部品機能).Image, pubint枠別歩み番目L(liofrm部品機能))
        picRidMan(liofrm部品機能).Left = picRidMan(liofrm部品機能).Left - 3
      Else
        '移動完了
        picRidMan(liofrm部品機能).Left = pubint歩行者収納位置_M30
        pubint着席予定位置(liofrm部品機能) = pubint歩行者収納位置_M30
      End If
    Next liofrm部品機能
  End Sub

End Class
