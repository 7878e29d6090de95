''' <summary>
''' On load, white areas turn transparent and the form's left edge moves to 300.
''' </summary>
Public Class frmKasentyuC1

    Private Sub frmKasentyuC1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '透明色として扱う色を設定します。
        Me.TransparencyKey = System.Drawing.Color.White

        Me.Left = 300

    End Sub
End Class
