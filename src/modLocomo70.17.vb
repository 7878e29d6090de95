' Drives the program's sound through MCI command strings and calls Focus on picture and panel
' controls across many forms in a set sequence. W710_ＭＣＩオペレーション takes an operation keyword and
' sends the matching mciSendString commands: it opens or closes the running-effect and BGM
' aliases, plays, pauses, resumes or stops the current BGM track, reads the mode of the current
' running effect and sets BGM volume. It works on shared public state (track number, paused
' position, remaining play time, current effect name, volume factor) that other code sets
' beforehand, and an alias must be opened before play, status or close can act on it.
' W720_コントロールフォーカス処理 varies where road and boat controls fall in its sequence by road position,
' scene number and travel direction.
Partial Module modLocomo70

    ''' <summary>
    ''' Dispatches on the keyword with one Select Case; a keyword matching no Case sends no command
    ''' and changes nothing.
    ''' </summary>
    Public Sub W710_ＭＣＩオペレーション(strＭＣＩオペ As String)
        Dim i As Integer
        Dim strBuf As String = New String(Chr(0), 255) 'Mciオペレーション文字列
        ' Alias suffix for a BGM track, always "m" plus two digits for numbers 1 to 99, so 7
        ' becomes "m07" and 12 becomes "m12"; the alias is "sound" plus this suffix.
        Dim strBgm楽曲名 As String = "" 'ＢＧＭの対象楽曲番号
        Dim strDeviceMode As String
        Dim strOpe As String
        Dim strFee As String

        Select Case strＭＣＩオペ
            Case "open_run_sound"
                '走行音 alias の設定
                mciSendString("open """ & Application.StartupPath & "\SJ.wav"" alias sound走行蒸気", Nothing, 0, 0)
                mciSendString("open """ & Application.StartupPath & "\SDLX.wav"" alias sound走行電低", Nothing, 0, 0)
                mciSendString("open """ & Application.StartupPath & "\SDM5.wav"" alias sound走行電中", Nothing, 0, 0)
                mciSendString("open """ & Application.StartupPath & "\SDH3.wav"" alias sound走行電高", Nothing, 0, 0)
                mciSendString("open """ & Application.StartupPath & "\SSL.wav"" alias sound走行新低", Nothing, 0, 0)
                mciSendString("open """ & Application.StartupPath & "\SSM.wav"" alias sound走行新中", Nothing, 0, 0)
                mciSendString("open """ & Application.StartupPath & "\SSH.wav"" alias sound走行新高", Nothing, 0, 0)
                mciSendString("open """ & Application.StartupPath & "\SL.wav"" alias sound走行リニ", Nothing, 0, 0)
                mciSendString("open """ & Application.StartupPath & "\TKH.wav"" alias sound鉄橋標準", Nothing, 0, 0)
                mciSendString("open """ & Application.StartupPath & "\TKS.wav"" alias sound鉄橋新幹", Nothing, 0, 0)
                mciSendString("open """ & Application.StartupPath & "\FM.wav"" alias sound踏切警鐘", Nothing, 0, 0)

            Case "open_bgm_sound"
                ' BGMの alias の設定
                For i = 1 To 30

                    ' Str gives a leading space for positive numbers, hence Trim: for i = 5, Str
                    ' gives " 5", Trim gives "5", and the suffix is "m05", opening m05.mid as
                    ' alias soundm05.
                    If i < 10 Then
                        strBgm楽曲名 = "m0" & Trim(Str(i))
                    Else
                        strBgm楽曲名 = "m" & Trim(Str(i))
                    End If
                    ' "type sequencer" opens each MIDI file with the sequencer device, so m01 to
                    ' m30 all need to exist beside the executable for every track to be playable.
                    mciSendString("open """ & Application.StartupPath & "\" & strBgm楽曲名 & ".mid"" type sequencer alias sound" & strBgm楽曲名, Nothing, 0, 0)
                Next i

            Case "play_bgm_sound"   'BGM再生
                If pubintBgm歌曲番号 < 10 Then
                    strBgm楽曲名 = "m0" & Trim(Str(pubintBgm歌曲番号))
                Else
                    strBgm楽曲名 = "m" & Trim(Str(pubintBgm歌曲番号))
                End If
                ' "from 0" always restarts the track at its beginning, unlike the resume case.
                mciSendString("play sound" & strBgm楽曲名 & " from 0", "", 0, 0)

                ' The play interval is looked up per track in publngBgmTime and the elapsed-play
                ' counter is reset, so timing restarts with the track.
                publngBgmInterval = publngBgmTime(pubintBgm歌曲番号)
                '再生済時間の初期設定
                publngBgm再生済時間 = 0

                ' The play button is hidden and the pause button shown and enabled; the pause case
                ' swaps them back.
                frmBGM.cmd再生.Visible = False
                frmBGM.cmd休止.Visible = True
                frmBGM.cmd休止.Enabled = True

            Case "pause_bgm_sound"    ' BGMの再生一時休止
                ' MCI writes its reply into this preallocated 255-character buffer, and Len passes
                ' its capacity.
                strDeviceMode = New String(Chr(0), 255)          'Mciオペレーション文字列

                If pubintBgm歌曲番号 < 10 Then
                    strBgm楽曲名 = "m0" & Trim(Str(pubintBgm歌曲番号))
                Else
                    strBgm楽曲名 = "m" & Trim(Str(pubintBgm歌曲番号))
                End If

                ' Stopping before the position query means the stored position is the point where
                ' playback actually halted.
                mciSendString("stop sound" & strBgm楽曲名, "", 0, 0)
                mciSendString("status  sound" & strBgm楽曲名 & " position", strDeviceMode, Len(strDeviceMode), 0) '再生休止位置を取得
                ' The reply is kept as returned and is later appended to the resume case's play
                ' command.
                pubstr再生休止位置 = strDeviceMode

                frmBGM.cmd再生.Visible = True
                frmBGM.cmd休止.Visible = False
                frmBGM.cmd再生.Enabled = True

            Case "resume_bgm_sound" 'BGMの再生再開
                If pubintBgm歌曲番号 < 10 Then
                    strBgm楽曲名 = "m0" & Trim(Str(pubintBgm歌曲番号))
                Else
                    strBgm楽曲名 = "m" & Trim(Str(pubintBgm歌曲番号))
                End If

                ' Resumes from the saved position rather than from 0, so pause_bgm_sound must have
                ' run first for this track.
                mciSendString("play sound" & strBgm楽曲名 & " from " & pubstr再生休止位置, "", 0, 0)

                ' BGMの再生中処理時間間隔は再生残時間とする
                Select Case pubstrBgm曲Gr
                    Case "kob"  '神戸高速
                        publngBgmInterval = CStr(publngBgm再生残時間)
                    Case Else   '阿波池田＆八幡＆東京の再生側線
                        publngBgmInterval = publngBgm再生残時間
                End Select

                frmBGM.cmd再生.Visible = False
                frmBGM.cmd休止.Visible = True
                frmBGM.cmd休止.Enabled = True

            Case "stop_run_sound"   '走行音停止（車内アナウンスは停止しない）

                ' Stops only the alias tied to the current effect name; each steam speed variant
                ' stops two aliases, the matching electric-speed one and the steam one, and a name
                ' with no Case stops nothing. The bridge and crossing aliases are never stopped
                ' here.
                Select Case pubstr再生中走行効果音
                    Case "走行蒸気"
                        mciSendString("stop sound走行蒸気", "", 0, 0)
                    Case "走行蒸気低速"
                        mciSendString("stop sound走行電低", "", 0, 0)
                        mciSendString("stop sound走行蒸気", "", 0, 0)
                    Case "走行蒸気中速"
                        mciSendString("stop sound走行電中", "", 0, 0)
                        mciSendString("stop sound走行蒸気", "", 0, 0)
                    Case "走行蒸気高速"
                        mciSendString("stop sound走行電高", "", 0, 0)
                        mciSendString("stop sound走行蒸気", "", 0, 0)
                    Case "走行低速"
                        mciSendString("stop sound走行電低", "", 0, 0)
                    Case "走行中速"
                        mciSendString("stop sound走行電中", "", 0, 0)
                    Case "走行高速"
                        mciSendString("stop sound走行電高", "", 0, 0)
                    Case "走行新低"
                        mciSendString("stop sound走行新低", "", 0, 0)
                    Case "走行新中"
                        mciSendString("stop sound走行新中", "", 0, 0)
                    Case "走行新高"
                        mciSendString("stop sound走行新高", "", 0, 0)
                    Case "走行リニ"
                        mciSendString("stop sound走行リニ", "", 0, 0)
                End Select

            Case "stop_bgm_sound"
                If pubintBgm歌曲番号 < 10 Then
                    strBgm楽曲名 = "m0" & Trim(Str(pubintBgm歌曲番号))
                Else
                    strBgm楽曲名 = "m" & Trim(Str(pubintBgm歌曲番号))
                End If
                ' Stops only the current track; its alias stays open until close_bgm_sound.
                mciSendString("stop sound" & strBgm楽曲名, "", 0, 0)

            Case "close_run_sound"  '走行音ク　lose

                ' Closes the same eleven aliases opened in open_run_sound.
                mciSendString("close sound走行蒸気", "", 0, 0)
                mciSendString("close sound走行電低", "", 0, 0)
                mciSendString("close sound走行電中", "", 0, 0)
                mciSendString("close sound走行電高", "", 0, 0)
                mciSendString("close sound走行新低", "", 0, 0)
                mciSendString("close sound走行新中", "", 0, 0)
                mciSendString("close sound走行新高", "", 0, 0)
                mciSendString("close sound走行リニ", "", 0, 0)
                mciSendString("close sound鉄橋標準", "", 0, 0)
                mciSendString("close sound鉄橋新幹", "", 0, 0)
                mciSendString("close sound踏切警鐘", "", 0, 0)
            Case "close_bgm_sound"  'ＢＧＭのクローズ
                ' Builds the same thirty suffixes as the open loop so every BGM alias is released.
                For i = 1 To 30
                    If i < 10 Then
                        strBgm楽曲名 = "m0" & Trim(Str(i))
                    Else
                        strBgm楽曲名 = "m" & Trim(Str(i))
                    End If

                    mciSendString("close sound" & strBgm楽曲名, "", 0, 0)
                Next i
            Case "status_run_sound" '走行効果音の再生状態をパブリック変数に取得
                strDeviceMode = New String(Chr(0), 255)
                ' The steam speed variants share the electric-speed aliases with the plain speed
                ' names, so their mode is read from that alias and not the steam one.
                Select Case pubstr再生中走行効果音
                    Case "走行蒸気"
                        mciSendString("status sound走行蒸気 mode", strDeviceMode, Len(strDeviceMode), 0)
                    Case "走行蒸気低速", "走行低速"
                        mciSendString("status sound走行電低 mode", strDeviceMode, Len(strDeviceMode), 0)
                    Case "走行蒸気中速", "走行中速"
                        mciSendString("status sound走行電中 mode", strDeviceMode, Len(strDeviceMode), 0)
                    Case "走行蒸気高速", "走行高速"
                        mciSendString("status sound走行電高 mode", strDeviceMode, Len(strDeviceMode), 0)
                    Case "走行新低"
                        mciSendString("status sound走行新低 mode", strDeviceMode, Len(strDeviceMode), 0)
                    Case "走行新中"
                        mciSendString("status sound走行新中 mode", strDeviceMode, Len(strDeviceMode), 0)
                    Case "走行新高"
                        mciSendString("status sound走行新高 mode", strDeviceMode, Len(strDeviceMode), 0)
                    Case "走行リニ"
                        mciSendString("status sound走行リニ mode", strDeviceMode, Len(strDeviceMode), 0)
                End Select
                ' Trailing NUL padding is stripped so only MCI's mode word remains; if the effect
                ' name matches no Case, no command is sent and the buffer holds only padding.
                pubstr効果音再生状態 = Replace(strDeviceMode, Chr(0), "")
            Case "set_audio_volume"
                ' The volume factor is sent as text in the setaudio command and applies only to
                ' the current track's alias.
                strFee = CStr(pubint音量係数.ToString)
                If pubintBgm歌曲番号 < 10 Then
                    strBgm楽曲名 = "m0" & Trim(Str(pubintBgm歌曲番号))
                Else
                    strBgm楽曲名 = "m" & Trim(Str(pubintBgm歌曲番号))
                End If
                mciSendString("setaudio sound" & strBgm楽曲名 & " Volume to " & strFee, "", 0, 0)
        End Select
    End Sub

    ''' <summary>
    ''' Calls Focus on controls of many forms one after another; the road controls come either first
    ''' or late depending on the road position, and in scene 3 the boats get an extra descending
    ''' pass early or late depending on direction.
    ''' </summary>
    Public Sub W720_コントロールフォーカス処理()
        Dim i As Integer

        Select Case pubstr道路設定位置
            Case "裏通り"
                frmRoadR.pic車右01.Focus()
                frmRoadL.pic車左01.Focus()
        End Select

        ' For each of boats 1 to 6, the upper, lower and wake pictures are focused in that order.
        For i = 1 To 6
            frmBoat.pic走行号艇上(i).Focus()
            frmBoat.pic走行号艇下(i).Focus()
            frmBoat.pic走行航跡(i).Focus()
        Next

        '全景場面３ 大阪港の船舶走行が右から左へのときは表示順序を逆転する
        Select Case pubint全景場面番目
            Case 3      '大阪港
                Select Case pubstr走行方向
                    Case "左" 'クルーザーの走行方向は右から左とする
                        ' Runs after the ascending pass, walking the indices from 6 down to 0.
                        For i = 6 To 0 Step -1
                            frmBoat.pic走行号艇上(i).Focus()
                            frmBoat.pic走行号艇下(i).Focus()
                            frmBoat.pic走行航跡(i).Focus()
                        Next
                End Select
        End Select

        frmSmoke.pic排煙01.Focus()
        frmSmoke.pic排煙02.Focus()
        frmSmoke.pic排煙02.Focus()

        '画像オブジェクトの位置を綜セット
        frmTrain.picＳＬポッポ.Focus()

        frmTrain.pic鉄橋Ａ左.Focus()
        frmTrain.pic鉄橋Ａ海面00.Focus()
        frmTrain.pic鉄橋Ａ海面01.Focus()
        frmTrain.pic鉄橋Ａ海面02.Focus()
        frmTrain.pic鉄橋Ａ海面03.Focus()
        frmTrain.pic鉄橋Ａ海面04.Focus()
        frmTrain.pic鉄橋Ａ海面05.Focus()

        frmSteam.pic排気01.Focus()
        frmSteam.pic排気02.Focus()
        frmSteam.pic排気03.Focus()

        frmTekkyoWakuA.pan鉄橋保護枠A.Focus()
        frmTekkyoWakuD.pan鉄橋保護枠D.Focus()

        frmSyaryoku.pan車輛区.Focus()

        '架線柱の位置セット
        frmKasentyuC1.pic架線柱c1.Focus()
        frmKasentyuC2.pic架線柱c2.Focus()
        frmKasentyuS1.pic架線柱s1.Focus()
        frmKasentyuS2.pic架線柱s2.Focus()

        ' The 表通り case focuses the road cars here, after the overhead line poles, instead of at
        ' the start as 裏通り does.
        Select Case pubstr道路設定位置
            Case "表通り"
                frmRoadR.pic車右01.Focus()
                frmRoadL.pic車左01.Focus()
        End Select

        ' Six far walkers, indices 0 to 5.
        For i = 0 To 5
            frmLayerPeoplesFar.picWalkMan(i).Focus()
        Next

        frmLayerStation.pan駅舎阿波池田３.Focus()
        frmLayerStation.pan駅舎直方２.Focus()
        frmLayerStation.pan駅舎東京２.Focus()
        frmLayerStation.pan駅舎美瑛２.Focus()
        frmLayerStation.pan駅舎門司港３.Focus()
        frmLayerStation.pan駅舎田舎２.Focus()

        ' Eleven near standing figures, indices 0 to 10.
        For i = 0 To 10
            frmLayerPeoplesNear.picStandMan(i).Focus()
        Next

        frmFigure.picBusStop.Focus()
        frmFigure.picPost.Focus()
        frmFigure.picTelephoneBoxA.Focus()
        frmFigure.picTelephoneBoxB.Focus()

        ' Complements the earlier scene 3 block: "左" does nothing here because its descending pass
        ' already ran, and every other direction gets the descending pass at the end.
        Select Case pubint全景場面番目
            Case 3      '大阪港
                Select Case pubstr走行方向
                    Case "左"
                    Case Else
                        For i = 6 To 0 Step -1
                            frmBoat.pic走行号艇上(i).Focus()
                            frmBoat.pic走行号艇下(i).Focus()
                            frmBoat.pic走行航跡(i).Focus()
                        Next
                End Select
        End Select
    End Sub
End Module
