' Sets up the train display: it shifts the station-building picture boxes so each station sits
' centred on the screen, builds the steam locomotive images for twelve slots in three body
' colours, moves the locomotive picture boxes to their storage position, copies the formation
' counts into work variables, and records each car type's length. The routines share state only
' through public module variables and the frmTrain and layer forms. Station positions are changed
' by adding to the current Left values, so a second call to P150 would shift everything again.
' P190 reads picture-box widths as they stand when it is called.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Partial Module modLocomo70

    '====================================================
    '　枝ルーチン

    '駅舎水平位置を調整する
    Public Sub P150_駅舎水平位置編集()

        ' The shift is the screen centre minus the station's half-width. Adding it to a piece's
        ' Left moves the point at x = half-width onto the screen centre. For example, a centre of
        ' 512 and a half-width of 400 give a shift of 112, so a piece at Left 30 moves to 142.
        Dim int移動量 As Integer
        int移動量 = pubintスクリーン中央_x - pubint駅半幅大
    
        ' The layer forms and the figure form take frmTrain's Left, so that the overlays share the
        ' same horizontal origin as the pictures placed on frmTrain.
        frmLayerStation.Left = frmTrain.Left
        frmLayerPeoplesFar.Left = frmTrain.Left
        frmLayerPeoplesNear.Left = frmTrain.Left
        frmFigure.Left = frmTrain.Left

        ' Each move is relative (Left + shift), not absolute. This is why the routine must run
        ' only once per layout.
        frmTrain.pic駅舎阿波池田ダミー.Left = frmTrain.pic駅舎阿波池田ダミー.Left + int移動量
        frmTrain.pic駅舎阿波池田１.Left = frmTrain.pic駅舎阿波池田１.Left + int移動量
        frmTrain.pic駅舎阿波池田２左.Left = frmTrain.pic駅舎阿波池田２左.Left + int移動量
        frmTrain.pic駅舎阿波池田２中.Left = frmTrain.pic駅舎阿波池田２中.Left + int移動量
        frmTrain.pic駅舎阿波池田２右.Left = frmTrain.pic駅舎阿波池田２右.Left + int移動量
        frmTrain.pic駅舎阿波池田３左.Left = frmTrain.pic駅舎阿波池田３左.Left + int移動量
        frmTrain.pic駅舎阿波池田３中上.Left = frmTrain.pic駅舎阿波池田３中上.Left + int移動量
        frmTrain.pic駅舎阿波池田３中下.Left = frmTrain.pic駅舎阿波池田３中下.Left + int移動量
        frmTrain.pic駅舎阿波池田３右.Left = frmTrain.pic駅舎阿波池田３右.Left + int移動量
        frmTrain.pic駅舎阿波池田４.Left = frmTrain.pic駅舎阿波池田４.Left + int移動量
        ' The panel copies the Left of the left-hand piece after that piece has been shifted, so
        ' this line must stay after the move of pic駅舎阿波池田３左.
        frmLayerStation.pan駅舎阿波池田３.Left = frmTrain.pic駅舎阿波池田３左.Left

        frmTrain.pic駅舎直方１左.Left = frmTrain.pic駅舎直方１左.Left + int移動量
        frmTrain.pic駅舎直方１中.Left = frmTrain.pic駅舎直方１中.Left + int移動量
        frmTrain.pic駅舎直方１右.Left = frmTrain.pic駅舎直方１右.Left + int移動量
        frmTrain.pic駅舎直方２左.Left = frmTrain.pic駅舎直方２左.Left + int移動量
        frmTrain.pic駅舎直方２中.Left = frmTrain.pic駅舎直方２中.Left + int移動量
        frmTrain.pic駅舎直方２右.Left = frmTrain.pic駅舎直方２右.Left + int移動量
        frmTrain.pic駅舎直方３.Left = frmTrain.pic駅舎直方３.Left + int移動量
        frmLayerStation.pan駅舎直方２.Left = frmTrain.pic駅舎直方２左.Left

        ' The Tokyo, Biei and Mojiko pieces are also moved 700 to the left before the centring
        ' shift is added. With a shift of 112, their net move is -588.
        frmTrain.pic駅舎東京１左.Left = frmTrain.pic駅舎東京１左.Left - 700 + int移動量
        frmTrain.pic駅舎東京１中.Left = frmTrain.pic駅舎東京１中.Left - 700 + int移動量
        frmTrain.pic駅舎東京１右.Left = frmTrain.pic駅舎東京１右.Left - 700 + int移動量
        frmTrain.pic駅舎東京２左.Left = frmTrain.pic駅舎東京２左.Left - 700 + int移動量
        frmTrain.pic駅舎東京２中上.Left = frmTrain.pic駅舎東京２中上.Left - 700 + int移動量
        frmTrain.pic駅舎東京２中下.Left = frmTrain.pic駅舎東京２中下.Left - 700 + int移動量
        frmTrain.pic駅舎東京２右.Left = frmTrain.pic駅舎東京２右.Left - 700 + int移動量
        frmTrain.pic駅舎東京３.Left = frmTrain.pic駅舎東京３.Left - 700 + int移動量
        frmLayerStation.pan駅舎東京２.Left = frmTrain.pic駅舎東京２左.Left

        frmTrain.pic駅舎美瑛１.Left = frmTrain.pic駅舎美瑛１.Left - 700 + int移動量
        frmTrain.pic駅舎美瑛２.Left = frmTrain.pic駅舎美瑛２.Left - 700 + int移動量
        frmLayerStation.pan駅舎美瑛２.Left = frmTrain.pic駅舎美瑛２.Left

        frmTrain.pic駅舎門司港ダミー.Left = frmTrain.pic駅舎門司港ダミー.Left - 700 + int移動量
        frmTrain.pic駅舎門司港１左.Left = frmTrain.pic駅舎門司港１左.Left - 700 + int移動量
        frmTrain.pic駅舎門司港１中上.Left = frmTrain.pic駅舎門司港１中上.Left - 700 + int移動量
        frmTrain.pic駅舎門司港１中下.Left = frmTrain.pic駅舎門司港１中下.Left - 700 + int移動量
        frmTrain.pic駅舎門司港１右.Left = frmTrain.pic駅舎門司港１右.Left - 700 + int移動量
        frmTrain.pic駅舎門司港２.Left = frmTrain.pic駅舎門司港２.Left - 700 + int移動量
        frmTrain.pic駅舎門司港３左.Left = frmTrain.pic駅舎門司港３左.Left - 700 + int移動量
        frmTrain.pic駅舎門司港３中上.Left = frmTrain.pic駅舎門司港３中上.Left - 700 + int移動量
        frmTrain.pic駅舎門司港３中下.Left = frmTrain.pic駅舎門司港３中下.Left - 700 + int移動量
        frmTrain.pic駅舎門司港３右.Left = frmTrain.pic駅舎門司港３右.Left - 700 + int移動量
        frmTrain.pic駅舎門司港４.Left = frmTrain.pic駅舎門司港４.Left - 700 + int移動量
        frmLayerStation.pan駅舎門司港３.Left = frmTrain.pic駅舎門司港３左.Left

        ' The shift is recomputed with the small half-width. The rural station is the only one
        ' placed after this line, so it alone uses the small value.
        int移動量 = pubintスクリーン中央_x - pubint駅半幅小
        frmTrain.pic駅舎田舎１.Left = frmTrain.pic駅舎田舎１.Left + int移動量
        frmTrain.pic駅舎田舎２左.Left = frmTrain.pic駅舎田舎２左.Left + int移動量
        frmTrain.pic駅舎田舎２中上.Left = frmTrain.pic駅舎田舎２中上.Left + int移動量
        frmTrain.pic駅舎田舎２中下.Left = frmTrain.pic駅舎田舎２中下.Left + int移動量
        frmTrain.pic駅舎田舎２右.Left = frmTrain.pic駅舎田舎２右.Left + int移動量
        frmTrain.pic駅舎田舎３.Left = frmTrain.pic駅舎田舎３.Left + int移動量
        frmLayerStation.pan駅舎田舎２.Left = frmTrain.pic駅舎田舎２左.Left

    End Sub
    '機関車を製作する
    Public Sub P160_機関車製作()

        Dim I As Integer
        Dim w機関車幅 As Integer
        Dim w機関車高 As Integer
        Dim w部品1幅 As Integer
        Dim w部品1高 As Integer
        Dim w部品2幅 As Integer
        Dim w部品2高 As Integer

        ' The sizes are read once, from the template body and from slot-0 style part boxes. Every
        ' slot and colour below is drawn at these same sizes, whatever size its own image is.
        w機関車幅 = frmTrain.picSL00a.Width
        w機関車高 = frmTrain.picSL00a.Height
        w部品1幅 = frmTrain.picSL001_p1a.Width
        w部品1高 = frmTrain.picSL001_p1a.Height
        w部品2幅 = frmTrain.picSL001_p2.Width
        w部品2高 = frmTrain.picSL001_p2.Height

        ' Each of the twelve slots gets three composed bitmaps, one per body colour A, B and C.
        ' Each bitmap is the body, then part 1, then part 2, drawn in that order, so later parts
        ' paint over earlier ones.
        For I = 1 To 12

            '蒸気機関車の車体色Ａを設定する
            frmTrain.pic蒸気機関車a(I).Image = frmTrain.picSL00a.Image
            ' A new 32bpp ARGB bitmap is made on each pass, and at the end it becomes the slot's
            ' Image. The module variable is then pointed at the next new bitmap rather than
            ' disposed, because the picture box now holds the earlier one.
            pubbmp_ワーク機関車 = New Drawing.Bitmap(w機関車幅, w機関車高, Imaging.PixelFormat.Format32bppArgb)
            gSteamEngine = Drawing.Graphics.FromImage(pubbmp_ワーク機関車)
            ' The canvas is filled with white first, so any area that no image covers stays white.
            gSteamEngine.Clear(Color.White)
            ' The slot's Image was just set to the template body. It is copied into a temporary
            ' bitmap and drawn at the origin, stretched to the body size. The temporary bitmap is
            ' disposed right after each draw.
            pubbmpTemp = New Drawing.Bitmap(frmTrain.pic蒸気機関車a(I).Image)
            gSteamEngine.DrawImage(pubbmpTemp, 0, 0, w機関車幅, w機関車高)
            pubbmpTemp.Dispose()
            'SL001d.bmp
            pubbmpTemp = New Drawing.Bitmap(frmTrain.pic機関車部品1a(I).Image)
            ' Part 1 is placed at x 0 and at the vertical offset held in pubint機関車部品1_82. Part 2
            ' below is placed at x 44 and at pubint機関車部品2_69.
            gSteamEngine.DrawImage(pubbmpTemp, 0, pubint機関車部品1_82, w部品1幅, w部品1高)
            pubbmpTemp.Dispose()
            'SL001a.bmp
            pubbmpTemp = New Drawing.Bitmap(frmTrain.pic機関車部品2(I).Image)
            gSteamEngine.DrawImage(pubbmpTemp, 44, pubint機関車部品2_69, w部品2幅, w部品2高)
            pubbmpTemp.Dispose()
            ' The Graphics object is disposed before the bitmap is handed to the picture box, so
            ' all drawing is finished by the time it is shown.
            gSteamEngine.Dispose()
            'SL101*.bmp
            frmTrain.pic蒸気機関車a(I).Image = pubbmp_ワーク機関車

            '蒸気機関車の車体色Ｂを設定する
            frmTrain.pic蒸気機関車b(I).Image = frmTrain.picSL00b.Image
            pubbmp_ワーク機関車 = New Drawing.Bitmap(w機関車幅, w機関車高, Imaging.PixelFormat.Format32bppArgb)
            gSteamEngine = Drawing.Graphics.FromImage(pubbmp_ワーク機関車)
            gSteamEngine.Clear(Color.White)
            pubbmpTemp = New Drawing.Bitmap(frmTrain.pic蒸気機関車b(I).Image)
            gSteamEngine.DrawImage(pubbmpTemp, 0, 0, w機関車幅, w機関車高)
            pubbmpTemp.Dispose()
            'SL001d.bmp
            pubbmpTemp = New Drawing.Bitmap(frmTrain.pic機関車部品1a(I).Image)
            gSteamEngine.DrawImage(pubbmpTemp, 0, pubint機関車部品1_82, w部品1幅, w部品1高)
            pubbmpTemp.Dispose()
            'SL001a.bmp
            pubbmpTemp = New Drawing.Bitmap(frmTrain.pic機関車部品2(I).Image)
            gSteamEngine.DrawImage(pubbmpTemp, 44, pubint機関車部品2_69, w部品2幅, w部品2高)
            pubbmpTemp.Dispose()
            gSteamEngine.Dispose()
            'SL101*.bmp
            frmTrain.pic蒸気機関車b(I).Image = pubbmp_ワーク機関車

            '蒸気機関車の車体色Ｃを設定する
            frmTrain.pic蒸気機関車c(I).Image = frmTrain.picSL00c.Image
            pubbmp_ワーク機関車 = New Drawing.Bitmap(w機関車幅, w機関車高, Imaging.PixelFormat.Format32bppArgb)
            gSteamEngine = Drawing.Graphics.FromImage(pubbmp_ワーク機関車)
            gSteamEngine.Clear(Color.White)
            pubbmpTemp = New Drawing.Bitmap(frmTrain.pic蒸気機関車c(I).Image)
            gSteamEngine.DrawImage(pubbmpTemp, 0, 0, w機関車幅, w機関車高)
            pubbmpTemp.Dispose()
            'SL001d.bmp
            pubbmpTemp = New Drawing.Bitmap(frmTrain.pic機関車部品1c(I).Image)
            gSteamEngine.DrawImage(pubbmpTemp, 0, pubint機関車部品1_82, w部品1幅, w部品1高)
            pubbmpTemp.Dispose()
            'SL001a.bmp
            pubbmpTemp = New Drawing.Bitmap(frmTrain.pic機関車部品2(I).Image)
            gSteamEngine.DrawImage(pubbmpTemp, 44, pubint機関車部品2_69, w部品2幅, w部品2高)
            pubbmpTemp.Dispose()
            gSteamEngine.Dispose()
            'SL101*.bmp
            frmTrain.pic蒸気機関車c(I).Image = pubbmp_ワーク機関車
            '<備考>
            '　Ｄ、Ｅ車体は、参照先を
            '　画像の仕様作成の中で載せる

        Next I

    End Sub
    'フォーム収納位置を設定する
    Public Sub P170_機関車収納()
    
        ' Only Top is changed, to the common storage value. Left and the images stay as they are,
        ' so the boxes keep their horizontal places while out of view.
        frmTrain.picSLa.Top = pubintフォーム収納位置_400
        frmTrain.picSLa01.Top = pubintフォーム収納位置_400
        frmTrain.picSLa02.Top = pubintフォーム収納位置_400
        frmTrain.picSLa03.Top = pubintフォーム収納位置_400
        frmTrain.picSLa04.Top = pubintフォーム収納位置_400
        frmTrain.picSLa05.Top = pubintフォーム収納位置_400
        frmTrain.picSLa06.Top = pubintフォーム収納位置_400
        frmTrain.picSLa07.Top = pubintフォーム収納位置_400
        frmTrain.picSLa08.Top = pubintフォーム収納位置_400
        frmTrain.picSLa09.Top = pubintフォーム収納位置_400
        frmTrain.picSLa10.Top = pubintフォーム収納位置_400
        frmTrain.picSLa11.Top = pubintフォーム収納位置_400
        frmTrain.picSLa12.Top = pubintフォーム収納位置_400
        frmTrain.pic機関車a.Top = pubintフォーム収納位置_400

    End Sub

    'ワーク車両編成数変数を設定する
    Public Sub P180_ワーク車両編成数変数処理()

        'ワーク車両編成数変数にコピーする
        pubintワーク機関車編成数 = pubint機関車編成数
        ' These are plain value copies. Changing a work variable afterwards leaves its source
        ' untouched, and the copies match their sources only at the moment this routine runs.
        pubintワーク蒸気機関車編成数 = pubint蒸気機関車編成数
        pubintワーク内燃機関車編成数 = pubint内燃機関車編成数
        pubintワーク電気機関車編成数 = pubint電気機関車編成数
        pubintワーク機関車Ａ編成数 = pubint機関車Ａ編成数
        pubintワーク機関車Ｂ編成数 = pubint機関車Ｂ編成数
        pubintワーク機関車Ｃ編成数 = pubint機関車Ｃ編成数
        pubintワーク機関車Ｄ編成数 = pubint機関車Ｄ編成数
        pubintワーク機関車Ｅ編成数 = pubint機関車Ｅ編成数

        ' The E locomotive body colour is the only non-count value copied here.
        pubstrワーク機関車Ｅ車体色 = pubstr機関車Ｅ車体色

        pubintワークブルトレＡ編成数 = pubintブルトレＡ編成数
        pubintワークブルトレＢ編成数 = pubintブルトレＢ編成数
        pubintワークブルトレＣ編成数 = pubintブルトレＣ編成数
        pubintワークブルトレＤ編成数 = pubintブルトレＤ編成数
        pubintワークブルトレＥ編成数 = pubintブルトレＥ編成数

        pubintワーク客車Ａ編成数 = pubint客車Ａ編成数
        pubintワーク客車Ｂ編成数 = pubint客車Ｂ編成数
        pubintワーク客車Ｃ編成数 = pubint客車Ｃ編成数
        pubintワーク客車Ｄ編成数 = pubint客車Ｄ編成数
        pubintワーク客車Ｅ編成数 = pubint客車Ｅ編成数
        pubintワーク客車Ｆ編成数 = pubint客車Ｆ編成数
        pubintワーク客車Ｇ編成数 = pubint客車Ｇ編成数
        pubintワーク客車Ｈ編成数 = pubint客車Ｈ編成数

        pubintワーク貨車Ａ編成数 = pubint貨車Ａ編成数
        pubintワーク貨車Ｂ編成数 = pubint貨車Ｂ編成数
        pubintワーク貨車Ｃ編成数 = pubint貨車Ｃ編成数
        pubintワーク貨車Ｄ編成数 = pubint貨車Ｄ編成数
        pubintワーク貨車Ｅ編成数 = pubint貨車Ｅ編成数
        pubintワーク貨車Ｆ編成数 = pubint貨車Ｆ編成数
        pubintワーク貨車Ｇ編成数 = pubint貨車Ｇ編成数
        pubintワーク貨車Ｈ編成数 = pubint貨車Ｈ編成数
        pubintワーク貨車Ｉ編成数 = pubint貨車Ｉ編成数
        pubintワーク貨車Ｊ編成数 = pubint貨車Ｊ編成数

        pubintワークゆふいんの森Ａ編成数 = pubintゆふいんの森Ａ編成数
        pubintワークゆふいんの森Ｂ編成数 = pubintゆふいんの森Ｂ編成数
        pubintワークゆふいんの森Ｃ編成数 = pubintゆふいんの森Ｃ編成数
        pubintワークゆふいんの森Ｄ編成数 = pubintゆふいんの森Ｄ編成数

        pubintワークこだまＡ編成数 = pubintこだまＡ編成数
        pubintワークこだまＢ編成数 = pubintこだまＢ編成数
        pubintワークこだまＣ編成数 = pubintこだまＣ編成数
        pubintワークこだまＤ編成数 = pubintこだまＤ編成数
        pubintワークこだまＥ編成数 = pubintこだまＥ編成数

        pubintワーク新幹線Ａ編成数 = pubint新幹線Ａ編成数
        pubintワーク新幹線Ｂ編成数 = pubint新幹線Ｂ編成数
        pubintワーク新幹線Ｃ編成数 = pubint新幹線Ｃ編成数
        pubintワーク新幹線Ｄ編成数 = pubint新幹線Ｄ編成数
        pubintワーク新幹線Ｅ編成数 = pubint新幹線Ｅ編成数

        pubintワークリニアＡ編成数 = pubintリニアＡ編成数
        pubintワークリニアＢ編成数 = pubintリニアＢ編成数
        pubintワークリニアＣ編成数 = pubintリニアＣ編成数

        pubintワーク保線車Ａ編成数 = pubint保線車Ａ編成数
        pubintワーク保線車Ｂ編成数 = pubint保線車Ｂ編成数
        pubintワーク保線車Ｃ編成数 = pubint保線車Ｃ編成数
        pubintワーク保線車Ｄ編成数 = pubint保線車Ｄ編成数
        pubintワーク保線車Ｅ編成数 = pubint保線車Ｅ編成数

        ' CInt converts whatever type the source holds. A fractional value is rounded to the
        ' nearest even integer, and a value outside the Integer range raises an OverflowException.
        pubintワーク車両編成タイプ = CInt(pubint車両編成タイプ)

    End Sub

    '車両長変数を設定する
    Public Sub P190_車両長変数処理()

        ' Each length is the pixel width of that vehicle's picture box at call time. The general
        ' locomotive length comes from pic機関車a, and the steam locomotive length comes separately
        ' from the template picSL00a.
        pubint機関車両長 = frmTrain.pic機関車a.Width
        pubint蒸気機関車両長 = frmTrain.picSL00a.Width
        pubint内燃機関車両長 = frmTrain.picDD00.Width
        pubint電気機関車両長 = frmTrain.picED00.Width

        'ブルートレイン
        pubintブルトレＡ車両長 = frmTrain.pic電源車.Width
        ' The five blue-train lengths A to E are each taken from a different picture box rather
        ' than from one shared width, so each car type can have its own length.
        pubintブルトレＢ車両長 = frmTrain.pic寝台車前部.Width
        pubintブルトレＣ車両長 = frmTrain.pic食堂車.Width
        pubintブルトレＤ車両長 = frmTrain.pic寝台車後部.Width
        pubintブルトレＥ車両長 = frmTrain.pic最後尾.Width

        '客車
        pubint客車Ａ車両長 = frmTrain.pic客車Ａ.Width
        ' Passenger cars A to H each read their own box. A width that is zero gives a length of
        ' zero.
        pubint客車Ｂ車両長 = frmTrain.pic客車Ｂ.Width
        pubint客車Ｃ車両長 = frmTrain.pic客車Ｃ.Width
        pubint客車Ｄ車両長 = frmTrain.pic客車Ｄ.Width
        pubint客車Ｅ車両長 = frmTrain.pic客車Ｅ.Width
        pubint客車Ｆ車両長 = frmTrain.pic客車Ｆ.Width
        pubint客車Ｇ車両長 = frmTrain.pic客車Ｇ.Width
        pubint客車Ｈ車両長 = frmTrain.pic客車Ｈ.Width

        '貨車
        pubint貨車Ａ車両長 = frmTrain.pic貨車Ａ.Width
        ' Freight cars A to J follow the same one-box-per-type rule.
        pubint貨車Ｂ車両長 = frmTrain.pic貨車Ｂ.Width
        pubint貨車Ｃ車両長 = frmTrain.pic貨車Ｃ.Width
        pubint貨車Ｄ車両長 = frmTrain.pic貨車Ｄ.Width
        pubint貨車Ｅ車両長 = frmTrain.pic貨車Ｅ.Width
        pubint貨車Ｆ車両長 = frmTrain.pic貨車Ｆ.Width
        pubint貨車Ｇ車両長 = frmTrain.pic貨車Ｇ.Width
        pubint貨車Ｈ車両長 = frmTrain.pic貨車Ｈ.Width
        pubint貨車Ｉ車両長 = frmTrain.pic貨車Ｉ.Width
        pubint貨車Ｊ車両長 = frmTrain.pic貨車Ｊ.Width

        'ゆふいんの森
        pubintゆふいんの森Ａ車両長 = frmTrain.picゆふいんの森Ａ.Width
        ' The ゆふいんの森 lengths A to D are read the same way, one box per type.
        pubintゆふいんの森Ｂ車両長 = frmTrain.picゆふいんの森Ｂ.Width
        pubintゆふいんの森Ｃ車両長 = frmTrain.picゆふいんの森Ｃ.Width
        pubintゆふいんの森Ｄ車両長 = frmTrain.picゆふいんの森Ｄ.Width

        'こだま
        pubintこだまＡ車両長 = frmTrain.picこだまＡ.Width
        ' The こだま lengths A to E are read the same way, one box per type.
        pubintこだまＢ車両長 = frmTrain.picこだまＢ.Width
        pubintこだまＣ車両長 = frmTrain.picこだまＣ.Width
        pubintこだまＤ車両長 = frmTrain.picこだまＤ.Width
        pubintこだまＥ車両長 = frmTrain.picこだまＥ.Width

        '新幹線
        pubint新幹線Ａ車両長 = frmTrain.pic新幹線Ａ.Width
        ' The 新幹線 lengths A to E are read the same way, one box per type.
        pubint新幹線Ｂ車両長 = frmTrain.pic新幹線Ｂ.Width
        pubint新幹線Ｃ車両長 = frmTrain.pic新幹線Ｃ.Width
        pubint新幹線Ｄ車両長 = frmTrain.pic新幹線Ｄ.Width
        pubint新幹線Ｅ車両長 = frmTrain.pic新幹線Ｅ.Width

        'リニア
        pubintリニアＡ車両長 = frmTrain.picリニアＡ.Width
        ' The three リニア lengths come from their own boxes in the same way.
        pubintリニアＢ車両長 = frmTrain.picリニアＢ.Width
        pubintリニアＣ車両長 = frmTrain.picリニアＣ.Width

        '保線車
        pubint保線車Ａ車両長 = frmTrain.pic保線車Ａ.Width
        ' The 保線車 lengths A to E finish the set. Each type's length pairs by letter with the work
        ' formation counts copied in P180.
        pubint保線車Ｂ車両長 = frmTrain.pic保線車Ｂ.Width
        pubint保線車Ｃ車両長 = frmTrain.pic保線車Ｃ.Width
        pubint保線車Ｄ車両長 = frmTrain.pic保線車Ｄ.Width
        pubint保線車Ｅ車両長 = frmTrain.pic保線車Ｅ.Width
    End Sub
End Module
