''' <summary>
''' Unlike the overlay forms, this one keeps the default border and taskbar entry and sets no
''' TransparencyKey.
''' </summary>
Public Class frmFlowChart
    '---------------------------------------------------------------------------------------------------------------
    'SUB    : Private Sub frmFlowChart_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    '---------------------------------------------------------------------------------------------------------------
#Disable Warning
    Private Sub frmFlowChart_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
#Enable Warning
End Class
