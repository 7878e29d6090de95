''' <summary>
''' Sets up the figure window when it loads: the form takes the screen width and a shared height
''' value, and the four figure pictures are all parked at one common left position.
''' </summary>
Public Class frmFigure
    '---------------------------------------------------------------------------------------------------------------
    'SUB    : Private Sub frmFigure_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    '---------------------------------------------------------------------------------------------------------------
#Disable Warning
    Private Sub frmFigure_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Width = pubintスクリーン幅
        Me.Height = pubintフォーム高_400

        picBusStop.Left = pubintフィギュア収納位置_M30
        picPost.Left = pubintフィギュア収納位置_M30
        picTelephoneBoxA.Left = pubintフィギュア収納位置_M30
        picTelephoneBoxB.Left = pubintフィギュア収納位置_M30

        ' Pure white pixels become see-through, so white areas show whatever lies behind the form.
        Me.TransparencyKey = Color.White

    End Sub
#Enable Warning

End Class
