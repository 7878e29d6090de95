''' <summary>
''' Creates the settings file with defaults when none exists, then reads it back through W910.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub P110_WritesDefaultsWhenNoSettingsFile_AndW910ReadsThemBack()
        Dim strFile As String = Application.StartupPath & pubstr設定Ｆ名
        If File.Exists(strFile) Then File.Delete(strFile)
        pubintスクリーン幅 = 1920

        P110_設定ファイル初期処理()

        Assert.True(File.Exists(strFile))
        Assert.Equal(78, File.ReadAllLines(strFile).Length)
        ' Overwrites these values first, so the asserted ones can only come from the file.
        pubint機関車Ａ編成数 = 9 : pubint指令パネルＸ = 0 : pubint走行方法 = 0 : pubstrBgm曲Gr = ""
        W910_設定ファイル入力処理()
        Assert.Equal(1, pubint機関車Ａ編成数)
        Assert.Equal(1300, pubint指令パネルＸ)
        Assert.Equal(3, pubint走行方法)
        Assert.Equal(5.0F, pubsin運行速度)
        Assert.Equal("kis", pubstrBgm曲Gr)
        Assert.Equal(6, pubintBgm歌曲番号)
    End Sub

End Class
