''' <summary>
''' On load, gives four picture boxes the image of pic鉄橋保護枠D00 and makes the form a strip like
''' frmTekkyoWakuA's.
''' </summary>
Public Class frmTekkyoWakuD

    Private Sub frmTekkyoWakuD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pic鉄橋保護枠D01.Image = pic鉄橋保護枠D00.Image
        pic鉄橋保護枠D02.Image = pic鉄橋保護枠D00.Image
        pic鉄橋保護枠D03.Image = pic鉄橋保護枠D00.Image
        pic鉄橋保護枠D04.Image = pic鉄橋保護枠D00.Image
        Me.Width = pubintスクリーン幅
        Me.Height = 130
        ' Areas painted pure white are drawn transparent.
        Me.TransparencyKey = System.Drawing.Color.White
    End Sub

End Class
