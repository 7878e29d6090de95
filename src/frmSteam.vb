''' <summary>
''' A 10 by 10 form, with white rendered see-through, shows three picture boxes that all copy one
''' source image at load; releasing the mouse on any of them calls W720_コントロールフォーカス処理.
''' </summary>
Public Class frmSteam

    Private Sub frmSteam_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TransparencyKey = Color.White

        ' All three boxes are assigned the same Image object from one source box.
        Me.pic排気01.Image = Me.pic排気原本.Image
        Me.pic排気02.Image = Me.pic排気原本.Image
        Me.pic排気03.Image = Me.pic排気原本.Image

        ' Sets a fixed size of 10 by 10 pixels, whatever the designer size was.
        Me.Width = 10
        Me.Height = 10
    End Sub

    Private Sub pic排気01_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic排気01.MouseUp
        W720_コントロールフォーカス処理()
    End Sub

    Private Sub pic排気02_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic排気02.MouseUp
        W720_コントロールフォーカス処理()
    End Sub

    Private Sub pic排気03_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic排気03.MouseUp
        W720_コントロールフォーカス処理()
    End Sub
End Class
