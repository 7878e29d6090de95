' Sets up the passenger and pedestrian animations of the station scene. The single routine
' W730_乗降客処理 takes an action string, randomly picks character letters or images for that action,
' places picture boxes on frmPeople, frmLayerPeoplesFar or frmLayerPeoplesNear, and then enables
' the form timer for that action. Its results stay in module-level public arrays and scalars:
' letter tables, door and seat positions, start, current and arrival X values, and the list of
' standing letters. 駅舎立待 records its standing letters in pubint立待使用中キャラ, and a later 駅舎歩行 call
' picks a walker letter outside that list. Any action string matching no case changes nothing
' except the seed counter.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module modLocomo70

    ''' <summary>
    ''' The action string is matched twice. The first Select builds the random letter tables for the
    ''' walking and boarding actions. The second places the pictures and enables timers. For "右向歩行"
    ''' and "左向歩行" the table is rebuilt on every call before the pictures move. Matching is exact
    ''' and case-sensitive, so a misspelt action silently does nothing.
    ''' </summary>
    Public Sub W730_乗降客処理(ByVal str乗降客動作 As String)

        ' Scratch value reused throughout: a random index, a boarding value in 1..16, or a
        ' character code in 65..74, depending on the branch.
        Dim int対応乱数 As Integer
        Dim str歩行キャラ As String

        Dim int駅舎位置X As Integer
        Dim int入口左始点 As Integer
        Dim int入口左終点 As Integer
        Dim int入口右内始点 As Integer
        Dim int入口右外始点 As Integer
        Dim int入口右外終点 As Integer

        ' Standing-figure locals for "駅舎立待". The four zone bounds are offsets from int駅舎位置X, not
        ' screen coordinates, until that base is added.
        Dim int立待キャラ As Integer
        Dim int立待位置 As Integer
        Dim int左立待始点 As Integer
        Dim int左立待終点 As Integer
        Dim int右立待始点 As Integer
        Dim int右立待終点 As Integer
        ' Every standing figure is assumed to be 30 pixels wide. It is used both to keep a figure
        ' inside its zone and to stop a second figure from overlapping the first.
        Dim int立待幅 As Integer
        Dim int予備 As Integer

        Dim int立待行 As Integer
        Dim int繰返 As Integer
        Dim i As Integer

        ' Advancing the public counter before seeding means two calls in the same TickCount tick
        ' still get different seeds, and so different random sequences.
        pubint種用連番 += 1

        ' One generator is made per call, and every random choice below is drawn from it in order.
        ' Inserting or reordering a Next call changes all later choices for the same seed.
        Dim timer As New System.Random(System.Environment.TickCount + pubint種用連番)

        int対応乱数 = 0
        str歩行キャラ = "A"
        int駅舎位置X = 0
        int入口左始点 = 0
        int入口左終点 = 0
        int入口右内始点 = 0
        int入口右外始点 = 0
        int入口右外終点 = 0
        int立待キャラ = 0
        int立待位置 = 0
        int左立待始点 = 0
        int左立待終点 = 0
        int右立待始点 = 0
        int右立待終点 = 0
        int立待幅 = 30
        int予備 = 0

        '歩行キャラ対応を指定する(歩行)
        '乗車キャラ対応16を指定する(整列乗車)
        Select Case str乗降客動作
            ' Both walking directions share the same letter table. All ten slots are cleared
            ' first, so the loop below always starts from an empty table.
            Case "左向歩行", "右向歩行"
                For int繰返 = 1 To 10
                    pubstr歩行キャラ対応(int繰返) = ""
                Next int繰返
                ' Rejection sampling builds a random permutation of A..J in slots 1..10. Each draw
                ' goes into the first empty slot unless that letter is already stored earlier.
                ' Slots fill strictly left to right, so slot 10 is filled last and the loop ends
                ' only when all ten letters are present. The number of draws is random but
                ' finishes with probability one.
                Do While pubstr歩行キャラ対応(10) = ""
                    ' Next(1, 11) excludes its upper bound, so this yields 1..10. That is exactly
                    ' the ten cases below, so str歩行キャラ is always reassigned.
                    int対応乱数 = timer.Next(1, 11)
                    Select Case int対応乱数
                        Case 1
                            str歩行キャラ = "A"
                        Case 2
                            str歩行キャラ = "B"
                        Case 3
                            str歩行キャラ = "C"
                        Case 4
                            str歩行キャラ = "D"
                        Case 5
                            str歩行キャラ = "E"
                        Case 6
                            str歩行キャラ = "F"
                        Case 7
                            str歩行キャラ = "G"
                        Case 8
                            str歩行キャラ = "H"
                        Case 9
                            str歩行キャラ = "I"
                        Case 10
                            str歩行キャラ = "J"
                    End Select
                    ' Scanning stops at the first empty slot or the first duplicate. Example: with
                    ' slots A, D, empty, drawing D stops at slot 2 and nothing changes, while
                    ' drawing C stops at slot 3 and stores C.
                    For int繰返 = 1 To 10
                        If pubstr歩行キャラ対応(int繰返) = "" Then
                            pubstr歩行キャラ対応(int繰返) = str歩行キャラ
                            Exit For
                        ElseIf pubstr歩行キャラ対応(int繰返) = str歩行キャラ Then
                            Exit For
                        End If
                    Next int繰返
                Loop
            ' Slots 1..10 of pubint乗車キャラ対応16 are zeroed. Zero marks an empty slot because valid
            ' values are 1..16.
            Case "整列乗車"
                For i = 1 To 10
                    pubint乗車キャラ対応16(i) = 0
                    pubint乗車キャラ対応16(i) = 0
                Next i
                ' Same first-empty-or-duplicate scheme as the letter table. Here the values are
                ' ten distinct numbers from 1..16 (Next(1, 17)), so six values are left out each
                ' time. Finishing requires ten distinct values, which the 16 candidates always
                ' allow.
                Do While pubint乗車キャラ対応16(10) = 0
                    int対応乱数 = timer.Next(1, 17)
                    For i = 1 To 10
                        If pubint乗車キャラ対応16(i) = 0 Then
                            pubint乗車キャラ対応16(i) = int対応乱数
                            Exit For
                        ElseIf pubint乗車キャラ対応16(i) = int対応乱数 Then
                            Exit For
                        End If
                    Next i
                Loop
        End Select

        ' Second pass: position pictures and start motion. Only "右向歩行", "整列乗車", "前口乗車", "後口乗車",
        ' "左向歩行", "駅舎歩行" and "駅舎立待" do anything here.
        Select Case str乗降客動作
            ' All ten walker pictures are put at their stored start positions in pubint歩行始点R
            ' before timWalkR is enabled. Their images are not set here.
            Case "右向歩行"
                For int繰返 = 1 To 10
                    My.Forms.frmPeople.picFormMan(int繰返).Left = pubint歩行始点R(int繰返)
                Next int繰返
                My.Forms.frmPeople.timWalkR.Enabled = True

            ' Each of the ten queue slots is placed at its door position and shows picWaitMan at
            ' the index held in pubint乗車キャラ対応16. That index must therefore exist for every value
            ' 1..16.
            Case "整列乗車"
                For i = 1 To 10
                    My.Forms.frmPeople.picFormMan(i).Left = pubint乗降口位置(i)
                    int対応乱数 = pubint乗車キャラ対応16(i)
                    My.Forms.frmPeople.picFormMan(i).Image = My.Forms.frmPeople.picWaitMan(int対応乱数).Image
                    ' The boarding value is reduced to a letter in pubstr乗車キャラ対応10. Values 1..10
                    ' map directly to A..J. Values 11..16 fold back onto J, I, H, I, J, G.
                    ' Example: value 14 is "I" and value 16 is "G". Every value from 1..16 is
                    ' covered, so the slot is always written.
                    Select Case int対応乱数
                        Case 1 To 10
                            Select Case int対応乱数
                                Case 1
                                    str歩行キャラ = "A"
                                Case 2
                                    str歩行キャラ = "B"
                                Case 3
                                    str歩行キャラ = "C"
                                Case 4
                                    str歩行キャラ = "D"
                                Case 5
                                    str歩行キャラ = "E"
                                Case 6
                                    str歩行キャラ = "F"
                                Case 7
                                    str歩行キャラ = "G"
                                Case 8
                                    str歩行キャラ = "H"
                                Case 9
                                    str歩行キャラ = "I"
                                Case 10
                                    str歩行キャラ = "J"
                            End Select
                            pubstr乗車キャラ対応10(i) = str歩行キャラ
                        ' 11 and 15 share "J". 12 and 14 share "I". So two different waiting
                        ' images can give the same letter here, even though the numbers in
                        ' pubint乗車キャラ対応16 are distinct.
                        Case 11, 15
                            pubstr乗車キャラ対応10(i) = "J"
                        Case 12, 14
                            pubstr乗車キャラ対応10(i) = "I"
                        Case 13
                            pubstr乗車キャラ対応10(i) = "H"
                        Case 16
                            pubstr乗車キャラ対応10(i) = "G"
                    End Select
                Next i

            ' Front-door boarding uses only the odd slots 1, 3, 5, 7, 9. Back-door boarding uses
            ' the even slots, so the two actions never touch the same picRidMan entry.
            Case "前口乗車"
                For int繰返 = 1 To 9 Step 2
                    ' Each rider is reset to the picWhite image and placed at its door before the
                    ' timer starts.
                    My.Forms.frmPeople.picRidMan(int繰返).Image = My.Forms.frmPeople.picWhite.Image
                    My.Forms.frmPeople.picRidMan(int繰返).Left = pubint乗降口位置(int繰返)
                    ' The planned seat position is restored from the _原本 copy each time. Any
                    ' change made to pubint着席予定位置 after an earlier call is undone before this
                    ' boarding starts.
                    pubint着席予定位置(int繰返) = pubint着席予定位置_原本(int繰返)
                Next int繰返
                My.Forms.frmPeople.tim前口乗車_右向移動.Enabled = True

            ' Mirror of the front-door branch for slots 2, 4, 6, 8, 10, enabling the leftward
            ' timer instead.
            Case "後口乗車"
                For int繰返 = 2 To 10 Step 2
                    My.Forms.frmPeople.picRidMan(int繰返).Image = My.Forms.frmPeople.picWhite.Image
                    My.Forms.frmPeople.picRidMan(int繰返).Left = pubint乗降口位置(int繰返)
                    pubint着席予定位置(int繰返) = pubint着席予定位置_原本(int繰返)
                Next int繰返
                My.Forms.frmPeople.tim後口乗車_左向移動.Enabled = True

            ' Walkers whose door lies left of a threshold are parked at pubint歩行者収納位置_M30. The
            ' rest start at their door.
            Case "左向歩行"
                For int繰返 = 1 To 10
                    ' The threshold is the screen centre plus 80. Example: with pubintスクリーン中央_x =
                    ' 400, a door at 470 (< 480) is parked and a door at 490 starts there. A door
                    ' at exactly 480 also starts there, because the test is strict.
                    If pubint乗降口位置(int繰返) < pubintスクリーン中央_x + 80 Then
                        My.Forms.frmPeople.picFormMan(int繰返).Left = pubint歩行者収納位置_M30
                    Else
                        My.Forms.frmPeople.picFormMan(int繰返).Left = pubint乗降口位置(int繰返)
                    End If
                Next int繰返
                My.Forms.frmPeople.timWalkL.Enabled = True

            ' One walker (picWalkMan(0) on frmLayerPeoplesFar) crosses a station building. Each
            ' station type has its own entrance edges, layer pictures and set of reachable routes.
            Case "駅舎歩行"
                ' pubint駅舎種類 values 1..5 are handled explicitly. Any other value falls to the Case
                ' Else station, as it does in "駅舎立待".
                Select Case pubint駅舎種類
                    Case 1
                        pubint歩行ルート = timer.Next(1, 19)
                        ' Entrance edges are converted to form coordinates by adding the panel's
                        ' Left to each child picture's Left. Moving the panel therefore moves
                        ' every start and arrival point with it.
                        int駅舎位置X = My.Forms.frmLayerStation.pan駅舎阿波池田３.Left
                        int入口左始点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎阿波池田３左2.Left
                        int入口左終点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎阿波池田３左2.Left + My.Forms.frmLayerStation.pic駅舎阿波池田３左2.Width
                        int入口右内始点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎阿波池田３右2.Left
                        int入口右外始点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎阿波池田３右1.Left
                        int入口右外終点 = int入口右外始点 + My.Forms.frmLayerStation.pic駅舎阿波池田３右1.Width
                        ' Every layer piece of this building is hidden first and only the ones the
                        ' chosen route needs are shown again. Pieces shown by the previous route
                        ' do not stay visible.
                        My.Forms.frmLayerStation.pic駅舎阿波池田３左1.Visible = False
                        My.Forms.frmLayerStation.pic駅舎阿波池田３左2.Visible = False
                        My.Forms.frmLayerStation.pic駅舎阿波池田３左柱.Visible = False
                        My.Forms.frmLayerStation.pic駅舎阿波池田３右柱2.Visible = False
                        My.Forms.frmLayerStation.pic駅舎阿波池田３右柱1.Visible = False
                        My.Forms.frmLayerStation.pic駅舎阿波池田３右2.Visible = False
                        My.Forms.frmLayerStation.pic駅舎阿波池田３右1.Visible = False
                        ' Routes come from Next(1, 19), which gives 1..18, and every value has a
                        ' case. A route fixes the direction, start and end. Routes 1, 2, 3, 7 and
                        ' their aliases go rightward. Routes 4, 5, 6, 8 and their aliases go
                        ' leftward. So 2, 9, 11, 12 and 5, 14, 16, 17 are each four times as
                        ' likely as route 7 or 8.
                        Select Case pubint歩行ルート
                            Case 1, 10
                                pubstr歩行方向 = "右向"
                                ' The walker's width is subtracted so that its right edge, not its
                                ' left, lines up with the entrance edge when it starts moving
                                ' rightward.
                                pubint歩行出発X = int入口左始点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                pubint歩行到着X = int入口右内始点
                                My.Forms.frmLayerStation.pic駅舎阿波池田３左1.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３左柱.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右2.Visible = True
                            ' Route from the outer left start to the outer right edge, showing the
                            ' outer pieces and both pillars.
                            Case 2, 9, 11, 12
                                pubstr歩行方向 = "右向"
                                pubint歩行出発X = int入口左始点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                pubint歩行到着X = int入口右外始点
                                My.Forms.frmLayerStation.pic駅舎阿波池田３左1.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３左柱.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右柱2.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右柱1.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右1.Visible = True
                            Case 3, 13
                                pubstr歩行方向 = "右向"
                                pubint歩行出発X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                pubint歩行到着X = int入口右外始点
                                My.Forms.frmLayerStation.pic駅舎阿波池田３左2.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右柱2.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右柱1.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右1.Visible = True
                            ' Leftward routes start at a right edge and stop with the walker's
                            ' right edge at a left entrance edge. Again the width is subtracted
                            ' for that reason.
                            Case 4, 15
                                pubstr歩行方向 = "左向"
                                pubint歩行出発X = int入口右外始点
                                pubint歩行到着X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                My.Forms.frmLayerStation.pic駅舎阿波池田３左2.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右柱2.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右柱1.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右1.Visible = True
                            Case 5, 14, 16, 17
                                pubstr歩行方向 = "左向"
                                pubint歩行出発X = int入口右外始点
                                pubint歩行到着X = int入口左始点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                My.Forms.frmLayerStation.pic駅舎阿波池田３左1.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３左柱.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右柱2.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右柱1.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右1.Visible = True
                            ' Leftward twin of routes 1 and 10: it starts at the inner right edge
                            ' and runs to the outer left start.
                            Case 6, 18
                                pubstr歩行方向 = "左向"
                                pubint歩行出発X = int入口右内始点
                                pubint歩行到着X = int入口左始点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                My.Forms.frmLayerStation.pic駅舎阿波池田３左1.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３左柱.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右2.Visible = True
                            ' Inner-to-inner routes 7 and 8 are the only ones each station type
                            ' can produce. For the stations below they are the whole route set or
                            ' part of it.
                            Case 7
                                pubstr歩行方向 = "右向"
                                pubint歩行出発X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                pubint歩行到着X = int入口右内始点
                                My.Forms.frmLayerStation.pic駅舎阿波池田３左2.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右2.Visible = True
                            Case 8
                                pubstr歩行方向 = "左向"
                                pubint歩行出発X = int入口右内始点
                                pubint歩行到着X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                My.Forms.frmLayerStation.pic駅舎阿波池田３左2.Visible = True
                                My.Forms.frmLayerStation.pic駅舎阿波池田３右2.Visible = True
                        End Select

                    ' Same route table and edge arithmetic as station type 1. This building has a
                    ' single right pillar piece instead of two.
                    Case 2
                        pubint歩行ルート = timer.Next(1, 19)
                        int駅舎位置X = My.Forms.frmLayerStation.pan駅舎直方２.Left
                        int入口左始点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎直方２左2.Left
                        int入口左終点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎直方２左2.Left + My.Forms.frmLayerStation.pic駅舎直方２左2.Width
                        int入口右内始点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎直方２右2.Left
                        int入口右外始点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎直方２右1.Left
                        int入口右外終点 = int入口右外始点 + My.Forms.frmLayerStation.pic駅舎直方２右1.Width
                        My.Forms.frmLayerStation.pic駅舎直方２左1.Visible = False
                        My.Forms.frmLayerStation.pic駅舎直方２左2.Visible = False
                        My.Forms.frmLayerStation.pic駅舎直方２左柱.Visible = False
                        My.Forms.frmLayerStation.pic駅舎直方２右柱.Visible = False
                        My.Forms.frmLayerStation.pic駅舎直方２右2.Visible = False
                        My.Forms.frmLayerStation.pic駅舎直方２右1.Visible = False
                        ' The cases match the type 1 table value for value, so the route weights
                        ' are the same.
                        Select Case pubint歩行ルート
                            Case 1, 10
                                pubstr歩行方向 = "右向"
                                pubint歩行出発X = int入口左始点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                pubint歩行到着X = int入口右内始点
                                My.Forms.frmLayerStation.pic駅舎直方２左1.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２左柱.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２右2.Visible = True
                            Case 2, 9, 11, 12
                                pubstr歩行方向 = "右向"
                                pubint歩行出発X = int入口左始点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                pubint歩行到着X = int入口右外始点
                                My.Forms.frmLayerStation.pic駅舎直方２左1.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２左柱.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２右柱.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２右1.Visible = True
                            Case 3, 13
                                pubstr歩行方向 = "右向"
                                pubint歩行出発X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                pubint歩行到着X = int入口右外始点
                                My.Forms.frmLayerStation.pic駅舎直方２左2.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２右柱.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２右1.Visible = True
                            Case 4, 15
                                pubstr歩行方向 = "左向"
                                pubint歩行出発X = int入口右外始点
                                pubint歩行到着X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                My.Forms.frmLayerStation.pic駅舎直方２左2.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２右柱.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２右1.Visible = True
                            Case 5, 14, 16, 17
                                pubstr歩行方向 = "左向"
                                pubint歩行出発X = int入口右外始点
                                pubint歩行到着X = int入口左始点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                My.Forms.frmLayerStation.pic駅舎直方２左1.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２左柱.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２右柱.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２右1.Visible = True
                            Case 6, 18
                                pubstr歩行方向 = "左向"
                                pubint歩行出発X = int入口右内始点
                                pubint歩行到着X = int入口左始点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                My.Forms.frmLayerStation.pic駅舎直方２左1.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２左柱.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２右2.Visible = True
                            Case 7
                                pubstr歩行方向 = "右向"
                                pubint歩行出発X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                pubint歩行到着X = int入口右内始点
                                My.Forms.frmLayerStation.pic駅舎直方２左2.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２右2.Visible = True
                            Case 8
                                pubstr歩行方向 = "左向"
                                pubint歩行出発X = int入口右内始点
                                pubint歩行到着X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                My.Forms.frmLayerStation.pic駅舎直方２左2.Visible = True
                                My.Forms.frmLayerStation.pic駅舎直方２右2.Visible = True
                        End Select

                    Case 3
                        ' Next(7, 9) yields only 7 or 8, so this building gets just the inner
                        ' right and inner left crossings, each with probability one half. Only the
                        ' left end and inner right edges are computed.
                        pubint歩行ルート = timer.Next(7, 9)
                        int駅舎位置X = My.Forms.frmLayerStation.pan駅舎東京２.Left
                        ' Only one left and one right piece exist here. Both are hidden and then
                        ' both shown again whichever route is drawn.
                        int入口左終点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎東京２左.Left + My.Forms.frmLayerStation.pic駅舎東京２左.Width
                        int入口右内始点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎東京２右.Left
                        My.Forms.frmLayerStation.pic駅舎東京２左.Visible = False
                        My.Forms.frmLayerStation.pic駅舎東京２右.Visible = False
                        Select Case pubint歩行ルート
                            Case 7
                                pubstr歩行方向 = "右向"
                                pubint歩行出発X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                pubint歩行到着X = int入口右内始点
                                My.Forms.frmLayerStation.pic駅舎東京２左.Visible = True
                                My.Forms.frmLayerStation.pic駅舎東京２右.Visible = True
                            Case 8
                                pubstr歩行方向 = "左向"
                                pubint歩行出発X = int入口右内始点
                                pubint歩行到着X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                My.Forms.frmLayerStation.pic駅舎東京２左.Visible = True
                                My.Forms.frmLayerStation.pic駅舎東京２右.Visible = True
                        End Select

                    ' Same two-route scheme as station type 3 with this building's pieces.
                    Case 4
                        pubint歩行ルート = timer.Next(7, 9)
                        int駅舎位置X = My.Forms.frmLayerStation.pan駅舎美瑛２.Left
                        int入口左終点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎美瑛２左.Left + My.Forms.frmLayerStation.pic駅舎美瑛２左.Width
                        int入口右内始点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎美瑛２右.Left
                        My.Forms.frmLayerStation.pic駅舎美瑛２左.Visible = False
                        My.Forms.frmLayerStation.pic駅舎美瑛２右.Visible = False
                        Select Case pubint歩行ルート
                            Case 7
                                pubstr歩行方向 = "右向"
                                pubint歩行出発X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                pubint歩行到着X = int入口右内始点
                                My.Forms.frmLayerStation.pic駅舎美瑛２左.Visible = True
                                My.Forms.frmLayerStation.pic駅舎美瑛２右.Visible = True
                            Case 8
                                pubstr歩行方向 = "左向"
                                pubint歩行出発X = int入口右内始点
                                pubint歩行到着X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                My.Forms.frmLayerStation.pic駅舎美瑛２左.Visible = True
                                My.Forms.frmLayerStation.pic駅舎美瑛２右.Visible = True
                        End Select

                    Case 5
                        ' Next(3, 9) yields 3..8. Routes 3, 4 and 7 have their own cases, so 5, 6
                        ' and 8 all reach Case Else. The leftward inner crossing therefore has
                        ' probability one half, and each of the other three routes one sixth.
                        pubint歩行ルート = timer.Next(3, 9)
                        int駅舎位置X = My.Forms.frmLayerStation.pan駅舎門司港３.Left
                        int入口左終点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎門司港３左.Left + My.Forms.frmLayerStation.pic駅舎門司港３左.Width
                        int入口右内始点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎門司港３右2.Left
                        int入口右外始点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎門司港３右1.Left
                        My.Forms.frmLayerStation.pic駅舎門司港３左.Visible = False
                        My.Forms.frmLayerStation.pic駅舎門司港３右2.Visible = False
                        My.Forms.frmLayerStation.pic駅舎門司港３右柱.Visible = False
                        My.Forms.frmLayerStation.pic駅舎門司港３右1.Visible = False
                        ' Labels 13 and 15 cannot be drawn from 3..8. Only 3 and 4 select these
                        ' two cases.
                        Select Case pubint歩行ルート
                            Case 3, 13
                                pubstr歩行方向 = "右向"
                                pubint歩行出発X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                pubint歩行到着X = int入口右外始点
                                My.Forms.frmLayerStation.pic駅舎門司港３左.Visible = True
                                My.Forms.frmLayerStation.pic駅舎門司港３右柱.Visible = True
                                My.Forms.frmLayerStation.pic駅舎門司港３右1.Visible = True
                            Case 4, 15
                                pubstr歩行方向 = "左向"
                                pubint歩行出発X = int入口右外始点
                                pubint歩行到着X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                My.Forms.frmLayerStation.pic駅舎門司港３左.Visible = True
                                My.Forms.frmLayerStation.pic駅舎門司港３右柱.Visible = True
                                My.Forms.frmLayerStation.pic駅舎門司港３右1.Visible = True
                            Case 7
                                pubstr歩行方向 = "右向"
                                pubint歩行出発X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                pubint歩行到着X = int入口右内始点
                                My.Forms.frmLayerStation.pic駅舎門司港３左.Visible = True
                                My.Forms.frmLayerStation.pic駅舎門司港３右2.Visible = True
                            ' Inner leftward crossing, reached for routes 5, 6 and 8.
                            Case Else
                                pubstr歩行方向 = "左向"
                                pubint歩行出発X = int入口右内始点
                                pubint歩行到着X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                My.Forms.frmLayerStation.pic駅舎門司港３左.Visible = True
                                My.Forms.frmLayerStation.pic駅舎門司港３右2.Visible = True
                        End Select

                    ' Fallback station for any pubint駅舎種類 outside 1..5. Its route draw, weights
                    ' and edge arithmetic match station type 5, and a planter piece stands in for
                    ' the pillar.
                    Case Else
                        pubint歩行ルート = timer.Next(3, 9)
                        int駅舎位置X = My.Forms.frmLayerStation.pan駅舎田舎２.Left
                        int入口左終点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎田舎２左.Left + My.Forms.frmLayerStation.pic駅舎田舎２左.Width
                        int入口右内始点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎田舎２右2.Left
                        int入口右外始点 = int駅舎位置X + My.Forms.frmLayerStation.pic駅舎田舎２右1.Left
                        My.Forms.frmLayerStation.pic駅舎田舎２左.Visible = False
                        My.Forms.frmLayerStation.pic駅舎田舎２右2.Visible = False
                        My.Forms.frmLayerStation.pic駅舎田舎２右植木.Visible = False
                        My.Forms.frmLayerStation.pic駅舎田舎２右1.Visible = False
                        ' Same case layout as station type 5, so routes 5, 6 and 8 again share the
                        ' Else crossing.
                        Select Case pubint歩行ルート
                            Case 3, 13
                                pubstr歩行方向 = "右向"
                                pubint歩行出発X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                pubint歩行到着X = int入口右外始点
                                My.Forms.frmLayerStation.pic駅舎田舎２左.Visible = True
                                My.Forms.frmLayerStation.pic駅舎田舎２右植木.Visible = True
                                My.Forms.frmLayerStation.pic駅舎田舎２右1.Visible = True
                            Case 4, 15
                                pubstr歩行方向 = "左向"
                                pubint歩行出発X = int入口右外始点
                                pubint歩行到着X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                My.Forms.frmLayerStation.pic駅舎田舎２左.Visible = True
                                My.Forms.frmLayerStation.pic駅舎田舎２右植木.Visible = True
                                My.Forms.frmLayerStation.pic駅舎田舎２右1.Visible = True
                            Case 7
                                pubstr歩行方向 = "右向"
                                pubint歩行出発X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                pubint歩行到着X = int入口右内始点
                                My.Forms.frmLayerStation.pic駅舎田舎２左.Visible = True
                                My.Forms.frmLayerStation.pic駅舎田舎２右2.Visible = True
                            Case Else
                                pubstr歩行方向 = "左向"
                                pubint歩行出発X = int入口右内始点
                                pubint歩行到着X = int入口左終点 - My.Forms.frmLayerPeoplesFar.picWalkMan(0).Width
                                My.Forms.frmLayerStation.pic駅舎田舎２左.Visible = True
                                My.Forms.frmLayerStation.pic駅舎田舎２右2.Visible = True
                        End Select
                End Select

                ' Draws a walker letter code in 65..74 ("A".."J" through Chr) that is not in
                ' pubint立待使用中キャラ(1..5). A match exits the For and the Do repeats with a new draw.
                ' Reaching slot 5 without a match exits the Do.
                Do
                    int対応乱数 = timer.Next(65, 75)
                    ' The match test comes before the slot-5 test, so a match in slot 5 still
                    ' causes a redraw. Empty slots hold 0, which never matches. "駅舎立待" fills at
                    ' most slots 1..4, leaving at least six free letters, so the loop always ends.
                    For int立待行 = 1 To 5
                        If int対応乱数 = pubint立待使用中キャラ(int立待行) Then
                            Exit For
                        End If
                        If int立待行 = 5 Then
                            Exit Do
                        End If
                    Next int立待行
                Loop

                ' The walker's start X is both the picture position and the running position in
                ' pubint歩行位置X. Both are set before tim駅舎歩行 is enabled, so the first tick starts
                ' from the route's start point.
                pubstr駅舎歩行キャラ = Chr(int対応乱数)
                My.Forms.frmLayerPeoplesFar.picWalkMan(0).Left = pubint歩行出発X
                pubint歩行位置X = pubint歩行出発X
                My.Forms.frmLayerPeoplesFar.tim駅舎歩行.Enabled = True

            ' Places up to four standing figures: slots 1 and 2 in a left zone and slots 3 and 4
            ' in a right zone, offset from a station picture on frmTrain. It may also start one of
            ' them strolling.
            Case "駅舎立待"
                ' Clearing the slots to 0 matters because the duplicate checks and the stroll test
                ' below treat 0 as "no figure in this slot".
                For int立待行 = 1 To 5
                    pubint立待使用中キャラ(int立待行) = 0
                Next int立待行

                ' Each station type gives a base X and fixed left and right zone bounds relative
                ' to it. Example for type 1: left zone 40..110 and right zone 580..640, with
                ' 30-pixel figures.
                Select Case pubint駅舎種類
                    Case 1
                        int駅舎位置X = My.Forms.frmTrain.pic駅舎阿波池田ダミー.Left
                        int左立待始点 = 40
                        int左立待終点 = 110
                        int右立待始点 = 580
                        int右立待終点 = 640
                    Case 2
                        int駅舎位置X = My.Forms.frmTrain.pic駅舎直方１左.Left
                        int左立待始点 = 190
                        int左立待終点 = 310
                        int右立待始点 = 420
                        int右立待終点 = 520
                    Case 3
                        int駅舎位置X = My.Forms.frmTrain.pic駅舎東京１左.Left
                        int左立待始点 = 190
                        int左立待終点 = 270
                        int右立待始点 = 420
                        int右立待終点 = 510
                    Case 4
                        int駅舎位置X = My.Forms.frmTrain.pic駅舎美瑛１.Left
                        int左立待始点 = 100
                        int左立待終点 = 400
                        int右立待始点 = 560
                        int右立待終点 = 670
                    Case 5
                        int駅舎位置X = My.Forms.frmTrain.pic駅舎門司港ダミー.Left
                        int左立待始点 = 120
                        int左立待終点 = 300
                        int右立待始点 = 440
                        int右立待終点 = 590
                    Case Else
                        int駅舎位置X = My.Forms.frmTrain.pic駅舎田舎１.Left
                        int左立待始点 = 120
                        int左立待終点 = 190
                        int右立待始点 = 320
                        int右立待終点 = 450
                End Select

                ' Next(65, 81) gives codes 65..80, "A".."P" through Chr. Standing figures can use
                ' six more letters than the walker.
                int立待キャラ = timer.Next(65, 81)
                pubint立待使用中キャラ(1) = int立待キャラ
                W440_キャラクターデータ選択(Chr(int立待キャラ), "中", 0, My.Forms.frmLayerPeoplesNear.picStandMan(1).Image, 0)
                ' The figure's left edge is uniform over the start bound to the end bound minus
                ' the width, inclusive, so the whole figure fits. Example for type 1: 40..80.
                int立待位置 = timer.Next(int左立待始点, int左立待終点 - int立待幅 + 1)
                My.Forms.frmLayerPeoplesNear.picStandMan(1).Left = int駅舎位置X + int立待位置

                ' A second left figure is tried only when one more width still fits after the
                ' first. Example for type 1: position 40 gives 70 < 80, so the second goes
                ' anywhere in 70..80. Position 60 gives 90 < 80, which fails, so no second figure
                ' is placed.
                If int立待位置 + int立待幅 < int左立待終点 - int立待幅 Then
                    int立待キャラ = timer.Next(65, 81)
                    ' A drawn letter equal to slot 1 is not redrawn. The second figure is just
                    ' skipped and slot 2 stays 0.
                    If int立待キャラ <> pubint立待使用中キャラ(1) Then
                        pubint立待使用中キャラ(2) = int立待キャラ
                        W440_キャラクターデータ選択(Chr(int立待キャラ), "中", 0, My.Forms.frmLayerPeoplesNear.picStandMan(2).Image, 0)
                        ' Starting the range at the first figure's right edge keeps the two
                        ' figures from overlapping.
                        int立待位置 = timer.Next(int立待位置 + int立待幅, int左立待終点 - int立待幅 + 1)
                        My.Forms.frmLayerPeoplesNear.picStandMan(2).Left = int駅舎位置X + int立待位置
                    End If
                End If

                ' The right zone starts with a letter that must differ from slots 1 and 2. Slot 2
                ' may be 0 here, which no drawn code equals.
                int立待キャラ = timer.Next(65, 81)
                ' On a duplicate, no third figure is placed. int立待位置 is set to the right zone
                ' start, so the fourth-figure test below measures from the zone's beginning.
                If int立待キャラ = pubint立待使用中キャラ(1) Or int立待キャラ = pubint立待使用中キャラ(2) Then
                    int立待位置 = int右立待始点
                Else
                    pubint立待使用中キャラ(3) = int立待キャラ
                    W440_キャラクターデータ選択(Chr(int立待キャラ), "中", 0, My.Forms.frmLayerPeoplesNear.picStandMan(3).Image, 0)
                    int立待位置 = timer.Next(int右立待始点, int右立待終点 - int立待幅 + 1)
                    My.Forms.frmLayerPeoplesNear.picStandMan(3).Left = int駅舎位置X + int立待位置
                End If

                ' Same room check for the right zone. Example for type 1, after a duplicate: 580 +
                ' 30 = 610 is not < 640 - 30 = 610, so no fourth figure appears at that station.
                If int立待位置 + int立待幅 < int右立待終点 - int立待幅 Then
                    int立待キャラ = timer.Next(65, 81)
                    ' The fourth letter must differ from all three earlier slots. Otherwise the
                    ' figure is skipped and slot 4 stays 0.
                    If Not (int立待キャラ = pubint立待使用中キャラ(1) Or int立待キャラ = pubint立待使用中キャラ(2) Or int立待キャラ = pubint立待使用中キャラ(3)) Then
                        pubint立待使用中キャラ(4) = int立待キャラ
                        W440_キャラクターデータ選択(Chr(int立待キャラ), "中", 0, My.Forms.frmLayerPeoplesNear.picStandMan(4).Image, 0)
                        int立待位置 = timer.Next(int立待位置 + int立待幅, int右立待終点 - int立待幅 + 1)
                        My.Forms.frmLayerPeoplesNear.picStandMan(4).Left = int駅舎位置X + int立待位置
                    End If
                End If

                ' A stroll starts only when none is already running. Then it happens with
                ' probability one half (draw 1..5 out of 1..10), and only for a figure standing
                ' alone in its zone whose letter is "A".."J" (65..74).
                If Not My.Forms.frmLayerPeoplesNear.tim駅舎散歩.Enabled Then
                    int対応乱数 = timer.Next(1, 11)
                    ' The left zone is checked first. If slot 1 qualifies but the draw is above 5,
                    ' the ElseIf is not evaluated, so slot 3 cannot stroll on that call.
                    If 65 <= pubint立待使用中キャラ(1) And pubint立待使用中キャラ(1) <= 74 And pubint立待使用中キャラ(2) = 0 Then
                        If 1 <= int対応乱数 And int対応乱数 <= 5 Then
                            pubstr散歩方向 = "右向"
                            ' The strolling figure is first moved to its zone's start, so the
                            ' start X, current X and arrival X (zone end minus the width) all
                            ' agree with the picture before the timer runs.
                            My.Forms.frmLayerPeoplesNear.picStandMan(1).Left = int駅舎位置X + int左立待始点
                            pubint散歩出発X = My.Forms.frmLayerPeoplesNear.picStandMan(1).Left
                            pubint散歩位置X = pubint散歩出発X
                            ' Arrival is the last left-edge position that keeps the 30-pixel
                            ' figure inside the zone. Example for type 1: base + 110 - 30 = base +
                            ' 80.
                            pubint散歩到着X = int駅舎位置X + int左立待終点 - int立待幅
                            pubstr駅舎散歩キャラ = Chr(pubint立待使用中キャラ(1))
                            pubstr駅舎散歩枠 = CStr(1)
                            My.Forms.frmLayerPeoplesNear.tim駅舎散歩.Enabled = True
                        End If
                    ElseIf 65 <= pubint立待使用中キャラ(3) And pubint立待使用中キャラ(3) <= 74 And pubint立待使用中キャラ(4) = 0 Then
                        If 1 <= int対応乱数 And int対応乱数 <= 5 Then
                            pubstr散歩方向 = "右向"
                            My.Forms.frmLayerPeoplesNear.picStandMan(3).Left = int駅舎位置X + int右立待始点
                            pubint散歩出発X = My.Forms.frmLayerPeoplesNear.picStandMan(3).Left
                            pubint散歩位置X = pubint散歩出発X
                            pubint散歩到着X = int駅舎位置X + int右立待終点 - int立待幅
                            pubstr駅舎散歩キャラ = Chr(pubint立待使用中キャラ(3))
                            pubstr駅舎散歩枠 = CStr(3)
                            My.Forms.frmLayerPeoplesNear.tim駅舎散歩.Enabled = True
                        End If
                    End If
                End If
        End Select

    End Sub

End Module
