' On load, collects the ten waiting-car picture boxes 00 to 09 into an indexable array, sizes the
' form to screen width by 100, and makes white pixels transparent.
Option Explicit On

Partial Public Class frmWaitingTrain
    '機能：機関車画面において　必要配列を定義する
    Public pic通過待車両() As PictureBox    '{pic通過待00,pic通過待01,・・}
    '機能：通過待車画面のロード実行
    Private Sub frmWaitingTrain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '機能：各種車両のコントロールをインスタンス化する
        pic通過待車両 = New PictureBox() {pic通過待00, pic通過待01, pic通過待02, pic通過待03, pic通過待04, pic通過待05, pic通過待06, pic通過待07, pic通過待08, pic通過待09}
        '機能：フォームの横幅にスクリーン幅を設定する
        Me.Width = pubintスクリーン幅
        Me.Height = 100
        Me.TransparencyKey = Color.White
    End Sub

End Class
