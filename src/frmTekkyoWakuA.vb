''' <summary>
''' On load, points five picture boxes at pic鉄橋保護枠A00's image and sizes the form as a 130-pixel-high
''' strip pubintスクリーン幅 wide.
''' </summary>
Public Class frmTekkyoWakuA

    Private Sub frmTekkyoWakuA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pic鉄橋保護枠A01.Image = pic鉄橋保護枠A00.Image
        pic鉄橋保護枠A02.Image = pic鉄橋保護枠A00.Image
        pic鉄橋保護枠A03.Image = pic鉄橋保護枠A00.Image
        pic鉄橋保護枠A04.Image = pic鉄橋保護枠A00.Image
        pic鉄橋保護枠A05.Image = pic鉄橋保護枠A00.Image
        Me.Width = pubintスクリーン幅
        Me.Height = 130
        ' White pixels become see-through, so only non-white parts of the form show.
        Me.TransparencyKey = System.Drawing.Color.White
    End Sub
End Class
