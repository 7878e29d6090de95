''' <summary>
''' On load, white areas turn transparent; size and position stay as designed.
''' </summary>
Public Class frmKasentyuS1

    Private Sub frmKasentyuS1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '透明色として扱う色を設定します。
        Me.TransparencyKey = System.Drawing.Color.White

    End Sub
End Class
