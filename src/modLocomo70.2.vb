' Prepares the program before it runs. It copies the embedded sound and MIDI resources out to
' hidden files in the startup folder and then issues the MCI open commands. It loads the settings
' file, or fills in defaults and writes a new one when it is missing. It shows the forms in a
' fixed order and sets the stacking order of the scenery controls. The sound files, the settings
' path and every pub value live in the startup folder or in module-level globals that other
' routines read later.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Module modLocomo70
	
	''' <summary>
	''' Clears old temporary sound files, then walks a counter from 1 to 41, each value choosing one
	''' destination file and one resource; 1 to 11 come as streams, 12 to 41 as byte arrays, and 42
	''' ends the loop.
	''' </summary>
	Public Sub P100_再生一時ファイル作成処理()
		
		' Starts at 0 and is incremented before the Select, so the first pass handles case 1.
		Dim intCnt As Integer
		Dim stmResource As System.IO.Stream
		Dim bytBin() As Byte
		Dim bytMid() As Byte
		Dim intBinLen As Integer
		Dim strPATH As String
		Dim strResource As String
		
		' ----- 再生用一時ファイルがあったら削除する。 -----
		For	Each strResource In System.IO.Directory.GetFiles(System.Windows.Forms.Application.StartupPath & "\", "*.wav")
			' Deletes every .wav in the startup folder, not only the ones this routine writes, so
			' any other .wav kept there is lost too.
			System.IO.File.Delete(strResource)
		Next strResource
		' The same sweep for .mid files, so the loop below always writes into a folder with none
		' of them present.
		For	Each strResource In System.IO.Directory.GetFiles(System.Windows.Forms.Application.StartupPath & "\", "*.mid")
			System.IO.File.Delete(strResource)
		Next strResource
		
		' ----- リソースから必要なサウンド類を再生一時ファイルにコピーする。 -----
		strPATH = ""
		' Each pass assigns only one of stmResource or bytMid, and the case range decides which
		' one the second Select reads.
		stmResource = Nothing
		bytMid = Nothing
		' The loop has no condition of its own; it ends only through the Exit Do at case 42.
		Do
			intCnt = intCnt + 1
			Select Case intCnt
				Case 1
					' For example, pass 1 writes the resource stream to StartupPath & "\SDLX.wav";
					' every case builds its path the same way.
					strPATH = System.Windows.Forms.Application.StartupPath & "\SDLX.wav"
					stmResource = My.Resources.走行_電車_低速10sec_小音
				Case 2
					strPATH = System.Windows.Forms.Application.StartupPath & "\SDM5.wav"
					stmResource = My.Resources.走行_電車_中速05sec_小音
				Case 3
					strPATH = System.Windows.Forms.Application.StartupPath & "\SDH3.wav"
					stmResource = My.Resources.走行_電車_高速03sec_小音
				Case 4
					strPATH = System.Windows.Forms.Application.StartupPath & "\SJ.wav"
					stmResource = My.Resources.走行_蒸気_5sec
				Case 5
					strPATH = System.Windows.Forms.Application.StartupPath & "\SSL.wav"
					stmResource = My.Resources.走行_新幹線_小音02sec
				Case 6
					strPATH = System.Windows.Forms.Application.StartupPath & "\SSM.wav"
					stmResource = My.Resources.走行_新幹線_中音02sec
				Case 7
					strPATH = System.Windows.Forms.Application.StartupPath & "\SSH.wav"
					stmResource = My.Resources.走行_新幹線_大音02sec
				Case 8
					strPATH = System.Windows.Forms.Application.StartupPath & "\SL.wav"
					stmResource = My.Resources.走行_リニア_2sec
				Case 9
					strPATH = System.Windows.Forms.Application.StartupPath & "\TKH.wav"
					stmResource = My.Resources.鉄橋_標準_4sec
				Case 10
					strPATH = System.Windows.Forms.Application.StartupPath & "\TKS.wav"
					stmResource = My.Resources.鉄橋_新幹線_2sec
				Case 11
					strPATH = System.Windows.Forms.Application.StartupPath & "\FM.wav"
					stmResource = My.Resources.踏切_1sec
				Case 12
					' From here the resource is a byte array rather than a stream, which is why
					' the second Select sends cases 12 and above to the Case Else branch.
					strPATH = System.Windows.Forms.Application.StartupPath & "\m01.mid"
					bytMid = My.Resources.m01_アマリリス
				Case 13
					strPATH = System.Windows.Forms.Application.StartupPath & "\m02.mid"
					bytMid = My.Resources.m02_アルプス一万尺
				Case 14
					strPATH = System.Windows.Forms.Application.StartupPath & "\m03.mid"
					bytMid = My.Resources.m03_おおスザンナ
				Case 15
					strPATH = System.Windows.Forms.Application.StartupPath & "\m04.mid"
					bytMid = My.Resources.m04_オオソレミオ
				Case 16
					strPATH = System.Windows.Forms.Application.StartupPath & "\m05.mid"
					bytMid = My.Resources.m05_おお牧場はみどり
				Case 17
					strPATH = System.Windows.Forms.Application.StartupPath & "\m06.mid"
					bytMid = My.Resources.m06_帰れソレントへ
				Case 18
					strPATH = System.Windows.Forms.Application.StartupPath & "\m07.mid"
					bytMid = My.Resources.m07_汽車
				Case 19
					strPATH = System.Windows.Forms.Application.StartupPath & "\m08.mid"
					bytMid = My.Resources.m08_汽車ポッポ
				Case 20
					strPATH = System.Windows.Forms.Application.StartupPath & "\m09.mid"
					bytMid = My.Resources.m09_希望のささやき
				Case 21
					strPATH = System.Windows.Forms.Application.StartupPath & "\m10.mid"
					bytMid = My.Resources.m10_故郷の空
				Case 22
					strPATH = System.Windows.Forms.Application.StartupPath & "\m11.mid"
					bytMid = My.Resources.m11_サンタルチア
				Case 23
					strPATH = System.Windows.Forms.Application.StartupPath & "\m12.mid"
					bytMid = My.Resources.m12_静かな湖畔
				Case 24
					strPATH = System.Windows.Forms.Application.StartupPath & "\m13.mid"
					bytMid = My.Resources.m13_聖者の行進
				Case 25
					strPATH = System.Windows.Forms.Application.StartupPath & "\m14.mid"
					bytMid = My.Resources.m14_線路はつづくよどこまでも
				Case 26
					strPATH = System.Windows.Forms.Application.StartupPath & "\m15.mid"
					bytMid = My.Resources.m15_鉄道唱歌
				Case 27
					strPATH = System.Windows.Forms.Application.StartupPath & "\m16.mid"
					bytMid = My.Resources.m16_灯台守
				Case 28
					strPATH = System.Windows.Forms.Application.StartupPath & "\m17.mid"
					bytMid = My.Resources.m17_ともしび
				Case 29
					strPATH = System.Windows.Forms.Application.StartupPath & "\m18.mid"
					bytMid = My.Resources.m18_夏は来ぬ
				Case 30
					strPATH = System.Windows.Forms.Application.StartupPath & "\m19.mid"
					bytMid = My.Resources.m19_春の小川
				Case 31
					strPATH = System.Windows.Forms.Application.StartupPath & "\m20.mid"
					bytMid = My.Resources.m20_冬の星座
				Case 32
					strPATH = System.Windows.Forms.Application.StartupPath & "\m21.mid"
					bytMid = My.Resources.m21_星の界
				Case 33
					strPATH = System.Windows.Forms.Application.StartupPath & "\m22.mid"
					bytMid = My.Resources.m22菩提樹
				Case 34
					strPATH = System.Windows.Forms.Application.StartupPath & "\m23.mid"
					bytMid = My.Resources.m23_牧場の朝
				Case 35
					strPATH = System.Windows.Forms.Application.StartupPath & "\m24.mid"
					bytMid = My.Resources.m24_みどりのそよ風
				Case 36
					strPATH = System.Windows.Forms.Application.StartupPath & "\m25.mid"
					bytMid = My.Resources.m25_村祭
				Case 37
					strPATH = System.Windows.Forms.Application.StartupPath & "\m26.mid"
					bytMid = My.Resources.m26_紅葉
				Case 38
					strPATH = System.Windows.Forms.Application.StartupPath & "\m27.mid"
					bytMid = My.Resources.m27_夜汽車
				Case 39
					strPATH = System.Windows.Forms.Application.StartupPath & "\m28.mid"
					bytMid = My.Resources.m28_よさこい節
				Case 40
					strPATH = System.Windows.Forms.Application.StartupPath & "\m29.mid"
					bytMid = My.Resources.m29_旅愁
				Case 41
					strPATH = System.Windows.Forms.Application.StartupPath & "\m30.mid"
					bytMid = My.Resources.m30_われは海の子
				' Exits before the write and SetAttr steps, so no file is written for 42. To add a
				' resource, it must go before this value and the counts in both Selects must move
				' together.
				Case 42
					Exit Do
			End Select
			
			' The 1 To 11 boundary must match the last stream case above; a byte-array case
			' falling in this range would read a stale or Nothing stream.
			Select Case intCnt
				Case 1 To 11
					' ----- Sound ファイルのリソース位置変更手順 -----
					Using stmResource
						intBinLen = stmResource.Length
						' ReDim takes an upper bound, so the array holds intBinLen + 1 bytes, and
						' only the first intBinLen of them are written out.
						ReDim bytBin(intBinLen)
						stmResource.Read(bytBin, 0, intBinLen)
						' FileMode.Create truncates any file already at the path, so rerunning
						' overwrites rather than appends.
						Using fstGood As New System.IO.FileStream(strPATH, IO.FileMode.Create)
							fstGood.Write(bytBin, 0, intBinLen)
						End Using
					End Using
					
				Case Else
					' This stream is not in a Using block. The explicit Close releases the file
					' before SetAttr touches it.
					Dim strmMidwrite As New System.IO.FileStream(strPATH, IO.FileMode.Create, IO.FileAccess.Write)
					strmMidwrite.Write(bytMid, 0, bytMid.Length)
					strmMidwrite.Close()
					
			End Select
			' SetAttr replaces the file's attributes with Hidden alone. Runs for every written
			' file, after its stream has closed.
			SetAttr(strPATH, FileAttribute.Hidden)
			
		Loop 
		' Both MCI calls come only after the loop has written and closed every sound and MIDI
		' file.
		W710_ＭＣＩオペレーション("open_run_sound")
        W710_ＭＣＩオペレーション("open_bgm_sound")
    End Sub

    ''' <summary>
    ''' Either builds a settings set from hard-coded defaults and saves it, or loads the existing
    ''' file; afterwards the pub globals hold a full configuration in both cases.
    ''' </summary>
    Public Sub P110_設定ファイル初期処理()

        Dim strAppPath As String
        Dim str設定ＦPath As String

        strAppPath = System.Windows.Forms.Application.StartupPath
        ' The file name is appended to StartupPath with no separator, so it must carry its own
        ' leading backslash for the path to land inside the folder.
        str設定ＦPath = strAppPath & pubstr設定Ｆ名
        If System.IO.File.Exists(str設定ＦPath) = False Then
            pubint機関車Ａ編成数 = 1
            pubint機関車Ｂ編成数 = 0
            pubint機関車Ｃ編成数 = 0
            pubint機関車Ｄ編成数 = 0
            pubint機関車Ｅ編成数 = 0
            pubstr機関車Ｅ車体色 = "R"
            ' Derived totals: steam is A+B+C, diesel is D, and electric is E. With these defaults
            ' (1,0,0,0,0) steam is 1, diesel 0, electric 0 and the total 1. Changing a single
            ' count means keeping these sums in step.
            pubint蒸気機関車編成数 = pubint機関車Ａ編成数 + pubint機関車Ｂ編成数 + pubint機関車Ｃ編成数
            pubint内燃機関車編成数 = pubint機関車Ｄ編成数
            pubint電気機関車編成数 = pubint機関車Ｅ編成数
            pubint機関車編成数 = pubint機関車Ａ編成数 + pubint機関車Ｂ編成数 + pubint機関車Ｃ編成数 + pubint機関車Ｄ編成数 + pubint機関車Ｅ編成数
            pubintブルトレＡ編成数 = 0
            pubintブルトレＢ編成数 = 0
            pubintブルトレＣ編成数 = 0
            pubintブルトレＤ編成数 = 0
            pubintブルトレＥ編成数 = 0
            pubint客車Ａ編成数 = 0
            pubint客車Ｂ編成数 = 0
            pubint客車Ｃ編成数 = 0
            pubint客車Ｄ編成数 = 0
            pubint客車Ｅ編成数 = 0
            pubint客車Ｆ編成数 = 0
            pubint客車Ｇ編成数 = 0
            pubint客車Ｈ編成数 = 0
            pubint貨車Ａ編成数 = 0
            pubint貨車Ｂ編成数 = 0
            pubint貨車Ｃ編成数 = 0
            pubint貨車Ｄ編成数 = 0
            pubint貨車Ｅ編成数 = 0
            pubint貨車Ｆ編成数 = 0
            pubint貨車Ｇ編成数 = 0
            pubint貨車Ｈ編成数 = 0
            pubint貨車Ｉ編成数 = 0
            pubint貨車Ｊ編成数 = 0
            pubintゆふいんの森Ａ編成数 = 1
            pubintゆふいんの森Ｂ編成数 = 0
            pubintゆふいんの森Ｃ編成数 = 0
            pubintゆふいんの森Ｄ編成数 = 1
            pubintこだまＡ編成数 = 1
            pubintこだまＢ編成数 = 0
            pubintこだまＣ編成数 = 0
            pubintこだまＤ編成数 = 0
            pubintこだまＥ編成数 = 1
            pubint新幹線Ａ編成数 = 1
            pubint新幹線Ｂ編成数 = 0
            pubint新幹線Ｃ編成数 = 0
            pubint新幹線Ｄ編成数 = 0
            pubint新幹線Ｅ編成数 = 1
            pubintリニアＡ編成数 = 1
            pubintリニアＢ編成数 = 0
            pubintリニアＣ編成数 = 1
            pubint保線車Ａ編成数 = 1
            pubint保線車Ｂ編成数 = 0
            pubint保線車Ｃ編成数 = 0
            pubint保線車Ｄ編成数 = 0
            pubint保線車Ｅ編成数 = 0
            ' Places the panel 620 pixels in from the right edge; with a screen width of 1920 that
            ' gives X = 1300. pubintスクリーン幅 must already be set when this runs.
            pubint指令パネルＸ = pubintスクリーン幅 - 620
            pubint指令パネルＹ = 0
            pubint表示位置 = 1
            pubint車両編成タイプ = 1
            pubint走行方法 = 3
            pubsin運行速度 = 5
            pubint駅運行 = 0
            pubint競艇実施 = 0
            pubint富士山 = 1
            pubint道路交通量 = 50
            pubint効果音再生 = 1
            pubintＢＧＭ再生 = 1
            pubstrBgm曲Gr = "kis"
            pubintBgm歌曲番号 = 6
            pubintBgm歌詞Ｘ = 0
            pubintBgm歌詞Ｙ = 0
            ' Saves the defaults straight away, so the next start takes the Else branch and reads
            ' them back.
            W920_設定ファイル出力処理()
        Else
            ' Loaded values are used as read. The only adjustment is that a stored speed of
            ' exactly 0 becomes 1, while any other value, negatives included, is kept.
            W910_設定ファイル入力処理()
            If pubsin運行速度 = 0 Then
                pubsin運行速度 = 1
            End If
        End If

    End Sub
	
    ''' <summary>
    ''' Each Show call brings its form forward as it opens, so forms shown later normally sit above
    ''' earlier ones and frmTrain, shown last, ends up on top. frmBoat is shown a second time lower
    ''' down.
    ''' </summary>
    Public Sub P120_フォーム表示()
        frmLandscape.Show()
        frmStreet.Show()
        frmBoat.Show()
        frmRemoCon.Show()
        frmWaitingTrain.Show()
        frmDensen.Show()
        frmSmoke.Show()
        frmLayerPeoplesFar.Show()
        frmLayerStation.Show()
        frmLayerPeoplesNear.Show()
        frmFigure.Show()
        frmHumikiriCar.Show()
        frmKasentyuC1.Show()
        frmKasentyuC2.Show()
        frmKasentyuS1.Show()
        frmKasentyuS2.Show()
        frmRoadR.Show()
        frmRoadL.Show()
        frmSteam.Show()
        frmBoat.Show()
        frmTekkyoWakuA.Show()
        frmTekkyoWakuD.Show()
        frmSyaryoku.Show()
        frmPeople.Show()
        frmTrain.Show()
        ' Focus is set only after every form is visible, so the last Show does not take it away
        ' again.
        W720_コントロールフォーカス処理()
    End Sub
	
	''' <summary>
	''' BringToFront moves a control to the top of its own container's z-order. Each call therefore
	''' lands above every sibling raised before it, and the call order runs bottom to top. Controls
	''' on different forms or panels do not compete with each other.
	''' </summary>
	Public Sub P140_ピクチャーＺ位置編集()
		
        ' Ａ and Ｂ serve only as loop indexes for the control arrays below.
        Dim Ａ As Integer
        Dim Ｂ As Integer

        frmTrain.pic盛土０.BringToFront()
        frmTrain.pan鉄橋Ａ.BringToFront()
		frmTrain.pan鉄橋Ｂ.BringToFront()
		frmTrain.pan鉄橋Ｃ.BringToFront()
		frmTrain.pan鉄橋Ｄ.BringToFront()
        frmTrain.picＳＬポッポ.BringToFront()
        frmTrain.pic駅舎ホーム１.BringToFront()
        frmTrain.pic駅舎ホーム２.BringToFront()
        frmTrain.pic駅舎阿波池田ダミー.BringToFront()
        frmTrain.pic駅舎阿波池田１.BringToFront()
        frmTrain.pic駅舎阿波池田２左.BringToFront()
        frmTrain.pic駅舎阿波池田２中.BringToFront()
        frmTrain.pic駅舎阿波池田２右.BringToFront()
        frmTrain.pic駅舎阿波池田３左.BringToFront()
        frmTrain.pic駅舎阿波池田３中上.BringToFront()
        frmTrain.pic駅舎阿波池田３中下.BringToFront()
        frmTrain.pic駅舎阿波池田３右.BringToFront()
        frmTrain.pic駅舎阿波池田４.BringToFront()
        frmTrain.pic駅舎直方１左.BringToFront()
        frmTrain.pic駅舎直方１中.BringToFront()
        frmTrain.pic駅舎直方１右.BringToFront()
        frmTrain.pic駅舎直方２左.BringToFront()
        frmTrain.pic駅舎直方２中.BringToFront()
        frmTrain.pic駅舎直方２右.BringToFront()
        frmTrain.pic駅舎直方３.BringToFront()
        frmTrain.pic駅舎田舎１.BringToFront()
        frmTrain.pic駅舎田舎２左.BringToFront()
        frmTrain.pic駅舎田舎２中上.BringToFront()
        frmTrain.pic駅舎田舎２中下.BringToFront()
        frmTrain.pic駅舎田舎２右.BringToFront()
        frmTrain.pic駅舎田舎３.BringToFront()
        frmTrain.pic駅舎東京１左.BringToFront()
        frmTrain.pic駅舎東京１中.BringToFront()
        frmTrain.pic駅舎東京１右.BringToFront()
        frmTrain.pic駅舎東京２左.BringToFront()
        frmTrain.pic駅舎東京２中上.BringToFront()
        frmTrain.pic駅舎東京２中下.BringToFront()
        frmTrain.pic駅舎東京２右.BringToFront()
        frmTrain.pic駅舎東京３.BringToFront()
        frmTrain.pic駅舎美瑛１.BringToFront()
        frmTrain.pic駅舎美瑛２.BringToFront()
        frmTrain.pic駅舎門司港ダミー.BringToFront()
        frmTrain.pic駅舎門司港１左.BringToFront()
        frmTrain.pic駅舎門司港１中上.BringToFront()
        frmTrain.pic駅舎門司港１中下.BringToFront()
        frmTrain.pic駅舎門司港１右.BringToFront()
        frmTrain.pic駅舎門司港２.BringToFront()
        frmTrain.pic駅舎門司港３左.BringToFront()
        frmTrain.pic駅舎門司港３中上.BringToFront()
        frmTrain.pic駅舎門司港３中下.BringToFront()
        frmTrain.pic駅舎門司港３右.BringToFront()
        frmTrain.pic駅舎門司港４.BringToFront()
        frmTrain.pic駅舎案内板１.BringToFront()
        frmTrain.pic駅舎案内板２左足.BringToFront()
        frmTrain.pic駅舎案内板２右足.BringToFront()

        frmTrain.pic改札左L.BringToFront()
        frmTrain.pic改札左U.BringToFront()
        frmTrain.pic改札左R.BringToFront()
        frmTrain.pic改札中L.BringToFront()
        frmTrain.pic改札中U.BringToFront()
        frmTrain.pic改札中R.BringToFront()
        frmTrain.pic改札右L.BringToFront()
        frmTrain.pic改札右U.BringToFront()
        frmTrain.pic改札右R.BringToFront()

        ' Indexes 0 to 5 cover six walking figures; an index past the array's end would throw at
        ' runtime.
        For Ａ = 0 To 5
            frmLayerPeoplesFar.picWalkMan(Ａ).BringToFront()
		Next Ａ
        ' These panels belong to frmLayerStation, so their order counts only among that form's
        ' children, not against frmTrain's controls.
        frmLayerStation.pan駅舎阿波池田３.BringToFront()
		frmLayerStation.pan駅舎直方２.BringToFront()
		frmLayerStation.pan駅舎東京２.BringToFront()
		frmLayerStation.pan駅舎美瑛２.BringToFront()
		frmLayerStation.pan駅舎門司港３.BringToFront()
		frmLayerStation.pan駅舎田舎２.BringToFront()
		' 11 - 1 makes the range 0 to 10, eleven standing figures in all.
		For Ｂ = 0 To 11 - 1
			frmLayerPeoplesNear.picStandMan(Ｂ).BringToFront()
		Next Ｂ
		frmFigure.picPost.BringToFront()
		frmFigure.picBusStop.BringToFront()
		frmFigure.picTelephoneBoxA.BringToFront()
		frmFigure.picTelephoneBoxB.BringToFront()
        ' The tunnel pieces are raised after the stations and the ticket gates, so they cover
        ' those controls wherever they overlap in the same container.
        frmTrain.pic隧道入口左上.BringToFront()
        frmTrain.pic隧道入口中.BringToFront()
        frmTrain.pic隧道入口右下.BringToFront()
        frmTrain.pic隧道正面.BringToFront()
        frmTrain.pic隧道出口機関車正面.BringToFront()
        frmTrain.pic隧道出口排煙.BringToFront()
        frmTrain.pic隧道出口左下.BringToFront()
        frmTrain.pic隧道出口中.BringToFront()
        frmTrain.pic隧道出口右上.BringToFront()

        frmTrain.pic通路Ａ.BringToFront()
        frmTrain.pic通路Ｂ.BringToFront()
        frmTrain.pic通路Ｃ.BringToFront()

		
        ' The three signal lamps are raised one after another, so green ends up uppermost and
        ' covers red and yellow wherever they overlap.
        frmTrain.pic信号機_黄.BringToFront()
        frmTrain.pic信号機_赤.BringToFront()
        frmTrain.pic信号機_青.BringToFront()
		
        ' Crossing parts are raised late so they sit above the tunnel and the stations, and within
        ' the group each later part covers the earlier ones.
        frmTrain.pic踏切_信号機１上部.BringToFront()
        frmTrain.pic踏切_信号機２ポール.BringToFront()
        frmTrain.pic踏切_信号機３制御函.BringToFront()
        frmTrain.pic踏切_信号機４土台.BringToFront()
        frmTrain.pic踏切_信号灯_腕左.BringToFront()
        frmTrain.pic踏切_信号灯_腕右.BringToFront()
        frmTrain.pic踏切_信号灯_左点灯.BringToFront()
        frmTrain.pic踏切_信号灯_右点灯.BringToFront()
        frmTrain.pic踏切_信号灯_左消灯.BringToFront()
        frmTrain.pic踏切_信号灯_右消灯.BringToFront()
        frmTrain.pic踏切_遮断機１a.BringToFront()
        frmTrain.pic踏切_遮断機１b.BringToFront()
        frmTrain.pic踏切_遮断機２.BringToFront()
        frmTrain.pic踏切_遮断機３.BringToFront()
        frmTrain.pic踏切_遮断機４.BringToFront()
        frmTrain.pic踏切_遮断機５.BringToFront()
        frmTrain.pic踏切_遮断機６.BringToFront()
        frmTrain.pic踏切_遮断機７.BringToFront()
		
        ' The two crossing embankment pieces are raised last, putting them above every other
        ' frmTrain control raised in this routine.
        frmTrain.pic踏切_道路_盛土Ｄ.BringToFront()
		frmTrain.pic踏切_道路_盛土Ｉ.BringToFront()
		
	End Sub
End Module
