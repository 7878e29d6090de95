' Prepares a train's display and sounds from shared module state. It works out the front image
' shown at the tunnel exit, records door and seat positions car by car in shared arrays, places
' the track or ballast and the signals for the chosen running mode before restarting the run
' timer, and plays short or long horn sounds. Every routine branches on pubint車両編成タイプ. W632 builds
' up pubint現在車両連結長, pubint乗降口番目 and pubint乗降口_Max across calls, so it must be called for each car
' group in coupling order.
Option Strict Off
Option Explicit On

Partial Module modLocomo70
    '=======================================================
    '関数・処理の管理番号規則
    'W000は「wait_state」等待機状態
    '   定数宣言は属する処理番号の空いている番号を付与
    'Wx000はメイン処理
    'Wx100,Wx200,Wx300,Wx400,Wx500,Wx600,Wx700,Wx800はサブ処理
    '=======================================================

    Sub W631_機関車種類と正面編集()
        ' Holds the length of the assembled type string, from 0 up to 15 when all five groups have
        ' a count of 3.
        Dim int文字数 As Integer
        Dim strCMS_機関車種類 As String

        ' Starts from empty so the concatenation below never carries letters over from an earlier
        ' call.
        strCMS_機関車種類 = ""  'strCMS_機関車種類初期化

        '01.車両別機関車種類と正面表示
        Select Case pubint車両編成タイプ
            ' Builds one letter per locomotive, grouped in the fixed order A, B, C, D, E. A count
            ' of 1 to 3 adds that many letters, and any other count adds nothing for that group.
            ' Example: A=1, B=0, C=2 gives "ACC".
            Case 1  '蒸気機関車
                Select Case pubint機関車Ａ編成数
                    Case 1
                        strCMS_機関車種類 = "A"
                    Case 2
                        strCMS_機関車種類 = "AA"
                    Case 3
                        strCMS_機関車種類 = "AAA"
                End Select  '1列目編成機関車種類

                Select Case pubint機関車Ｂ編成数
                    Case 1
                        strCMS_機関車種類 = strCMS_機関車種類 + "B"
                    Case 2
                        strCMS_機関車種類 = strCMS_機関車種類 + "BB"
                    Case 3
                        strCMS_機関車種類 = strCMS_機関車種類 + "BBB"
                End Select  '２列目編成機関車種類

                Select Case pubint機関車Ｃ編成数
                    Case 1
                        strCMS_機関車種類 = strCMS_機関車種類 + "C"
                    Case 2
                        strCMS_機関車種類 = strCMS_機関車種類 + "CC"
                    Case 3
                        strCMS_機関車種類 = strCMS_機関車種類 + "CCC"
                End Select  '３列目編成機関車種類

                Select Case pubint機関車Ｄ編成数
                    Case 1
                        strCMS_機関車種類 = strCMS_機関車種類 + "D"
                    Case 2
                        strCMS_機関車種類 = strCMS_機関車種類 + "DD"
                    Case 3
                        strCMS_機関車種類 = strCMS_機関車種類 + "DDD"
                End Select  '４列目編成機関車種類

                Select Case pubint機関車Ｅ編成数
                    Case 1
                        strCMS_機関車種類 = strCMS_機関車種類 + "E"
                    Case 2
                        strCMS_機関車種類 = strCMS_機関車種類 + "EE"
                    Case 3
                        strCMS_機関車種類 = strCMS_機関車種類 + "EEE"
                End Select  '５列目編成機関車種類

                ' Each character is copied into pubstr機関車種類 starting at index 1, but only the
                ' first one chooses the front image. So the first non-empty group wins: with A=0
                ' and B=2 the string is "BB" and the 英国型 picture is used. If the string is empty,
                ' the loop does not run and the image keeps its earlier value.
                int文字数 = Len(strCMS_機関車種類)
                For I = 1 To int文字数
                    pubstr機関車種類(I) = Mid(strCMS_機関車種類, I, 1)
                    If I = 1 Then   '1列目機関車種類
                        Select Case pubstr機関車種類(1)
                            Case "A"
                                frmTrain.pic隧道出口機関車正面.Image = frmTrain.pic機関車正面_Ｃ６２.Image
                            Case "B"
                                frmTrain.pic隧道出口機関車正面.Image = frmTrain.pic機関車正面_英国型.Image
                            Case "C"
                                frmTrain.pic隧道出口機関車正面.Image = frmTrain.pic機関車正面_米国型.Image
                            Case "D"
                                frmTrain.pic隧道出口機関車正面.Image = frmTrain.pic機関車正面_内燃.Image
                            Case "E"
                                frmTrain.pic隧道出口機関車正面.Image = frmTrain.pic機関車正面_電気.Image
                        End Select   '1列目機関車種類の機関車種類
                    End If  '1列目機関車種類
                Next I
            ' Other formation types use one fixed front picture each. A type outside 1 to 6 leaves
            ' the image unchanged.
            Case 2  '特急あそのの車両結果
                frmTrain.pic隧道出口機関車正面.Image = frmTrain.pic機関車正面_ゆふいんの森.Image
            Case 3  '東北新幹線「こだま」
                frmTrain.pic隧道出口機関車正面.Image = frmTrain.pic機関車正面_こだま.Image
            Case 4  '東北新幹線「はやぶさ」
                frmTrain.pic隧道出口機関車正面.Image = frmTrain.pic機関車正面_新幹線.Image
            Case 5  'リニアモーターカー
                frmTrain.pic隧道出口機関車正面.Image = frmTrain.pic機関車正面_リニア.Image
            Case 6  '保線車両
                frmTrain.pic隧道出口機関車正面.Image = frmTrain.pic機関車正面_保線車.Image
        End Select
    End Sub
    '=======================================================

    Public Sub W632_乗降口位置把握処理(str車両区分 As String, int車両長 As Integer, int車両数 As Integer)
        ' For each of int車両数 cars of kind str車両区分, records a front and a rear door position in
        ' pubint乗降口位置, with the matching seat targets in pubint着席予定位置_原本, and then advances the
        ' coupled length by int車両長. Nothing in this routine resets the shared counters.
        Dim int乗降口位置_加算処理 As Integer
        Dim int着席予定位置_加算処理 As Integer
        Dim int着席予定位置_減算処理 As Integer
        Dim int乗降口着席予定位置_開始 As Integer
        Dim int乗降口着席予定位置_終了 As Integer

        ' A count below 1 does nothing. The screen-width test is made only once on entry, so a
        ' multi-car call can carry the coupled length past the width.
        If int車両数 < 1 Then Exit Sub
        If pubint現在車両連結長 > pubintスクリーン幅 Then Exit Sub

        ' Each non-X car adds two entries, so from a count of 0 the limit of 10 stops the loop
        ' before a sixth car. Cars stopped this way add nothing to the coupled length.
        For I = 1 To int車両数

            '乗降口最大数設定
            If pubint乗降口_Max >= 10 Then Exit Sub

            ' Per formation type and car kind: 開始 is the front door's offset from the car's start
            ' and 加算処理 is added to it for the seat target. 終了 is the rear door's offset back from
            ' the car's end and 減算処理 is subtracted for its seat. Setting a pair to
            ' pubint歩行者収納位置_M30 stores that value as the door entry, because the test further down
            ' sends it to the Is <= branch. A kind not listed keeps whatever values the locals
            ' already hold in this call.
            Select Case pubint車両編成タイプ
                Case 1  '蒸気機関車
                    Select Case str車両区分
                        ' For the b-kinds: "bA" and "bC" put both doors at the storage value, "bB"
                        ' and "bE" put only the front door there, and "bD" puts only the rear door
                        ' there.
                        Case "bA"   '電車正面に乗客表示
                            int乗降口着席予定位置_開始 = pubint歩行者収納位置_M30
                            int着席予定位置_加算処理 = pubint歩行者収納位置_M30
                            int乗降口着席予定位置_終了 = pubint歩行者収納位置_M30
                            int着席予定位置_減算処理 = pubint歩行者収納位置_M30

                        Case "bB"   '右向き貨物後頭部全体と荷台部分
                            int乗降口着席予定位置_開始 = pubint歩行者収納位置_M30
                            int着席予定位置_加算処理 = pubint歩行者収納位置_M30
                            int乗降口着席予定位置_終了 = 30
                            int着席予定位置_減算処理 = 86

                        Case "bC"   '電車正面に乗客表示
                            int乗降口着席予定位置_開始 = pubint歩行者収納位置_M30
                            int着席予定位置_加算処理 = pubint歩行者収納位置_M30
                            int乗降口着席予定位置_終了 = pubint歩行者収納位置_M30
                            int着席予定位置_減算処理 = pubint歩行者収納位置_M30

                        Case "bD"   '右向き貨物後頭部全体と荷台部分
                            int乗降口着席予定位置_開始 = 10
                            int着席予定位置_加算処理 = 80
                            int乗降口着席予定位置_終了 = pubint歩行者収納位置_M30
                            int着席予定位置_減算処理 = pubint歩行者収納位置_M30

                        Case "bE"   '右向き貨物後頭部全体と荷台部分
                            int乗降口着席予定位置_開始 = pubint歩行者収納位置_M30
                            int着席予定位置_加算処理 = pubint歩行者収納位置_M30
                            int乗降口着席予定位置_終了 = 60
                            int着席予定位置_減算処理 = 96

                        ' Worked example for "A", assuming 39 and 56 exceed the storage value.
                        ' With coupled length 200 and car length 120, the front door is 200+39=239
                        ' and its seat is 239+71=310. The rear door is 200+120-56=264 and its seat
                        ' is 264-67=197. The coupled length then becomes 320.
                        Case "A"
                            int乗降口着席予定位置_開始 = 39
                            int着席予定位置_加算処理 = 71
                            int乗降口着席予定位置_終了 = 56
                            int着席予定位置_減算処理 = 67

                        Case "B"
                            int乗降口着席予定位置_開始 = 14
                            int着席予定位置_加算処理 = 71
                            int乗降口着席予定位置_終了 = 46
                            int着席予定位置_減算処理 = 73

                        Case "C"
                            int乗降口着席予定位置_開始 = 16
                            int着席予定位置_加算処理 = 69
                            int乗降口着席予定位置_終了 = 45
                            int着席予定位置_減算処理 = 68

                        Case "D"
                            int乗降口着席予定位置_開始 = 18
                            int着席予定位置_加算処理 = 64
                            int乗降口着席予定位置_終了 = 45
                            int着席予定位置_減算処理 = 70

                        Case "E"
                            int乗降口着席予定位置_開始 = 39
                            int着席予定位置_加算処理 = 76
                            int乗降口着席予定位置_終了 = 56
                            int着席予定位置_減算処理 = 59

                        Case "F"
                            int乗降口着席予定位置_開始 = 14
                            int着席予定位置_加算処理 = 76
                            int乗降口着席予定位置_終了 = 46
                            int着席予定位置_減算処理 = 63

                        Case "G"
                            int乗降口着席予定位置_開始 = 14
                            int着席予定位置_加算処理 = 82
                            int乗降口着席予定位置_終了 = pubint歩行者収納位置_M30
                            int着席予定位置_減算処理 = pubint歩行者収納位置_M30

                        Case "H"
                            int乗降口着席予定位置_開始 = 5
                            int着席予定位置_加算処理 = 51
                            int乗降口着席予定位置_終了 = 25
                            int着席予定位置_減算処理 = 50

                    End Select
                Case 2  '特急あそのの車両結果
                    Select Case str車両区分
                        Case "A"
                            int乗降口着席予定位置_開始 = pubint歩行者収納位置_M30
                            int着席予定位置_加算処理 = pubint歩行者収納位置_M30
                            int乗降口着席予定位置_終了 = 65
                            int着席予定位置_減算処理 = 116

                        Case "B"
                            int乗降口着席予定位置_開始 = 2
                            int着席予定位置_加算処理 = 82
                            int乗降口着席予定位置_終了 = pubint歩行者収納位置_M30
                            int着席予定位置_減算処理 = pubint歩行者収納位置_M30

                        Case "C"
                            int乗降口着席予定位置_開始 = pubint歩行者収納位置_M30
                            int着席予定位置_加算処理 = pubint歩行者収納位置_M30
                            int乗降口着席予定位置_終了 = 32
                            int着席予定位置_減算処理 = 120

                        Case "D"
                            int乗降口着席予定位置_開始 = 40
                            int着席予定位置_加算処理 = 113
                            int乗降口着席予定位置_終了 = pubint歩行者収納位置_M30
                            int着席予定位置_減算処理 = pubint歩行者収納位置_M30

                    End Select
                Case 3  '東北新幹線「こだま」
                    Select Case str車両区分
                        Case "A"
                            int乗降口着席予定位置_開始 = pubint歩行者収納位置_M30
                            int着席予定位置_加算処理 = pubint歩行者収納位置_M30
                            int乗降口着席予定位置_終了 = 70
                            int着席予定位置_減算処理 = 60

                        Case "B"
                            int乗降口着席予定位置_開始 = pubint歩行者収納位置_M30
                            int着席予定位置_加算処理 = pubint歩行者収納位置_M30
                            int乗降口着席予定位置_終了 = 71
                            int着席予定位置_減算処理 = 62

                        Case "C"
                            int乗降口着席予定位置_開始 = 224
                            int着席予定位置_加算処理 = 60
                            int乗降口着席予定位置_終了 = pubint歩行者収納位置_M30
                            int着席予定位置_減算処理 = pubint歩行者収納位置_M30

                        Case "D"
                            int乗降口着席予定位置_開始 = pubint歩行者収納位置_M30
                            int着席予定位置_加算処理 = pubint歩行者収納位置_M30
                            int乗降口着席予定位置_終了 = 81
                            int着席予定位置_減算処理 = 59

                        Case "E"
                            int乗降口着席予定位置_開始 = 51
                            int着席予定位置_加算処理 = 55
                            int乗降口着席予定位置_終了 = pubint歩行者収納位置_M30
                            int着席予定位置_減算処理 = pubint歩行者収納位置_M30

                    End Select
                Case 4  '東北新幹線「はやぶさ」
                    Select Case str車両区分
                        Case "A"
                            int乗降口着席予定位置_開始 = 99
                            int着席予定位置_加算処理 = 57
                            int乗降口着席予定位置_終了 = 85
                            int着席予定位置_減算処理 = 60

                        Case "B"
                            int乗降口着席予定位置_開始 = 7
                            int着席予定位置_加算処理 = 60
                            int乗降口着席予定位置_終了 = 78
                            int着席予定位置_減算処理 = 75

                        Case "C"
                            int乗降口着席予定位置_開始 = pubint歩行者収納位置_M30
                            int着席予定位置_加算処理 = pubint歩行者収納位置_M30
                            int乗降口着席予定位置_終了 = pubint歩行者収納位置_M30
                            int着席予定位置_減算処理 = pubint歩行者収納位置_M30

                        Case "D"
                            int乗降口着席予定位置_開始 = 7
                            int着席予定位置_加算処理 = 60
                            int乗降口着席予定位置_終了 = 26
                            int着席予定位置_減算処理 = 75

                        Case "E"
                            int乗降口着席予定位置_開始 = 67
                            int着席予定位置_加算処理 = 76
                            int乗降口着席予定位置_終了 = 116
                            int着席予定位置_減算処理 = 62

                    End Select
                Case 5  'リニアモーターカー
                    Select Case str車両区分
                        Case "A"
                            int乗降口着席予定位置_開始 = pubint歩行者収納位置_M30
                            int着席予定位置_加算処理 = pubint歩行者収納位置_M30
                            int乗降口着席予定位置_終了 = 31
                            int着席予定位置_減算処理 = 128

                        Case "B"
                            int乗降口着席予定位置_開始 = pubint歩行者収納位置_M30
                            int着席予定位置_加算処理 = pubint歩行者収納位置_M30
                            int乗降口着席予定位置_終了 = 30
                            int着席予定位置_減算処理 = 77

                        Case "C"
                            int乗降口着席予定位置_開始 = 7
                            int着席予定位置_加算処理 = 118
                            int乗降口着席予定位置_終了 = pubint歩行者収納位置_M30
                            int着席予定位置_減算処理 = pubint歩行者収納位置_M30

                    End Select

            End Select

            ' Kind "X" only takes up length: no doors are recorded and pubint乗降口番目 goes back to 0,
            ' so the next car overwrites the arrays from index 1. pubint乗降口_Max is not reset here
            ' and drops to 2 at the next car.
            If str車両区分 = "X" Then

                pubint現在車両連結長 = pubint現在車両連結長 + int車両長
                pubint乗降口番目 = 0

            Else
                ' Any non-X kind, even one with no real doors, marks a passenger car as present.
                pubstr客車連結有無 = "有"
                pubint乗降口番目 = pubint乗降口番目 + 1
                ' A value at or below the storage value is stored as is, together with its 加算処理,
                ' and is not offset by the coupled length. Only larger values become positions
                ' along the train.
                Select Case int乗降口着席予定位置_開始
                    Case Is <= pubint歩行者収納位置_M30
                        pubint乗降口位置(pubint乗降口番目) = int乗降口着席予定位置_開始
                        pubint着席予定位置_原本(pubint乗降口番目) = int着席予定位置_加算処理
                    Case Else
                        int乗降口位置_加算処理 = pubint現在車両連結長 + int乗降口着席予定位置_開始
                        pubint乗降口位置(pubint乗降口番目) = int乗降口位置_加算処理
                        pubint着席予定位置_原本(pubint乗降口番目) = pubint乗降口位置(pubint乗降口番目) + int着席予定位置_加算処理
                End Select

                ' Max follows the index after the rear door, so it always points at the last slot
                ' written for this train section.
                pubint乗降口番目 = pubint乗降口番目 + 1
                pubint乗降口_Max = pubint乗降口番目

                Select Case int乗降口着席予定位置_終了
                    Case Is <= pubint歩行者収納位置_M30
                        pubint乗降口位置(pubint乗降口番目) = int乗降口着席予定位置_終了
                        pubint着席予定位置_原本(pubint乗降口番目) = int着席予定位置_減算処理
                    Case Else
                        ' The rear door is measured back from the car's far end: coupled length
                        ' plus car length minus the offset.
                        int乗降口位置_加算処理 = pubint現在車両連結長 + int車両長 - int乗降口着席予定位置_終了
                        pubint乗降口位置(pubint乗降口番目) = int乗降口位置_加算処理
                        pubint着席予定位置_原本(pubint乗降口番目) = pubint乗降口位置(pubint乗降口番目) - int着席予定位置_減算処理
                End Select

                ' The length is advanced only after both doors are placed, because both positions
                ' are relative to this car's start.
                pubint現在車両連結長 = pubint現在車両連結長 + int車両長

            End If
        Next

    End Sub
    '=======================================================

    Sub W640_線路表示()

        '線路、通路を非表示位置へ移動
        frmTrain.picレールセット.Top = pubintフォーム収納位置_400
        ' Every track, ballast, embankment and path picture is parked at the storage Top first, so
        ' that after a mode change only the one chosen below stays visible.
        frmTrain.picバラストセット.Top = pubintフォーム収納位置_400
        frmTrain.pic盛土０.Top = pubintフォーム収納位置_400
        frmTrain.pic通路Ａ.Top = pubintフォーム収納位置_400
        frmTrain.pic通路Ｂ.Top = pubintフォーム収納位置_400
        frmTrain.pic通路Ｃ.Top = pubintフォーム収納位置_400

        '列車の線路高設定
        Select Case pubint走行方法

            ' Mode 0 puts the form at the top of the screen. pubint旧線路表示 remembers the last mode
            ' applied, so the form is moved and W530 is called only when the mode changes. Here
            ' the train top is also set only on a change, while the other modes set it on every
            ' call.
            Case 0  ' 通路 Ａ
                If pubint走行方法 <> pubint旧線路表示 Then
                    frmTrain.Top = 0
                    pubint列車上部位置 = pubintＳＬ位置_レール_290
                    Call W530_フォームＹ位置設定処理()
                    pubint旧線路表示 = pubint走行方法
                End If

                frmTrain.pic信号機_青.Top = pubint信号機位置_200
                frmTrain.pic信号機_黄.Top = pubint信号機位置_200
                frmTrain.pic信号機_赤.Top = pubint信号機位置_200

                ' The linear motor car (type 5) gets no rail picture in this mode.
                Select Case pubint車両編成タイプ
                    Case 5  'リニアモーターカー
                    Case Else
                        ' The rail sits directly under the train picture: its Top is the train top
                        ' plus the height of picＳＬポッポ.
                        frmTrain.picレールセット.Top = pubint列車上部位置 + frmTrain.picＳＬポッポ.Height
                End Select

            Case 1  ' 通路 B
                pubint列車上部位置 = pubintＳＬ位置_レール_290
                frmTrain.picレールセット.Top = pubint列車上部位置 + frmTrain.picＳＬポッポ.Height
                If pubint走行方法 <> pubint旧線路表示 Then
                    ' Aligns the form's bottom with the bottom of the working area, leaving out
                    ' the screen strip outside it. Example: screen 1080, working area 1040, form
                    ' 400 gives Top = 1080 - (400 + 40) = 640.
                    frmTrain.Top = pubintスクリーン高 - (frmTrain.Height + (pubintスクリーン高 - SystemInformation.WorkingArea.Height))
                    Call W530_フォームＹ位置設定処理()
                    pubint旧線路表示 = pubint走行方法
                End If
                frmTrain.pic信号機_青.Top = pubint信号機位置_200
                frmTrain.pic信号機_黄.Top = pubint信号機位置_200
                frmTrain.pic信号機_赤.Top = pubint信号機位置_200

            ' Mode 2 shows the ballast picture instead of the rail, with its own train-top value.
            Case 2  ' 通路 C
                pubint列車上部位置 = pubintＳＬ位置_バラスト_285
                frmTrain.picバラストセット.Top = pubint列車上部位置 + frmTrain.picＳＬポッポ.Height
                If pubint走行方法 <> pubint旧線路表示 Then
                    frmTrain.Top = pubintスクリーン高 - (frmTrain.Height + (pubintスクリーン高 - SystemInformation.WorkingArea.Height))
                    Call W530_フォームＹ位置設定処理()
                    pubint旧線路表示 = pubint走行方法
                End If
                frmTrain.pic信号機_青.Top = pubint信号機位置_200
                frmTrain.pic信号機_黄.Top = pubint信号機位置_200
                frmTrain.pic信号機_赤.Top = pubint信号機位置_200

            ' Mode 3 also uses ballast but with the 全景 train top and the lower signal position
            ' 100. A mode outside 0 to 3 leaves every track picture parked and the train top
            ' unchanged.
            Case 3  ' 通路 A
                pubint列車上部位置 = pubintＳＬ位置_全景_200
                frmTrain.picバラストセット.Top = pubint列車上部位置 + frmTrain.picＳＬポッポ.Height
                If pubint走行方法 <> pubint旧線路表示 Then
                    frmTrain.Top = pubintスクリーン高 - (frmTrain.Height + (pubintスクリーン高 - SystemInformation.WorkingArea.Height))
                    Call W530_フォームＹ位置設定処理()
                    pubint旧線路表示 = pubint走行方法
                End If
                frmTrain.pic信号機_青.Top = pubint信号機位置_100
                frmTrain.pic信号機_黄.Top = pubint信号機位置_100
                frmTrain.pic信号機_赤.Top = pubint信号機位置_100

        End Select
        ' The crossing car is hidden and returned to its starting Top so each run begins without
        ' it.
        frmHumikiriCar.pic自動車.Visible = False
        frmHumikiriCar.pic自動車.Top = 100   '初期状態の位置設定

        ' The head and tail markers are reset to a far negative value and the scene counter to 0,
        ' so the next run starts from a fresh state.
        publng列車先頭位置 = -99999
        publng列車後尾位置 = -99999
        publng機関車後尾位置 = -99999
        pubint全景場面子番 = 0

        ' A paused run stays stopped; in any other run state the run timer is switched on through
        ' W810.
        If pubstrTSW_列車運行 = "pause" Then
            '列車運行停止中（一時停止）
        Else
            '列車運行「loop」
            Call W810_列車運行タイマー制御("on")
        End If

    End Sub
    '*******************************************************

    Public Sub W650_警笛_短音_効果音再生処理()
        '01 効果音確認
        If pubint効果音再生 = 1 Then

            ' Plays only when the effects flag is exactly 1. For type 1 the first nonzero count
            ' among steam, diesel and electric chooses the sound, so any steam locomotive gives
            ' the steam horn and a diesel uses the 電車 resource. With all three counts at zero
            ' nothing plays. AudioPlayMode.Background returns at once without waiting for the
            ' sound.
            Select Case pubint車両編成タイプ
                Case 1
                    If pubint蒸気機関車編成数 >= 1 Then
                        My.Computer.Audio.Play(My.Resources.警笛_蒸気_短音, AudioPlayMode.Background)
                    ElseIf pubint内燃機関車編成数 >= 1 Then
                        My.Computer.Audio.Play(My.Resources.警笛_電車_短音, AudioPlayMode.Background)
                    ElseIf pubint電気機関車編成数 >= 1 Then
                        My.Computer.Audio.Play(My.Resources.警笛_電気_短音, AudioPlayMode.Background)
                    End If
                Case 2
                    My.Computer.Audio.Play(My.Resources.警笛_電車_短音, AudioPlayMode.Background)
                Case 3  '東北新幹線「こだま」
                    My.Computer.Audio.Play(My.Resources.警笛_電車_短音, AudioPlayMode.Background)
                Case 4  '東北新幹線「はやぶさ」
                    My.Computer.Audio.Play(My.Resources.警笛_新幹線_短音, AudioPlayMode.Background)
                Case 5  'リニアモーターカー
                    My.Computer.Audio.Play(My.Resources.警笛_新幹線_短音, AudioPlayMode.Background)
                Case 6  '保線車両
                    ' The horn button below is re-enabled whether or not a sound played, including
                    ' when effects are off or the type matches no case.
                    My.Computer.Audio.Play(My.Resources.警笛_保線_短音, AudioPlayMode.Background)
            End Select
        End If

        'タイマー起動前　Cmd汽笛 操作許可
        frmRemoCon.cmd汽笛.Enabled = True

    End Sub

    ''' <summary>
    ''' Long-horn counterpart of W650, using the same choice of sound by type and locomotive counts
    ''' but with the _長音 resources, and the same unconditional re-enabling of the horn button.
    ''' </summary>
    Public Sub W660_警笛_長音_効果音再生処理()
        '01 効果音確認
        If pubint効果音再生 = 1 Then

            ' Same order as the short horn: steam before diesel before electric, and types 3 and 5
            ' share resources with types 2 and 4.
            Select Case pubint車両編成タイプ
                Case 1
                    If pubint蒸気機関車編成数 >= 1 Then
                        My.Computer.Audio.Play(My.Resources.警笛_蒸気_長音, AudioPlayMode.Background)
                    ElseIf pubint内燃機関車編成数 >= 1 Then
                        My.Computer.Audio.Play(My.Resources.警笛_電車_長音, AudioPlayMode.Background)
                    ElseIf pubint電気機関車編成数 >= 1 Then
                        My.Computer.Audio.Play(My.Resources.警笛_電気_長音, AudioPlayMode.Background)
                    End If
                Case 2
                    My.Computer.Audio.Play(My.Resources.警笛_電車_長音, AudioPlayMode.Background)
                Case 3  '東北新幹線「こだま」
                    My.Computer.Audio.Play(My.Resources.警笛_電車_長音, AudioPlayMode.Background)
                Case 4  '東北新幹線「はやぶさ」
                    My.Computer.Audio.Play(My.Resources.警笛_新幹線_長音, AudioPlayMode.Background)
                Case 5  'リニアモーターカー
                    My.Computer.Audio.Play(My.Resources.警笛_新幹線_長音, AudioPlayMode.Background)
                Case 6  '保線車両
                    My.Computer.Audio.Play(My.Resources.警笛_保線_長音, AudioPlayMode.Background)
            End Select
        End If

        'タイマー起動前　Cmd汽笛 操作許可
        frmRemoCon.cmd汽笛.Enabled = True
    End Sub

End Module
