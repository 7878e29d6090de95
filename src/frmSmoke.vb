''' <summary>
''' A 32 by 100 form, with white rendered see-through, shows three picture boxes that each take
''' their own source image at load; releasing the mouse on any of them calls W720_コントロールフォーカス処理.
''' </summary>
Public Class frmSmoke

    Private Sub frmSmoke_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any pure white on this form is drawn transparent, so white areas of the images show what
        ' lies behind.
        Me.TransparencyKey = Color.White

        Me.pic排煙01.Image = pic排煙原本a.Image
        Me.pic排煙02.Image = pic排煙原本b.Image
        Me.pic排煙03.Image = pic排煙原本c.Image

        ' Sets a fixed size of 32 wide by 100 high, whatever the designer size was.
        Me.Width = 32
        Me.Height = 100
    End Sub

    Private Sub pic排煙01_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic排煙01.MouseUp
        W720_コントロールフォーカス処理()
    End Sub

    Private Sub pic排煙02_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic排煙02.MouseUp
        W720_コントロールフォーカス処理()
    End Sub

    Private Sub pic排煙03_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic排煙03.MouseUp
        W720_コントロールフォーカス処理()
    End Sub
End Class
