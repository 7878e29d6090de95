''' <summary>
''' On load, white areas turn transparent and the form's left edge moves to 1000.
''' </summary>
Public Class frmKasentyuC2

    Private Sub frmKasentyuC2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '透明色として扱う色を設定します。
        Me.TransparencyKey = System.Drawing.Color.White

        Me.Left = 1000
    End Sub
End Class
