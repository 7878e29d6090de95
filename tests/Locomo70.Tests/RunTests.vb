''' <summary>Jobs 15, 16 and 17: the run itself, the formation editor and dragging.</summary>
<Collection("app")>
Public Class RunTests

    ''' <summary>Opens the formation editor from the remote panel's 車両編成 button while the train runs.</summary>
    Private Shared Sub OpenEditor()
        ' The editor is opened while the train runs steadily, and the wait allows up to 10 s for
        ' it to appear.
        Steady()
        Ui(Sub() F.frmRemoCon.cmd車両編成.PerformClick())
        WaitFor(Function() F.frmSyaryoHensei.Visible, 10)
    End Sub

    <Fact>
    Public Sub TheRun_MovesTheTrainAndTurnsTheScenes()
        App.Start()
        ' Waits up to 120 s for the scene to change, then checks that the head has moved and the
        ' train picture's Left matches it.
        Dim int場面 As Integer = pubint全景場面番目
        Dim lng先頭 As Long = publng列車先頭位置
        WaitFor(Function() pubint全景場面番目 <> int場面, 120)
        Assert.NotEqual(lng先頭, publng列車先頭位置)
        Assert.True(Ui(Function() F.frmTrain.picＳＬポッポ.Left = publng列車先頭位置))
        Assert.Empty(Errors)
    End Sub

    <Fact>
    Public Sub Editor_RebuildsTheTrain_SavesIt_AndTheTrainLeavesTheDepot()
        App.Start()
        ' The maintenance train (type 6) at speed plays the high electric sound that it records,
        ' the one whose status the depot wait asks for.
        OpenEditor()
        Ui(Sub()
               F.frmSyaryoHensei.rad保線編成.Checked = True
               F.frmSyaryoHensei.cmd編成.PerformClick()
           End Sub)
        Steady()
        WaitFor(Function() pubstr再生中走行効果音 = "走行高速", 30)
        ' Asks MCI for the running sound's status, which fills pubstr効果音再生状態.
        Ui(Sub() W710_ＭＣＩオペレーション("status_run_sound"))
        Assert.Equal("playing", pubstr効果音再生状態)
        ' Opening the editor a second time gives the second screen and pauses the run.
        OpenEditor()
        Assert.Equal("2nd", pubstrＳＷ車両編成画面)
        Assert.Equal("pause", pubstrTSW_列車運行)

        Ui(Sub()
               F.frmSyaryoHensei.rad機関車牽引編成.Checked = True
               F.frmSyaryoHensei.nud機関車Ｅ編成.Value = 1
               F.frmSyaryoHensei.rad緑.Checked = True
               F.frmSyaryoHensei.nud客車Ａ編成.Value = 2
               F.frmSyaryoHensei.cmd編成.PerformClick()
           End Sub)

        Assert.False(Ui(Function() F.frmSyaryoHensei.Visible))
        Assert.Equal(1, pubint機関車Ｅ編成数)
        ' Clears both values so that W910 can only get them back from the settings file, which
        ' proves the editor saved them.
        pubint客車Ａ編成数 = 0 : pubstr機関車Ｅ車体色 = ""
        W910_設定ファイル入力処理()
        Assert.Equal(2, pubint客車Ａ編成数)
        Assert.Equal("G", pubstr機関車Ｅ車体色)
        ' The rebuilt train must leave the depot and come back on screen, with a car attached.
        WaitFor(Function() pubstrTSW_列車運行 = "on" AndAlso publng列車先頭位置 < pubintスクリーン幅, 60)
        Assert.Equal("有", pubstr客車連結有無)
        Assert.Empty(Errors)
    End Sub

    <Fact>
    Public Sub Editor_KeepsItsLimits_ClearsInBulk_AndCancelResumes()
        App.Start()
        OpenEditor()
        Ui(Sub()
               Dim frm As frmSyaryoHensei = F.frmSyaryoHensei
               frm.rad機関車牽引編成.Checked = True
               frm.cmd機関車編成クリア.PerformClick()
               frm.cmd客車編成クリア.PerformClick()
               frm.cmd貨車編成クリア.PerformClick()
               frm.nud機関車Ｄ編成.Value = 1
               frm.nud機関車Ｅ編成.Value = 1
           End Sub)
        ' After the three clears and the D and E settings, the working count reads 3.
        Assert.Equal(3, pubintワーク機関車編成数)

        ' A fourth locomotive is refused, with a message, and taken off again.
        Answer(DialogResult.OK)
        ' The refusal shows a message box, so Answer starts first. The control goes back to 0 and
        ' the count stays at 3.
        Ui(Sub() F.frmSyaryoHensei.nud機関車Ｂ編成.Value = 1)
        Assert.Equal(0D, Ui(Function() F.frmSyaryoHensei.nud機関車Ｂ編成.Value))
        Assert.Equal(3, pubintワーク機関車編成数)

        ' More than 20 cars in all are refused, and the last change is taken back.
        Ui(Sub()
               ' With 10 and 5 added, the working total reads 18. A further 5 would pass 20 and is
               ' taken back.
               F.frmSyaryoHensei.nud客車Ａ編成.Value = 10
               F.frmSyaryoHensei.nud貨車Ｃ編成.Value = 5
           End Sub)
        Assert.Equal(18, pubintワーク列車車両編成数)
        Answer(DialogResult.OK)
        Ui(Sub() F.frmSyaryoHensei.nud貨車Ｄ編成.Value = 5)
        Assert.Equal(0D, Ui(Function() F.frmSyaryoHensei.nud貨車Ｄ編成.Value))
        Assert.Equal(18, pubintワーク列車車両編成数)

        ' A bulk clear empties its group and recounts.
        Ui(Sub() F.frmSyaryoHensei.cmd貨車編成クリア.PerformClick())
        ' The bulk clear removes the 5 wagons: 18 - 5 = 13.
        Assert.Equal(0D, Ui(Function() F.frmSyaryoHensei.nud貨車Ｃ編成.Value))
        Assert.Equal(13, pubintワーク列車車両編成数)

        ' Cancel closes the editor and returns to the first screen. The run may be "kick" or
        ' already "on".
        Ui(Sub() F.frmSyaryoHensei.cmdキャンセル.PerformClick())
        Assert.False(Ui(Function() F.frmSyaryoHensei.Visible))
        Assert.Contains(pubstrTSW_列車運行, {"kick", "on"})
        Assert.Equal("1st", pubstrＳＷ車両編成画面)
        Assert.Empty(Errors)
    End Sub

    <Fact>
    Public Sub Dragging_MovesTheRemotePanelAndTheTrainStrip_ByTheMousesTravel()
        App.Start()
        Ui(Sub()
               Dim rc As frmRemoCon = F.frmRemoCon
               Dim tr As frmTrain = F.frmTrain
               Dim pt As Point = rc.Location
               ' A drag from (10,10) to (30,25) moves the panel by (+20,+15).
               Mouse(rc.picリモコン上, "Down", 10, 10)
               Mouse(rc.picリモコン上, "Move", 30, 25)
               Assert.Equal(New Point(pt.X + 20, pt.Y + 15), rc.Location)
               Mouse(rc.lbl列車速度, "Down", 5, 5)
               ' A drag from (5,5) to (0,15) adds (-5,+10), giving (+15,+25) in all.
               Mouse(rc.lbl列車速度, "Move", 0, 15)
               Assert.Equal(New Point(pt.X + 15, pt.Y + 25), rc.Location)
               Mouse(rc.panバードアイ, "Down", 40, 8)
               ' This drag adds 5 px on X only. Up stores the new X in pubint指令パネルＸ, which index
               ' 61 of the settings file then holds.
               Mouse(rc.panバードアイ, "Move", 45, 8)
               Mouse(rc.panバードアイ, "Up", 45, 8)
               Assert.Equal(New Point(pt.X + 20, pt.Y + 25), rc.Location)
               Assert.Equal(pt.X + 20, pubint指令パネルＸ)

               Dim intTop As Integer = tr.Top
               Mouse(tr.picレールセット, "Down", 100, 4)
               ' Only the vertical travel moves the strip: (100,4) to (130,-6) raises it by 10,
               ' and the 30 px on X is ignored.
               Mouse(tr.picレールセット, "Move", 130, -6)
               Assert.Equal(intTop - 10, tr.Top)
               Mouse(tr.pic隧道出口機関車正面, "Down", 7, 7)
               ' A 10 px drag down on the other picture brings the strip back to its first Top.
               Mouse(tr.pic隧道出口機関車正面, "Move", 7, 17)
               Assert.Equal(intTop, tr.Top)
           End Sub)
        Assert.Equal(CStr(pubint指令パネルＸ), Settings()(61))
        Assert.Empty(Errors)
    End Sub

End Class
