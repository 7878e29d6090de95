Public Class frmRoadL
    ''' <summary>
    ''' Holds the 16 car boxes pic車左00 to pic車左15; the tick loop moves entries 1 to pubint車走行車Ｍａｘ
    ''' and treats entry i-1 as the car ahead of entry i.
    ''' </summary>
    Public pic車左() As PictureBox
    Public pic原本車左() As PictureBox
    Private Sub frmRoadL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Top = frmTrain.Top + pubint道路位置_315
        Me.Left = 0
        ' The array order matters: the tick loop spaces each car against the previous element.
        pic車左 = {pic車左00, pic車左01, pic車左02, pic車左03, pic車左04, pic車左05, pic車左06, pic車左07, pic車左08, pic車左09, pic車左10, pic車左11, pic車左12, pic車左13, pic車左14, pic車左15}
        pic原本車左 = {pic原本車左00, pic原本車左01, pic原本車左02, pic原本車左03, pic原本車左04, pic原本車左05, pic原本車左06, pic原本車左07, pic原本車左08, pic原本車左09, pic原本車左10, pic原本車左11, pic原本車左12, pic原本車左13, pic原本車左14, pic原本車左15, pic原本車左16, pic原本車左17, pic原本車左18, pic原本車左19, pic原本車左20}
        Me.Width = pubintスクリーン幅
        Me.Height = 85
        Me.TransparencyKey = Color.White
    End Sub

    Private Sub tim車左運行_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim車左運行.Tick
        ' A "kick" value is turned into "on" on the first tick that sees it.
        If pubstrTSW_自動車運行 = "kick" Then pubstrTSW_自動車運行 = "on"
        Dim i, height2, start0, start1, start2, width2, 変換xx As Integer
        'ｓTart0=0で閾値位置0でｓtartから1200大きい位置、はスクリーン幅
        start0 = pic車地下道左口.Width + 1200
        start1 = pic車地下道左口.Width
        'ｓTart02=pic地下遠景右口.Left で閾値の長さは pic地下遠景右口.Leftー1200
        width2 = pic車地下道右口.Left
        start2 = pic車地下道右口.Left - 1200
        Dim height0 As Integer, grad As Single
        height0 = pic車左(1).Height
        ' Sink per pixel across the 1200-pixel ramp: with height0 = 40, grad = 40 / 1200.
        grad = height0 / (start0 - start1)

        For i = 1 To pubint車走行車Ｍａｘ
            Select Case i
                Case 1
                    ' Car 1 leads, so it always moves at its own speed.
                    pic車左(i).Left = pic車左(i).Left - pubint車左速度(i)
                Case Else
                    ' Closer than the minimum gap behind the car ahead, a car drops to the minimum
                    ' speed.
                    If pic車左(i).Left < pic車左(i - 1).Left + pic車左(i - 1).Width + pubint車最低車間距離 Then
                        pic車左(i).Left = pic車左(i).Left - pubint車最低速度
                    Else
                        pic車左(i).Left = pic車左(i).Left - pubint車左速度(i)
                    End If
            End Select
            If pubint走行方法 = 0 Or pubint走行方法 = 1 Or pubint走行方法 = 2 Then
                height2 = 0
            Else
                If pubint全景場面番目 = 1 Or (pubint全景場面番目 = 7 And pubint全景場面子番 = 2) Then
                    If pic車左(i).Left < start0 Then
                        変換xx = pic車左(i).Left - start1
                        ' The car sinks as it nears the left mouth: with height0 = 40 and Left =
                        ' start1 + 600, height2 = 40 - 20 = 20, which reaches 40 at start1.
                        height2 = (height0 - grad * 変換xx)
                    Else
                        height2 = 0
                    End If
                ElseIf pubint全景場面番目 = 5 Or pubint全景場面番目 = 9 Then
                    If pic車左(i).Left > start2 Then
                        変換xx = pic車左(i).Left - start2
                        ' Past start2 the car sinks in proportion to its distance beyond start2.
                        height2 = (grad * 変換xx)
                    Else
                        height2 = 0
                    End If
                Else
                    height2 = 0
                End If
            End If
            Select Case pubstr道路設定位置
                    Case "表通り"
                        pic車左(i).Top = height2 + 0
                    Case "裏通り"
                        ' The Single sum is rounded when stored in the Integer Top.
                        pic車左(i).Top = height2 + 25.500000000000004
                    Case Else

            End Select
        Next
    End Sub
End Class
