' Switches the program's animation and sound timers between running, paused and stopped, with one
' routine per timer group, each taking the command word "on", "pause" or "off". Every routine sets
' Enabled on the timer or timers of a form and records a matching state word ("kick", "pause" or
' "off") in a shared public string variable. Pause and off both disable the timer and differ only
' in the recorded word. In W810 to W870 an unrecognised word raises an error box tagged with the
' routine's code and falls back to the stopped state.
Option Strict Off
Option Explicit On
Partial Module modLocomo70

    '************************************************************************************
    '* 関数名　: W810_列車運行タイマー制御
    '* 機能　　: タイマー起動を制御する
    '* 返り値　: なし
    '* 機能説明: Format - W810 off/pause/on
    '*           off - タイマー停止にする
    '*           pause - タイマー一時停止にする
    '*           on - タイマー起動にする
    '* 備考    : Microsoft Knowledge Base
    '* 　　    : http://support.microsoft.com/kb/119480/ja
    '************************************************************************************
    Sub W810_列車運行タイマー制御(ByVal strParm As String)
        ' The command is matched against three fixed words; "on" is recorded as "kick" rather than
        ' "on", so code reading the shared flag must compare against "kick" to see a running
        ' timer.
        Select Case strParm
            Case "on"
                ' Enabling the train form's timer starts its Tick events firing at whatever
                ' Interval the form gives it.
                frmTrain.tim列車走行.Enabled = True
                pubstrTSW_列車運行 = "kick"
            ' Pause and off both only set Enabled to False, so the timer behaves the same either
            ' way; the flag value is the only thing that tells a pause from a full stop.
            Case "pause"
                frmTrain.tim列車走行.Enabled = False
                pubstrTSW_列車運行 = "pause"
            Case "off"
                frmTrain.tim列車走行.Enabled = False
                pubstrTSW_列車運行 = "off"
            ' Any other word, such as an empty string or a misspelt command, shows an information
            ' box naming the routine and then forces the stopped state, so a bad argument never
            ' leaves the timer running.
            Case Else
                MsgBox("W810-Error", MsgBoxStyle.Information, "Locomo70")
                frmTrain.tim列車走行.Enabled = False
                pubstrTSW_列車運行 = "off"
        End Select
    End Sub

    '************************************************************************************
    '* 関数名　: W820_列車走行音タイマー制御
    '* 機能　　: タイマー起動を制御する
    '* 返り値　: なし
    '* 機能説明: Format - W820 off/pause/on
    '*           off - タイマー停止にする
    '*           pause - タイマー一時停止にする
    '*           on - タイマー起動にする
    '* 備考    : Microsoft Knowledge Base
    '* 　　    : http://support.microsoft.com/kb/119480/ja
    '************************************************************************************
    Sub W820_列車走行音タイマー制御(ByVal strParm As String)
        ' Same three-way switch as W810, applied to the running-sound effect timer on the
        ' remote-control form and its own state flag.
        Select Case strParm
            Case "on"
                frmRemoCon.tim走行効果音.Enabled = True
                pubstrTSW_列車走行音 = "kick"
            Case "pause"
                frmRemoCon.tim走行効果音.Enabled = False
                pubstrTSW_列車走行音 = "pause"
            Case "off"
                frmRemoCon.tim走行効果音.Enabled = False
                pubstrTSW_列車走行音 = "off"
            ' An unknown word reports "W820-Error" and leaves the sound timer stopped with its
            ' flag at "off".
            Case Else
                MsgBox("W820-Error", MsgBoxStyle.Information, "Locomo70")
                frmRemoCon.tim走行効果音.Enabled = False
                pubstrTSW_列車走行音 = "off"
        End Select
    End Sub

    '************************************************************************************
    '* 関数名　: W830_列車鉄橋音タイマー制御
    '* 機能　　: タイマー起動を制御する
    '* 返り値　: なし
    '* 機能説明: Format - W830 off/pause/on
    '*           off - タイマー停止にする
    '*           pause - タイマー一時停止にする
    '*           on - タイマー起動にする
    '* 備考    : Microsoft Knowledge Base
    '* 　　    : http://support.microsoft.com/kb/119480/ja
    '************************************************************************************
    Sub W830_列車鉄橋音タイマー制御(ByVal strParm As String)
        ' Same switch for the bridge-sound effect timer on the remote-control form, kept in its
        ' own flag so bridge sound can be paused independently of running sound.
        Select Case strParm
            Case "on"
                frmRemoCon.tim鉄橋効果音.Enabled = True
                pubstrTSW_列車鉄橋音 = "kick"
            Case "pause"
                frmRemoCon.tim鉄橋効果音.Enabled = False
                pubstrTSW_列車鉄橋音 = "pause"
            Case "off"
                frmRemoCon.tim鉄橋効果音.Enabled = False
                pubstrTSW_列車鉄橋音 = "off"
            ' Fallback path: report the routine code, disable the timer and record "off".
            Case Else
                MsgBox("W830-Error", MsgBoxStyle.Information, "Locomo70")
                frmRemoCon.tim鉄橋効果音.Enabled = False
                pubstrTSW_列車鉄橋音 = "off"
        End Select
    End Sub

    '************************************************************************************
    '* 関数名　: W840_列車踏切音タイマー制御
    '* 機能　　: タイマー起動を制御する
    '* 返り値　: なし
    '* 機能説明: Format - W840 off/pause/on
    '*           off - タイマー停止にする
    '*           pause - タイマー一時停止にする
    '*           on - タイマー起動にする
    '* 備考    : Microsoft Knowledge Base
    '* 　　    : http://support.microsoft.com/kb/119480/ja
    '************************************************************************************
    Sub W840_列車踏切音タイマー制御(ByVal strParm As String)
        ' Same switch for the level-crossing sound timer on the remote-control form.
        Select Case strParm
            Case "on"
                frmRemoCon.tim踏切効果音.Enabled = True
                pubstrTSW_列車踏切音 = "kick"
            Case "pause"
                frmRemoCon.tim踏切効果音.Enabled = False
                pubstrTSW_列車踏切音 = "pause"
            Case "off"
                frmRemoCon.tim踏切効果音.Enabled = False
                pubstrTSW_列車踏切音 = "off"
            ' Fallback path: report the routine code, disable the timer and record "off".
            Case Else
                MsgBox("W840-Error", MsgBoxStyle.Information, "Locomo70")
                frmRemoCon.tim踏切効果音.Enabled = False
                pubstrTSW_列車踏切音 = "off"
        End Select
    End Sub

    '************************************************************************************
    '* 関数名　: W850_自動車運行タイマー制御
    '* 機能　　: タイマー起動を制御する
    '* 返り値　: なし
    '* 機能説明: Format - W850 off/pause/on
    '*           off - タイマー停止にする
    '*           pause - タイマー一時停止にする
    '*           on - タイマー起動にする
    '* 備考    : Microsoft Knowledge Base
    '* 　　    : http://support.microsoft.com/kb/119480/ja
    '************************************************************************************
    Sub W850_自動車運行タイマー制御(ByVal strParm As String)
        ' Road traffic uses two timers on two separate forms; every branch switches both together,
        ' so right-hand and left-hand cars always share one state and one flag.
        Select Case strParm
            Case "on"
                frmRoadR.tim車右運行.Enabled = True
                frmRoadL.tim車左運行.Enabled = True
                pubstrTSW_自動車運行 = "kick"
            Case "pause"
                frmRoadR.tim車右運行.Enabled = False
                frmRoadL.tim車左運行.Enabled = False
                pubstrTSW_自動車運行 = "pause"
            Case "off"
                frmRoadR.tim車右運行.Enabled = False
                frmRoadL.tim車左運行.Enabled = False
                pubstrTSW_自動車運行 = "off"
            ' Even on an unknown word both road timers are disabled, keeping the pair in step.
            Case Else
                MsgBox("W850-Error", MsgBoxStyle.Information, "Locomo70")
                frmRoadR.tim車右運行.Enabled = False
                frmRoadL.tim車左運行.Enabled = False
                pubstrTSW_自動車運行 = "off"
        End Select
    End Sub

    '************************************************************************************
    '* 関数名　: W870_Msg一行処理タイマー制御
    '* 機能　　: タイマー起動を制御する
    '* 返り値　: なし
    '* 機能説明: Format - W870 off/pause/on
    '*           off - タイマー停止にする
    '*           pause - タイマー一時停止にする
    '*           on - タイマー起動にする
    '* 備考    : Microsoft Knowledge Base
    '* 　　    : http://support.microsoft.com/kb/119480/ja
    '************************************************************************************
    Sub W870_Msg一行処理タイマー制御(ByVal strParm As String)
        ' Same switch for the message line-processing timer on the remote-control form.
        Select Case strParm
            Case "on"
                frmRemoCon.timMsg一行処理.Enabled = True
                pubstrTSW_Msg一行処理 = "kick"
            Case "pause"
                frmRemoCon.timMsg一行処理.Enabled = False
                pubstrTSW_Msg一行処理 = "pause"
            Case "off"
                frmRemoCon.timMsg一行処理.Enabled = False
                pubstrTSW_Msg一行処理 = "off"
            ' Fallback path: report the routine code, disable the timer and record "off".
            Case Else
                MsgBox("W870-Error", MsgBoxStyle.Information, "Locomo70")
                frmRemoCon.timMsg一行処理.Enabled = False
                pubstrTSW_Msg一行処理 = "off"
        End Select
    End Sub

    ''' <summary>
    ''' Unlike the routines above, only "on" and "pause" are matched here; for any other word no
    ''' branch runs, so the speedometer timer and its flag keep their current values and no message
    ''' box appears.
    ''' </summary>
    Sub W880_速度計タイマー制御(ByVal strParm As String)
        Select Case strParm
            Case "on"
                frmRemoCon.tim速度計.Enabled = True
                pubstrTSW_列車速度計 = "kick"
            ' Pausing disables the speedometer timer and records "pause" in the speedometer flag.
            Case "pause"
                frmRemoCon.tim速度計.Enabled = False
                pubstrTSW_列車速度計 = "pause"
        End Select
    End Sub
End Module
