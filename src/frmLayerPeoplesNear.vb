' Walks one figure back and forth in place, over a form that holds eleven picture boxes. Load
' collects the boxes into picStandMan, sizes the form and parks every box. Each tick then moves
' the box picked by pubstr駅舎散歩枠 one step and hands its Image and a frame number to
' W440_キャラクターデータ選択. The direction, turn points and frame count live in shared pub variables, so
' Load must run before the timer ticks.
Option Explicit On

Public Class frmLayerPeoplesNear

    Public picStandMan() As PictureBox

    Private Sub frmLayerPeoplesNear_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' ReDim to 10 gives indexes 0 to 10, eleven slots, which matches the loop below.
        ReDim picStandMan(10)
        picStandMan(0) = picStandMan00
        picStandMan(1) = picStandMan01
        picStandMan(2) = picStandMan02
        picStandMan(3) = picStandMan03
        picStandMan(4) = picStandMan04
        picStandMan(5) = picStandMan05
        picStandMan(6) = picStandMan06
        picStandMan(7) = picStandMan07
        picStandMan(8) = picStandMan08
        picStandMan(9) = picStandMan09
        picStandMan(10) = picStandMan10

        'フォーム幅
        Me.Width = pubintスクリーン幅
        Me.Height = pubintフォーム高_400

        '初期位置へピクチャーを移動　☆
        Dim i As Integer
        For i = 0 To 10
            ' Every box starts at the same parking X, and the tick later moves only the selected
            ' one.
            picStandMan(i).Left = pubint歩行者収納位置_M30
        Next i
        '背景色　透き通るため　
        Me.TransparencyKey = System.Drawing.Color.White

    End Sub

    '駅舎散歩先頭にはpicStandMan01がくる.
    Private Sub tim駅舎散歩_Tick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles tim駅舎散歩.Tick

        '等速で進む時は「0」に。　加速するには「1」にする。
        Dim 定速XY As Integer = 0
        Dim i As Integer

        'X座標操作
        'ｷｬﾗｸﾀｰ歩行速度   
        Select Case pubstr駅舎散歩キャラ
            ' Every branch sets 1, so the figure always moves one pixel per tick, whatever the
            ' character.
            Case "A", "C", "E"
                定速XY = 1
            Case "B", "D", "F"
                定速XY = 1
            Case "G", "H"
                定速XY = 1
            Case Else
                定速XY = 1
        End Select

        'X座標操作　
        Select Case pubstr散歩方向
            Case "右向"
                ' At the turn the target moves 30 pixels back. If Left reaches 200, the new target
                ' is 170, so the figure paces over a 30-pixel span.
                If picStandMan(pubstr駅舎散歩枠).Left >= pubint散歩到着X Then
                    '折り返し
                    pubint散歩出発X = picStandMan(pubstr駅舎散歩枠).Left
                    pubint散歩位置X = pubint散歩出発X
                    pubint散歩到着X = pubint散歩出発X - 30
                    pubstr散歩方向 = "左向"
                Else
                    '歩行者動作
                    pubint散歩歩み番目 = pubint散歩歩み番目 + 1
                    ' The frame number cycles 1 to 5 and is shared by both directions.
                    If pubint散歩歩み番目 > 5 Then pubint散歩歩み番目 = 1
                    Call W440_キャラクターデータ選択(pubstr駅舎散歩キャラ, "右", 0, _
                           picStandMan(pubstr駅舎散歩枠).Image, pubint散歩歩み番目)
                    picStandMan(pubstr駅舎散歩枠).Left = picStandMan(pubstr駅舎散歩枠).Left + 定速XY
                End If
            Case "左向"
                If picStandMan(pubstr駅舎散歩枠).Left <= pubint散歩到着X Then
                    '折り返し
                    pubint散歩出発X = picStandMan(pubstr駅舎散歩枠).Left
                    pubint散歩位置X = pubint散歩出発X
                    pubint散歩到着X = pubint散歩出発X + 30
                    pubstr散歩方向 = "右向"
                Else
                    '歩行者動作
                    pubint散歩歩み番目 = pubint散歩歩み番目 + 1
                    If pubint散歩歩み番目 > 5 Then pubint散歩歩み番目 = 1

                    Call W440_キャラクターデータ選択(pubstr駅舎散歩キャラ, "左", 0, _
                           picStandMan(pubstr駅舎散歩枠).Image, pubint散歩歩み番目)
                    picStandMan(pubstr駅舎散歩枠).Left = picStandMan(pubstr駅舎散歩枠).Left - 定速XY
                End If
        End Select

    End Sub

End Class
