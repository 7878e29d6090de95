' Positions the bird's-eye view pictures on frmRemoCon for the current panorama scene. It reads
' shared public state: the road side, the run mode, the scene number and sub-number, and the
' bird's-eye scale ratio. Placement on the front or back road, and of the platforms, happens only
' in run mode 3. The tunnel mountain is placed in every mode. Each step only assigns Left, reading
' Width at most, so the routine can be rerun whenever the scene changes.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module modLocomo70

    ''' <summary>
    ''' A road side other than the two literal strings leaves the road pictures as they are.
    ''' </summary>
    Public Sub W620_バードアイ施設表示処理()
        'バードアイ施設表示処理を行います。
        '道路設定や走行方法に応じ、施設の表示を行います。

        '表通り、裏通りの道路表示を設定
        Select Case pubstr道路設定位置
            Case "表通り"
                ' Run mode values outside 0 to 3 also change nothing here.
                If pubint走行方法 = 0 Or pubint走行方法 = 1 Or pubint走行方法 = 2 Then
                    '片図-車両,複雑-車両,駅-車両の時何もしない。
                ElseIf pubint走行方法 = 3 Then
                    '区間走行の時
                    Select Case pubint全景場面番目 * 10 + pubint全景場面子番
                        Case 13
                            '＊寺院（下の建物への入口）
                            frmRemoCon.pic表斜行左口.Left = 0
                        Case 23 To 43
                            '＊寺院（下の建物への入口）
                            frmRemoCon.pic裏斜行左口.Left = 100
                        Case 53
                            '＊寺院（もっと下の建物への入口）
                            frmRemoCon.pic表斜行右口.Left = 0
                        Case 63 To 71
                            '＊寺院（もっと下の建物から戻る入口）
                            frmRemoCon.pic表斜行右口.Left = 100
                            '商店の出入り口
                            frmRemoCon.pic表通り.Left = 0
                        Case 72
                            '建物の地下道の出口
                            frmRemoCon.pic表地下道左口.Left = 0
                            frmRemoCon.pic表通り.Left = 0
                        Case 73 To 83
                            '建物の地下道の出口
                            frmRemoCon.pic表地下道左口.Left = 100
                            frmRemoCon.pic表通り.Left = 100
                        Case 93
                            '横断歩道
                            frmRemoCon.pic表地下道右口.Left = frmRemoCon.pic表通り.Width - frmRemoCon.pic表地下道右口.Width
                            frmRemoCon.pic表通り.Left = 0
                        Case 103 To 133
                            '横断歩道
                            frmRemoCon.pic表地下道右口.Left = 100
                            frmRemoCon.pic表通り.Left = 0
                    End Select
                End If
            Case "裏通り"
                If pubint走行方法 = 0 Or pubint走行方法 = 1 Or pubint走行方法 = 2 Then
                    '片図-車両,複雑-車両,駅-車両の時何もしない。
                ElseIf pubint走行方法 = 3 Then
                    '区間走行の時
                    Select Case pubint全景場面番目 * 10 + pubint全景場面子番
                        Case 13
                            '斜行路線（区間）
                            frmRemoCon.pic裏斜行左口.Left = 0
                        Case 23 To 43
                            '斜行路線からの出口
                            frmRemoCon.pic表斜行左口.Left = 100
                        Case 53
                            '＊寺院（もっと下の建物へ入る入口）
                            frmRemoCon.pic裏斜行右口.Left = 0
                        ' Keys 63 and 71 are handled separately here, unlike the front road's
                        ' single range. Key 63 moves the right diagonal exit to 100 and the
                        ' crossing to 0, and key 71 moves the crossing back to 100.
                        Case 63
                            frmRemoCon.pic裏斜行右口.Left = 100
                            frmRemoCon.pic裏道路線路交差右.Left = 0
                        Case 71
                            frmRemoCon.pic裏道路線路交差右.Left = 100
                        Case 72
                        Case 73 To 83
                        Case 93
                            '横断歩道
                            frmRemoCon.pic裏地下道右口.Left = frmRemoCon.pic裏通り.Width - frmRemoCon.pic表地下道右口.Width
                            frmRemoCon.pic裏通り.Left = 0
                        Case 103 To 133
                            '横断歩道
                            frmRemoCon.pic裏地下道右口.Left = 100
                            frmRemoCon.pic裏通り.Left = 0
                    End Select
                End If
        End Select

        If pubint走行方法 = 3 Then
            'ホームの位置を調整する
            Select Case pubint全景場面番目 * 10 + pubint全景場面子番
                ' The offset scales with the bird's-eye ratio. With a ratio of 0.5, Left is -150
                ' at key 71 and +150 at key 73, and platform 2 copies platform 1.
                Case 71
                    frmRemoCon.picホーム１.Left = pubsinバードアイ縮尺率 * -300!
                    frmRemoCon.picホーム２.Left = frmRemoCon.picホーム１.Left
                Case 72
                    frmRemoCon.picホーム１.Left = -1
                    frmRemoCon.picホーム２.Left = -1
                Case 73
                    frmRemoCon.picホーム１.Left = pubsinバードアイ縮尺率 * 300!
                    frmRemoCon.picホーム２.Left = frmRemoCon.picホーム１.Left
                ' Every other key in mode 3 sets both platforms to 100.
                Case Else
                    frmRemoCon.picホーム１.Left = 100
                    frmRemoCon.picホーム２.Left = 100
            End Select
        End If

        '山の横の長さを修正する
        Select Case pubint全景場面番目
            Case 10
                frmRemoCon.pic隧道山.Left = -110
            Case 11
                frmRemoCon.pic隧道山.Left = -20
            Case 12
                frmRemoCon.pic隧道山.Left = 70
            Case Else
                frmRemoCon.pic隧道山.Left = 100
        End Select
    End Sub
End Module
