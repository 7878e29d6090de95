Public Class frmDensen
    '---------------------------------------------------------------------------------------------------------------
    'SUB    : Private Sub frm電線_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    '---------------------------------------------------------------------------------------------------------------
#Disable Warning
    Private Sub frm電線_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' BackColor is White, so the form background and any pure white pixels in the pictures
        ' turn see-through.
        Me.TransparencyKey = Color.White
    End Sub
#Enable Warning
End Class
