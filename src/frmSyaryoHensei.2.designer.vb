Partial Class frmSyaryoHensei
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSyaryoHensei))
        Me.cmd編成 = New System.Windows.Forms.Button()
        Me.lbl編成車両数 = New System.Windows.Forms.Label()
        Me.cmdキャンセル = New System.Windows.Forms.Button()
        Me.pic機関車_蒸気_日本 = New System.Windows.Forms.PictureBox()
        Me.picブルトレＡ電源車 = New System.Windows.Forms.PictureBox()
        Me.picブルトレＢ前寝台 = New System.Windows.Forms.PictureBox()
        Me.picブルトレＣ食堂車 = New System.Windows.Forms.PictureBox()
        Me.picブルトレＤ後寝台 = New System.Windows.Forms.PictureBox()
        Me.nud機関車Ａ編成 = New System.Windows.Forms.NumericUpDown()
        Me.nudブルトレＡ編成 = New System.Windows.Forms.NumericUpDown()
        Me.nudブルトレＢ編成 = New System.Windows.Forms.NumericUpDown()
        Me.nudブルトレＣ編成 = New System.Windows.Forms.NumericUpDown()
        Me.nudブルトレＤ編成 = New System.Windows.Forms.NumericUpDown()
        Me.lbl機関車Ａ = New System.Windows.Forms.Label()
        Me.lblブルトレＡ電源車 = New System.Windows.Forms.Label()
        Me.lblブルトレＢ前部寝台車 = New System.Windows.Forms.Label()
        Me.lblブルトレＣ食堂車 = New System.Windows.Forms.Label()
        Me.lblブルトレＤ後部寝台車 = New System.Windows.Forms.Label()
        Me.lbl機関車編成 = New System.Windows.Forms.Label()
        Me.lbl客車Ａ = New System.Windows.Forms.Label()
        Me.nud客車Ａ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic客車Ａ = New System.Windows.Forms.PictureBox()
        Me.lbl客車Ｂ = New System.Windows.Forms.Label()
        Me.nud客車Ｂ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic客車Ｂ = New System.Windows.Forms.PictureBox()
        Me.lbl客車Ｃ = New System.Windows.Forms.Label()
        Me.nud客車Ｃ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic客車Ｃ = New System.Windows.Forms.PictureBox()
        Me.lbl客車Ｄ = New System.Windows.Forms.Label()
        Me.nud客車Ｄ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic客車Ｄ = New System.Windows.Forms.PictureBox()
        Me.nud客車Ｅ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic客車Ｅ = New System.Windows.Forms.PictureBox()
        Me.lbl貨車Ａ = New System.Windows.Forms.Label()
        Me.nud貨車Ａ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic貨車Ａ = New System.Windows.Forms.PictureBox()
        Me.lbl貨車Ｂ = New System.Windows.Forms.Label()
        Me.nud貨車Ｂ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic貨車Ｂ = New System.Windows.Forms.PictureBox()
        Me.lbl貨車C = New System.Windows.Forms.Label()
        Me.nud貨車Ｃ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic貨車Ｃ = New System.Windows.Forms.PictureBox()
        Me.nud貨車Ｄ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic貨車Ｄ = New System.Windows.Forms.PictureBox()
        Me.lbl貨車D = New System.Windows.Forms.Label()
        Me.nud貨車Ｅ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic貨車Ｅ = New System.Windows.Forms.PictureBox()
        Me.lbl貨車E = New System.Windows.Forms.Label()
        Me.nud貨車Ｆ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic貨車Ｆ = New System.Windows.Forms.PictureBox()
        Me.lbl貨車F = New System.Windows.Forms.Label()
        Me.nud貨車Ｇ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic貨車Ｇ = New System.Windows.Forms.PictureBox()
        Me.lbl貨車G = New System.Windows.Forms.Label()
        Me.nud貨車Ｈ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic貨車Ｈ = New System.Windows.Forms.PictureBox()
        Me.lbl貨車H = New System.Windows.Forms.Label()
        Me.nud貨車Ｉ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic貨車Ｉ = New System.Windows.Forms.PictureBox()
        Me.lbl貨車I = New System.Windows.Forms.Label()
        Me.nud貨車Ｊ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic貨車Ｊ = New System.Windows.Forms.PictureBox()
        Me.lbl貨車J = New System.Windows.Forms.Label()
        Me.tim編成数初期表示 = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmd客車編成クリア = New System.Windows.Forms.Button()
        Me.cmd貨車編成クリア = New System.Windows.Forms.Button()
        Me.lblブルトレ編成 = New System.Windows.Forms.Label()
        Me.lbl客車編成 = New System.Windows.Forms.Label()
        Me.lbl貨車編成 = New System.Windows.Forms.Label()
        Me.lblコンテナ車１ = New System.Windows.Forms.Label()
        Me.lblコンテナ車２ = New System.Windows.Forms.Label()
        Me.lblＭａｘ合計編成車両数 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.cmdgrpルール閉じる = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdブルトレ編成クリア = New System.Windows.Forms.Button()
        Me.nud客車Ｆ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic客車Ｆ = New System.Windows.Forms.PictureBox()
        Me.lbl客車Ｆ = New System.Windows.Forms.Label()
        Me.nud客車Ｇ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic客車Ｇ = New System.Windows.Forms.PictureBox()
        Me.lbl客車Ｇ = New System.Windows.Forms.Label()
        Me.nud客車Ｈ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic客車Ｈ = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.nudユーザー車両Ｃ編成 = New System.Windows.Forms.NumericUpDown()
        Me.nudユーザー車両Ｂ編成 = New System.Windows.Forms.NumericUpDown()
        Me.nudユーザー車両Ａ編成 = New System.Windows.Forms.NumericUpDown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.lblユーザー車両Ａなし = New System.Windows.Forms.Label()
        Me.lblユーザー車両Ｂなし = New System.Windows.Forms.Label()
        Me.lblユーザー車両Ｃなし = New System.Windows.Forms.Label()
        Me.nud機関車Ｂ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic機関車_蒸気_英国 = New System.Windows.Forms.PictureBox()
        Me.lbl機関車Ｂ = New System.Windows.Forms.Label()
        Me.nud機関車Ｃ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic機関車_蒸気_米国 = New System.Windows.Forms.PictureBox()
        Me.lbl機関車Ｃ = New System.Windows.Forms.Label()
        Me.cmd車両編成ルール表示 = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lbl保線車両編成 = New System.Windows.Forms.Label()
        Me.cmd保線車編成クリア = New System.Windows.Forms.Button()
        Me.nud保線車Ｃ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic保線車Ｃ軌条台車 = New System.Windows.Forms.PictureBox()
        Me.nud保線車Ｂ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic保線車Ｂ汎用台車 = New System.Windows.Forms.PictureBox()
        Me.nud保線車Ａ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic保線車Ａ動力車 = New System.Windows.Forms.PictureBox()
        Me.lbl保線車Ｃ軌条台車 = New System.Windows.Forms.Label()
        Me.lbl保線車Ｂ汎用台車 = New System.Windows.Forms.Label()
        Me.lbl保線車Ａ動力車 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.pic機関車_電気Ｒ_日本 = New System.Windows.Forms.PictureBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.lbl機関車Ｅ = New System.Windows.Forms.Label()
        Me.nud機関車Ｅ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic機関車_気動_日本 = New System.Windows.Forms.PictureBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lbl機関車Ｄ = New System.Windows.Forms.Label()
        Me.nud機関車Ｄ編成 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lbl客車Ｅ = New System.Windows.Forms.Label()
        Me.lbl新幹線Ｅ後尾車 = New System.Windows.Forms.Label()
        Me.pic新幹線Ｅ後尾車 = New System.Windows.Forms.PictureBox()
        Me.nud新幹線Ｅ編成 = New System.Windows.Forms.NumericUpDown()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.lbl新幹線Ｄ後客車 = New System.Windows.Forms.Label()
        Me.pic新幹線Ｄ後客車 = New System.Windows.Forms.PictureBox()
        Me.nud新幹線Ｄ編成 = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lbl新幹線車両編成 = New System.Windows.Forms.Label()
        Me.lbl新幹線Ａ先頭車 = New System.Windows.Forms.Label()
        Me.lbl新幹線Ｂ前客車 = New System.Windows.Forms.Label()
        Me.lbl新幹線Ｃ食堂車 = New System.Windows.Forms.Label()
        Me.cmd新幹線編成クリア = New System.Windows.Forms.Button()
        Me.pic新幹線Ａ先頭車 = New System.Windows.Forms.PictureBox()
        Me.nud新幹線Ａ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic新幹線Ｂ前客車 = New System.Windows.Forms.PictureBox()
        Me.nud新幹線Ｂ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pic新幹線Ｃ食堂車 = New System.Windows.Forms.PictureBox()
        Me.nud新幹線Ｃ編成 = New System.Windows.Forms.NumericUpDown()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.lblこだまＥ後尾車 = New System.Windows.Forms.Label()
        Me.picこだまＥ後尾車 = New System.Windows.Forms.PictureBox()
        Me.nudこだまＥ編成 = New System.Windows.Forms.NumericUpDown()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lblこだまＤ後客車 = New System.Windows.Forms.Label()
        Me.picこだまＤ後客車 = New System.Windows.Forms.PictureBox()
        Me.nudこだまＤ編成 = New System.Windows.Forms.NumericUpDown()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lblこだま車両編成 = New System.Windows.Forms.Label()
        Me.lblこだまＡ先頭車 = New System.Windows.Forms.Label()
        Me.lblこだまＢ前客車 = New System.Windows.Forms.Label()
        Me.lblこだまＣ食堂車 = New System.Windows.Forms.Label()
        Me.cmdこだま編成クリア = New System.Windows.Forms.Button()
        Me.picこだまＡ先頭車 = New System.Windows.Forms.PictureBox()
        Me.nudこだまＡ編成 = New System.Windows.Forms.NumericUpDown()
        Me.picこだまＢ前客車 = New System.Windows.Forms.PictureBox()
        Me.nudこだまＢ編成 = New System.Windows.Forms.NumericUpDown()
        Me.picこだまＣ食堂車 = New System.Windows.Forms.PictureBox()
        Me.nudこだまＣ編成 = New System.Windows.Forms.NumericUpDown()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.lblブルトレＥ最後尾 = New System.Windows.Forms.Label()
        Me.picブルトレＥ最後尾 = New System.Windows.Forms.PictureBox()
        Me.nudブルトレＥ編成 = New System.Windows.Forms.NumericUpDown()
        Me.pan保線車両編成 = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.nud保線車Ｅ編成 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.nud保線車Ｄ編成 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.panこだま車両編成 = New System.Windows.Forms.Panel()
        Me.pan新幹線車両編成 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.pan機関車牽引車両編成 = New System.Windows.Forms.Panel()
        Me.lbl牽引車両msg = New System.Windows.Forms.Label()
        Me.pan車両編成ルール = New System.Windows.Forms.Panel()
        Me.pic機関車_電気Ｂ_日本 = New System.Windows.Forms.PictureBox()
        Me.pic機関車_電気Ｇ_日本 = New System.Windows.Forms.PictureBox()
        Me.rad青 = New System.Windows.Forms.RadioButton()
        Me.rad緑 = New System.Windows.Forms.RadioButton()
        Me.rad赤 = New System.Windows.Forms.RadioButton()
        Me.cmd機関車編成クリア = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.rad機関車牽引編成 = New System.Windows.Forms.RadioButton()
        Me.radこだま編成 = New System.Windows.Forms.RadioButton()
        Me.rad新幹線編成 = New System.Windows.Forms.RadioButton()
        Me.rad保線編成 = New System.Windows.Forms.RadioButton()
        Me.panリニア車両編成 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblリニア車両編成 = New System.Windows.Forms.Label()
        Me.nudリニアＣ編成 = New System.Windows.Forms.NumericUpDown()
        Me.picリニアＣ後尾車 = New System.Windows.Forms.PictureBox()
        Me.nudリニアＢ編成 = New System.Windows.Forms.NumericUpDown()
        Me.picリニアＢ前客車 = New System.Windows.Forms.PictureBox()
        Me.nudリニアＡ編成 = New System.Windows.Forms.NumericUpDown()
        Me.picリニアＡ先頭車 = New System.Windows.Forms.PictureBox()
        Me.cmdリニア編成クリア = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.radリニア編成 = New System.Windows.Forms.RadioButton()
        Me.panゆふいんの森車両編成 = New System.Windows.Forms.Panel()
        Me.lblゆふいんの森車両編成 = New System.Windows.Forms.Label()
        Me.nudゆふいんの森Ｃ編成 = New System.Windows.Forms.NumericUpDown()
        Me.picゆふいんの森Ｃ後客車 = New System.Windows.Forms.PictureBox()
        Me.nudゆふいんの森Ｂ編成 = New System.Windows.Forms.NumericUpDown()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.picゆふいんの森Ｂ前客車 = New System.Windows.Forms.PictureBox()
        Me.lblゆふいんの森Ｄ後尾車 = New System.Windows.Forms.Label()
        Me.nudゆふいんの森Ａ編成 = New System.Windows.Forms.NumericUpDown()
        Me.picゆふいんの森Ｄ後尾車 = New System.Windows.Forms.PictureBox()
        Me.picゆふいんの森Ａ先頭車 = New System.Windows.Forms.PictureBox()
        Me.nudゆふいんの森Ｄ編成 = New System.Windows.Forms.NumericUpDown()
        Me.cmdゆふいん編成クリア = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblゆふいんの森Ｃ後客車 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.lblゆふいんの森Ｂ前客車 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lblゆふいんの森Ａ先頭車 = New System.Windows.Forms.Label()
        Me.radゆふいんの森編成 = New System.Windows.Forms.RadioButton()
        Me.lbl編成状況 = New System.Windows.Forms.Label()
        CType(Me.pic機関車_蒸気_日本, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picブルトレＡ電源車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picブルトレＢ前寝台, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picブルトレＣ食堂車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picブルトレＤ後寝台, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud機関車Ａ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudブルトレＡ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudブルトレＢ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudブルトレＣ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudブルトレＤ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud客車Ａ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic客車Ａ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud客車Ｂ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic客車Ｂ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud客車Ｃ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic客車Ｃ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud客車Ｄ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic客車Ｄ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud客車Ｅ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic客車Ｅ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud貨車Ａ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ａ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud貨車Ｂ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｂ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud貨車Ｃ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｃ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud貨車Ｄ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｄ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud貨車Ｅ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｅ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud貨車Ｆ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｆ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud貨車Ｇ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｇ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud貨車Ｈ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｈ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud貨車Ｉ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｉ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud貨車Ｊ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic貨車Ｊ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud客車Ｆ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic客車Ｆ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud客車Ｇ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic客車Ｇ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud客車Ｈ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic客車Ｈ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudユーザー車両Ｃ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudユーザー車両Ｂ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudユーザー車両Ａ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud機関車Ｂ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic機関車_蒸気_英国, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud機関車Ｃ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic機関車_蒸気_米国, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud保線車Ｃ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic保線車Ｃ軌条台車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud保線車Ｂ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic保線車Ｂ汎用台車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud保線車Ａ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic保線車Ａ動力車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic機関車_電気Ｒ_日本, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud機関車Ｅ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic機関車_気動_日本, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud機関車Ｄ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic新幹線Ｅ後尾車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud新幹線Ｅ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic新幹線Ｄ後客車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud新幹線Ｄ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic新幹線Ａ先頭車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud新幹線Ａ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic新幹線Ｂ前客車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud新幹線Ｂ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic新幹線Ｃ食堂車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud新幹線Ｃ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picこだまＥ後尾車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudこだまＥ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picこだまＤ後客車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudこだまＤ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picこだまＡ先頭車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudこだまＡ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picこだまＢ前客車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudこだまＢ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picこだまＣ食堂車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudこだまＣ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picブルトレＥ最後尾, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudブルトレＥ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan保線車両編成.SuspendLayout()
        CType(Me.nud保線車Ｅ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud保線車Ｄ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panこだま車両編成.SuspendLayout()
        Me.pan新幹線車両編成.SuspendLayout()
        Me.pan機関車牽引車両編成.SuspendLayout()
        Me.pan車両編成ルール.SuspendLayout()
        CType(Me.pic機関車_電気Ｂ_日本, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic機関車_電気Ｇ_日本, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panリニア車両編成.SuspendLayout()
        CType(Me.nudリニアＣ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picリニアＣ後尾車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudリニアＢ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picリニアＢ前客車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudリニアＡ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picリニアＡ先頭車, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panゆふいんの森車両編成.SuspendLayout()
        CType(Me.nudゆふいんの森Ｃ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picゆふいんの森Ｃ後客車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudゆふいんの森Ｂ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picゆふいんの森Ｂ前客車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudゆふいんの森Ａ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picゆふいんの森Ｄ後尾車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picゆふいんの森Ａ先頭車, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudゆふいんの森Ｄ編成, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmd編成
        '
        Me.cmd編成.ForeColor = System.Drawing.Color.Blue
        Me.cmd編成.Location = New System.Drawing.Point(849, 8)
        Me.cmd編成.Name = "cmd編成"
        Me.cmd編成.Size = New System.Drawing.Size(75, 22)
        Me.cmd編成.TabIndex = 1
        Me.cmd編成.Text = "編　成"
        Me.cmd編成.UseVisualStyleBackColor = True
        '
        'lbl編成車両数
        '
        Me.lbl編成車両数.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl編成車両数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl編成車両数.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl編成車両数.ForeColor = System.Drawing.Color.Blue
        Me.lbl編成車両数.Location = New System.Drawing.Point(599, 8)
        Me.lbl編成車両数.Name = "lbl編成車両数"
        Me.lbl編成車両数.Size = New System.Drawing.Size(35, 22)
        Me.lbl編成車両数.TabIndex = 19
        Me.lbl編成車両数.Text = "20"
        Me.lbl編成車両数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdキャンセル
        '
        Me.cmdキャンセル.ForeColor = System.Drawing.Color.Blue
        Me.cmdキャンセル.Location = New System.Drawing.Point(771, 8)
        Me.cmdキャンセル.Name = "cmdキャンセル"
        Me.cmdキャンセル.Size = New System.Drawing.Size(75, 22)
        Me.cmdキャンセル.TabIndex = 21
        Me.cmdキャンセル.Text = "キャンセル"
        Me.cmdキャンセル.UseVisualStyleBackColor = True
        '
        'pic機関車_蒸気_日本
        '
        Me.pic機関車_蒸気_日本.BackColor = System.Drawing.Color.Transparent
        Me.pic機関車_蒸気_日本.Image = CType(resources.GetObject("pic機関車_蒸気_日本.Image"), System.Drawing.Image)
        Me.pic機関車_蒸気_日本.Location = New System.Drawing.Point(23, 61)
        Me.pic機関車_蒸気_日本.Name = "pic機関車_蒸気_日本"
        Me.pic機関車_蒸気_日本.Size = New System.Drawing.Size(125, 29)
        Me.pic機関車_蒸気_日本.TabIndex = 30
        Me.pic機関車_蒸気_日本.TabStop = False
        '
        'picブルトレＡ電源車
        '
        Me.picブルトレＡ電源車.BackColor = System.Drawing.Color.Transparent
        Me.picブルトレＡ電源車.Image = CType(resources.GetObject("picブルトレＡ電源車.Image"), System.Drawing.Image)
        Me.picブルトレＡ電源車.Location = New System.Drawing.Point(23, 127)
        Me.picブルトレＡ電源車.Name = "picブルトレＡ電源車"
        Me.picブルトレＡ電源車.Size = New System.Drawing.Size(120, 29)
        Me.picブルトレＡ電源車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picブルトレＡ電源車.TabIndex = 31
        Me.picブルトレＡ電源車.TabStop = False
        '
        'picブルトレＢ前寝台
        '
        Me.picブルトレＢ前寝台.BackColor = System.Drawing.Color.Transparent
        Me.picブルトレＢ前寝台.Image = CType(resources.GetObject("picブルトレＢ前寝台.Image"), System.Drawing.Image)
        Me.picブルトレＢ前寝台.Location = New System.Drawing.Point(189, 127)
        Me.picブルトレＢ前寝台.Name = "picブルトレＢ前寝台"
        Me.picブルトレＢ前寝台.Size = New System.Drawing.Size(120, 29)
        Me.picブルトレＢ前寝台.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picブルトレＢ前寝台.TabIndex = 32
        Me.picブルトレＢ前寝台.TabStop = False
        '
        'picブルトレＣ食堂車
        '
        Me.picブルトレＣ食堂車.BackColor = System.Drawing.Color.Transparent
        Me.picブルトレＣ食堂車.Image = CType(resources.GetObject("picブルトレＣ食堂車.Image"), System.Drawing.Image)
        Me.picブルトレＣ食堂車.Location = New System.Drawing.Point(357, 127)
        Me.picブルトレＣ食堂車.Name = "picブルトレＣ食堂車"
        Me.picブルトレＣ食堂車.Size = New System.Drawing.Size(120, 29)
        Me.picブルトレＣ食堂車.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picブルトレＣ食堂車.TabIndex = 33
        Me.picブルトレＣ食堂車.TabStop = False
        '
        'picブルトレＤ後寝台
        '
        Me.picブルトレＤ後寝台.BackColor = System.Drawing.Color.Transparent
        Me.picブルトレＤ後寝台.Image = CType(resources.GetObject("picブルトレＤ後寝台.Image"), System.Drawing.Image)
        Me.picブルトレＤ後寝台.Location = New System.Drawing.Point(527, 127)
        Me.picブルトレＤ後寝台.Name = "picブルトレＤ後寝台"
        Me.picブルトレＤ後寝台.Size = New System.Drawing.Size(120, 29)
        Me.picブルトレＤ後寝台.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picブルトレＤ後寝台.TabIndex = 34
        Me.picブルトレＤ後寝台.TabStop = False
        '
        'nud機関車Ａ編成
        '
        Me.nud機関車Ａ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud機関車Ａ編成.Location = New System.Drawing.Point(149, 67)
        Me.nud機関車Ａ編成.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nud機関車Ａ編成.Name = "nud機関車Ａ編成"
        Me.nud機関車Ａ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud機関車Ａ編成.TabIndex = 36
        Me.nud機関車Ａ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudブルトレＡ編成
        '
        Me.nudブルトレＡ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudブルトレＡ編成.ForeColor = System.Drawing.Color.Blue
        Me.nudブルトレＡ編成.Location = New System.Drawing.Point(137, 133)
        Me.nudブルトレＡ編成.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudブルトレＡ編成.Name = "nudブルトレＡ編成"
        Me.nudブルトレＡ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudブルトレＡ編成.TabIndex = 37
        Me.nudブルトレＡ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudブルトレＢ編成
        '
        Me.nudブルトレＢ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudブルトレＢ編成.ForeColor = System.Drawing.Color.Blue
        Me.nudブルトレＢ編成.Location = New System.Drawing.Point(306, 133)
        Me.nudブルトレＢ編成.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.nudブルトレＢ編成.Name = "nudブルトレＢ編成"
        Me.nudブルトレＢ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudブルトレＢ編成.TabIndex = 38
        Me.nudブルトレＢ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudブルトレＣ編成
        '
        Me.nudブルトレＣ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudブルトレＣ編成.ForeColor = System.Drawing.Color.Blue
        Me.nudブルトレＣ編成.Location = New System.Drawing.Point(477, 133)
        Me.nudブルトレＣ編成.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudブルトレＣ編成.Name = "nudブルトレＣ編成"
        Me.nudブルトレＣ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudブルトレＣ編成.TabIndex = 39
        Me.nudブルトレＣ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudブルトレＤ編成
        '
        Me.nudブルトレＤ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudブルトレＤ編成.ForeColor = System.Drawing.Color.Blue
        Me.nudブルトレＤ編成.Location = New System.Drawing.Point(648, 133)
        Me.nudブルトレＤ編成.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.nudブルトレＤ編成.Name = "nudブルトレＤ編成"
        Me.nudブルトレＤ編成.Size = New System.Drawing.Size(40, 23)
        Me.nudブルトレＤ編成.TabIndex = 40
        Me.nudブルトレＤ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl機関車Ａ
        '
        Me.lbl機関車Ａ.Location = New System.Drawing.Point(21, 43)
        Me.lbl機関車Ａ.Name = "lbl機関車Ａ"
        Me.lbl機関車Ａ.Size = New System.Drawing.Size(125, 20)
        Me.lbl機関車Ａ.TabIndex = 41
        Me.lbl機関車Ａ.Text = "機関車Ａ(蒸気_日本)"
        Me.lbl機関車Ａ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblブルトレＡ電源車
        '
        Me.lblブルトレＡ電源車.Location = New System.Drawing.Point(21, 109)
        Me.lblブルトレＡ電源車.Name = "lblブルトレＡ電源車"
        Me.lblブルトレＡ電源車.Size = New System.Drawing.Size(120, 20)
        Me.lblブルトレＡ電源車.TabIndex = 42
        Me.lblブルトレＡ電源車.Text = "ブルトレＡ(電源車)"
        Me.lblブルトレＡ電源車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblブルトレＢ前部寝台車
        '
        Me.lblブルトレＢ前部寝台車.Location = New System.Drawing.Point(187, 109)
        Me.lblブルトレＢ前部寝台車.Name = "lblブルトレＢ前部寝台車"
        Me.lblブルトレＢ前部寝台車.Size = New System.Drawing.Size(120, 20)
        Me.lblブルトレＢ前部寝台車.TabIndex = 43
        Me.lblブルトレＢ前部寝台車.Text = "ブルトレＢ(前寝台)"
        Me.lblブルトレＢ前部寝台車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblブルトレＣ食堂車
        '
        Me.lblブルトレＣ食堂車.Location = New System.Drawing.Point(355, 109)
        Me.lblブルトレＣ食堂車.Name = "lblブルトレＣ食堂車"
        Me.lblブルトレＣ食堂車.Size = New System.Drawing.Size(120, 20)
        Me.lblブルトレＣ食堂車.TabIndex = 44
        Me.lblブルトレＣ食堂車.Text = "ブルトレＣ(食堂車)"
        Me.lblブルトレＣ食堂車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblブルトレＤ後部寝台車
        '
        Me.lblブルトレＤ後部寝台車.Location = New System.Drawing.Point(527, 109)
        Me.lblブルトレＤ後部寝台車.Name = "lblブルトレＤ後部寝台車"
        Me.lblブルトレＤ後部寝台車.Size = New System.Drawing.Size(120, 20)
        Me.lblブルトレＤ後部寝台車.TabIndex = 45
        Me.lblブルトレＤ後部寝台車.Text = "ブルトレＤ(後寝台)"
        Me.lblブルトレＤ後部寝台車.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl機関車編成
        '
        Me.lbl機関車編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl機関車編成.ForeColor = System.Drawing.Color.Black
        Me.lbl機関車編成.Location = New System.Drawing.Point(13, 25)
        Me.lbl機関車編成.Name = "lbl機関車編成"
        Me.lbl機関車編成.Size = New System.Drawing.Size(200, 16)
        Me.lbl機関車編成.TabIndex = 46
        Me.lbl機関車編成.Text = "①機関車・・・・・・・・"
        Me.lbl機関車編成.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl客車Ａ
        '
        Me.lbl客車Ａ.Location = New System.Drawing.Point(21, 179)
        Me.lbl客車Ａ.Name = "lbl客車Ａ"
        Me.lbl客車Ａ.Size = New System.Drawing.Size(47, 12)
        Me.lbl客車Ａ.TabIndex = 51
        Me.lbl客車Ａ.Text = "客車Ａ"
        Me.lbl客車Ａ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nud客車Ａ編成
        '
        Me.nud客車Ａ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud客車Ａ編成.ForeColor = System.Drawing.Color.Green
        Me.nud客車Ａ編成.Location = New System.Drawing.Point(78, 198)
        Me.nud客車Ａ編成.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nud客車Ａ編成.Name = "nud客車Ａ編成"
        Me.nud客車Ａ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud客車Ａ編成.TabIndex = 50
        Me.nud客車Ａ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pic客車Ａ
        '
        Me.pic客車Ａ.BackColor = System.Drawing.Color.Transparent
        Me.pic客車Ａ.Image = CType(resources.GetObject("pic客車Ａ.Image"), System.Drawing.Image)
        Me.pic客車Ａ.Location = New System.Drawing.Point(23, 192)
        Me.pic客車Ａ.Name = "pic客車Ａ"
        Me.pic客車Ａ.Size = New System.Drawing.Size(55, 29)
        Me.pic客車Ａ.TabIndex = 49
        Me.pic客車Ａ.TabStop = False
        '
        'lbl客車Ｂ
        '
        Me.lbl客車Ｂ.Location = New System.Drawing.Point(128, 180)
        Me.lbl客車Ｂ.Name = "lbl客車Ｂ"
        Me.lbl客車Ｂ.Size = New System.Drawing.Size(44, 12)
        Me.lbl客車Ｂ.TabIndex = 54
        Me.lbl客車Ｂ.Text = "客車Ｂ"
        Me.lbl客車Ｂ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nud客車Ｂ編成
        '
        Me.nud客車Ｂ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud客車Ｂ編成.ForeColor = System.Drawing.Color.Green
        Me.nud客車Ｂ編成.Location = New System.Drawing.Point(184, 200)
        Me.nud客車Ｂ編成.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nud客車Ｂ編成.Name = "nud客車Ｂ編成"
        Me.nud客車Ｂ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud客車Ｂ編成.TabIndex = 53
        Me.nud客車Ｂ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pic客車Ｂ
        '
        Me.pic客車Ｂ.BackColor = System.Drawing.Color.Transparent
        Me.pic客車Ｂ.Image = CType(resources.GetObject("pic客車Ｂ.Image"), System.Drawing.Image)
        Me.pic客車Ｂ.Location = New System.Drawing.Point(129, 193)
        Me.pic客車Ｂ.Name = "pic客車Ｂ"
        Me.pic客車Ｂ.Size = New System.Drawing.Size(55, 29)
        Me.pic客車Ｂ.TabIndex = 52
        Me.pic客車Ｂ.TabStop = False
        '
        'lbl客車Ｃ
        '
        Me.lbl客車Ｃ.Location = New System.Drawing.Point(233, 181)
        Me.lbl客車Ｃ.Name = "lbl客車Ｃ"
        Me.lbl客車Ｃ.Size = New System.Drawing.Size(47, 12)
        Me.lbl客車Ｃ.TabIndex = 57
        Me.lbl客車Ｃ.Text = "客車Ｃ"
        Me.lbl客車Ｃ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nud客車Ｃ編成
        '
        Me.nud客車Ｃ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud客車Ｃ編成.ForeColor = System.Drawing.Color.Green
        Me.nud客車Ｃ編成.Location = New System.Drawing.Point(291, 198)
        Me.nud客車Ｃ編成.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nud客車Ｃ編成.Name = "nud客車Ｃ編成"
        Me.nud客車Ｃ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud客車Ｃ編成.TabIndex = 56
        Me.nud客車Ｃ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pic客車Ｃ
        '
        Me.pic客車Ｃ.BackColor = System.Drawing.Color.Transparent
        Me.pic客車Ｃ.Image = CType(resources.GetObject("pic客車Ｃ.Image"), System.Drawing.Image)
        Me.pic客車Ｃ.Location = New System.Drawing.Point(235, 192)
        Me.pic客車Ｃ.Name = "pic客車Ｃ"
        Me.pic客車Ｃ.Size = New System.Drawing.Size(55, 29)
        Me.pic客車Ｃ.TabIndex = 55
        Me.pic客車Ｃ.TabStop = False
        '
        'lbl客車Ｄ
        '
        Me.lbl客車Ｄ.Location = New System.Drawing.Point(342, 181)
        Me.lbl客車Ｄ.Name = "lbl客車Ｄ"
        Me.lbl客車Ｄ.Size = New System.Drawing.Size(47, 12)
        Me.lbl客車Ｄ.TabIndex = 60
        Me.lbl客車Ｄ.Text = "客車Ｄ"
        Me.lbl客車Ｄ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nud客車Ｄ編成
        '
        Me.nud客車Ｄ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud客車Ｄ編成.ForeColor = System.Drawing.Color.Green
        Me.nud客車Ｄ編成.Location = New System.Drawing.Point(395, 198)
        Me.nud客車Ｄ編成.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nud客車Ｄ編成.Name = "nud客車Ｄ編成"
        Me.nud客車Ｄ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud客車Ｄ編成.TabIndex = 59
        Me.nud客車Ｄ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pic客車Ｄ
        '
        Me.pic客車Ｄ.BackColor = System.Drawing.Color.Transparent
        Me.pic客車Ｄ.Image = CType(resources.GetObject("pic客車Ｄ.Image"), System.Drawing.Image)
        Me.pic客車Ｄ.Location = New System.Drawing.Point(342, 192)
        Me.pic客車Ｄ.Name = "pic客車Ｄ"
        Me.pic客車Ｄ.Size = New System.Drawing.Size(55, 29)
        Me.pic客車Ｄ.TabIndex = 58
        Me.pic客車Ｄ.TabStop = False
        '
        'nud客車Ｅ編成
        '
        Me.nud客車Ｅ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud客車Ｅ編成.ForeColor = System.Drawing.Color.Green
        Me.nud客車Ｅ編成.Location = New System.Drawing.Point(501, 198)
        Me.nud客車Ｅ編成.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nud客車Ｅ編成.Name = "nud客車Ｅ編成"
        Me.nud客車Ｅ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud客車Ｅ編成.TabIndex = 62
        Me.nud客車Ｅ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pic客車Ｅ
        '
        Me.pic客車Ｅ.BackColor = System.Drawing.Color.Transparent
        Me.pic客車Ｅ.Image = CType(resources.GetObject("pic客車Ｅ.Image"), System.Drawing.Image)
        Me.pic客車Ｅ.Location = New System.Drawing.Point(446, 192)
        Me.pic客車Ｅ.Name = "pic客車Ｅ"
        Me.pic客車Ｅ.Size = New System.Drawing.Size(55, 29)
        Me.pic客車Ｅ.TabIndex = 61
        Me.pic客車Ｅ.TabStop = False
        '
        'lbl貨車Ａ
        '
        Me.lbl貨車Ａ.Location = New System.Drawing.Point(21, 244)
        Me.lbl貨車Ａ.Name = "lbl貨車Ａ"
        Me.lbl貨車Ａ.Size = New System.Drawing.Size(41, 12)
        Me.lbl貨車Ａ.TabIndex = 67
        Me.lbl貨車Ａ.Text = "貨車Ａ"
        Me.lbl貨車Ａ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nud貨車Ａ編成
        '
        Me.nud貨車Ａ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud貨車Ａ編成.ForeColor = System.Drawing.Color.Maroon
        Me.nud貨車Ａ編成.Location = New System.Drawing.Point(58, 263)
        Me.nud貨車Ａ編成.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nud貨車Ａ編成.Name = "nud貨車Ａ編成"
        Me.nud貨車Ａ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud貨車Ａ編成.TabIndex = 66
        Me.nud貨車Ａ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pic貨車Ａ
        '
        Me.pic貨車Ａ.BackColor = System.Drawing.Color.Transparent
        Me.pic貨車Ａ.Image = CType(resources.GetObject("pic貨車Ａ.Image"), System.Drawing.Image)
        Me.pic貨車Ａ.Location = New System.Drawing.Point(23, 257)
        Me.pic貨車Ａ.Name = "pic貨車Ａ"
        Me.pic貨車Ａ.Size = New System.Drawing.Size(35, 29)
        Me.pic貨車Ａ.TabIndex = 65
        Me.pic貨車Ａ.TabStop = False
        '
        'lbl貨車Ｂ
        '
        Me.lbl貨車Ｂ.Location = New System.Drawing.Point(106, 244)
        Me.lbl貨車Ｂ.Name = "lbl貨車Ｂ"
        Me.lbl貨車Ｂ.Size = New System.Drawing.Size(41, 12)
        Me.lbl貨車Ｂ.TabIndex = 70
        Me.lbl貨車Ｂ.Text = "貨車Ｂ"
        Me.lbl貨車Ｂ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nud貨車Ｂ編成
        '
        Me.nud貨車Ｂ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud貨車Ｂ編成.ForeColor = System.Drawing.Color.Maroon
        Me.nud貨車Ｂ編成.Location = New System.Drawing.Point(143, 263)
        Me.nud貨車Ｂ編成.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nud貨車Ｂ編成.Name = "nud貨車Ｂ編成"
        Me.nud貨車Ｂ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud貨車Ｂ編成.TabIndex = 69
        Me.nud貨車Ｂ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pic貨車Ｂ
        '
        Me.pic貨車Ｂ.BackColor = System.Drawing.Color.Transparent
        Me.pic貨車Ｂ.Image = CType(resources.GetObject("pic貨車Ｂ.Image"), System.Drawing.Image)
        Me.pic貨車Ｂ.Location = New System.Drawing.Point(107, 257)
        Me.pic貨車Ｂ.Name = "pic貨車Ｂ"
        Me.pic貨車Ｂ.Size = New System.Drawing.Size(35, 29)
        Me.pic貨車Ｂ.TabIndex = 68
        Me.pic貨車Ｂ.TabStop = False
        '
        'lbl貨車C
        '
        Me.lbl貨車C.Location = New System.Drawing.Point(190, 244)
        Me.lbl貨車C.Name = "lbl貨車C"
        Me.lbl貨車C.Size = New System.Drawing.Size(41, 12)
        Me.lbl貨車C.TabIndex = 73
        Me.lbl貨車C.Text = "貨車Ｃ"
        Me.lbl貨車C.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nud貨車Ｃ編成
        '
        Me.nud貨車Ｃ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud貨車Ｃ編成.ForeColor = System.Drawing.Color.Maroon
        Me.nud貨車Ｃ編成.Location = New System.Drawing.Point(228, 263)
        Me.nud貨車Ｃ編成.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nud貨車Ｃ編成.Name = "nud貨車Ｃ編成"
        Me.nud貨車Ｃ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud貨車Ｃ編成.TabIndex = 72
        Me.nud貨車Ｃ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pic貨車Ｃ
        '
        Me.pic貨車Ｃ.BackColor = System.Drawing.Color.Transparent
        Me.pic貨車Ｃ.Image = CType(resources.GetObject("pic貨車Ｃ.Image"), System.Drawing.Image)
        Me.pic貨車Ｃ.Location = New System.Drawing.Point(192, 257)
        Me.pic貨車Ｃ.Name = "pic貨車Ｃ"
        Me.pic貨車Ｃ.Size = New System.Drawing.Size(35, 29)
        Me.pic貨車Ｃ.TabIndex = 71
        Me.pic貨車Ｃ.TabStop = False
        '
        'nud貨車Ｄ編成
        '
        Me.nud貨車Ｄ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud貨車Ｄ編成.ForeColor = System.Drawing.Color.Maroon
        Me.nud貨車Ｄ編成.Location = New System.Drawing.Point(312, 263)
        Me.nud貨車Ｄ編成.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nud貨車Ｄ編成.Name = "nud貨車Ｄ編成"
        Me.nud貨車Ｄ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud貨車Ｄ編成.TabIndex = 75
        Me.nud貨車Ｄ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pic貨車Ｄ
        '
        Me.pic貨車Ｄ.BackColor = System.Drawing.Color.Transparent
        Me.pic貨車Ｄ.Image = CType(resources.GetObject("pic貨車Ｄ.Image"), System.Drawing.Image)
        Me.pic貨車Ｄ.Location = New System.Drawing.Point(276, 257)
        Me.pic貨車Ｄ.Name = "pic貨車Ｄ"
        Me.pic貨車Ｄ.Size = New System.Drawing.Size(35, 29)
        Me.pic貨車Ｄ.TabIndex = 74
        Me.pic貨車Ｄ.TabStop = False
        '
        'lbl貨車D
        '
        Me.lbl貨車D.Location = New System.Drawing.Point(274, 244)
        Me.lbl貨車D.Name = "lbl貨車D"
        Me.lbl貨車D.Size = New System.Drawing.Size(41, 12)
        Me.lbl貨車D.TabIndex = 76
        Me.lbl貨車D.Text = "貨車Ｄ"
        Me.lbl貨車D.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nud貨車Ｅ編成
        '
        Me.nud貨車Ｅ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud貨車Ｅ編成.ForeColor = System.Drawing.Color.Maroon
        Me.nud貨車Ｅ編成.Location = New System.Drawing.Point(395, 263)
        Me.nud貨車Ｅ編成.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nud貨車Ｅ編成.Name = "nud貨車Ｅ編成"
        Me.nud貨車Ｅ編成.Size = New System.Drawing.Size(40, 23)
        Me.nud貨車Ｅ編成.TabIndex = 78
        Me.nud貨車Ｅ編成.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pic貨車Ｅ
        '
        Me.pic貨車Ｅ.BackColor = System.Drawing.Color.Transparent
        Me.pic貨車Ｅ.Image = CType(resources.GetObject("pic貨車Ｅ.Image"), System.Drawing.Image)
        Me.pic貨車Ｅ.Location = New System.Drawing.Point(359, 257)
        Me.pic貨車Ｅ.Name = "pic貨車Ｅ"
        Me.pic貨車Ｅ.Size = New System.Drawing.Size(35, 29)
        Me.pic貨車Ｅ.TabIndex = 77
        Me.pic貨車Ｅ.TabStop = False
        '
        'lbl貨車E
        '
        Me.lbl貨車E.Location = New System.Drawing.Point(358, 245)
        Me.lbl貨車E.Name = "lbl貨車E"
        Me.lbl貨車E.Size = New System.Drawing.Size(41, 12)
        Me.lbl貨車E.TabIndex = 79
        Me.lbl貨車E.Text = "貨車Ｅ"
        Me.lbl貨車E.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nud貨車Ｆ編成
        '
        Me.nud貨車Ｆ編成.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nud貨車Ｆ編成.ForeColor = System.Drawing.Color.Maroon
        Me.nud貨車Ｆ編成.Location = New System.Drawing.Point(480, 263)
        Me.nud貨車Ｆ編成.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nud貨車Ｆ編成.Name = "nud貨車Ｆ編成"
        Me.nud貨車Ｆ編成.Size = New System.Drawing.Size(40, 23)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
