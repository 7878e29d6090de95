''' <summary>
''' On load, pure white becomes transparent and the window is fixed at 100 by 100 pixels.
''' </summary>
Public Class frmHumikiriCar
    '---------------------------------------------------------------------------------------------------------------
    'SUB    : Private Sub frmMotorCar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    '---------------------------------------------------------------------------------------------------------------
#Disable Warning
    Private Sub frmMotorCar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TransparencyKey = Color.White

        ' With a form height of only 100, a top of 100 places the car picture at or below the
        ' bottom edge, out of view.
        pic自動車.Top = 100
        Me.Width = 100
        Me.Height = 100
    End Sub
#Enable Warning

End Class
