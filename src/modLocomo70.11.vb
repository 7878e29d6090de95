' Drives the on-screen scene for the running train, all through module-level public variables that
' other code sets. It stacks the overlay forms by toggling their TopMost flags. It starts the
' acceleration and deceleration timers on frmRemoCon when a speed button is pressed and queues the
' matching messages. It resizes the smokestack puffs on frmSmoke and the exhaust steam pictures on
' frmSteam from the current running speed. It recolours the remote control's track panel for the
' running method. The smoke and steam routines only size pictures from the state they read at each
' call, so they are meant to be called repeatedly.
Option Strict Off
Option Explicit On
Partial Module modLocomo70
	
'UPGRADE_WARNING: インジケータ 表示位置 のより大きい値には、新しいデフォルト 値が含まれている可能性があります。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htmCALL_AND_ARGUMENT_MISMATCHを'を参照してください。

'UPGRADE_WARNING: インジケータ 運行速度 のより大きい値には、新しいデフォルト 値が含まれている可能性があります。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htmCALL_AND_ARGUMENT_MISMATCHを'を参照してください。

'UPGRADE_WARNING: インジケータ に対して宣言された新しいデフォルト値が 2 つあります。 ここをクリックすると詳細が表示されます。
'UPGRADE_WARNING: インジケータ に対して宣言された新しいデフォルト値が 2 つあります。 ここをクリックすると詳細が表示されます。
'UPGRADE_WARNING: インジケータ に対して宣言された新しいデフォルト値が 2 つあります。 ここをクリックすると詳細が表示されます。
'UPGRADE_WARNING: インジケータ に対して宣言された新しいデフォルト値が 2 つあります。 ここをクリックすると詳細が表示されます。
'UPGRADE_WARNING: インジケータ に対して宣言された新しいデフォルト値が 2 つあります。 ここをクリックすると詳細が表示されます。
'UPGRADE_WARNING: インジケータ に対して宣言された新しいデフォルト値が 2 つあります。 ここをクリックすると詳細が表示されます。
	
	
	''RCの上に表示する窓のＺ位置決め==========================
	Public Sub W540_フォームＺ位置設定処理()
		'Z位置順序
		'===================================
		
