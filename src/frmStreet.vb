''' <summary>
''' On load, gathers the 27 building picture boxes into an array, parks each at a storage left
''' position and records its original height and width in shared arrays.
''' </summary>
Public Class frmStreet
    Public pic建物() As PictureBox
    '背景描写
    Private Sub frmStreet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' White areas of the form become see-through.
        Me.TransparencyKey = Color.White
        pic建物 = {pic建物00, pic建物01, pic建物02, pic建物03, pic建物04 _
                  , pic建物05, pic建物06, pic建物07, pic建物08, pic建物09, pic建物10 _
                  , pic建物11, pic建物12, pic建物13, pic建物14, pic建物15, pic建物16 _
                  , pic建物17, pic建物18, pic建物19, pic建物20, pic建物21, pic建物22 _
                  , pic建物23, pic建物24, pic建物25, pic建物26}
        Dim i As Integer
        ' The bounds 0 to 26 match the 27 array entries.
        For i = 0 To 26
            pic建物(i).Left = pubint建物収納位置_M300
            pubint建物高org(i) = pic建物(i).Height
            pubint建物幅org(i) = pic建物(i).Width
        Next
        Me.Width = pubintスクリーン幅
        Me.Height = 400
    End Sub

End Class
