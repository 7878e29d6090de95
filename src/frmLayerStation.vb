''' <summary>
''' On load, sizes the window from two shared global values and makes its white areas see-through.
''' </summary>
Public Class frmLayerStation

    Private Sub frmLayerStation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Width = pubintスクリーン幅
        Me.Height = pubintフォーム高_400
        'フォームの透過色を白にする
        Me.TransparencyKey = Color.White
    End Sub
End Class
