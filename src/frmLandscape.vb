''' <summary>
''' On load, white areas turn transparent and the form is resized to 500 wide by 115 high.
''' </summary>
Public Class frmLandscape

    Private Sub frmLandscape_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '透明色として扱う色を設定します。
        Me.TransparencyKey = System.Drawing.Color.White

        Me.Width = 500
        Me.Height = 115


    End Sub
End Class
