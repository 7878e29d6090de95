' Draws the remote-control form's option buttons as raised or pressed, and enables or disables
' whole button groups. W590 returns a button to its row's base top with a SaddleBrown caption.
' W600 sinks the button for the current setting 2 pixels below that base with a Magenta caption.
' W610 toggles Enabled on a group and shows or hides its restriction label. Row tops come from the
' shared pubintリモコン１行 to ３行, and most branches pick the button from shared settings rather than an
' argument, so those settings must already hold the value being drawn. An unmatched kind or value
' changes nothing.
Option Strict Off
Option Explicit On
Partial Module modLocomo70

	'リモコンボタン凸処理
	Public Sub W590_リモコンボタン凸処理(ByVal strボタン種類 As String, ByVal intボタン値 As Integer)
		' Row 1 holds the run-mode, station and boat buttons, row 2 the speed and traffic buttons,
		' and row 3 the signal and Fuji buttons; each row value is the raised top for its buttons.
		Dim int１行 As Integer = pubintリモコン１行
		Dim int２行 As Integer = pubintリモコン２行
		Dim int３行 As Integer = pubintリモコン３行

		' Run mode, station operation, signal and Fuji pick their button from the current global
		' setting, not from intボタン値, so raising the old selection requires calling this before
		' that setting is overwritten.
		Select Case strボタン種類
			Case "走行方法"
				Select Case pubint走行方法
					Case 0
						My.Forms.frmRemoCon.cmd0空中走行.Top = int１行
						My.Forms.frmRemoCon.cmd0空中走行.ForeColor = Color.SaddleBrown
					Case 1
						My.Forms.frmRemoCon.cmd1レール走行.Top = int１行
						My.Forms.frmRemoCon.cmd1レール走行.ForeColor = Color.SaddleBrown
					Case 2
						My.Forms.frmRemoCon.cmd2バラスト走行.Top = int１行
						My.Forms.frmRemoCon.cmd2バラスト走行.ForeColor = Color.SaddleBrown
					Case 3
						My.Forms.frmRemoCon.cmd3全景走行.Top = int１行
						My.Forms.frmRemoCon.cmd3全景走行.ForeColor = Color.SaddleBrown
				End Select
			' Station operation has three buttons, 0 to 2; any other pubint駅運行 value raises
			' nothing.
			Case "駅運行"
				Select Case pubint駅運行
					Case 0
						My.Forms.frmRemoCon.cmd0自動.Top = int１行
						My.Forms.frmRemoCon.cmd0自動.ForeColor = Color.SaddleBrown
					Case 1
						My.Forms.frmRemoCon.cmd1停車.Top = int１行
						My.Forms.frmRemoCon.cmd1停車.ForeColor = Color.SaddleBrown
					Case 2
						My.Forms.frmRemoCon.cmd2通過.Top = int１行
						My.Forms.frmRemoCon.cmd2通過.ForeColor = Color.SaddleBrown
				End Select
			' The boat button is a single toggle with no value to select on.
			Case "競艇"
				My.Forms.frmRemoCon.cmd競艇.Top = int１行
				My.Forms.frmRemoCon.cmd競艇.ForeColor = Color.SaddleBrown
			' Speed and traffic take intボタン値 instead of global state; speed accepts 1 to 10, and
			' traffic only the exact steps 0, 25, 50, 75 and 100, so a value such as 30 raises
			' nothing.
			Case "運行速度"
				Select Case intボタン値
					Case 1
						My.Forms.frmRemoCon.cmd01速.Top = int２行
						My.Forms.frmRemoCon.cmd01速.ForeColor = Color.SaddleBrown
					Case 2
						My.Forms.frmRemoCon.cmd02速.Top = int２行
						My.Forms.frmRemoCon.cmd02速.ForeColor = Color.SaddleBrown
					Case 3
						My.Forms.frmRemoCon.cmd03速.Top = int２行
						My.Forms.frmRemoCon.cmd03速.ForeColor = Color.SaddleBrown
					Case 4
						My.Forms.frmRemoCon.cmd04速.Top = int２行
						My.Forms.frmRemoCon.cmd04速.ForeColor = Color.SaddleBrown
					Case 5
						My.Forms.frmRemoCon.cmd05速.Top = int２行
						My.Forms.frmRemoCon.cmd05速.ForeColor = Color.SaddleBrown
					Case 6
						My.Forms.frmRemoCon.cmd06速.Top = int２行
						My.Forms.frmRemoCon.cmd06速.ForeColor = Color.SaddleBrown
					Case 7
						My.Forms.frmRemoCon.cmd07速.Top = int２行
						My.Forms.frmRemoCon.cmd07速.ForeColor = Color.SaddleBrown
					Case 8
						My.Forms.frmRemoCon.cmd08速.Top = int２行
						My.Forms.frmRemoCon.cmd08速.ForeColor = Color.SaddleBrown
					Case 9
						My.Forms.frmRemoCon.cmd09速.Top = int２行
						My.Forms.frmRemoCon.cmd09速.ForeColor = Color.SaddleBrown
					Case 10
						My.Forms.frmRemoCon.cmd10速.Top = int２行
						My.Forms.frmRemoCon.cmd10速.ForeColor = Color.SaddleBrown
				End Select
			Case "道路交通量"
				Select Case intボタン値
					Case 0
						My.Forms.frmRemoCon.cmd自動車通行量000pc.Top = int２行
						My.Forms.frmRemoCon.cmd自動車通行量000pc.ForeColor = Color.SaddleBrown
					Case 25
						My.Forms.frmRemoCon.cmd自動車通行量025pc.Top = int２行
						My.Forms.frmRemoCon.cmd自動車通行量025pc.ForeColor = Color.SaddleBrown
					Case 50
						My.Forms.frmRemoCon.cmd自動車通行量050pc.Top = int２行
						My.Forms.frmRemoCon.cmd自動車通行量050pc.ForeColor = Color.SaddleBrown
					Case 75
						My.Forms.frmRemoCon.cmd自動車通行量075pc.Top = int２行
						My.Forms.frmRemoCon.cmd自動車通行量075pc.ForeColor = Color.SaddleBrown
					Case 100
						My.Forms.frmRemoCon.cmd自動車通行量100pc.Top = int２行
						My.Forms.frmRemoCon.cmd自動車通行量100pc.ForeColor = Color.SaddleBrown
				End Select
			' Signal buttons are only moved; their caption color is left unchanged here and in the
			' press routine.
			Case "列車信号"
				Select Case pubstr信号色
					Case "青"
						My.Forms.frmRemoCon.cmd青信号.Top = int３行
					Case "黄"
						My.Forms.frmRemoCon.cmd黄信号.Top = int３行
					Case "赤"
						My.Forms.frmRemoCon.cmd赤信号.Top = int３行
				End Select
			' Fuji view values run from 0 to 3, each mapped to one of the four Fuji buttons in row
			' 3.
			Case "富士山"
				Select Case pubint富士山
					Case 0
						My.Forms.frmRemoCon.cmd0富士山無景.Top = int３行
						My.Forms.frmRemoCon.cmd0富士山無景.ForeColor = Color.SaddleBrown
					Case 1
						My.Forms.frmRemoCon.cmd1富士山近景.Top = int３行
						My.Forms.frmRemoCon.cmd1富士山近景.ForeColor = Color.SaddleBrown
					Case 2
						My.Forms.frmRemoCon.cmd2富士山中景.Top = int３行
						My.Forms.frmRemoCon.cmd2富士山中景.ForeColor = Color.SaddleBrown
					Case 3
						My.Forms.frmRemoCon.cmd3富士山遠景.Top = int３行
						My.Forms.frmRemoCon.cmd3富士山遠景.ForeColor = Color.SaddleBrown
				End Select
		End Select
	End Sub

	'リモコンボタン凹処理
	Public Sub W600_リモコンボタン凹処理(ByVal strボタン種類 As String)
		' Pressing places a button 2 below its row base, so a raised/pressed pair differs only by
		' this offset and the caption color.
		Dim int１行 As Integer = pubintリモコン１行
		Dim int２行 As Integer = pubintリモコン２行
		Dim int３行 As Integer = pubintリモコン３行
		' Declared as Object so it can hold either Color; under Option Strict Off it is converted
		' back when assigned to ForeColor.
		Dim objボタン色 As Object

		Select Case strボタン種類
			Case "走行方法"
				Select Case pubint走行方法
					Case 0
						My.Forms.frmRemoCon.cmd0空中走行.Top = int１行 + 2
						My.Forms.frmRemoCon.cmd0空中走行.ForeColor = Color.Magenta
					Case 1
						My.Forms.frmRemoCon.cmd1レール走行.Top = int１行 + 2
						My.Forms.frmRemoCon.cmd1レール走行.ForeColor = Color.Magenta
					Case 2
						My.Forms.frmRemoCon.cmd2バラスト走行.Top = int１行 + 2
						My.Forms.frmRemoCon.cmd2バラスト走行.ForeColor = Color.Magenta
					Case 3
						My.Forms.frmRemoCon.cmd3全景走行.Top = int１行 + 2
						My.Forms.frmRemoCon.cmd3全景走行.ForeColor = Color.Magenta
				End Select
			Case "駅運行"
				Select Case pubint駅運行
					Case 0
						My.Forms.frmRemoCon.cmd0自動.Top = int１行 + 2
						My.Forms.frmRemoCon.cmd0自動.ForeColor = Color.Magenta
					Case 1
						My.Forms.frmRemoCon.cmd1停車.Top = int１行 + 2
						My.Forms.frmRemoCon.cmd1停車.ForeColor = Color.Magenta
					Case 2
						My.Forms.frmRemoCon.cmd2通過.Top = int１行 + 2
						My.Forms.frmRemoCon.cmd2通過.ForeColor = Color.Magenta
				End Select
			Case "競艇"
				My.Forms.frmRemoCon.cmd競艇.Top = int１行 + 2
				My.Forms.frmRemoCon.cmd競艇.ForeColor = Color.Magenta
			' Speed, acceleration-complete and deceleration-complete share one branch: a plain
			' speed press keeps the SaddleBrown caption while sinking the button, and the other
			' two mark it Magenta.
			Case "運行速度", "加速完了", "減速完了"
				objボタン色 = Color.Black
				If strボタン種類 = "運行速度" Then
					objボタン色 = Color.SaddleBrown
				Else
					objボタン色 = Color.Magenta
				End If
				' Int floors the real speed, so 3.7 sinks cmd03速 and records 3 in pubint表示速度ボタン;
				' 0.4 gives 0, which records 0 without sinking any button, and a speed above 10
				' matches nothing and leaves the recorded button unchanged.
				Select Case Int(pubsin運行速度)
					Case 0
						pubint表示速度ボタン = 0
					Case 1
						My.Forms.frmRemoCon.cmd01速.Top = int２行 + 2
						My.Forms.frmRemoCon.cmd01速.ForeColor = objボタン色
						pubint表示速度ボタン = 1
					Case 2
						My.Forms.frmRemoCon.cmd02速.Top = int２行 + 2
						My.Forms.frmRemoCon.cmd02速.ForeColor = objボタン色
						pubint表示速度ボタン = 2
					Case 3
						My.Forms.frmRemoCon.cmd03速.Top = int２行 + 2
						My.Forms.frmRemoCon.cmd03速.ForeColor = objボタン色
						pubint表示速度ボタン = 3
					Case 4
						My.Forms.frmRemoCon.cmd04速.Top = int２行 + 2
						My.Forms.frmRemoCon.cmd04速.ForeColor = objボタン色
						pubint表示速度ボタン = 4
					Case 5
						My.Forms.frmRemoCon.cmd05速.Top = int２行 + 2
						My.Forms.frmRemoCon.cmd05速.ForeColor = objボタン色
						pubint表示速度ボタン = 5
					Case 6
						My.Forms.frmRemoCon.cmd06速.Top = int２行 + 2
						My.Forms.frmRemoCon.cmd06速.ForeColor = objボタン色
						pubint表示速度ボタン = 6
					Case 7
						My.Forms.frmRemoCon.cmd07速.Top = int２行 + 2
						My.Forms.frmRemoCon.cmd07速.ForeColor = objボタン色
						pubint表示速度ボタン = 7
					Case 8
						My.Forms.frmRemoCon.cmd08速.Top = int２行 + 2
						My.Forms.frmRemoCon.cmd08速.ForeColor = objボタン色
						pubint表示速度ボタン = 8
					Case 9
						My.Forms.frmRemoCon.cmd09速.Top = int２行 + 2
						My.Forms.frmRemoCon.cmd09速.ForeColor = objボタン色
						pubint表示速度ボタン = 9
					Case 10
						My.Forms.frmRemoCon.cmd10速.Top = int２行 + 2
						My.Forms.frmRemoCon.cmd10速.ForeColor = objボタン色
						pubint表示速度ボタン = 10
				End Select
				' The train interval is recalculated after every speed-family call, whether or not
				' a button matched.
				W750_列車走行インターバル設定処理()
			Case "道路交通量"
				' Unlike the raise routine, traffic is chosen from pubint道路交通量, not from an
				' argument.
				Select Case pubint道路交通量
					Case 0
						My.Forms.frmRemoCon.cmd自動車通行量000pc.Top = int２行 + 2
						My.Forms.frmRemoCon.cmd自動車通行量000pc.ForeColor = Color.Magenta
					Case 25
						My.Forms.frmRemoCon.cmd自動車通行量025pc.Top = int２行 + 2
						My.Forms.frmRemoCon.cmd自動車通行量025pc.ForeColor = Color.Magenta
					Case 50
						My.Forms.frmRemoCon.cmd自動車通行量050pc.Top = int２行 + 2
						My.Forms.frmRemoCon.cmd自動車通行量050pc.ForeColor = Color.Magenta
					Case 75
						My.Forms.frmRemoCon.cmd自動車通行量075pc.Top = int２行 + 2
						My.Forms.frmRemoCon.cmd自動車通行量075pc.ForeColor = Color.Magenta
					Case 100
						My.Forms.frmRemoCon.cmd自動車通行量100pc.Top = int２行 + 2
						My.Forms.frmRemoCon.cmd自動車通行量100pc.ForeColor = Color.Magenta
				End Select
			Case "列車信号"
				Select Case pubstr信号色
					Case "青"
						My.Forms.frmRemoCon.cmd青信号.Top = int３行 + 2
					Case "黄"
						My.Forms.frmRemoCon.cmd黄信号.Top = int３行 + 2
					Case "赤"
						My.Forms.frmRemoCon.cmd赤信号.Top = int３行 + 2
				End Select
			Case "富士山"
				Select Case pubint富士山
					Case 0
						My.Forms.frmRemoCon.cmd0富士山無景.Top = int３行 + 2
						My.Forms.frmRemoCon.cmd0富士山無景.ForeColor = Color.Magenta
					Case 1
						My.Forms.frmRemoCon.cmd1富士山近景.Top = int３行 + 2
						My.Forms.frmRemoCon.cmd1富士山近景.ForeColor = Color.Magenta
					Case 2
						My.Forms.frmRemoCon.cmd2富士山中景.Top = int３行 + 2
						My.Forms.frmRemoCon.cmd2富士山中景.ForeColor = Color.Magenta
					Case 3
						My.Forms.frmRemoCon.cmd3富士山遠景.Top = int３行 + 2
						My.Forms.frmRemoCon.cmd3富士山遠景.ForeColor = Color.Magenta
				End Select
		End Select
	End Sub

	'リモコンボタン制御
	Public Sub W610_リモコンボタン制御(ByVal strボタン種類 As String)
		' Each 制限_ kind disables all buttons of its group and shows that group's restriction
		' label; the matching 解除_ kind re-enables them and hides the label.
		Select Case strボタン種類
			Case "制限_走行方法"
				My.Forms.frmRemoCon.cmd3全景走行.Enabled = False
				My.Forms.frmRemoCon.cmd2バラスト走行.Enabled = False
				My.Forms.frmRemoCon.cmd1レール走行.Enabled = False
				My.Forms.frmRemoCon.cmd0空中走行.Enabled = False
				My.Forms.frmRemoCon.lbl制限_列車走行方法.Visible = True
			Case "解除_走行方法"
				My.Forms.frmRemoCon.cmd3全景走行.Enabled = True
				My.Forms.frmRemoCon.cmd2バラスト走行.Enabled = True
				My.Forms.frmRemoCon.cmd1レール走行.Enabled = True
				My.Forms.frmRemoCon.cmd0空中走行.Enabled = True
				My.Forms.frmRemoCon.lbl制限_列車走行方法.Visible = False
			Case "制限_列車信号"
				My.Forms.frmRemoCon.cmd青信号.Enabled = False
				My.Forms.frmRemoCon.cmd黄信号.Enabled = False
				My.Forms.frmRemoCon.cmd赤信号.Enabled = False
				My.Forms.frmRemoCon.lbl制限_列車信号.Visible = True
			Case "解除_列車信号"
				' Release leaves the button for the current signal color disabled: blue re-enables
				' yellow and red, yellow re-enables blue and red, and red re-enables only blue. An
				' unrecognised color re-enables nothing but the label is still hidden.
				Select Case pubstr信号色
					Case "青"
						My.Forms.frmRemoCon.cmd黄信号.Enabled = True
						My.Forms.frmRemoCon.cmd赤信号.Enabled = True
					Case "黄"
						My.Forms.frmRemoCon.cmd青信号.Enabled = True
						My.Forms.frmRemoCon.cmd赤信号.Enabled = True
					Case "赤"
						My.Forms.frmRemoCon.cmd青信号.Enabled = True
				End Select
				My.Forms.frmRemoCon.lbl制限_列車信号.Visible = False
			Case "制限_運行速度"
				My.Forms.frmRemoCon.cmd01速.Enabled = False
				My.Forms.frmRemoCon.cmd02速.Enabled = False
				My.Forms.frmRemoCon.cmd03速.Enabled = False
				My.Forms.frmRemoCon.cmd04速.Enabled = False
				My.Forms.frmRemoCon.cmd05速.Enabled = False
				My.Forms.frmRemoCon.cmd06速.Enabled = False
				My.Forms.frmRemoCon.cmd07速.Enabled = False
				My.Forms.frmRemoCon.cmd08速.Enabled = False
				My.Forms.frmRemoCon.cmd09速.Enabled = False
				My.Forms.frmRemoCon.cmd10速.Enabled = False
				My.Forms.frmRemoCon.lbl制限_列車速度.Visible = True
			' All ten speed buttons are re-enabled regardless of the current speed.
			Case "解除_運行速度"
				My.Forms.frmRemoCon.cmd01速.Enabled = True
				My.Forms.frmRemoCon.cmd02速.Enabled = True
				My.Forms.frmRemoCon.cmd03速.Enabled = True
				My.Forms.frmRemoCon.cmd04速.Enabled = True
				My.Forms.frmRemoCon.cmd05速.Enabled = True
				My.Forms.frmRemoCon.cmd06速.Enabled = True
				My.Forms.frmRemoCon.cmd07速.Enabled = True
				My.Forms.frmRemoCon.cmd08速.Enabled = True
				My.Forms.frmRemoCon.cmd09速.Enabled = True
				My.Forms.frmRemoCon.cmd10速.Enabled = True
				My.Forms.frmRemoCon.lbl制限_列車速度.Visible = False
			Case "制限_富士山"
				My.Forms.frmRemoCon.cmd0富士山無景.Enabled = False
				My.Forms.frmRemoCon.cmd1富士山近景.Enabled = False
				My.Forms.frmRemoCon.cmd2富士山中景.Enabled = False
				My.Forms.frmRemoCon.cmd3富士山遠景.Enabled = False
				My.Forms.frmRemoCon.lbl制限_富士山.Visible = True
			Case "解除_富士山"
				My.Forms.frmRemoCon.cmd0富士山無景.Enabled = True
				My.Forms.frmRemoCon.cmd1富士山近景.Enabled = True
				My.Forms.frmRemoCon.cmd2富士山中景.Enabled = True
				My.Forms.frmRemoCon.cmd3富士山遠景.Enabled = True
				My.Forms.frmRemoCon.lbl制限_富士山.Visible = False
			' The boat group has one button, so limiting and releasing touch only it and its
			' label.
			Case "制限_競艇"
				My.Forms.frmRemoCon.cmd競艇.Enabled = False
				My.Forms.frmRemoCon.lbl制限_競艇.Visible = True
			Case "解除_競艇"
				My.Forms.frmRemoCon.cmd競艇.Enabled = True
				My.Forms.frmRemoCon.lbl制限_競艇.Visible = False
		End Select
	End Sub

End Module
