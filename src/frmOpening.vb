''' <summary>
''' Splash form that fills the primary screen, shows a waiting label while the playback temp files
''' and settings are set up, then animates the opening. Load computes the screen geometry,
''' quarter-width zone boundaries and per-tick panel step into shared pub variables, picks one train
''' panel and copies its car images from frmTrain, then starts timOpening. Each tick of timOpening
''' grows the title bar, slides the chosen panel left, and re-pans the stereo sound when the panel
''' enters a new zone. After 351 ticks it hides the form, stops the sound and its replay timer,
''' queues a start message and calls P120_フォーム表示.
''' </summary>
Public Class frmOpening

    Private Sub frmOpening_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim pobjRND As New Random

        '-----------------------------------------------------------
        '   メッセージの初期化 
        '-----------------------------------------------------------
        For i = 0 To 30
            ' Clears entries 0 through 30 of the four message arrays so they start empty.
            pubstrID(i) = ""
            pubstrMSG(i) = ""
            pubstrColor(i) = ""
            pubstrStyle(i) = ""
        Next i

        ' Any white pixels on the form are drawn transparent, so only the non-white parts show
        ' over the desktop.
        TransparencyKey = Color.White

        '-----------------------------------------------------------
        '   取得したスクリーン幅による、スクリーン中央管理 
        '-----------------------------------------------------------
        pubintスクリーン高 = Screen.PrimaryScreen.Bounds.Height
        pubintスクリーン幅 = Screen.PrimaryScreen.Bounds.Width

        ' Screen width is capped, so every later width-based value (zones, centre, panel start,
        ' step) uses the capped width, while the height stays uncapped.
        If pubintスクリーン幅 > pubint有効最大スクリーン幅 Then pubintスクリーン幅 = pubint有効最大スクリーン幅

        Me.Height = pubintスクリーン高
        Me.Width = pubintスクリーン幅
        Me.Top = 0
        Me.Left = 0

        ' Zone boundaries at quarter steps of the width. For a width of 1600 they are -800, -400,
        ' 0, 400, 800, 1200 and 1600, and timOpening_Tick compares the panel's Left against them.
        pubintSpx_Mi2 = CInt(pubintスクリーン幅 / 4 * -2)
        pubintSpx_Mi1 = CInt(pubintスクリーン幅 / 4 * -1)
        pubintSpx_LL = 0
        pubintSpx_L = CInt(pubintスクリーン幅 / 4 * 1)
        pubintSpx_C = CInt(pubintスクリーン幅 / 4 * 2)
        pubintSpx_R = CInt(pubintスクリーン幅 / 4 * 3)
        pubintSpx_RR = CInt(pubintスクリーン幅 / 4 * 4)

        pubintスクリーン中央_x = CInt(pubintスクリーン幅 * 0.5)
        pubintスクリーン中央_y = CInt(pubintスクリーン高 * 0.5)

        '-----------------------------------------------------------
        '   Label ====== 準備しています。　ちょっと待ってね。
        '-----------------------------------------------------------
        Me.lblちょっと待って下.Controls.Add(Me.lblちょっと待って上)
        ' Once the upper label is a child of the lower one, its Top and Left become relative to
        ' the parent, so subtracting the parent's position keeps it where it was on screen.
        Me.lblちょっと待って上.Top -= Me.lblちょっと待って下.Top
        Me.lblちょっと待って上.Left -= Me.lblちょっと待って下.Left
        ' Centres the label pair horizontally and places it 50 pixels above the vertical centre.
        Me.lblちょっと待って下.Top = CInt(pubintスクリーン中央_y - Me.lblちょっと待って下.Height * 0.5 - 50)
        Me.lblちょっと待って下.Left = CInt(pubintスクリーン中央_x - Me.lblちょっと待って下.Width * 0.5)
        ' Lets the waiting label paint before the setup calls below block the UI thread.
        Application.DoEvents()

        '-----------------------------------------------------------
        '-----------------------------------------------------------
        '   再生のための一時ファイルを作成します。 
        '-----------------------------------------------------------
        P100_再生一時ファイル作成処理()

        ' The sound and train-set flags tested below are read only after both setup calls have
        ' run.
        P110_設定ファイル初期処理()

        '-----------------------------------------------------------
        '   効果音走行電中確認 pubint効果音再生
        '-----------------------------------------------------------
        If pubint効果音再生 = 1 Then
            ' Plays the MCI alias from the start; timパネル効果音 reissues the same command so the sound
            ' keeps repeating.
            mciSendString("play sound走行電中 from 0", Nothing, 0, 0)
            timパネル効果音.Enabled = True
        End If

        '-----------------------------------------------------------
        '-----------------------------------------------------------
        '   パネル横位置移動：１単位を決める
        '-----------------------------------------------------------
        pubintパネル単位走行距離 = CInt((pubintスクリーン幅 * 1.2 + pan蒸気機関車.Width) / 345)

        '-----------------------------------------------------------
        '   パネル名：
        '       pubint車両編成タイプ = 1 だったら、蒸気機関車にする
        '       それ以外はランダム決定にする
        '-----------------------------------------------------------
        If pubint車両編成タイプ = 1 And pubint蒸気機関車編成数 > 0 Then
            pubintパネル名 = 1
        Else
            ' Random.Next(2, 7) returns 2 to 6; 6 has no case of its own and falls to Case Else
            ' below.
            pubintパネル名 = pobjRND.Next(2, 7)
        End If

        Dim intタスクバーの領域高 As Integer
        ' This reduces to WorkingArea.Height - 50. A 1080 screen with a 1040 working area gives
        ' 990.
        intタスクバーの領域高 = pubintスクリーン高 - (50 + (pubintスクリーン高 - SystemInformation.WorkingArea.Height))

        '-----------------------------------------------------------
        '   編成の車両ごとに: 
        '       横位置：pubintスクリーン幅*1.2
        '       縦位置：pubintスクリーン高-[50 + _
        '           [pubintスクリーン高 - SystemInformation.WorkingArea.Height]]
        '       を決める
        '-----------------------------------------------------------
        Select Case pubintパネル名
            ' Each case puts its panel at the bottom line, off-screen to the right, puts the
            ' ballast strip directly under it, and copies its car images from frmTrain.
            Case 1
                pan蒸気機関車.Top = intタスクバーの領域高
                pan蒸気機関車.Left = CInt(pubintスクリーン幅 * 1.2)
                pan蒸気機関車.Visible = True
                picバラストセット.Top = pan蒸気機関車.Top + pan蒸気機関車.Height

                picSL00a.Image = frmTrain.picSL00a.Image
                pic電源車.Image = frmTrain.pic電源車.Image
                pic寝台車.Image = frmTrain.pic寝台車前部.Image
                pic食堂車.Image = frmTrain.pic食堂車.Image
                pic最後尾.Image = frmTrain.pic最後尾.Image
            Case 2
                pan電気機関車.Top = intタスクバーの領域高
                pan電気機関車.Left = CInt(pubintスクリーン幅 * 1.2)
                pan電気機関車.Visible = True
                picバラストセット.Top = pan電気機関車.Top + pan電気機関車.Height
                picED00.Image = frmTrain.picED0R.Image
                pic客車Ｆ1.Image = frmTrain.pic客車Ｆ.Image
                pic客車Ｆ2.Image = frmTrain.pic客車Ｆ.Image
                pic客車Ｇ1.Image = frmTrain.pic客車Ｇ.Image
                pic客車Ｇ2.Image = frmTrain.pic客車Ｇ.Image
            Case 3
                pan気動機関車.Top = intタスクバーの領域高
                pan気動機関車.Left = CInt(pubintスクリーン幅 * 1.2)
                pan気動機関車.Visible = True
                picバラストセット.Top = pan気動機関車.Top + pan気動機関車.Height
                picDD00.Image = frmTrain.picDD00.Image
                pic貨車Ａ.Image = frmTrain.pic貨車Ａ.Image
                pic貨車Ｃ1.Image = frmTrain.pic貨車Ｃ.Image
                pic貨車Ｃ2.Image = frmTrain.pic貨車Ｃ.Image
                pic貨車Ｄ1.Image = frmTrain.pic貨車Ｄ.Image
                pic貨車Ｄ2.Image = frmTrain.pic貨車Ｄ.Image
                pic貨車Ｅ1.Image = frmTrain.pic貨車Ｅ.Image
                pic貨車Ｅ2.Image = frmTrain.pic貨車Ｅ.Image
                pic貨車Ｇ.Image = frmTrain.pic貨車Ｇ.Image
                pic貨車Ｊ.Image = frmTrain.pic貨車Ｊ.Image
            Case 4
                panゆふいん.Top = intタスクバーの領域高
                panゆふいん.Left = CInt(pubintスクリーン幅 * 1.2)
                panゆふいん.Visible = True
                picバラストセット.Top = panゆふいん.Top + panゆふいん.Height
                picゆふいんの森Ａ.Image = frmTrain.picゆふいんの森Ａ.Image
                picゆふいんの森Ｂ.Image = frmTrain.picゆふいんの森Ｂ.Image
                picゆふいんの森Ｃ.Image = frmTrain.picゆふいんの森Ｃ.Image
                picゆふいんの森Ｄ.Image = frmTrain.picゆふいんの森Ｄ.Image
            Case 5
                panこだま.Top = intタスクバーの領域高
                panこだま.Left = CInt(pubintスクリーン幅 * 1.2)
                panこだま.Visible = True
                picバラストセット.Top = panこだま.Top + panこだま.Height
                picこだまＡ.Image = frmTrain.picこだまＡ.Image
                picこだまＢ.Image = frmTrain.picこだまＢ.Image
                picこだまＣ.Image = frmTrain.picこだまＣ.Image
                picこだまＤ.Image = frmTrain.picこだまＤ.Image
                picこだまＥ.Image = frmTrain.picこだまＥ.Image
            Case Else
                pan新幹線.Top = intタスクバーの領域高
                pan新幹線.Left = CInt(pubintスクリーン幅 * 1.2)
                pan新幹線.Visible = True
                picバラストセット.Top = pan新幹線.Top + pan新幹線.Height
                pic新幹線Ａ.Image = frmTrain.pic新幹線Ａ.Image
                pic新幹線Ｂ.Image = frmTrain.pic新幹線Ｂ.Image
                pic新幹線Ｃ.Image = frmTrain.pic新幹線Ｃ.Image
                pic新幹線Ｄ.Image = frmTrain.pic新幹線Ｄ.Image
                pic新幹線Ｅ.Image = frmTrain.pic新幹線Ｅ.Image
        End Select

        '-----------------------------------------------------------
        '-----------------------------------------------------------
        '       タイトルの横位置は、スクリーン幅に対して中央　
        '   　　タイトルの縦位置は、スクリーン高に対して3/10
        '       picTrains:picTitle.Top + picTitle.Height + pubintスクリーン高 / 10　
        '-----------------------------------------------------------
        picTitle.Visible = True
        picTrains.Visible = True
        picバラストセット.Visible = True
        lblちょっと待って下.Visible = False

        picTitle.Top = CInt(pubintスクリーン高 * 0.3)
        ' picTrains is placed using picTitle's design height, before the title is collapsed to 2
        ' pixels below.
        picTrains.Top = CInt(picTitle.Top + picTitle.Height + pubintスクリーン高 * 0.1)
        picTrains.Left = CInt(pubintスクリーン中央_x - picTrains.Width * 0.5)

        picTitle.Visible = True
        picTitle.Width = 350
        ' The title starts as a 350-by-2 line that timOpening_Tick grows.
        picTitle.Height = 2

        '-----------------------------------------------------------
        '-----------------------------------------------------------
        timOpening.Enabled = True

    End Sub

    Private Sub timOpening_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timOpening.Tick
        Dim strID As String
        Dim strMSG As String

        ' The counter is not reset here, so the timeline below assumes it starts at 0.
        pubintタイトルcnt += 1

        Select Case pubintタイトルcnt
            Case 1 To 100
                ' Ticks 1 to 100 raise the height one pixel per tick, to 100.
                picTitle.Height = pubintタイトルcnt * 1
            Case 101 To 250
                ' Ticks 101 to 250 widen the title from 350 to 1200: at tick 250, 150 * 5.667 +
                ' 350 = 1200.
                picTitle.Width = (pubintタイトルcnt - 100) * 5.666666666666667 + 350
            Case 251 To 300
                ' Ticks 251 to 300 narrow it back to 1000; ticks 301 to 350 hold it unchanged.
                picTitle.Width = 1200 - (pubintタイトルcnt - 250) * 4
            Case 301 To 350
            Case Is >= 351
                ' Stops this timer first so no further ticks run during the hand-off.
                timOpening.Enabled = False

                Me.Hide()

                strID = "stop sound走行電中"
                strMSG = ""
                mciSendString(strID, strMSG, 0, 0)

                timパネル効果音.Enabled = False
                W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "Locomo70 スタート・・・", "緑", "I")

                P120_フォーム表示()
                ' Exit Sub skips the centring and panel movement on the final tick.
                Exit Sub
        End Select

        ' Re-centres the title every tick because its width changes.
        picTitle.Left = CInt(pubintスクリーン中央_x - picTitle.Width * 0.5)

        Select Case pubintパネル名
            Case 1
                pan蒸気機関車.Left -= pubintパネル単位走行距離
                pubintパネル位置 = pan蒸気機関車.Left
            Case 2
                pan電気機関車.Left -= pubintパネル単位走行距離
                pubintパネル位置 = pan電気機関車.Left
            Case 3
                pan気動機関車.Left -= pubintパネル単位走行距離
                pubintパネル位置 = pan気動機関車.Left
            Case 4
                panゆふいん.Left -= pubintパネル単位走行距離
                pubintパネル位置 = panゆふいん.Left
            Case 5
                panこだま.Left -= pubintパネル単位走行距離
                pubintパネル位置 = panこだま.Left
            Case Else
                pan新幹線.Left -= pubintパネル単位走行距離
                pubintパネル位置 = pan新幹線.Left
        End Select

        ' Cases are tested in order, so the first boundary the Left value does not exceed picks
        ' the zone. With a width of 1600, a Left of 500 gives 2. While Left is still beyond the
        ' right edge, no case matches and the previous zone value is kept.
        Select Case pubintパネル位置
            Case Is <= pubintSpx_Mi2
                pubintパネル位置_new = -2
            Case Is <= pubintSpx_Mi1
                pubintパネル位置_new = -1
            Case Is <= pubintSpx_LL
                pubintパネル位置_new = 0
            Case Is <= pubintSpx_L
                pubintパネル位置_new = 1
            Case Is <= pubintSpx_C
                pubintパネル位置_new = 2
            Case Is <= pubintSpx_R
                pubintパネル位置_new = 3
            Case Is <= pubintSpx_RR
                pubintパネル位置_new = 4
        End Select

        ' The stereo volume is set only when the zone changes, not on every tick.
        If pubintパネル位置_new <> pubintパネル位置_old Then
            pubintパネル位置_old = pubintパネル位置_new
            W930_ステレオ音量設定(pubintパネル位置_new)
        End If

    End Sub

    ''' <summary>
    ''' While enabled, each tick restarts the running sound from position 0, so it repeats at this
    ''' timer's interval until timOpening_Tick disables the timer.
    ''' </summary>
    Private Sub timパネル効果音_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timパネル効果音.Tick
        '-----------------------------------------------------------
        '   効果音走行電中確認 pubint効果音再生
        '-----------------------------------------------------------
        If pubint効果音再生 = 1 Then
            mciSendString("play sound走行電中 from 0", Nothing, 0, 0)
        End If
    End Sub

End Class
