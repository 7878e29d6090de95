' On load, groups the form's picture boxes and panels into arrays, wires shared mouse and click
' handlers to them, and fills the repeated bridge pieces with shared images. It then sizes the
' form to the screen width and runs the P and W routines in a fixed order, syncs frmRemoCon's
' buttons with the saved flags, and starts that form's open timer. Dragging moves the form
' vertically only: MouseDown stores the press point in the shared pubpoi_MousePoint, and MouseMove
' shifts the form by the vertical offset from that point while holding X at 0. Mouse releases and
' clicks on rails, embankment and bridges all go to W720_コントロールフォーカス処理. A separate timer polls a
' sound status and, once it reads "playing", starts the train timer through W810.
Partial Public Class frmTrain
    Inherits System.Windows.Forms.Form

    ''//フォームロード
    Private Sub frmTrain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        W510_前場面のピクチャー収納(0) 'ワーク→ピクチャーオブジェクト
        ' Lets pending window messages, such as repaints, be handled before the long setup below
        ' runs.
        Application.DoEvents()

        ' Each locomotive array holds 13 boxes at indexes 0 to 12: index 0 is the unnumbered or
        ' 000 box, and index n is the box numbered n.
        pic蒸気機関車a = New System.Windows.Forms.PictureBox() {Me.picSLa, Me.picSLa01, Me.picSLa02, Me.picSLa03, Me.picSLa04, Me.picSLa05, Me.picSLa06, Me.picSLa07, Me.picSLa08, Me.picSLa09, Me.picSLa10, Me.picSLa11, Me.picSLa12}
        pic蒸気機関車b = New System.Windows.Forms.PictureBox() {Me.picSLb, Me.picSLb01, Me.picSLb02, Me.picSLb03, Me.picSLb04, Me.picSLb05, Me.picSLb06, Me.picSLb07, Me.picSLb08, Me.picSLb09, Me.picSLb10, Me.picSLb11, Me.picSLb12}
        pic蒸気機関車c = New System.Windows.Forms.PictureBox() {Me.picSLc, Me.picSLc01, Me.picSLc02, Me.picSLc03, Me.picSLc04, Me.picSLc05, Me.picSLc06, Me.picSLc07, Me.picSLc08, Me.picSLc09, Me.picSLc10, Me.picSLc11, Me.picSLc12}
        pic機関車部品1a = New System.Windows.Forms.PictureBox() {Me.picSL000_p1a, Me.picSL001_p1a, Me.picSL002_p1a, Me.picSL003_p1a, Me.picSL004_p1a, Me.picSL005_p1a, Me.picSL006_p1a, Me.picSL007_p1a, Me.picSL008_p1a, Me.picSL009_p1a, Me.picSL010_p1a, Me.picSL011_p1a, Me.picSL012_p1a}
        pic機関車部品1c = New System.Windows.Forms.PictureBox() {Me.picSL000_p1c, Me.picSL001_p1c, Me.picSL002_p1c, Me.picSL003_p1c, Me.picSL004_p1c, Me.picSL005_p1c, Me.picSL006_p1c, Me.picSL007_p1c, Me.picSL008_p1c, Me.picSL009_p1c, Me.picSL010_p1c, Me.picSL011_p1c, Me.picSL012_p1c}
        pic機関車部品2 = New System.Windows.Forms.PictureBox() {Me.picSL000_p2, Me.picSL001_p2, Me.picSL002_p2, Me.picSL003_p2, Me.picSL004_p2, Me.picSL005_p2, Me.picSL006_p2, Me.picSL007_p2, Me.picSL008_p2, Me.picSL009_p2, Me.picSL010_p2, Me.picSL011_p2, Me.picSL012_p2}

        ' Each passenger array holds 25 boxes, numbered 00 to 24, so each box's number equals its
        ' index.
        pic乗客左 = New System.Windows.Forms.PictureBox() {Me.pic乗客左00, Me.pic乗客左01, Me.pic乗客左02, Me.pic乗客左03, Me.pic乗客左04, Me.pic乗客左05, Me.pic乗客左06, Me.pic乗客左07, Me.pic乗客左08, Me.pic乗客左09, Me.pic乗客左10, Me.pic乗客左11, Me.pic乗客左12, Me.pic乗客左13 _
                               , Me.pic乗客左14, Me.pic乗客左15, Me.pic乗客左16, Me.pic乗客左17, Me.pic乗客左18, Me.pic乗客左19, Me.pic乗客左20, Me.pic乗客左21, Me.pic乗客左22, Me.pic乗客左23, Me.pic乗客左24}

        pic乗客右 = New System.Windows.Forms.PictureBox() {Me.pic乗客右00, Me.pic乗客右01, Me.pic乗客右02, Me.pic乗客右03, Me.pic乗客右04, Me.pic乗客右05, Me.pic乗客右06, Me.pic乗客右07, Me.pic乗客右08, Me.pic乗客右09, Me.pic乗客右10, Me.pic乗客右11, Me.pic乗客右12, Me.pic乗客右13 _
                               , Me.pic乗客右14, Me.pic乗客右15, Me.pic乗客右16, Me.pic乗客右17, Me.pic乗客右18, Me.pic乗客右19, Me.pic乗客右20, Me.pic乗客右21, Me.pic乗客右22, Me.pic乗客右23, Me.pic乗客右24}

        ' These 13 boxes act as drag handles for the form, and the loop bound 12 is the last
        ' index. The bridge rail strips listed here reappear in the bridge arrays below, so they
        ' get both the drag handlers and a Click handler.
        picレールドラッグ = New PictureBox() {Me.picレールセット, Me.picバラストセット, Me.pic鉄橋Ａ線路01, Me.pic鉄橋Ａ線路02, Me.pic鉄橋Ｂ線路01, Me.pic鉄橋Ｂ線路02, Me.pic鉄橋Ｃ線路01, Me.pic鉄橋Ｃ線路02, Me.pic鉄橋Ｄ線路01, Me.pic鉄橋Ｄ線路02, Me.pic踏切_道路_盛土Ｄ, Me.pic踏切_道路_盛土Ｉ, Me.pic駅舎ホーム２}
        Dim I08 As Integer
        For I08 = 0 To 12
            ' The handlers are attached here rather than with Handles, so the same three methods
            ' serve every box in the array; none of them reads sender.
            AddHandler picレールドラッグ(I08).MouseDown, AddressOf picレールドラッグ_MouseDown
            AddHandler picレールドラッグ(I08).MouseMove, AddressOf picレールドラッグ_MouseMove
            AddHandler picレールドラッグ(I08).MouseUp, AddressOf picレールドラッグ_MouseUp
        Next

        ' There are four bridge panels, and the loop bound 3 is the last index.
        pan鉄橋フォーカス = New Panel() {Me.pan鉄橋Ａ, Me.pan鉄橋Ｂ, Me.pan鉄橋Ｃ, Me.pan鉄橋Ｄ}
        Dim I09 As Integer
        For I09 = 0 To 3
            AddHandler pan鉄橋フォーカス(I09).Click, AddressOf pan鉄橋フォーカス_Click
        Next

        ' Bridge A has 23 parts: 2 rail strips, left and right, 6 桁, 7 台 and 6 海面. The bound 22 is
        ' the last index, and a mismatch would throw IndexOutOfRangeException or leave parts
        ' unwired.
        pic鉄橋Ａフォーカス = New PictureBox() {Me.pic鉄橋Ａ線路01, Me.pic鉄橋Ａ線路02, Me.pic鉄橋Ａ左, Me.pic鉄橋Ａ右, Me.pic鉄橋Ａ桁00, Me.pic鉄橋Ａ桁01, Me.pic鉄橋Ａ桁02, Me.pic鉄橋Ａ桁03, Me.pic鉄橋Ａ桁04, Me.pic鉄橋Ａ桁05, Me.pic鉄橋Ａ台00, Me.pic鉄橋Ａ台01, Me.pic鉄橋Ａ台02, Me.pic鉄橋Ａ台03, Me.pic鉄橋Ａ台04, Me.pic鉄橋Ａ台05, Me.pic鉄橋Ａ台06, Me.pic鉄橋Ａ海面00, Me.pic鉄橋Ａ海面01, Me.pic鉄橋Ａ海面02, Me.pic鉄橋Ａ海面03, Me.pic鉄橋Ａ海面04, Me.pic鉄橋Ａ海面05}
        Dim I10 As Integer
        For I10 = 0 To 22
            AddHandler pic鉄橋Ａフォーカス(I10).Click, AddressOf pic鉄橋Ａフォーカス_Click
        Next

        ' Bridge B has 26 parts: 2 rail strips, left and right, 16 桁 and 6 台, so the bound is 25.
        pic鉄橋Ｂフォーカス = New PictureBox() {Me.pic鉄橋Ｂ線路01, Me.pic鉄橋Ｂ線路02, Me.pic鉄橋Ｂ左, Me.pic鉄橋Ｂ右, Me.pic鉄橋Ｂ桁00, Me.pic鉄橋Ｂ桁01, Me.pic鉄橋Ｂ桁02, Me.pic鉄橋Ｂ桁03, Me.pic鉄橋Ｂ桁04, Me.pic鉄橋Ｂ桁05, Me.pic鉄橋Ｂ桁06, Me.pic鉄橋Ｂ桁07, Me.pic鉄橋Ｂ桁08, Me.pic鉄橋Ｂ桁09, Me.pic鉄橋Ｂ桁10, Me.pic鉄橋Ｂ桁11, Me.pic鉄橋Ｂ桁12, Me.pic鉄橋Ｂ桁13, Me.pic鉄橋Ｂ桁14, Me.pic鉄橋Ｂ桁15, Me.pic鉄橋Ｂ台00, Me.pic鉄橋Ｂ台01, Me.pic鉄橋Ｂ台02, Me.pic鉄橋Ｂ台03, Me.pic鉄橋Ｂ台04, Me.pic鉄橋Ｂ台05}
        Dim I11 As Integer
        For I11 = 0 To 25
            AddHandler pic鉄橋Ｂフォーカス(I11).Click, AddressOf pic鉄橋Ｂフォーカス_Click
        Next

        ' Bridge C has 17 parts: 2 rail strips, left and right, 6 桁 and 7 台, so the bound is 16.
        pic鉄橋Ｃフォーカス = New PictureBox() {Me.pic鉄橋Ｃ線路01, Me.pic鉄橋Ｃ線路02, Me.pic鉄橋Ｃ左, Me.pic鉄橋Ｃ右, Me.pic鉄橋Ｃ桁00, Me.pic鉄橋Ｃ桁01, Me.pic鉄橋Ｃ桁02, Me.pic鉄橋Ｃ桁03, Me.pic鉄橋Ｃ桁04, Me.pic鉄橋Ｃ桁05, Me.pic鉄橋Ｃ台00, Me.pic鉄橋Ｃ台01, Me.pic鉄橋Ｃ台02, Me.pic鉄橋Ｃ台03, Me.pic鉄橋Ｃ台04, Me.pic鉄橋Ｃ台05, Me.pic鉄橋Ｃ台06}
        Dim I12 As Integer
        For I12 = 0 To 16
            AddHandler pic鉄橋Ｃフォーカス(I12).Click, AddressOf pic鉄橋Ｃフォーカス_Click
        Next

        ' Bridge D has the same 26-part layout as bridge B, so the bound is 25.
        pic鉄橋Ｄフォーカス = New PictureBox() {Me.pic鉄橋Ｄ線路01, Me.pic鉄橋Ｄ線路02, Me.pic鉄橋Ｄ左, Me.pic鉄橋Ｄ右, Me.pic鉄橋Ｄ桁00, Me.pic鉄橋Ｄ桁01, Me.pic鉄橋Ｄ桁02, Me.pic鉄橋Ｄ桁03, Me.pic鉄橋Ｄ桁04, Me.pic鉄橋Ｄ桁05, Me.pic鉄橋Ｄ桁06, Me.pic鉄橋Ｄ桁07, Me.pic鉄橋Ｄ桁08, Me.pic鉄橋Ｄ桁09, Me.pic鉄橋Ｄ桁10, Me.pic鉄橋Ｄ桁11, Me.pic鉄橋Ｄ桁12, Me.pic鉄橋Ｄ桁13, Me.pic鉄橋Ｄ桁14, Me.pic鉄橋Ｄ桁15, Me.pic鉄橋Ｄ台00, Me.pic鉄橋Ｄ台01, Me.pic鉄橋Ｄ台02, Me.pic鉄橋Ｄ台03, Me.pic鉄橋Ｄ台04, Me.pic鉄橋Ｄ台05}
        Dim I13 As Integer
        For I13 = 0 To 25
            AddHandler pic鉄橋Ｄフォーカス(I13).Click, AddressOf pic鉄橋Ｄフォーカス_Click
        Next

        ' The form spans the full screen width, and its height comes from pubintフォーム高_400.
        Me.Width = pubintスクリーン幅 : Me.Height = pubintフォーム高_400
        ' With TransparencyKey set to white, the form's white pixels are drawn see-through and
        ' clicks on them pass to the windows behind.
        Me.TransparencyKey = Color.White

        ' Repeated bridge pieces reuse the Image object of picレールセット or of their 00 box, taken as
        ' it stands after W510 has run. Assigning a new Image to a source later does not update
        ' these boxes.
        pic鉄橋Ａ線路01.Image = picレールセット.Image
        pic鉄橋Ａ線路02.Image = picレールセット.Image
        pic鉄橋Ａ桁01.Image = pic鉄橋Ａ桁00.Image
        pic鉄橋Ａ桁02.Image = pic鉄橋Ａ桁00.Image
        pic鉄橋Ａ桁03.Image = pic鉄橋Ａ桁00.Image
        pic鉄橋Ａ桁04.Image = pic鉄橋Ａ桁00.Image
        pic鉄橋Ａ桁05.Image = pic鉄橋Ａ桁00.Image
        pic鉄橋Ａ台01.Image = pic鉄橋Ａ台00.Image
        pic鉄橋Ａ台02.Image = pic鉄橋Ａ台00.Image
        pic鉄橋Ａ台03.Image = pic鉄橋Ａ台00.Image
        pic鉄橋Ａ台04.Image = pic鉄橋Ａ台00.Image
        pic鉄橋Ａ台05.Image = pic鉄橋Ａ台00.Image
        pic鉄橋Ａ台06.Image = pic鉄橋Ａ台00.Image
        pic鉄橋Ａ海面01.Image = pic鉄橋Ａ海面00.Image
        pic鉄橋Ａ海面02.Image = pic鉄橋Ａ海面00.Image
        pic鉄橋Ａ海面03.Image = pic鉄橋Ａ海面00.Image
        pic鉄橋Ａ海面04.Image = pic鉄橋Ａ海面00.Image
        pic鉄橋Ａ海面05.Image = pic鉄橋Ａ海面00.Image

        pic鉄橋Ｂ線路01.Image = picレールセット.Image
        pic鉄橋Ｂ線路02.Image = picレールセット.Image
        pic鉄橋Ｂ桁01.Image = pic鉄橋Ｂ桁00.Image
        pic鉄橋Ｂ桁02.Image = pic鉄橋Ｂ桁00.Image
        pic鉄橋Ｂ桁03.Image = pic鉄橋Ｂ桁00.Image
        pic鉄橋Ｂ桁04.Image = pic鉄橋Ｂ桁00.Image
        pic鉄橋Ｂ桁05.Image = pic鉄橋Ｂ桁00.Image
        pic鉄橋Ｂ桁06.Image = pic鉄橋Ｂ桁00.Image
        pic鉄橋Ｂ桁07.Image = pic鉄橋Ｂ桁00.Image
        pic鉄橋Ｂ桁08.Image = pic鉄橋Ｂ桁00.Image
        pic鉄橋Ｂ桁09.Image = pic鉄橋Ｂ桁00.Image
        pic鉄橋Ｂ桁10.Image = pic鉄橋Ｂ桁00.Image
        pic鉄橋Ｂ桁11.Image = pic鉄橋Ｂ桁00.Image
        pic鉄橋Ｂ桁12.Image = pic鉄橋Ｂ桁00.Image
        pic鉄橋Ｂ桁13.Image = pic鉄橋Ｂ桁00.Image
        pic鉄橋Ｂ桁14.Image = pic鉄橋Ｂ桁00.Image
        pic鉄橋Ｂ桁15.Image = pic鉄橋Ｂ桁00.Image
        pic鉄橋Ｂ台01.Image = pic鉄橋Ｂ台00.Image
        pic鉄橋Ｂ台02.Image = pic鉄橋Ｂ台00.Image
        pic鉄橋Ｂ台03.Image = pic鉄橋Ｂ台00.Image
        pic鉄橋Ｂ台04.Image = pic鉄橋Ｂ台00.Image
        pic鉄橋Ｂ台05.Image = pic鉄橋Ｂ台00.Image

        pic鉄橋Ｃ線路01.Image = picレールセット.Image
        pic鉄橋Ｃ線路02.Image = picレールセット.Image
        pic鉄橋Ｃ桁01.Image = pic鉄橋Ｃ桁00.Image
        pic鉄橋Ｃ桁02.Image = pic鉄橋Ｃ桁00.Image
        pic鉄橋Ｃ桁03.Image = pic鉄橋Ｃ桁00.Image
        pic鉄橋Ｃ桁04.Image = pic鉄橋Ｃ桁00.Image
        pic鉄橋Ｃ桁05.Image = pic鉄橋Ｃ桁00.Image
        pic鉄橋Ｃ台01.Image = pic鉄橋Ｃ台00.Image
        pic鉄橋Ｃ台02.Image = pic鉄橋Ｃ台00.Image
        pic鉄橋Ｃ台03.Image = pic鉄橋Ｃ台00.Image
        pic鉄橋Ｃ台04.Image = pic鉄橋Ｃ台00.Image
        pic鉄橋Ｃ台05.Image = pic鉄橋Ｃ台00.Image
        pic鉄橋Ｃ台06.Image = pic鉄橋Ｃ台00.Image

        pic鉄橋Ｄ線路01.Image = picレールセット.Image
        pic鉄橋Ｄ線路02.Image = picレールセット.Image
        pic鉄橋Ｄ桁01.Image = pic鉄橋Ｄ桁00.Image
        pic鉄橋Ｄ桁02.Image = pic鉄橋Ｄ桁00.Image
        pic鉄橋Ｄ桁03.Image = pic鉄橋Ｄ桁00.Image
        pic鉄橋Ｄ桁04.Image = pic鉄橋Ｄ桁00.Image
        pic鉄橋Ｄ桁05.Image = pic鉄橋Ｄ桁00.Image
        pic鉄橋Ｄ桁06.Image = pic鉄橋Ｄ桁00.Image
        pic鉄橋Ｄ桁07.Image = pic鉄橋Ｄ桁00.Image
        pic鉄橋Ｄ桁08.Image = pic鉄橋Ｄ桁00.Image
        pic鉄橋Ｄ桁09.Image = pic鉄橋Ｄ桁00.Image
        pic鉄橋Ｄ桁10.Image = pic鉄橋Ｄ桁00.Image
        pic鉄橋Ｄ桁11.Image = pic鉄橋Ｄ桁00.Image
        pic鉄橋Ｄ桁12.Image = pic鉄橋Ｄ桁00.Image
        pic鉄橋Ｄ桁13.Image = pic鉄橋Ｄ桁00.Image
        pic鉄橋Ｄ桁14.Image = pic鉄橋Ｄ桁00.Image
        pic鉄橋Ｄ桁15.Image = pic鉄橋Ｄ桁00.Image
        pic鉄橋Ｄ台01.Image = pic鉄橋Ｄ台00.Image
        pic鉄橋Ｄ台02.Image = pic鉄橋Ｄ台00.Image
        pic鉄橋Ｄ台03.Image = pic鉄橋Ｄ台00.Image
        pic鉄橋Ｄ台04.Image = pic鉄橋Ｄ台00.Image
        pic鉄橋Ｄ台05.Image = pic鉄橋Ｄ台00.Image


        ' These routines run only after every array above is filled, so any of them can index
        ' those arrays.
        P160_機関車製作()
        P140_ピクチャーＺ位置編集()
        P150_駅舎水平位置編集()

        P170_機関車収納()
        P180_ワーク車両編成数変数処理()
        P190_車両長変数処理()


        ' Both values are set before W790, W630 and W640 run, so those calls start from scene 1
        ' and wheel index 13.
        pubsin蒸気動輪番目 = 13
        pubint全景場面番目 = 1

        ' Both drag strips sit at X = 0, matching the drag code, which also pins the form's X to
        ' 0.
        picレールセット.Left = 0 : picバラストセット.Left = 0


        ' The train timer's interval is taken from pubintインターバル, in milliseconds.
        tim列車走行.Interval = pubintインターバル

        pubint旧線路表示 = 9999    'フォームロード時に設定　→　線路表示で再設定．．

        W790_機関車Ｅイメージ設定処理()

        ' Both ratios divide by the screen width and then scale by 1.1; '/' gives a floating
        ' result, so a default width of 200 on a 1000-pixel screen gives 0.2 × 1.1 = 0.22.
        pubsin列車正面幅倍率 = (pubint正面幅_既定値 / pubintスクリーン幅) * 1.1            'リモコン稼動後・・・に設定．．
        pubsin列車正面高倍率 = (pubint正面高_既定値 / pubintスクリーン幅) * 1.1           'リモコン稼動後・・・に設定．．

        ' The centre X is half the screen width plus one, so a 1920-pixel screen gives 961; Y is
        ' fixed at 157.
        pubint隧道Ａ正面２中部中中心Ｘ = (pubintスクリーン幅 * 0.5) + 1
        pubint隧道Ａ正面２中部中中心Ｙ = 157    'リモコン稼動後・・・に設定．．

        W630_車両編成()
        W640_線路表示()


        pubint旧運行速度 = pubsin運行速度

        ' The current speed is saved and reset to 0.0 before W550 is called with the saved value,
        ' so W550 starts from zero and receives the speed held before load.
        pubint旧運行速度 = pubsin運行速度 : pubsin運行速度 = 0.0      'ＰＣ際再起動時用
        W550_加減速処理(pubint旧運行速度)

        ' Only 1 and 0 set a colour, Lime for 1 and Black for 0; any other value leaves the button
        ' as it was. The two blocks below follow the same rule.
        Select Case pubint表示位置        '最前面
            Case 1 : frmRemoCon.pic最前面.BackColor = Color.Lime
            Case 0 : frmRemoCon.pic最前面.BackColor = Color.Black
        End Select

        Select Case pubint効果音再生         'ＰＣ際再起動時用
            Case 1 : frmRemoCon.pic効果音.BackColor = Color.Lime
            Case 0 : frmRemoCon.pic効果音.BackColor = Color.Black
        End Select

        Select Case pubintＢＧＭ再生        'ＰＣ際再起動時用
            Case 1 : frmRemoCon.picＢＧＭ.BackColor = Color.Lime
            Case 0 : frmRemoCon.picＢＧＭ.BackColor = Color.Black
        End Select

        ' Each of the four remote-control buttons is passed to W600 by its label string.
        W600_リモコンボタン凹処理("走行方法")
        W600_リモコンボタン凹処理("運行速度")
        W600_リモコンボタン凹処理("富士山")
        W600_リモコンボタン凹処理("ＢＧＭ")

        ' Marks the remote control as opening, disables its Open button so it cannot be pressed
        ' again, and starts its open/close timer.
        pubstrリモコン開閉 = "open" : frmRemoCon.cmdOpen.Enabled = False : frmRemoCon.timリモコン開閉.Enabled = True

        W540_フォームＺ位置設定処理()     'リモコン前面配置*****

        ' frmDensen takes the same screen width as this form and a fixed height of 15 pixels.
        frmDensen.Width = pubintスクリーン幅 : frmDensen.Height = 15

    End Sub

    Private Sub picレールドラッグ_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Records the press point in the box's own coordinates, and MouseMove measures the
        ' vertical drag from it.
        pubpoi_MousePoint = New Point(e.X, e.Y)
    End Sub

    ''' <summary>
    ''' Shares pubpoi_MousePoint with the rail handles, so whichever control was pressed last sets
    ''' the anchor.
    ''' </summary>
    Private Sub pic隧道出口機関車正面_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic隧道出口機関車正面.MouseDown
        pubpoi_MousePoint = New Point(e.X, e.Y)
    End Sub

    ''' <summary>
    ''' The icons and cursors are built once, on the first mouse move, and kept for the life of the
    ''' form.
    ''' </summary>
    Private ico手ぱー As Icon
    Private ico手ぐー As Icon
    Private cur手ぱー As Cursor
    Private cur手ぐー As Cursor

    ''' <summary>
    ''' Only cur手ぱー is tested, which is enough because this block always sets both pairs together.
    ''' </summary>
    Private Sub P手カーソル準備()
        If cur手ぱー Is Nothing Then
            ico手ぱー = My.Resources.手ぱー02 : cur手ぱー = New Cursor(ico手ぱー.Handle)
            ico手ぐー = My.Resources.手ぐー02 : cur手ぐー = New Cursor(ico手ぐー.Handle)
        End If
    End Sub

    Private Sub picレールドラッグ_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        P手カーソル準備()
        ' The open-hand cursor shows while hovering, and a held left button switches it to the
        ' closed hand.
        Cursor.Current = cur手ぱー

        ' The And test is true whenever the left button is among the buttons held.
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            Cursor.Current = cur手ぐー
            ' e.Y is relative to the box, which moves with the form, so the form shifts by the
            ' cursor's offset from the press point and the press point stays under the cursor. For
            ' example, form Y 300 with a press at 10 and a move to 25 gives Y 315.
            Me.Location = New Point(0, (Me.Location.Y + e.Y - pubpoi_MousePoint.Y))
            ' W530 runs after every move step; the tunnel-front drag below does not call it.
            W530_フォームＹ位置設定処理()
        End If
    End Sub

    Private Sub picレールドラッグ_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Releasing after a drag goes to W720. The bridge rail strips also have Click handlers, so
        ' one press and release on them can reach W720 twice.
        W720_コントロールフォーカス処理()
    End Sub

    Private Sub pic盛土０_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic盛土０.MouseUp
        W720_コントロールフォーカス処理()
    End Sub

    '//鉄橋イベント//////////////////////////////////////////////////////////////////////////////////////////////

    Private Sub pan鉄橋フォーカス_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The panel handler and all four bridge handlers only call W720, so a click anywhere on a
        ' bridge behaves the same.
        W720_コントロールフォーカス処理()
    End Sub

    Private Sub pic鉄橋Ａフォーカス_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        W720_コントロールフォーカス処理()
    End Sub

    Private Sub pic鉄橋Ｂフォーカス_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        W720_コントロールフォーカス処理()
    End Sub

    Private Sub pic鉄橋Ｃフォーカス_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        W720_コントロールフォーカス処理()
    End Sub

    Private Sub pic鉄橋Ｄフォーカス_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        W720_コントロールフォーカス処理()
    End Sub

    Private Sub pic隧道ＡＣ６２正面_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic隧道出口機関車正面.MouseMove

        P手カーソル準備()
        Cursor.Current = cur手ぱー

        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            Cursor.Current = cur手ぐー
            ' This is the same vertical drag as the rail handles, anchored on the point saved by
            ' pic隧道出口機関車正面_MouseDown.
            Me.Location = New Point(0, (Me.Location.Y + e.Y - pubpoi_MousePoint.Y))
        End If

    End Sub

    Private Sub tim編成後出庫時刻調整_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim編成後出庫時刻調整.Tick

        ' The first tick that finds "playing" clears the state to "" before stopping the timer, so
        ' a later run of this timer polls afresh; only then is W810 called with "on".
        If pubstr効果音再生状態 = "playing" Then
            pubstr効果音再生状態 = ""
            tim編成後出庫時刻調整.Enabled = False
            W810_列車運行タイマー制御("on")
        Else
            ' Each tick that does not find "playing" counts one more check and asks W710 for
            ' "status_run_sound" again; three such ticks leave the count raised by 3.
            pubstr効果音再生状態確認回数 = pubstr効果音再生状態確認回数 + 1
            W710_ＭＣＩオペレーション("status_run_sound")
        End If

    End Sub


End Class
