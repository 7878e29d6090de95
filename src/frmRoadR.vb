''' <summary>
''' Lays out a full-screen-width, 85-pixel-high strip of right-hand car pictures and moves them on a
''' timer. It places the strip below frmTrain and gathers the designer picture boxes into indexable
''' arrays. Each tick steps cars 1 to pubint車走行車Ｍａｘ rightward and keeps each car behind the one
''' before it. In some scenes a car is also shifted down in proportion to how far it has gone past
''' an underpass mouth on frmRoadL. The Load handler must run before the timer, because the tick
''' reads the arrays it fills.
''' </summary>
Public Class frmRoadR
    Public pic車右() As PictureBox '車
    Public pic原本車右() As PictureBox '原本の絵 

    '********************************************************************************
    'フォームロード
    '********************************************************************************
    Private Sub frmRoadR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The strip sits a fixed offset below the train form's top and starts at the screen's left
        ' edge.
        Me.Top = frmTrain.Top + pubint道路位置_315
        Me.Left = 0
        ReDim Preserve pic車右(0 To 15)
        pic車右(0) = pic車右00
        pic車右(1) = pic車右01
        pic車右(2) = pic車右02
        pic車右(3) = pic車右03
        pic車右(4) = pic車右04
        pic車右(5) = pic車右05
        pic車右(6) = pic車右06
        pic車右(7) = pic車右07
        pic車右(8) = pic車右08
        pic車右(9) = pic車右09
        pic車右(10) = pic車右10
        pic車右(11) = pic車右11
        pic車右(12) = pic車右12
        pic車右(13) = pic車右13
        pic車右(14) = pic車右14
        pic車右(15) = pic車右15

        ReDim Preserve pic原本車右(0 To 20)
        pic原本車右(0) = pic原本車右00
        pic原本車右(1) = pic原本車右01
        pic原本車右(2) = pic原本車右02
        pic原本車右(3) = pic原本車右03
        pic原本車右(4) = pic原本車右04
        pic原本車右(5) = pic原本車右05
        pic原本車右(6) = pic原本車右06
        pic原本車右(7) = pic原本車右07
        pic原本車右(8) = pic原本車右08
        pic原本車右(9) = pic原本車右09
        pic原本車右(10) = pic原本車右10
        pic原本車右(11) = pic原本車右11
        pic原本車右(12) = pic原本車右12
        pic原本車右(13) = pic原本車右13
        pic原本車右(14) = pic原本車右14
        pic原本車右(15) = pic原本車右15
        pic原本車右(16) = pic原本車右16
        pic原本車右(17) = pic原本車右17
        pic原本車右(18) = pic原本車右18
        pic原本車右(19) = pic原本車右19
        pic原本車右(20) = pic原本車右20

        Me.Width = pubintスクリーン幅
        Me.Height = 85
        ' White pixels become see-through, so only the cars show over whatever lies behind the
        ' strip.
        Me.TransparencyKey = Color.White
    End Sub
    Private Sub tim車右運行_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim車右運行.Tick
        ' A "kick" request is acknowledged here by switching the flag to "on".
        If pubstrTSW_自動車運行 = "kick" Then
            pubstrTSW_自動車運行 = "on"
        End If

        Dim i車 As Integer '車のカウンタ
        Dim i新No As Integer '車の新No
        Dim i縮み量 As Integer
        Dim i車幅 As Integer
        Dim i車左 As Integer
        Dim i車右 As Integer
        Dim i車上 As Integer
        Dim i車右止自動 As Integer '信号停止位置

        i車左 = frmRoadL.pic車地下道右口.Left - 1200
        i車右 = frmRoadL.pic車地下道右口.Left
        i車上 = frmRoadL.pic車地下道左口.Left
        i車右止自動 = frmRoadL.pic車地下道左口.Left + 1200
        i車幅 = pic車右(1).Height
        ' Since i車右止自動 is i車上 + 1200, this is car height / 1200; a 24-pixel car gives 0.02 pixels
        ' of drop per pixel of travel.
        Dim i相対台数 As Single = i車幅 / (i車右止自動 - i車上)

        '車----------------
        pic車右(0).Left = frmRoadL.pic車地下道右口.Left
        '-------------------------------------------
        '車を左右方向に進める処理
        For i車 = 1 To pubint車走行車Ｍａｘ
            Select Case i車
                Case 1
                    pic車右(i車).Left = pic車右(i車).Left + pubint車右速度(i車)
                Case Else
                    ' If this car's right end plus the minimum gap would reach the car ahead
                    ' (index i車 - 1), it slows to the minimum speed. Car 1 always uses its own
                    ' speed.
                    If pic車右(i車).Left + pic車右(i車).Width + pubint車最低車間距離 > pic車右(i車 - 1).Left Then
                        pic車右(i車).Left = pic車右(i車).Left + pubint車最低速度
                    Else
                        pic車右(i車).Left = pic車右(i車).Left + pubint車右速度(i車)
                    End If
            End Select
            ' These running modes keep every car on its base row with no drop.
            If pubint走行方法 = 0 Or pubint走行方法 = 1 Or pubint走行方法 = 2 Then
                i新No = 0
            ElseIf pubint全景場面番目 = 5 Or pubint全景場面番目 = 9 Then
                If pic車右(i車).Left + pic車右(i車).Width > i車左 Then
                    ' The drop is the overlap past i車左; 600 pixels of overlap at ratio 0.02 gives
                    ' a drop of 12.
                    i縮み量 = pic車右(i車).Left + pic車右(i車).Width - i車左
                    i新No = CInt(i相対台数 * i縮み量)
                Else
                    i新No = 0
                End If
            ElseIf pubint全景場面番目 = 1 Or pubint全景場面番目 = 7 And pubint全景場面子番 = 2 Then
                If pic車右(i車).Left < i車右止自動 + pic車右(i車).Width Then
                    i縮み量 = i車右止自動 - pic車右(i車).Left + pic車右(i車).Width
                    i新No = CInt(i相対台数 * i縮み量)
                Else
                    i新No = 0
                End If
            Else
                i新No = 0
            End If
            ' For any other road setting, Top is left where it was.
            Select Case pubstr道路設定位置
                Case "表通り"
                    pic車右(i車).Top = CInt(i新No + 8.499999999999998)
                Case "裏通り"
                    pic車右(i車).Top = CInt(i新No + 34.0)
            End Select
        Next

    End Sub
End Class