'UPGRADE_WARNING: インジケータ に引数の既定値がありません。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htmDEFAULTValueRequiredArgumentを'を参照してください。
		Select Case pubint表示位置
			' Each form is activated and then made TopMost in the listed order, so every later
			' form is brought above the earlier ones and frmKasentyuS2 ends up highest; reordering
			' these pairs changes which layer covers which.
			Case 1
				frmBGM.Activate()
				frmBGM.TopMost = True
				frmLandscape.Activate()
				frmLandscape.TopMost = True
				frmStreet.Activate()
				frmStreet.TopMost = True
				frmBoat.Activate()
				frmBoat.TopMost = True
				frmWaitingTrain.Activate()
				frmWaitingTrain.TopMost = True
				frmDensen.Activate()
				frmDensen.TopMost = True
				frmHumikiriCar.Activate()
				frmHumikiriCar.TopMost = True
				frmRemoCon.Activate()
				frmRemoCon.TopMost = True
				frmSmoke.Activate()
				frmSmoke.TopMost = True
				frmPeople.Activate()
				frmPeople.TopMost = True
				frmTrain.Activate()
				frmTrain.TopMost = True
				frmSteam.Activate()
				frmSteam.TopMost = True
				frmLayerPeoplesFar.Activate()
				frmLayerPeoplesFar.TopMost = True
				frmLayerStation.Activate()
				frmLayerStation.TopMost = True
				frmLayerPeoplesNear.Activate()
				frmLayerPeoplesNear.TopMost = True
				frmFigure.Activate()
				frmFigure.TopMost = True
				frmRoadR.Activate()
				frmRoadR.TopMost = True
				frmRoadL.Activate()
				frmRoadL.TopMost = True
				frmTekkyoWakuA.Activate()
				frmTekkyoWakuA.TopMost = True
				frmTekkyoWakuD.Activate()
				frmTekkyoWakuD.TopMost = True
				frmSyaryoku.Activate()
				frmSyaryoku.TopMost = True
				frmKasentyuC1.Activate()
				frmKasentyuC1.TopMost = True
				frmKasentyuC2.Activate()
				frmKasentyuC2.TopMost = True
				frmKasentyuS1.Activate()
				frmKasentyuS1.TopMost = True
				frmKasentyuS2.Activate()
				frmKasentyuS2.TopMost = True
				
				
				' When the boat race is set to the near side, frmBoat is raised a second time so
				' it sits above every form raised after its first pass.
				If pubstr競艇表示位置 = "手前" Then
					frmBoat.Activate()
					frmBoat.TopMost = True
				End If
			' Clears TopMost on the same forms in the same order; any value of pubint表示位置 other
			' than 0 or 1 leaves the stacking as it was.
			Case 0
				frmBGM.Activate()
				frmBGM.TopMost = False
				frmLandscape.Activate()
				frmLandscape.TopMost = False
				frmStreet.Activate()
				frmStreet.TopMost = False
				frmBoat.Activate()
				frmBoat.TopMost = False
				frmWaitingTrain.Activate()
				frmWaitingTrain.TopMost = False
				frmDensen.Activate()
				frmDensen.TopMost = False
				frmHumikiriCar.Activate()
				frmHumikiriCar.TopMost = False
				frmRemoCon.Activate()
				frmRemoCon.TopMost = False
				frmSmoke.Activate()
				frmSmoke.TopMost = False
				frmPeople.Activate()
				frmPeople.TopMost = False
				frmTrain.Activate()
				frmTrain.TopMost = False
				frmSteam.Activate()
				frmSteam.TopMost = False
				frmLayerPeoplesFar.Activate()
				frmLayerPeoplesFar.TopMost = False
				frmLayerStation.Activate()
				frmLayerStation.TopMost = False
				frmLayerPeoplesNear.Activate()
				frmLayerPeoplesNear.TopMost = False
				frmFigure.Activate()
				frmFigure.TopMost = False
				frmRoadR.Activate()
				frmRoadR.TopMost = False
				frmRoadL.Activate()
				frmRoadL.TopMost = False
				frmTekkyoWakuA.Activate()
				frmTekkyoWakuA.TopMost = False
				frmTekkyoWakuD.Activate()
				frmTekkyoWakuD.TopMost = False
				frmSyaryoku.Activate()
				frmSyaryoku.TopMost = False
				frmKasentyuC1.Activate()
				frmKasentyuC1.TopMost = False
				frmKasentyuC2.Activate()
				frmKasentyuC2.TopMost = False
				frmKasentyuS1.Activate()
				frmKasentyuS1.TopMost = False
				frmKasentyuS2.Activate()
				frmKasentyuS2.TopMost = False
				
		End Select
	End Sub
	
	''' <summary>
	''' Compares the button's speed step with the current running speed and starts the acceleration
	''' timer, the deceleration timer or nothing; the timers read the before and after speeds stored
	''' here.
	''' </summary>
	Public Sub W550_加減速処理(ByVal intボタン速度 As Integer)
		Dim strkm_h As String
		strkm_h = ""
		
		' Builds the km/h text for the messages as the button step times a factor for the
		' composition type, e.g. type 4 with step 3 gives "75km/h"; Trim drops the leading space
		' Str gives to a non-negative number, and types outside 1 to 6 leave the text empty.
		Select Case pubint車両編成タイプ
			Case 1, 6
				strkm_h = Trim(Str(intボタン速度 * 10)) & "km/h"
			Case 2, 3
				strkm_h = Trim(Str(intボタン速度 * 15)) & "km/h"
			Case 4
				strkm_h = Trim(Str(intボタン速度 * 25)) & "km/h"
			Case 5
				strkm_h = Trim(Str(intボタン速度 * 50)) & "km/h"
		End Select
		
		
		' Case Is < intボタン速度 matches when the current speed is below the button's step, so this
		' branch accelerates; an equal speed falls into the empty middle case and sends no
		' messages.
		Select Case pubsin運行速度
			Case Is < intボタン速度 '↓1)設定速度が走行速度より多ければ加速tim発動。
				
				' The acceleration start keeps the fractional current speed as it is, unlike the
				' deceleration start below.
				pubsin加速前速度 = pubsin運行速度
				pubsin加速後速度 = intボタン速度
				
				W610_リモコンボタン制御("制限_走行方法")
				frmRemoCon.lbl制限_列車速度.Text = "介入制限中・・・運行速度加速"
				'Module22_W880_速度計加減速処理.bas側で実行されるtimerを動かす前に色を変えるLEDを変更する必要がある。
				W610_リモコンボタン制御("制限_運行速度")
				W610_リモコンボタン制御("制限_列車信号")
				frmRemoCon.tim加速処理.Enabled = True
				' Sets the kick flag together with enabling the timer, then turns the speedometer
				' timer on after the messages are queued.
				pubstrTSW_加速処理 = "kick"
				
				W690_ＭＳＧ_Ｑｉｎｇ処理("指差喚呼", "加速開始！", "茶", "B")
				W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "加速予定速度 " & strkm_h & "！", "緑", "I")
				W690_ＭＳＧ_Ｑｉｎｇ処理("制限情報", "手動介入制限", "赤", "R")
				W880_速度計タイマー制御("on")
				
			Case intボタン速度  '2)速度が設定と同じならば処理なし。
				
			Case Is > intボタン速度 '↓3)設定速度が走行速度より少なければ減速tim発動。
				
				' Int truncates the current speed, so a deceleration from 7.6 starts its ramp at
				' 7.
				pubsin減速前速度 = Int(pubsin運行速度)
				pubsin減速後速度 = intボタン速度
				'Module22_W880_速度計加減速処理.bas側で実行されるtimerを動かす前に色を変えるLEDを変更する必要がある。
				W610_リモコンボタン制御("制限_走行方法")
				'信号に近づいていて減速するときは黄色で、支線等から減速する場合、
				'信号に近づいて停止するときは赤色減速終了で
				'なにも色をつけていないがこれでは減速していないように見えるので、
				'速度に変化があると、この場合は速度変更なので、速度変更とする。
				Select Case pubstr信号色
					' The restriction label names the reason from the signal colour; any colour
					' other than 赤 or 黄 is reported as a plain speed change.
					Case "赤"
						frmRemoCon.lbl制限_列車速度.Text = "介入制限中・・・運行速度減速・・・信号停止"
					Case "黄"
						frmRemoCon.lbl制限_列車速度.Text = "介入制限中・・・運行速度減速・・・信号減速"
					Case Else
						frmRemoCon.lbl制限_列車速度.Text = "介入制限中・・・運行速度減速・・・速度変更"
				End Select
				W610_リモコンボタン制御("制限_運行速度")
				W610_リモコンボタン制御("制限_列車信号")
				frmRemoCon.tim減速処理.Enabled = True
				pubstrTSW_減速処理 = "kick"
				
				W690_ＭＳＧ_Ｑｉｎｇ処理("指差喚呼", "減速開始！", "茶", "B")
				W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "減速予定速度 " & strkm_h & "！", "緑", "I")
				W690_ＭＳＧ_Ｑｉｎｇ処理("制限情報", "手動介入制限", "赤", "R")
				W880_速度計タイマー制御("on")
		End Select
	End Sub
	
	
	
	'===========================================
	Public Sub W560_排煙もくもく処理(ByVal int排煙番号 As Integer)
		
		Dim int速度 As Integer
		Dim int最短 As Integer
		Dim int最長 As Integer
		Dim int最短w加減 As Integer
		Dim int最短h加減 As Integer
		Dim int最長w加減 As Integer
		Dim int最長h加減 As Integer
		Dim intw As Integer
		Dim inth As Integer
		Dim r1 As Random
		
		' Only composition type 1 with at least one steam locomotive resizes smoke; every other
		' case returns without touching frmSmoke.
		Select Case pubint車両編成タイプ
			Case 1
				If pubint蒸気機関車編成数 > 0 Then
					
					int速度 = 0
					r1 = New Random
					int最長w加減 = 5 '抜けていた
					int最短w加減 = 1
					
					int最長h加減 = 5 '抜けていた
					int最短h加減 = 1
					
					int最長 = 5 '抜けていた
					int最短 = 1
					
					' A stopped train is treated as speed 1 so the puffs keep a size; CInt rounds
					' the Single speed to the nearest integer, half to even, e.g. 2.5 becomes 2.
					Select Case pubsin運行速度
						Case 0
							int速度 = 1
						Case Else
							int速度 = CInt(pubsin運行速度)
					End Select
					
					' The base puff gets 30 wider and 2.5 lower for each speed unit, e.g. speed 4
					' gives width 170 and height 90 for all three puffs.
					pubint排煙01_w = 50 + (int速度 * 30)
					pubint排煙02_w = 50 + (int速度 * 30)
					pubint排煙03_w = 50 + (int速度 * 30)
					
					pubint排煙01_h = 100 - (int速度 * 2.5)
					pubint排煙02_h = 100 - (int速度 * 2.5)
					pubint排煙03_h = 100 - (int速度 * 2.5)
					
					' Each puff has its own counter that moves by its step value on every call;
					' above the cap it is set one below the cap and the step becomes -1, and below
					' 1 it is set to 1 and the step becomes +1, so the puff grows and shrinks in
					' turn.
					Select Case int排煙番号
						Case 1
							'加減量設定
							pubint排煙01_もくもく = pubint排煙01_もくもく + pubint加減量01
							
							'もくもく大きさの限度数値設定を超えていれば加減量に強制的に逆数値を入れて値をもくもく限度まで入れる。
							If pubint排煙01_もくもく > 8 Then
								' With step +1, puff 1 reaches 8, then 9 is pulled back to 7, so
								' its counter runs between 1 and 8.
								pubint排煙01_もくもく = 7
								pubint加減量01 = -1
							ElseIf pubint排煙01_もくもく < 1 Then 
								pubint排煙01_もくもく = 1
								pubint加減量01 = 1
							End If
							
							' Width grows by 5 and height shrinks by 1 per counter unit, e.g.
							' speed 4 with counter 3 gives 185 by 87.
							intw = pubint排煙01_w + (int最長w加減 * pubint排煙01_もくもく)
							inth = pubint排煙01_h + (int最短w加減 * pubint排煙01_もくもく * -1)
							
							frmSmoke.pic排煙01.Width = intw
							frmSmoke.pic排煙01.Height = inth
							
						Case 2
							'加減量設定
							pubint排煙02_もくもく = pubint排煙02_もくもく + pubint加減量02
							
							'もくもく大きさの限度数値設定を超えていれば加減量に強制的に逆数値を入れて値をもくもく限度まで入れる。
							If pubint排煙02_もくもく > 6 Then
								' Puff 2 is capped lower than puff 1, so its counter runs between
								' 1 and 6.
								pubint排煙02_もくもく = 5
								pubint加減量02 = -1
							ElseIf pubint排煙02_もくもく < 1 Then 
								pubint排煙02_もくもく = 1
								pubint加減量02 = 1
							End If
							
							' Uses the same 5 and 1 multipliers as puff 1 under other names, so
							' only the cap makes puff 2 differ.
							intw = pubint排煙02_w + (int最長h加減 * pubint排煙02_もくもく)
							inth = pubint排煙02_h + (int最短h加減 * pubint排煙02_もくもく * -1)
							
							frmSmoke.pic排煙02.Width = intw
							frmSmoke.pic排煙02.Height = inth
							
						Case 3
							'加減量設定
							pubint排煙03_もくもく = pubint排煙03_もくもく + pubint加減量03
							
							'もくもく大きさの限度数値設定を超えていれば加減量に強制的に逆数値を入れて値をもくもく限度まで入れる。
							If pubint排煙03_もくもく > 7 Then
								' Puff 3 runs between 1 and 7 and scales by the same 5 and 1.
								pubint排煙03_もくもく = 6
								pubint加減量03 = -1
							ElseIf pubint排煙03_もくもく < 1 Then 
								pubint排煙03_もくもく = 1
								pubint加減量03 = 1
							End If
							
							intw = pubint排煙03_w + (int最長 * pubint排煙03_もくもく)
							inth = pubint排煙03_h + (int最短 * pubint排煙03_もくもく * -1)
							
							frmSmoke.pic排煙03.Width = intw
							frmSmoke.pic排煙03.Height = inth
						' Puff numbers other than 1 to 3 only refresh the base sizes and counters
						' are left unchanged.
						Case Else
					End Select
				End If
		End Select
	End Sub
	
	'************************************
	Public Sub W570_排気もくもく処理()
		Dim lngY_位置 As Integer
		Dim r1 As Random
		
		' The random generator is used only for the stopped case.
		r1 = New Random()
		
		' Case 1 To 10 matches 1 through 10 inclusive on the Single speed, so a fractional speed
		' such as 0.5 or 10.5 falls to Case Else and gets the fixed fast shape.
		Select Case pubsin運行速度
			Case 0
				
				'停車時
				Select Case r1.Next(1, 4)
					Case 1
						frmSteam.pic排気01.Top = 60: frmSteam.pic排気02.Top = 60: frmSteam.pic排気03.Top = 60
						frmSteam.pic排気01.Height = 20: frmSteam.pic排気02.Height = 20: frmSteam.pic排気03.Height = 20
						frmSteam.pic排気01.Width = 20: frmSteam.pic排気02.Width = 20: frmSteam.pic排気03.Width = 20
					Case 2
						frmSteam.pic排気01.Top = 60: frmSteam.pic排気02.Top = 60: frmSteam.pic排気03.Top = 60
						frmSteam.pic排気01.Height = 21: frmSteam.pic排気02.Height = 21: frmSteam.pic排気03.Height = 21
						frmSteam.pic排気01.Width = 21: frmSteam.pic排気02.Width = 21: frmSteam.pic排気03.Width = 21
					Case 3
						frmSteam.pic排気01.Top = 60: frmSteam.pic排気02.Top = 60: frmSteam.pic排気03.Top = 60
						frmSteam.pic排気01.Height = 22: frmSteam.pic排気02.Height = 22: frmSteam.pic排気03.Height = 22
						frmSteam.pic排気01.Width = 22: frmSteam.pic排気02.Width = 22: frmSteam.pic排気03.Width = 22
				End Select
				
				
			Case 1 To 10
				'40k以下時
				Select Case pubint蒸気機関車番目
						
					' The three locomotive groups share the same tops and heights and differ only
					' in widths; an index outside 1 to 12 leaves frmSteam unchanged.
					Case 1, 6, 7, 12
						' Steam drops 2 per speed unit while flattening, e.g. speed 4 gives tops
						' 51, 55, 53 and heights 30, 20, 27 (27.2 rounded into the Integer), and
						' at speed 10 the heights reach 0, 5 and 8.
						lngY_位置 = 43 + (2 * pubsin運行速度)
						frmSteam.pic排気01.Top = lngY_位置
						lngY_位置 = 47 + (2 * pubsin運行速度)
						frmSteam.pic排気02.Top = lngY_位置
						lngY_位置 = 45 + (2 * pubsin運行速度)
						frmSteam.pic排気03.Top = lngY_位置
						
						lngY_位置 = 50 - (5 * pubsin運行速度)
						frmSteam.pic排気01.Height = lngY_位置
						lngY_位置 = 30 - (2.5 * pubsin運行速度)
						frmSteam.pic排気02.Height = lngY_位置
						lngY_位置 = 40 - (3.2 * pubsin運行速度)
						frmSteam.pic排気03.Height = lngY_位置
						
						lngY_位置 = 50 + (6 * pubsin運行速度)
						frmSteam.pic排気01.Width = lngY_位置
						lngY_位置 = 70 + (2 * pubsin運行速度)
						frmSteam.pic排気02.Width = lngY_位置
						lngY_位置 = 50 + (4 * pubsin運行速度)
						frmSteam.pic排気03.Width = lngY_位置
						
					Case 2, 5, 8, 11
						lngY_位置 = 43 + (2 * pubsin運行速度)
						frmSteam.pic排気01.Top = lngY_位置
						lngY_位置 = 47 + (2 * pubsin運行速度)
						frmSteam.pic排気02.Top = lngY_位置
						lngY_位置 = 45 + (2 * pubsin運行速度)
						frmSteam.pic排気03.Top = lngY_位置
						
						lngY_位置 = 50 - (5 * pubsin運行速度)
						frmSteam.pic排気01.Height = lngY_位置
						lngY_位置 = 30 - (2.5 * pubsin運行速度)
						frmSteam.pic排気02.Height = lngY_位置
						lngY_位置 = 40 - (3.2 * pubsin運行速度)
						frmSteam.pic排気03.Height = lngY_位置
						
						' This group widens from a base of 60 for each picture instead of 50, 70
						' and 50.
						lngY_位置 = 60 + (6 * pubsin運行速度)
						frmSteam.pic排気01.Width = lngY_位置
						lngY_位置 = 60 + (2 * pubsin運行速度)
						frmSteam.pic排気02.Width = lngY_位置
						lngY_位置 = 60 + (4 * pubsin運行速度)
						frmSteam.pic排気03.Width = lngY_位置
						
					Case 3, 4, 9, 10
						lngY_位置 = 43 + (2 * pubsin運行速度)
						frmSteam.pic排気01.Top = lngY_位置
						lngY_位置 = 47 + (2 * pubsin運行速度)
						frmSteam.pic排気02.Top = lngY_位置
						lngY_位置 = 45 + (2 * pubsin運行速度)
						frmSteam.pic排気03.Top = lngY_位置
						
						lngY_位置 = 50 - (5 * pubsin運行速度)
						frmSteam.pic排気01.Height = lngY_位置
						lngY_位置 = 30 - (2.5 * pubsin運行速度)
						frmSteam.pic排気02.Height = lngY_位置
						lngY_位置 = 40 - (3.2 * pubsin運行速度)
						frmSteam.pic排気03.Height = lngY_位置
						
						' This group's first and third pictures start widest at 70 and its second
						' narrowest at 50.
						lngY_位置 = 70 + (6 * pubsin運行速度)
						frmSteam.pic排気01.Width = lngY_位置
						lngY_位置 = 50 + (2 * pubsin運行速度)
						frmSteam.pic排気02.Width = lngY_位置
						lngY_位置 = 70 + (4 * pubsin運行速度)
						frmSteam.pic排気03.Width = lngY_位置
				End Select
			Case Else
				'40k以上時
				Select Case pubint蒸気機関車番目
						
					Case 1, 6, 7, 12
						' Above the ramp the steam is frozen at tops 59, 63, 61 and heights 10,
						' 10, 20, with only the widths set per group.
						lngY_位置 = 59
						frmSteam.pic排気01.Top = lngY_位置
						lngY_位置 = 63
						frmSteam.pic排気02.Top = lngY_位置
						lngY_位置 = 61
						frmSteam.pic排気03.Top = lngY_位置
						
						lngY_位置 = 10
						frmSteam.pic排気01.Height = lngY_位置
						lngY_位置 = 10
						frmSteam.pic排気02.Height = lngY_位置
						lngY_位置 = 20
						frmSteam.pic排気03.Height = lngY_位置
						
						lngY_位置 = 98
						frmSteam.pic排気01.Width = lngY_位置
						lngY_位置 = 86
						frmSteam.pic排気02.Width = lngY_位置
						lngY_位置 = 82
						frmSteam.pic排気03.Width = lngY_位置
						
					Case 2, 5, 8, 11
						lngY_位置 = 59
						frmSteam.pic排気01.Top = lngY_位置
						lngY_位置 = 63
						frmSteam.pic排気02.Top = lngY_位置
						lngY_位置 = 61
						frmSteam.pic排気03.Top = lngY_位置
						
						lngY_位置 = 10
						frmSteam.pic排気01.Height = lngY_位置
						lngY_位置 = 10
						frmSteam.pic排気02.Height = lngY_位置
						lngY_位置 = 20
						frmSteam.pic排気03.Height = lngY_位置
						
						lngY_位置 = 108
						frmSteam.pic排気01.Width = lngY_位置
						lngY_位置 = 76
						frmSteam.pic排気02.Width = lngY_位置
						lngY_位置 = 92
						frmSteam.pic排気03.Width = lngY_位置
						
					Case 3, 4, 9, 10
						lngY_位置 = 59
						frmSteam.pic排気01.Top = lngY_位置
						lngY_位置 = 63
						frmSteam.pic排気02.Top = lngY_位置
						lngY_位置 = 61
						frmSteam.pic排気03.Top = lngY_位置
						
						lngY_位置 = 10
						frmSteam.pic排気01.Height = lngY_位置
						lngY_位置 = 10
						frmSteam.pic排気02.Height = lngY_位置
						lngY_位置 = 20
						frmSteam.pic排気03.Height = lngY_位置
						
						lngY_位置 = 118
						frmSteam.pic排気01.Width = lngY_位置
						lngY_位置 = 66
						frmSteam.pic排気02.Width = lngY_位置
						lngY_位置 = 102
						frmSteam.pic排気03.Width = lngY_位置
				End Select
		End Select
		
	End Sub
	
	'リモコン線路盛土(高台)不要　150,235,250 浅葱色　0,191,255 スカイブルー
	' alpha green   　144 128 0
	''使わないが、リモコンが延びた場合に備えて残す
	Public Sub W580_リモコン線路表示処理()
		'走行方法が平地なら背景と平地盛土は同じ色でなりもど残しはしなくてよい。
		If frmRemoCon.panバードアイ.Visible = False Then
			frmRemoCon.panバードアイ.Visible = True
		End If
		' Flat and embankment running paint the panel and the embankment the same colour, crossing
		' running gives the embankment dark gray, and level crossing or any other value leaves the
		' colours as they were.
		Select Case pubint走行方法
			Case 0 '平地
				frmRemoCon.panバードアイ.BackColor = System.Drawing.Color.FromArgb(150, 235, 250)
				frmRemoCon.pic盛土.BackColor = System.Drawing.Color.FromArgb(150, 235, 250)
			Case 1 '盛土時
				frmRemoCon.panバードアイ.BackColor = System.Drawing.Color.FromArgb(241, 202, 129)
				frmRemoCon.pic盛土.BackColor = System.Drawing.Color.FromArgb(241, 202, 129)
			Case 2 '立体交差 仮で月見うどん色
				frmRemoCon.panバードアイ.BackColor = System.Drawing.Color.FromArgb(171, 217, 159)
				frmRemoCon.pic盛土.BackColor = System.Drawing.Color.DarkGray
			Case 3 '踏切 　
				
		End Select
	End Sub
End Module
