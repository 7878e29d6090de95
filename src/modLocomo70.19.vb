' Sets per-type train parameters from pubint車両編成タイプ and applies them to the timer arithmetic and
' to controls on frmRemoCon, frmSyaryoHensei and frmTrain. W750 and W760 fill the shared interval
' and coefficient globals that W740 reads, so both must run before W740 for it to reflect the
' current type. W770 lays out and labels the speed buttons and gauge, while W780 and W790 show the
' electric locomotive body colour. Option Strict Off lets the integer type be matched against
' string Case labels.
Option Strict Off
Option Explicit On
Partial Module modLocomo70
	
	'  **** φύꯄ̾ ****
	
	'  ##### ϐꯄGꯄ蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓
	
	'  ##### ԍȺꯄJꯄ#####
	Public Sub W740_タイマー当り列車速度処理()
		
		Dim sin運行速度 As Single
		Dim sin車両直径 As Single
		Dim sin円周 As Single
		Dim sin単位秒 As Single
		
		' Type 1 derives per-tick values from the speed and the timer interval; every other type
		' just scales the speed by coefficients from W760.
		Select Case pubint車両編成タイプ
			Case "1" '  0ȱ(ڽʲ)گݻ
				' Example: speed 10 with 車種係数 1.5 gives 10*1.5*1.0E+4/3600 ≈ 41.667, and dividing
				' by 4.687 gives ≈ 8.890; with interval 30 (0.03), rotation ≈ 8.890*0.03*5 ≈ 1.333
				' and distance ≈ 1.333*94*0.15 ≈ 18.80.
				sin運行速度 = pubsin運行速度 * pubsin車種係数 * 1.0E+4F / 3600
				sin車両直径 = 4.687
				sin円周 = sin運行速度 / sin車両直径
				' Reads pubintインターバル, so W750 must already have set it.
				sin単位秒 = pubintインターバル * 0.001
				pubsin列車走行タイマ単位回転 = sin円周 * sin単位秒 * 5
				pubsin列車走行タイマ単位距離 = pubsin列車走行タイマ単位回転 * 94 * 0.15
			Case Else
				' Example: type 4 at speed 10 gives distance 5*10 = 50 and rotation 0.12936983*10
				' ≈ 1.294.
				pubsin列車走行タイマ単位距離 = pubsin走行係数 * pubsin運行速度
				pubsin列車走行タイマ単位回転 = pubsin回転係数 * pubsin運行速度
		End Select
		
	End Sub
	
	Public Sub W750_列車走行インターバル設定処理()

		' Every listed type writes 15, so the type only decides whether pubintミリ秒 is written;
		' values outside 1–6 keep the previous value.
		Select Case pubint車両編成タイプ
			Case "1" '  0ȱ(ڽʲ)گݻ
				If pubint蒸気機関車編成数 > 0 Then
					pubintミリ秒 = 15
				Else
					pubintミリ秒 = 15
				End If
			Case "2" '  0ȱ(ڽʲ)گݻ
				pubintミリ秒 = 15
			Case "3" '  0ֶ(żӸم݊)گݻ
				pubintミリ秒 = 15
			Case "4" '  0ֶ(żӸم݊)گݻ
				pubintミリ秒 = 15
			Case "5" '  0S(˸)گݻ
				pubintミリ秒 = 15
			Case "6" '  0ȱ(ڽʲ) گݻ180
				pubintミリ秒 = 15
		End Select
		' Set for every type; W740 turns 30 into 0.03 per tick.
		pubintインターバル = 30
		
	End Sub
	
	Public Sub W760_基本速度パラメータ設定処理()
		
		' Assigned before the Select, so even types with no matching Case get it.
		pubsin回転係数 = 0.12936983 ' **  2030920 ñØή
		
		' Types outside 1–6 keep the previous 車種係数, 走行係数 and step sizes. Within each case the two
		' coefficients are equal.
		Select Case pubint車両編成タイプ
			Case "1" '  0ȱ(ڽʲ)گݻ
				If pubint蒸気機関車編成数 > 0 Then
					pubsin車種係数 = 1.5
					pubsin走行係数 = 1.5
					pubsin加速量 = 0.019
					pubsin減速量 = 0.025
				Else
					pubsin車種係数 = 1.5
					pubsin走行係数 = 1.5
					pubsin加速量 = 0.019
					pubsin減速量 = 0.025
				End If
			Case "2" '  0ȱ(ڽʲ)گݻ
				pubsin車種係数 = 2.1
				pubsin走行係数 = 2.1
				pubsin加速量 = 0.019
				pubsin減速量 = 0.025
			Case "3" '  0ֶ(żӸم݊)گݻ
				pubsin車種係数 = 2.1
				pubsin走行係数 = 2.1
				pubsin加速量 = 0.019
				pubsin減速量 = 0.025
			Case "4" '  0ֶ(żӸم݊)گݻ
				pubsin車種係数 = 5
				pubsin走行係数 = 5
				pubsin加速量 = 0.019
				pubsin減速量 = 0.025
			Case "5" '  0S(˸)گݻ
				pubsin車種係数 = 10
				pubsin走行係数 = 10
				pubsin加速量 = 0.019
				pubsin減速量 = 0.025
			Case "6" '  0ȱ(ڽʲ) گݻ180
				pubsin車種係数 = 1.5
				pubsin走行係数 = 1.5
				pubsin加速量 = 0.019
				pubsin減速量 = 0.025
		End Select
		
	End Sub
	
	Public Sub W770_速度表示設定処理()
		
		Dim int回数 As Integer
		
		' This is a numeric comparison, unlike the string Case labels elsewhere. Steam locomotives
		' in a type 1 formation get only seven speed buttons.
		If pubint車両編成タイプ = 1 And pubint蒸気機関車編成数 > 0 Then
			For int回数 = 1 To 7
				frmRemoCon.cmd列車速度(int回数).Width = 54
				' The buttons are 54 wide but only 53 apart, so they overlap by one pixel. Button
				' 7 starts at 13+6*53 = 331 and, widened to 55, ends at 386.
				frmRemoCon.cmd列車速度(int回数).Left = 13 + (int回数 - 1) * 53
				If int回数 = 7 Then
					frmRemoCon.cmd列車速度(int回数).Width = 55
				End If
			Next int回数
			For int回数 = 8 To 10
				frmRemoCon.cmd列車速度(int回数).Visible = False
			Next int回数
		Else
			For int回数 = 1 To 10
				frmRemoCon.cmd列車速度(int回数).Width = 39
				' Button 10 starts at 13+9*37 = 346 and, widened to 40, also ends at 386, so both
				' layouts share the same right edge.
				frmRemoCon.cmd列車速度(int回数).Left = 13 + (int回数 - 1) * 37
				If int回数 = 10 Then
					frmRemoCon.cmd列車速度(int回数).Width = 40
				End If
			Next int回数
			' Restores the buttons that the steam layout hides.
			For int回数 = 8 To 10
				frmRemoCon.cmd列車速度(int回数).Visible = True
			Next int回数
		End If
		
		' Each type pairs a gauge image with ten labels in equal steps of one tenth of the top
		' label. Hidden buttons 8–10 still receive their text.
		Select Case pubint車両編成タイプ
			Case "1" '  0ȱ(ڽʲ)گݻ
				frmRemoCon.pic速度計.Image = frmRemoCon.pic速度計120.Image
				frmRemoCon.cmd01速.Text = "10"
				frmRemoCon.cmd02速.Text = "20"
				frmRemoCon.cmd03速.Text = "30"
				frmRemoCon.cmd04速.Text = "40"
				frmRemoCon.cmd05速.Text = "50"
				frmRemoCon.cmd06速.Text = "60"
				frmRemoCon.cmd07速.Text = "70"
				frmRemoCon.cmd08速.Text = "80"
				frmRemoCon.cmd09速.Text = "90"
				frmRemoCon.cmd10速.Text = "100"
			Case "2", "3" '  0ֶ(żӸم݊)گݻ
				frmRemoCon.pic速度計.Image = frmRemoCon.pic速度計180.Image
				frmRemoCon.cmd01速.Text = "15"
				frmRemoCon.cmd02速.Text = "30"
				frmRemoCon.cmd03速.Text = "45"
				frmRemoCon.cmd04速.Text = "60"
				frmRemoCon.cmd05速.Text = "75"
				frmRemoCon.cmd06速.Text = "90"
				frmRemoCon.cmd07速.Text = "105"
				frmRemoCon.cmd08速.Text = "120"
				frmRemoCon.cmd09速.Text = "135"
				frmRemoCon.cmd10速.Text = "150"
			Case "4" '  0ֶ(żӸم݊)گݻ
				frmRemoCon.pic速度計.Image = frmRemoCon.pic速度計300.Image
				frmRemoCon.cmd01速.Text = "25"
				frmRemoCon.cmd02速.Text = "50"
				frmRemoCon.cmd03速.Text = "75"
				frmRemoCon.cmd04速.Text = "100"
				frmRemoCon.cmd05速.Text = "125"
				frmRemoCon.cmd06速.Text = "150"
				frmRemoCon.cmd07速.Text = "175"
				frmRemoCon.cmd08速.Text = "200"
				frmRemoCon.cmd09速.Text = "225"
				frmRemoCon.cmd10速.Text = "250"
			Case "5" '  0S(˸)گݻ
				frmRemoCon.pic速度計.Image = frmRemoCon.pic速度計600.Image
				frmRemoCon.cmd01速.Text = "50"
				frmRemoCon.cmd02速.Text = "100"
				frmRemoCon.cmd03速.Text = "150"
				frmRemoCon.cmd04速.Text = "200"
				frmRemoCon.cmd05速.Text = "250"
				frmRemoCon.cmd06速.Text = "300"
				frmRemoCon.cmd07速.Text = "350"
				frmRemoCon.cmd08速.Text = "400"
				frmRemoCon.cmd09速.Text = "450"
				frmRemoCon.cmd10速.Text = "500"
			Case "6" '  0ȱ(ڽʲ) گݻ180
				frmRemoCon.pic速度計.Image = frmRemoCon.pic速度計120.Image
				frmRemoCon.cmd01速.Text = "10"
				frmRemoCon.cmd02速.Text = "20"
				frmRemoCon.cmd03速.Text = "30"
				frmRemoCon.cmd04速.Text = "40"
				frmRemoCon.cmd05速.Text = "50"
				frmRemoCon.cmd06速.Text = "60"
				frmRemoCon.cmd07速.Text = "70"
				frmRemoCon.cmd08速.Text = "80"
				frmRemoCon.cmd09速.Text = "90"
				frmRemoCon.cmd10速.Text = "100"
		End Select
		
	End Sub
	
	Public Sub W780_機関車Ｅ車体色設定処理(ByVal str機関車Ｅ車体色 As String)

		' Only "R", "G" or "B" change the form, leaving exactly one of the three pictures visible.
		' Any other value leaves the form as it was.
		Select Case str機関車Ｅ車体色
			Case "R"
				frmSyaryoHensei.rad赤.Checked = True
				frmSyaryoHensei.pic機関車_電気Ｒ_日本.Visible = True
				frmSyaryoHensei.pic機関車_電気Ｇ_日本.Visible = False
				frmSyaryoHensei.pic機関車_電気Ｂ_日本.Visible = False
			Case "G"
				frmSyaryoHensei.rad緑.Checked = True
				frmSyaryoHensei.pic機関車_電気Ｒ_日本.Visible = False
				frmSyaryoHensei.pic機関車_電気Ｇ_日本.Visible = True
				frmSyaryoHensei.pic機関車_電気Ｂ_日本.Visible = False
			Case "B"
				frmSyaryoHensei.rad青.Checked = True
				frmSyaryoHensei.pic機関車_電気Ｒ_日本.Visible = False
				frmSyaryoHensei.pic機関車_電気Ｇ_日本.Visible = False
				frmSyaryoHensei.pic機関車_電気Ｂ_日本.Visible = True
		End Select
		
	End Sub
	
	Public Sub W790_機関車Ｅイメージ設定処理()

		' Reads the global pubstr機関車Ｅ車体色 rather than the W780 parameter, so that global must
		' already hold the chosen letter.
		Select Case pubstr機関車Ｅ車体色
			Case "R"
				frmTrain.picED00.Image = frmTrain.picED0R.Image
				frmTrain.pic機関車正面_電気.Image = frmTrain.pic機関車正面_電気R.Image
			Case "G"
				frmTrain.picED00.Image = frmTrain.picED0G.Image
				frmTrain.pic機関車正面_電気.Image = frmTrain.pic機関車正面_電気G.Image
			Case "B"
				frmTrain.picED00.Image = frmTrain.picED0B.Image
				frmTrain.pic機関車正面_電気.Image = frmTrain.pic機関車正面_電気B.Image
		End Select
		
	End Sub
	
	'  ##### ϐꯄȺꯄ蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓蛓
End Module
