Public Class frmLayerPeoplesFar
    ''' <summary>
    ''' Six walker picture boxes filled at load; the tick handler moves only index 0.
    ''' </summary>
    Public picWalkMan() As PictureBox
    Private Sub frmLayerPeoples_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        picWalkMan = New PictureBox() {Me.picWalkMan00, Me.picWalkMan01, Me.picWalkMan02, _
                                        Me.picWalkMan03, Me.picWalkMan04, Me.picWalkMan05}
        Me.Width = pubintスクリーン幅
        Me.Height = pubintフォーム高_400
        Dim FC1 As Integer
        For FC1 = 0 To 5
            ' Parks every walker at the same storage X until the timer moves one.
            picWalkMan(FC1).Left = pubint歩行者収納位置_M30
        Next FC1
        ' White pixels become see-through, so only the figures show over the windows behind.
        Me.TransparencyKey = Color.White
    End Sub

    Private Sub tim駅舎歩行_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim駅舎歩行.Tick

        ' Pixels moved per tick depend on the walking character code, e.g. "B" moves 3 px each
        ' tick.
        Dim int歩幅 As Integer = 0
        Select Case pubstr駅舎歩行キャラ
            Case "A", "C", "E"
                int歩幅 = 4
            Case "B", "D", "F"
                int歩幅 = 3
            Case "G", "H"
                int歩幅 = 1
            Case Else
                int歩幅 = 2
        End Select

        Select Case pubstr歩行方向
            Case "右向"
                ' Walk frame cycles 1 to 5; after frame 5 it wraps back to 1.
                pubint駅舎歩み番目 += 1
                If pubint駅舎歩み番目 > 5 Then pubint駅舎歩み番目 = 1

                ' The walker steps until Left reaches the arrival X, so the last step can
                ' overshoot it by up to one step width.
                If picWalkMan(0).Left < pubint歩行到着X Then

                    W440_キャラクターデータ選択(pubstr駅舎歩行キャラ, "右", 0, picWalkMan(0).Image, pubint駅舎歩み番目)
                    picWalkMan(0).Left += int歩幅

                Else
                    ' On arrival the walker is parked first, then the timer stops, then W730 runs.
                    picWalkMan(0).Left = pubint歩行者収納位置_M30

                    Me.tim駅舎歩行.Enabled = False

                    Call W730_乗降客処理("駅舎歩行")
                End If
            Case "左向"
                pubint駅舎歩み番目 += 1
                If pubint駅舎歩み番目 > 5 Then pubint駅舎歩み番目 = 1

                If picWalkMan(0).Left > pubint歩行到着X Then

                    W440_キャラクターデータ選択(pubstr駅舎歩行キャラ, "左", 0, picWalkMan(0).Image, pubint駅舎歩み番目)
                    picWalkMan(0).Left -= int歩幅

                Else
                    picWalkMan(0).Left = pubint歩行者収納位置_M30
                    ' The timer stops and W730 runs only when the storage X is at or left of the
                    ' arrival X.
                    If picWalkMan(0).Left <= pubint歩行到着X Then
                        Me.tim駅舎歩行.Enabled = False

                        Call W730_乗降客処理("駅舎歩行")
                    End If
                End If
        End Select

    End Sub
End Class
