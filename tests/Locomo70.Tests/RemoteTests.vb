''' <summary>Jobs 2 to 14 and 18 to 20: the remote-control panel and the songs.</summary>
<Collection("app")>
Public Class RemoteTests

    ''' <summary>
    ''' Looks up the button on the default frmRemoCon and clicks it through Ui, so the click handler
    ''' runs on the UI thread that owns the form.
    ''' </summary>
    Private Shared Sub Click(fn As Func(Of frmRemoCon, Button))
        Ui(Sub() fn(F.frmRemoCon).PerformClick())
    End Sub

    ''' <summary>
    ''' Reads the settings file again on each call, so it shows what the last handler wrote. The
    ''' index counts from zero: Line(65) is the 66th line.
    ''' </summary>
    Private Shared Function Line(intIndex As Integer) As String
        Return Settings()(intIndex)
    End Function

    <Fact>
    Public Sub Start_ShowsEveryForm_WritesTheTempSounds_AndOpensThem()
        ' Start returns only once frmTrain is visible and the run is "on", so the temporary sound
        ' files and the opened sounds can be checked straight away.
        App.Start()
        Assert.True(File.Exists(Path.Combine(Application.StartupPath, "SDLX.wav")))
        Assert.True(File.Exists(Path.Combine(Application.StartupPath, "m30.mid")))
        Assert.True(Ui(Function() F.frmRemoCon.Visible AndAlso F.frmBoat.Visible AndAlso F.frmLandscape.Visible))
        Assert.False(Ui(Function() F.frmOpening.Visible))
        ' McStatus trims the reply, so a non-empty mode means the alias is open with MCI.
        Assert.NotEqual("", McStatus("sound走行電中", "mode"))
        Assert.NotEqual("", McStatus("soundm30", "mode"))
    End Sub

    <Fact>
    Public Sub TravelMethod_PlacesTheStrip_RestartsTheRun_AndIsSaved()
        App.Start()
        ' Steady makes the run steady at step 5 first, so the change of travel method does not
        ' happen during a speed ramp.
        Steady()
        Click(Function(r) r.cmd1レール走行)
        Assert.Equal(1, pubint走行方法)
        Assert.Equal(pubintＳＬ位置_レール_290, pubint列車上部位置)
        ' Index 65 of the settings file holds the travel method; it is already "1" here, so the
        ' click saves at once.
        Assert.Equal("1", Line(65))
        ' The click restarts the run, so this waits until the run is back "on" with the train head
        ' inside the screen before Steady is called again.
        WaitFor(Function() pubstrTSW_列車運行 = "on" AndAlso publng列車先頭位置 < pubintスクリーン幅, 30)
        Steady()
        Click(Function(r) r.cmd3全景走行)
        Assert.Equal(3, pubint走行方法)
        Assert.Equal(pubintＳＬ位置_全景_200, pubint列車上部位置)
        Assert.Equal("3", Line(65))
        ' Errors collects every exception raised on the UI thread through
        ' Application.ThreadException; empty means no handler threw during the test.
        Assert.Empty(Errors)
    End Sub

    ''' <summary>The places in a group of the buttons that show pressed (2 px below the row).</summary>
    Private Shared Function Pressed(intRow As Integer, fnGroup As Func(Of frmRemoCon, Button())) As String
        ' Returns the indexes whose Top is exactly the row plus 2, joined by spaces. For example,
        ' if only the middle of three buttons sits 2 px below the row, the result is "1"; with
        ' none pressed it is "".
        Return Ui(Function()
                      Dim btns() As Button = fnGroup(F.frmRemoCon)
                      Return String.Join(" ", Enumerable.Range(0, btns.Length).Where(Function(i) btns(i).Top = intRow + 2))
                  End Function)
    End Function

    ''' <summary>Whether a button shows raised: at the row, in SaddleBrown where bColour.</summary>
    Private Shared Function Raised(intRow As Integer, bColour As Boolean, fn As Func(Of frmRemoCon, Button)) As Boolean
        ' With bColour False, only the position is checked. The signal buttons use this because
        ' they keep their own colours.
        Return Ui(Function()
                      Dim btn As Button = fn(F.frmRemoCon)
                      Return btn.Top = intRow AndAlso (Not bColour OrElse btn.ForeColor = Color.SaddleBrown)
                  End Function)
    End Function

    <Fact>
    Public Sub GroupButtons_ThePreviousChoiceIsRaised_OnlyTheNewOneIsPressed()
        App.Start()
        ' cmd走行方法 holds the travel methods from 3 (全景) down to 0 (空中).
        For Each intMethod As Integer In {If(pubint走行方法 = 1, 2, 1), 3}
            ' The loop picks 1, or 2 if the method is already 1, and then 3, so each click changes
            ' the method and the old one can be checked as raised.
            Steady()
            Dim intOld As Integer = pubint走行方法
            ' The array runs in reverse, so index = 3 - method. Method 1 is at index 2 and method
            ' 3 at index 0.
            Click(Function(r) r.cmd走行方法(3 - intMethod))
            ' The result must be exactly this one index, which proves that only the new button
            ' shows pressed.
            Assert.Equal(CStr(3 - intMethod), Pressed(pubintリモコン１行, Function(r) r.cmd走行方法))
            Assert.True(Raised(pubintリモコン１行, True, Function(r) r.cmd走行方法(3 - intOld)))
            WaitFor(Function() pubstrTSW_列車運行 = "on" AndAlso publng列車先頭位置 < pubintスクリーン幅, 30)
        Next

        ' Chooses 2 unless the current value is 2, then 1, so the click always changes the choice.
        Dim intFuji As Integer = If(pubint富士山 = 2, 1, 2)
        Dim intOldFuji As Integer = pubint富士山
        Click(Function(r) r.cmd富士山(intFuji))
        Assert.Equal(CStr(intFuji), Pressed(pubintリモコン３行, Function(r) r.cmd富士山))
        Assert.True(Raised(pubintリモコン３行, True, Function(r) r.cmd富士山(intOldFuji)))

        ' The signal buttons keep their own colours.
        Dim fnSignals As Func(Of frmRemoCon, Button()) = Function(r) {r.cmd青信号, r.cmd黄信号, r.cmd赤信号}
        ' The signals act on a running train, so the speed is made steady before yellow is
        ' pressed.
        Steady()
        Click(Function(r) r.cmd黄信号)
        Assert.Equal("1", Pressed(pubintリモコン３行, fnSignals))
        Assert.True(Raised(pubintリモコン３行, False, Function(r) r.cmd青信号))
        ' Green is not enabled straight after yellow, so this waits up to 60 s before it can be
        ' clicked.
        WaitFor(Function() F.frmRemoCon.cmd青信号.Enabled, 60)
        Click(Function(r) r.cmd青信号)
        Assert.Equal("0", Pressed(pubintリモコン３行, fnSignals))
        Assert.True(Raised(pubintリモコン３行, False, Function(r) r.cmd黄信号))
        Assert.Empty(Errors)
    End Sub

    <Fact>
    Public Sub Speed_RampsToTheChosenStep_AndTheSameStepChangesNothing()
        App.Start()
        Steady()
        Dim intFrom As Integer = pubint表示速度ボタン
        ' Picks a step two away that stays in range. From 5 the target is 3; from 2 it is 4.
        Dim intTo As Integer = If(intFrom > 3, intFrom - 2, intFrom + 2)
        Click(Function(r) r.cmd列車速度(intTo))
        ' Right after the click the speed still differs from the target, because it ramps on the
        ' timers.
        Assert.NotEqual(CSng(intTo), pubsin運行速度)
        WaitFor(Function() pubsin運行速度 = intTo AndAlso pubint表示速度ボタン = intTo AndAlso F.frmRemoCon.cmd列車速度(intTo).Enabled, 60)
        ' A second click on the step already reached must start no ramp and leave the speed as it
        ' is.
        Click(Function(r) r.cmd列車速度(intTo))
        Assert.False(Ui(Function() F.frmRemoCon.tim加速処理.Enabled OrElse F.frmRemoCon.tim減速処理.Enabled))
        Assert.Equal(CSng(intTo), pubsin運行速度)
        Assert.Empty(Errors)
    End Sub

    <Fact>
    Public Sub StationStop_StopsTheTrainInTheStation_ThenLeaves()
        App.Start()
        Steady()
        ' Index 67 of the settings file records the stop choice; "1" follows this button.
        Click(Function(r) r.cmd1停車)
        Assert.Equal("1", Line(67))
        Try
            ' Setting the test scene control to 7 brings the run to the station, where the train
            ' must stop with a red signal and then leave.
            Ui(Sub() F.frmRemoCon.nud全景場面指定テスト.Value = 7)
            WaitFor(Function() pubstr列車制御ＳＷ = "駅停止" AndAlso pubsin運行速度 = 0, 240)
            Assert.Equal("赤", pubstr信号色)
            WaitFor(Function() pubsin運行速度 > 0, 60)
        Finally
            ' The Finally clears the forced scene and restores automatic stopping. The "app"
            ' collection shares one running program, so later tests must not inherit these
            ' choices.
            Ui(Sub() F.frmRemoCon.nud全景場面指定テスト.Value = 0)
            Click(Function(r) r.cmd0自動)
        End Try
        Assert.Empty(Errors)
    End Sub

    <Fact>
    Public Sub RoadTraffic_NoneStopsTheCars_OtherwiseTheyRun()
        App.Start()
        ' At 0 the cars stop running. Assert.Same checks that car picture 1 now holds the very
        ' blank image object.
        Click(Function(r) r.cmd自動車通行量000pc)
        Assert.Equal(0, pubint道路交通量)
        Assert.Equal("off", pubstrTSW_自動車運行)
        Assert.Same(Ui(Function() F.frmRoadL.pic車左空白.Image), Ui(Function() F.frmRoadL.pic車左(1).Image))
        Assert.Equal("0", Line(70))
        ' Any non-zero level turns both roads' car timers back on; index 70 of the settings file
        ' keeps the level.
        Click(Function(r) r.cmd自動車通行量075pc)
        Assert.Equal(75, pubint道路交通量)
        Assert.True(Ui(Function() F.frmRoadL.tim車左運行.Enabled AndAlso F.frmRoadR.tim車右運行.Enabled))
        Assert.Equal("75", Line(70))
    End Sub

    <Fact>
    Public Sub MtFuji_ChangesPictureAndHeight_AndIsSaved()
        App.Start()
        ' The far view sets the picture's Top to 40 and shows the far-view image object. Index 69
        ' of the settings file records the choice.
        Click(Function(r) r.cmd3富士山遠景)
        Assert.Equal(40, Ui(Function() F.frmLandscape.pic富士山.Top))
        Assert.Same(Ui(Function() F.frmLandscape.pic富士山遠景.Image), Ui(Function() F.frmLandscape.pic富士山.Image))
        Assert.Equal("3", Line(69))
        Click(Function(r) r.cmd0富士山無景)
        Assert.False(Ui(Function() F.frmLandscape.pic富士山.Visible))
        Assert.Equal("0", Line(69))
    End Sub

    <Fact>
    Public Sub BoatRace_RacesInTheBridgeScene_AndIsSaved()
        App.Start()
        ' If the race is already on, one click turns it off first, so the click below always
        ' switches it on.
        If pubint競艇実施 = 1 Then Click(Function(r) r.cmd競艇)
        Assert.Equal("0", Line(68))
        Click(Function(r) r.cmd競艇)
        Assert.Equal(1, pubint競艇実施)
        Assert.Equal("1", Line(68))
        Try
            ' Forces scene 3, where the race timer runs. The wait for a non-empty result string
            ' makes sure the ranking exists before it is copied.
            Ui(Sub() F.frmRemoCon.nud全景場面指定テスト.Value = 3)
            WaitFor(Function() pubint全景場面番目 = 3 AndAlso F.frmBoat.tim競艇.Enabled, 180)
            WaitFor(Function() pubstr３連単 <> "", 30)
            ' A boat that leads the boat ranked above it by more than 15 px takes its place, and
            ' keeps it on the next tick.
            Dim intOld() As Integer = Ui(Function()
                                             Dim frm As frmBoat = F.frmBoat
                                             ' Clone keeps the ranking as it was before the ticks,
                                             ' because the ticks change pubint走行号艇 itself.
                                             Dim intRank() As Integer = CType(pubint走行号艇.Clone(), Integer())
                                             ' Stopping the timer means only the two manual Ticks
                                             ' move the boats. The second tick checks that the
                                             ' swap holds.
                                             frm.tim競艇.Enabled = False
                                             For w = 1 To 6
                                                 ' Places boat w at 1000 + 30w (1030, 1090, 1120,
                                                 ' 1150, 1180) and boat 2 at 990. Each upper picture
                                                 ' goes 35 px to the right of its lower one.
                                                 frm.pic走行号艇下(w).Left = If(w = 2, 990, 1000 + 30 * w)
                                                 frm.pic走行号艇上(w).Left = frm.pic走行号艇下(w).Left + 35
                                             Next
                                             Tick(frm.tim競艇)
                                             Tick(frm.tim競艇)
                                             frm.tim競艇.Enabled = True
                                             Return intRank
                                         End Function)
            ' The first two ranks must have swapped, and the third must be unchanged.
            Assert.Equal({intOld(2), intOld(1), intOld(3)}, {pubint走行号艇(1), pubint走行号艇(2), pubint走行号艇(3)})
        Finally
            Ui(Sub() F.frmRemoCon.nud全景場面指定テスト.Value = 0)
        End Try
        Assert.Empty(Errors)
    End Sub

    <Fact>
    Public Sub Signals_YellowSlowsTo70Percent_RedStops_GreenRestarts()
        App.Start()
        Steady()
        Dim sin速度 As Single = pubsin運行速度
        Click(Function(r) r.cmd黄信号)
        Assert.Equal("黄", pubstr信号色)
        ' Int truncates, so at step 5 yellow settles at Int(3.5) = 3.
        WaitFor(Function() pubsin運行速度 = Int(sin速度 * 0.7), 60)
        Steady()
        Click(Function(r) r.cmd赤信号)
        ' Red brings the speed to 0, and only then does green become clickable.
        WaitFor(Function() pubsin運行速度 = 0 AndAlso F.frmRemoCon.cmd青信号.Enabled, 60)
        Click(Function(r) r.cmd青信号)
        Assert.Equal("青", pubstr信号色)
        ' Green restarts the train from speed 1, not from its earlier speed.
        WaitFor(Function() pubsin運行速度 = 1, 60)
        Assert.Empty(Errors)
    End Sub

    <Fact>
    Public Sub Horn_PlaysAndTheButtonComesBack()
        App.Start()
        Ui(Sub()
               ' The long horn is chosen before the click. The button must be enabled again once
               ' PerformClick returns.
               F.frmRemoCon.rad汽笛_長音.Checked = True
               F.frmRemoCon.cmd汽笛.PerformClick()
           End Sub)
        Assert.True(Ui(Function() F.frmRemoCon.cmd汽笛.Enabled))
        Assert.Empty(Errors)
    End Sub

    <Fact>
    Public Sub SoundEffects_OffStopsTheRunningSoundTimer_AndTheLeverSetsTheLevelThatW930Pans()
        App.Start()
        ' If effects are off, one click turns them on first, so the next click always switches
        ' them off.
        If pubint効果音再生 = 0 Then Click(Function(r) r.cmd効果音)
        Click(Function(r) r.cmd効果音)
        ' Switching effects off stops the running-sound timer, disables the horn and writes "0" to
        ' index 72 of the settings file.
        Assert.False(Ui(Function() F.frmRemoCon.tim走行効果音.Enabled))
        Assert.False(Ui(Function() F.frmRemoCon.cmd汽笛.Enabled))
        Assert.Equal("0", Line(72))
        Click(Function(r) r.cmd効果音)
        Assert.True(Ui(Function() F.frmRemoCon.tim走行効果音.Enabled))
        Assert.Equal("1", Line(72))

        ' Lever at the top: full level; the zone pans it from right (8) to left (0).
        Ui(Sub()
               Dim lever As PictureBox = F.frmRemoCon.pic効果音量レバー
               Mouse(lever, "Down", 5, 5)
               ' The drag goes 200 px past the top, so the lever stops at Top 101 and the level is
               ' 100.
               Mouse(lever, "Move", 5, 5 - 200)
           End Sub)
        Assert.Equal(101, Ui(Function() F.frmRemoCon.pic効果音量レバー.Top))
        Assert.Equal(100, pubint音量係数)
        Dim intVolume As Integer
        ' waveOutGetVolume puts the left channel in the low word and the right in the high word.
        ' Pan 8 gives right only (&HFFFF0000); pan 0 gives left only (&HFFFF).
        W930_ステレオ音量設定(8)
        waveOutGetVolume(0, intVolume)
        Assert.Equal(&HFFFF0000, intVolume)
        W930_ステレオ音量設定(0)
        waveOutGetVolume(0, intVolume)
        Assert.Equal(&HFFFF, intVolume)
        ' Lever at the bottom: silence.
        Ui(Sub()
               Dim lever As PictureBox = F.frmRemoCon.pic効果音量レバー
               Mouse(lever, "Down", 5, 5)
               ' A drag 200 px down puts the lever at the bottom. The level becomes 0, so even the
               ' middle pan 4 gives 0 on both channels.
               Mouse(lever, "Move", 5, 5 + 200)
           End Sub)
        Assert.Equal(0, pubint音量係数)
        W930_ステレオ音量設定(4)
        waveOutGetVolume(0, intVolume)
        Assert.Equal(0, intVolume)
    End Sub

    <Fact>
    Public Sub Songs_PlayPauseResume_StepThroughTheGroupWithWrap_AndStopWhenOff()
        App.Start()
        ' Turns the songs on if they are off, so choosing a song plays it.
        If pubintＢＧＭ再生 = 0 Then Click(Function(r) r.cmdＢＧＭ)
        ' Choosing entry 3 plays the alias soundm03 and makes the lyrics box as tall as the base
        ' box.
        Ui(Sub() F.frmRemoCon.cmbBgm.SelectedIndex = 3)
        WaitFor(Function() pubstrBgm処理状態 = "④再生実行", 10)
        Assert.Equal("playing", McStatus("soundm03", "mode"))
        Assert.Equal(Ui(Function() F.frmBGM.rtbBGM03.Height), Ui(Function() F.frmBGM.rtbBGM00.Height))
        ' After the 300 ms sleep, the saved pause position is expected to be at or past 300.
        Threading.Thread.Sleep(300)

        ' Pause stops the MCI sound and keeps its position in pubstr再生休止位置. Play must resume from
        ' that position or later.
        Ui(Sub() F.frmBGM.cmd休止.PerformClick())
        Assert.Equal("stopped", McStatus("soundm03", "mode"))
        Dim lng位置 As Long = CLng(pubstr再生休止位置)
        Assert.True(lng位置 >= 300)
        Ui(Sub() F.frmBGM.cmd再生.PerformClick())
        Assert.Equal("playing", McStatus("soundm03", "mode"))
        Assert.True(CLng(McStatus("soundm03", "position")) >= lng位置)

        ' 汽車の歌 (group kis: songs 7, 8, 14, 15 and 27): >> steps through it, << steps back,
        ' and the end of the last song wraps to the first.
        Ui(Sub() F.frmRemoCon.cmbBgm.SelectedIndex = 34)
        ' Entry 34 selects group kis and starts at its first song, 7.
        Assert.Equal(7, pubintBgm歌曲番号)
        For Each intNext As Integer In {8, 14, 15, 27}
            Ui(Sub() F.frmBGM.cmd曲送り.PerformClick())
            Assert.Equal(intNext, pubintBgm歌曲番号)
        Next
        ' At the last song of the group, >> is disabled.
        Assert.False(Ui(Function() F.frmBGM.cmd曲送り.Enabled))
        Ui(Sub() F.frmBGM.cmd曲戻し.PerformClick())
        Assert.Equal(15, pubintBgm歌曲番号)
        ' This steps forward from 15 to 27 again. The end of 27 then wraps to 7.
        Ui(Sub() F.frmBGM.cmd曲送り.PerformClick())
        WaitFor(Function() pubstrBgm処理状態 = "④再生実行", 10)
        ' A 100 ms interval makes the monitor check often, so the wrap is seen within the 10 s
        ' wait.
        Ui(Sub() F.frmRemoCon.timBgm監視.Interval = 100)
        WaitFor(Function() pubintBgm歌曲番号 = 7 AndAlso pubstrBgm処理状態 = "④再生実行", 10)
        Assert.Equal("playing", McStatus("soundm07", "mode"))
        Assert.Equal("kis", Line(74))

        ' Off stops the current song and writes "0" to index 73 of the settings file. The second
        ' click turns songs back on for later tests.
        Click(Function(r) r.cmdＢＧＭ)
        Assert.Equal("stopped", McStatus("soundm07", "mode"))
        Assert.Equal("0", Line(73))
        Click(Function(r) r.cmdＢＧＭ)
        Assert.Empty(Errors)
    End Sub

    <Fact>
    Public Sub LyricsBox_FollowsTheMouse_AndItsPlaceIsSaved()
        App.Start()
        Ui(Sub()
               Dim bgm As frmBGM = F.frmBGM
               Dim pt As Point = bgm.Location
               ' A drag from (20,20) to (50,10) moves the lyrics form by (+30,-10). Up then saves
               ' its X at index 76 of the settings file.
               Mouse(bgm.rtbBGM00, "Down", 20, 20)
               Mouse(bgm.rtbBGM00, "Move", 50, 10)
               Mouse(bgm.rtbBGM00, "Up", 50, 10)
               Assert.Equal(New Point(pt.X + 30, pt.Y - 10), bgm.Location)
           End Sub)
        Assert.Equal(CStr(pubintBgm歌詞Ｘ), Line(76))
    End Sub

    <Fact>
    Public Sub AlwaysOnTop_TogglesEveryForm_AndIsSaved()
        App.Start()
        ' The value flips between 0 and 1 through 1 - x. All three forms are TopMost exactly when
        ' it is 1.
        Dim int位置 As Integer = pubint表示位置
        Click(Function(r) r.cmd最前面)
        Assert.Equal(1 - int位置, pubint表示位置)
        Assert.Equal(pubint表示位置 = 1, Ui(Function() F.frmTrain.TopMost AndAlso F.frmRemoCon.TopMost AndAlso F.frmBGM.TopMost))
        Assert.Equal(CStr(pubint表示位置), Line(63))
        Click(Function(r) r.cmd最前面)
        Assert.Equal(int位置, pubint表示位置)
    End Sub

    <Fact>
    Public Sub Panel_ClosesAndOpens()
        App.Start()
        ' Closing folds the panel so its middle part sits at Top 76; opening puts it back at 210.
        Click(Function(r) r.cmdClose)
        WaitFor(Function() F.frmRemoCon.cmdOpen.Visible, 10)
        Assert.Equal(76, Ui(Function() F.frmRemoCon.panリモコン中中.Top))
        Click(Function(r) r.cmdOpen)
        WaitFor(Function() F.frmRemoCon.cmdClose.Visible, 10)
        Assert.Equal(210, Ui(Function() F.frmRemoCon.panリモコン中中.Top))
    End Sub

    <Fact>
    Public Sub StartAnew_AnsweredNo_KeepsTheSettings()
        App.Start()
        ' Answer must start before the checkbox change, because that change shows a modal box and
        ' Ui does not return until the box is closed.
        Answer(DialogResult.No)
        Ui(Sub() F.frmRemoCon.chkNewStart.Checked = True)
        ' Answering No unticks the box and keeps the settings file.
        Assert.False(Ui(Function() F.frmRemoCon.chkNewStart.Checked))
        Assert.True(File.Exists(Application.StartupPath & pubstr設定Ｆ名))
        Answer(DialogResult.No)
        Ui(Sub() F.frmRemoCon.chkRestart.Checked = True)
        Assert.False(Ui(Function() F.frmRemoCon.chkRestart.Checked))
    End Sub

    <Fact>
    Public Sub Quit_ClosesTheSounds_DeletesTheTempFiles_AndSettingsComeBackAfterARestart()
        App.Start()
        ' Changes several settings so that the restart below can show they were saved and
        ' reloaded.
        Click(Function(r) r.cmd自動車通行量025pc)
        Click(Function(r) r.cmd2通過)
        Click(Function(r) r.cmd2富士山中景)
        Ui(Sub() F.frmRemoCon.cmbBgm.SelectedIndex = 12)
        Dim strSaved() As String = Settings()
        ' The file has 78 lines, with fixed marker strings at these indexes.
        Assert.Equal(78, strSaved.Length)
        Assert.Equal({"KI--------", "BL--------", "KY--------", "KA--------", "YU--------", "KD--------", "SI--------", "LI--------", "HO--------", "E1--------", "E2--------"},
                     {strSaved(0), strSaved(7), strSaved(13), strSaved(22), strSaved(33), strSaved(38), strSaved(44), strSaved(50), strSaved(54), strSaved(60), strSaved(71)})
        Dim objBefore() As Object = {pubint指令パネルＸ, pubint走行方法, pubint駅運行, pubint競艇実施, pubint富士山, pubint道路交通量, pubint効果音再生, pubintＢＧＭ再生, pubstrBgm曲Gr, pubintBgm歌曲番号, pubintBgm歌詞Ｘ}

        ' Quitting ends the UI thread, and WaitForQuit joins it for up to 30 s. The sounds must
        ' then be closed and the temporary files gone.
        Ui(Sub() F.frmRemoCon.cmd終了.PerformClick())
        WaitForQuit()
        Assert.Equal("", McStatus("sound走行電中", "mode"))
        Assert.Equal("", McStatus("soundm01", "mode"))
        Assert.Empty(Directory.GetFiles(Application.StartupPath, "*.wav"))
        Assert.Empty(Directory.GetFiles(Application.StartupPath, "*.mid"))

        ' On a restart, Start resets the module's fields and reruns its initializer but keeps the
        ' settings file. The values can only come back from the file.
        App.Start()
        Assert.Equal(objBefore, New Object() {pubint指令パネルＸ, pubint走行方法, pubint駅運行, pubint競艇実施, pubint富士山, pubint道路交通量, pubint効果音再生, pubintＢＧＭ再生, pubstrBgm曲Gr, pubintBgm歌曲番号, pubintBgm歌詞Ｘ})
        ' "2" at index 67 of the settings file comes from cmd2通過. Automatic is restored for later
        ' tests.
        Assert.Equal("2", Line(67))
        Click(Function(r) r.cmd0自動)
    End Sub

    <Fact>
    Public Sub LayerClicks_RestackTheLayerForms_AndPanelDisplaysRun()
        App.Start()
        Ui(Sub()
               ' Raises mouse Up on a picture of each layer form, and these handlers must not
               ' throw.
               Mouse(F.frmSmoke.pic排煙01, "Up", 1, 1)
               Mouse(F.frmSteam.pic排気01, "Up", 1, 1)
               Mouse(F.frmTrain.pic盛土０, "Up", 1, 1)
           End Sub)
        ' Queues a message from the test thread. The wait proves the panel's message lines show
        ' it.
        W690_ＭＳＧ_Ｑｉｎｇ処理("走行情報", "テスト表示", "緑", "I")
        WaitFor(Function() F.frmRemoCon.lblMsgLine.Any(Function(l) l.Text.Contains("テスト表示")), 30)
        Assert.True(Ui(Function() F.frmRemoCon.tim速度計.Enabled OrElse pubstrTSW_列車速度計 <> ""))
        WaitFor(Function() F.frmRemoCon.lbl使用中メモリ.Text <> "", 10)
        Assert.Empty(Errors)
    End Sub

End Class
