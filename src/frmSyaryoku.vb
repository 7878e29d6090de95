' Sets white as the transparent colour and fixes the size at 400 by 150 when the form loads.
Option Strict Off
Option Explicit On
Public Class frmSyaryoku
    Private Sub frmSyaryoku_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.TransparencyKey = Color.White
        Me.Width = 400
        Me.Height = 150
    End Sub

End Class
