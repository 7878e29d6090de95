''' <summary>
''' Floating window that controls background music: on load it fills the shared per-track tables,
''' and its buttons drive playback by changing the shared state string pubstrBgm処理状態 and calling
''' W700 or W710 with the current track number pubintBgm歌曲番号. Pause and resume work as a pair:
''' pausing adds the elapsed whole seconds to the played time and derives the remaining time, and
''' the play button resumes only when the state is ⑤再生休止. The color options recolor the first text
''' box, and dragging that box moves the whole form, whose position is saved when the mouse is
''' released.
''' </summary>
Public Class frmBGM

    ''' <summary>
    ''' Holds rtbBGM00 through rtbBGM30 in order, so index n lines up with track n in publngBgmTime
    ''' and pubstrBgmGr; it stays Nothing until Load runs.
    ''' </summary>
    Public rtbBGM() As RichTextBox

    ' The cursors are built once and reused; the icons are kept so their handles stay valid.
    Private ico手ぱー As Icon
    Private ico手ぐー As Icon
    Private cur手ぱー As Cursor
    Private cur手ぐー As Cursor

    Public Sub New()
        InitializeComponent()
        ' MouseDown is wired here rather than with Handles; without it the drag origin in
        ' pubpoi_MousePoint would never be recorded and MouseMove would move the form by a stale
        ' offset.
        AddHandler rtbBGM00.MouseDown, AddressOf rtbBGM00_MouseDown
    End Sub

    Private Sub frmBGM_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim intWidth As Integer

        rtbBGM = New RichTextBox() {rtbBGM00, rtbBGM01, rtbBGM02, rtbBGM03, rtbBGM04, rtbBGM05,
                                     rtbBGM06, rtbBGM07, rtbBGM08, rtbBGM09, rtbBGM10, rtbBGM11,
                                     rtbBGM12, rtbBGM13, rtbBGM14, rtbBGM15, rtbBGM16, rtbBGM17,
                                     rtbBGM18, rtbBGM19, rtbBGM20, rtbBGM21, rtbBGM22, rtbBGM23,
                                     rtbBGM24, rtbBGM25, rtbBGM26, rtbBGM27, rtbBGM28, rtbBGM29, rtbBGM30}

        ' Offset subtracted from every track length; at 0, track 4 lasts 104 * 1000 - 0 = 104000.
        Dim B歌補正時間 As Integer
        B歌補正時間 = 0

        ' Index 0 is a blank entry, and the play button refuses track numbers of 0 or less, so
        ' real tracks start at 1.
        publngBgmTime(0) = 0
        pubstrBgmGr(0) = ""

        ' Each entry pairs a length in milliseconds, which cmd休止 uses to compute the remaining
        ' time, with a three-letter group code.
        publngBgmTime(1) = 46 * 1000 - B歌補正時間 : pubstrBgmGr(1) = "utu"
        publngBgmTime(2) = 44 * 1000 - B歌補正時間 : pubstrBgmGr(2) = "kei"
        publngBgmTime(3) = 65 * 1000 - B歌補正時間 : pubstrBgmGr(3) = "kei"
        publngBgmTime(4) = 104 * 1000 - B歌補正時間 : pubstrBgmGr(4) = "jyo"
        publngBgmTime(5) = 70 * 1000 - B歌補正時間 : pubstrBgmGr(5) = "kei"
        publngBgmTime(6) = 121 * 1000 - B歌補正時間 : pubstrBgmGr(6) = "jyo"
        publngBgmTime(7) = 43 * 1000 - B歌補正時間 : pubstrBgmGr(7) = "kis"
        publngBgmTime(8) = 65 * 1000 - B歌補正時間 : pubstrBgmGr(8) = "kis"
        publngBgmTime(9) = 125 * 1000 - B歌補正時間 : pubstrBgmGr(9) = "utu"
        publngBgmTime(10) = 43 * 1000 - B歌補正時間 : pubstrBgmGr(10) = "joj"
        publngBgmTime(11) = 121 * 1000 - B歌補正時間 : pubstrBgmGr(11) = "jyo"
        publngBgmTime(12) = 34 * 1000 - B歌補正時間 : pubstrBgmGr(12) = "kei"
        publngBgmTime(13) = 91 * 1000 - B歌補正時間 : pubstrBgmGr(13) = "kei"
        publngBgmTime(14) = 70 * 1000 - B歌補正時間 : pubstrBgmGr(14) = "kis"
        publngBgmTime(15) = 46 * 1000 - B歌補正時間 : pubstrBgmGr(15) = "kis"
        publngBgmTime(16) = 90 * 1000 - B歌補正時間 : pubstrBgmGr(16) = "joj"
        publngBgmTime(17) = 84 * 1000 - B歌補正時間 : pubstrBgmGr(17) = "joj"
        publngBgmTime(18) = 46 * 1000 - B歌補正時間 : pubstrBgmGr(18) = "sik"
        publngBgmTime(19) = 84 * 1000 - B歌補正時間 : pubstrBgmGr(19) = "sik"
        publngBgmTime(20) = 84 * 1000 - B歌補正時間 : pubstrBgmGr(20) = "sik"
        publngBgmTime(21) = 84 * 1000 - B歌補正時間 : pubstrBgmGr(21) = "utu"
        publngBgmTime(22) = 88 * 1000 - B歌補正時間 : pubstrBgmGr(22) = "utu"
        publngBgmTime(23) = 85 * 1000 - B歌補正時間 : pubstrBgmGr(23) = "joj"
        publngBgmTime(24) = 70 * 1000 - B歌補正時間 : pubstrBgmGr(24) = "kei"
        publngBgmTime(25) = 43 * 1000 - B歌補正時間 : pubstrBgmGr(25) = "sik"
        publngBgmTime(26) = 70 * 1000 - B歌補正時間 : pubstrBgmGr(26) = "sik"
        publngBgmTime(27) = 49 * 1000 - B歌補正時間 : pubstrBgmGr(27) = "kis"
        publngBgmTime(28) = 51 * 1000 - B歌補正時間 : pubstrBgmGr(28) = "joj"
        publngBgmTime(29) = 104 * 1000 - B歌補正時間 : pubstrBgmGr(29) = "joj"
        publngBgmTime(30) = 70 * 1000 - B歌補正時間 : pubstrBgmGr(30) = "joj"

        If pubintＢＧＭ再生 = 0 Then WindowState = FormWindowState.Minimized
        Top = -1
        Left = -1
        Width = 2
        Height = 2

        intWidth = Width

    End Sub

    Private Sub cmd再生_Click(sender As System.Object, e As System.EventArgs) Handles cmd再生.Click

        ' Only a paused track is resumed here, and only this path re-enables the timer on
        ' frmRemoCon; in any other state the button hands the current track to W700 instead.
        If pubstrBgm処理状態 = "⑤再生休止" Then
            W710_ＭＣＩオペレーション("resume_bgm_sound")
            pubstrBgm処理状態 = "⑥再生再開"
            frmRemoCon.timBgm再生.Enabled = True
        Else
            ' A track number of 0 or less means nothing is selected, so nothing is started.
            If pubintBgm歌曲番号 <= 0 Then Exit Sub
            W700_ＢＧＭ再生歌曲決定処理(pubintBgm歌曲番号)
        End If

    End Sub

    Private Sub cmd休止_Click(sender As System.Object, e As System.EventArgs) Handles cmd休止.Click

        ' Pausing only happens while playing (④再生実行), so a second press does not add the same
        ' interval twice.
        If pubstrBgm処理状態 = "④再生実行" Then
            W710_ＭＣＩオペレーション("pause_bgm_sound")
            pubstrBgm再生休止時刻 = Now
            ' DateDiff with "s" counts whole seconds, so played time grows in steps of 1000;
            ' started at 10:00:00 and paused at 10:00:30 with 0 already played gives 30000, and
            ' track 4's remaining time becomes 104000 - 30000 = 74000.
            publngBgm再生済時間 = publngBgm再生済時間 + DateDiff("s", pubstrBgm再生開始時刻, pubstrBgm再生休止時刻) * 1000
            publngBgm再生残時間 = publngBgmTime(pubintBgm歌曲番号) - publngBgm再生済時間
            pubstrBgm処理状態 = "⑤再生休止"
        End If

    End Sub

    ''' <summary>
    ''' Both skip buttons pass the same current track number to W700; only the state string (⑧前曲再生
    ''' or ⑧次曲再生) tells them apart, so it must be set before the call, and the played time is reset
    ''' so a later pause measures from zero.
    ''' </summary>
    Private Sub cmd曲戻し_Click(sender As System.Object, e As System.EventArgs) Handles cmd曲戻し.Click

        pubstrBgm処理状態 = "⑧前曲再生"
        publngBgm再生済時間 = 0
        W700_ＢＧＭ再生歌曲決定処理(pubintBgm歌曲番号)

    End Sub

    ''' <summary>
    ''' Same sequence as cmd曲戻し_Click, differing only in the state string.
    ''' </summary>
    Private Sub cmd曲送り_Click(sender As System.Object, e As System.EventArgs) Handles cmd曲送り.Click

        pubstrBgm処理状態 = "⑧次曲再生"
        publngBgm再生済時間 = 0
        W700_ＢＧＭ再生歌曲決定処理(pubintBgm歌曲番号)

    End Sub

    ''' <summary>
    ''' Closing only minimizes the form, so its controls and shared state stay in place.
    ''' </summary>
    Private Sub cmd閉じる_Click(sender As System.Object, e As System.EventArgs) Handles cmd閉じる.Click

        WindowState = FormWindowState.Minimized

    End Sub

    ''' <summary>
    ''' Each color option recolors only rtbBGM00; the other boxes in rtbBGM keep their colors.
    ''' </summary>
    Private Sub opt白_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles opt白.CheckedChanged

        rtbBGM00.ForeColor = Color.Black
        rtbBGM00.BackColor = Color.White

    End Sub

    Private Sub opt赤_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles opt赤.CheckedChanged

        rtbBGM00.ForeColor = Color.Maroon
        rtbBGM00.BackColor = Color.LightSalmon

    End Sub

    Private Sub opt橙_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles opt橙.CheckedChanged

        rtbBGM00.ForeColor = Color.SaddleBrown
        rtbBGM00.BackColor = Color.MistyRose

    End Sub

    Private Sub opt黄_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles opt黄.CheckedChanged

        rtbBGM00.ForeColor = Color.Olive
        rtbBGM00.BackColor = Color.LemonChiffon

    End Sub

    Private Sub opt緑_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles opt緑.CheckedChanged

        rtbBGM00.ForeColor = Color.Green
        rtbBGM00.BackColor = Color.LightGreen

    End Sub

    Private Sub opt青_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles opt青.CheckedChanged

        rtbBGM00.ForeColor = Color.Teal
        rtbBGM00.BackColor = Color.LightCyan

    End Sub

    Private Sub opt藍_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles opt藍.CheckedChanged

        rtbBGM00.ForeColor = Color.Navy
        rtbBGM00.BackColor = Color.DeepSkyBlue

    End Sub

    Private Sub opt紫_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles opt紫.CheckedChanged

        rtbBGM00.ForeColor = Color.Purple
        rtbBGM00.BackColor = Color.Plum

    End Sub

    Private Sub rtbBGM00_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Stored in rtbBGM00 client coordinates as the point MouseMove measures the drag from.
        pubpoi_MousePoint = New Point(e.X, e.Y)
    End Sub

    Private Sub rtbBGM00_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rtbBGM00.MouseMove

        ' Each cursor is created on the first move that needs it.
        If cur手ぱー Is Nothing Then
            ico手ぱー = My.Resources.手ぱー03
            cur手ぱー = New Cursor(ico手ぱー.Handle)
        End If
        Cursor.Current = cur手ぱー
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            If cur手ぐー Is Nothing Then
                ico手ぐー = My.Resources.手ぐー03
                cur手ぐー = New Cursor(ico手ぐー.Handle)
            End If
            Cursor.Current = cur手ぐー
            ' Moves the form by the pointer's offset from the press point: pressed at (10,5) and
            ' now at (14,8) shifts the form by (4,3); since the box moves with the form, the
            ' pointer lands back near the press point after each step.
            Me.Location = New Point((Me.Location.X + e.X - pubpoi_MousePoint.X), (Me.Location.Y + e.Y - pubpoi_MousePoint.Y))
        End If

    End Sub

    ''' <summary>
    ''' Saves the form's position as the lyric position and writes the settings through W920 on
    ''' every release, even one without a drag.
    ''' </summary>
    Private Sub rtbBGM00_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rtbBGM00.MouseUp

        pubintBgm歌詞Ｘ = Me.Left
        pubintBgm歌詞Ｙ = Me.Top
        Call W920_設定ファイル出力処理()

    End Sub

End Class
