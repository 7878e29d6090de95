' Declares the controls of a Windows Forms form (buttons, labels, picture boxes, radio buttons, a
' numeric up-down, a group box, a tooltip and several timers) as WithEvents fields. It also
' declares public arrays that can hold groups of its buttons, labels and picture boxes. The
' constructor's only step is to call InitializeComponent. Dispose releases the components
' container and then hands off to the base Form. Option Strict and Option Explicit make the
' compiler reject undeclared variables, implicit narrowing conversions and late binding throughout
' the class.
Option Strict On
Option Explicit On

Imports Locomo70.CGame
Imports Locomo70.CGeneral

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmRemoCon
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents, so any method in this partial class with a Handles
    ''' clause naming it is hooked to that control's events when the field is assigned, and unhooked
    ''' when the field is reassigned. Friend keeps the controls reachable from the rest of the
    ''' assembly.
    ''' </summary>
    Friend WithEvents picリモコン上 As System.Windows.Forms.PictureBox
    Friend WithEvents cmd最小化 As System.Windows.Forms.Button
    Friend WithEvents cmd終了 As System.Windows.Forms.Button
    Friend WithEvents cmd0空中走行 As System.Windows.Forms.Button
    Friend WithEvents cmd1レール走行 As System.Windows.Forms.Button
    Friend WithEvents cmd3全景走行 As System.Windows.Forms.Button
    Friend WithEvents cmd車両編成 As System.Windows.Forms.Button
    Friend WithEvents cmd01速 As System.Windows.Forms.Button
    Friend WithEvents cmd03速 As System.Windows.Forms.Button
    Friend WithEvents cmd04速 As System.Windows.Forms.Button
    Friend WithEvents cmd05速 As System.Windows.Forms.Button
    Friend WithEvents cmd06速 As System.Windows.Forms.Button
    Friend WithEvents cmd07速 As System.Windows.Forms.Button
    Friend WithEvents cmd08速 As System.Windows.Forms.Button
    Friend WithEvents cmd09速 As System.Windows.Forms.Button
    Friend WithEvents cmd10速 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmd青信号 As System.Windows.Forms.Button
    Friend WithEvents cmd黄信号 As System.Windows.Forms.Button
    Friend WithEvents cmd赤信号 As System.Windows.Forms.Button
    Friend WithEvents nud全景場面指定テスト As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl番目 As System.Windows.Forms.Label
    Friend WithEvents lbl子番 As System.Windows.Forms.Label
    Friend WithEvents lbl車輛編成 As System.Windows.Forms.Label
    Friend WithEvents lbl列車走行方法 As System.Windows.Forms.Label
    Friend WithEvents lbl列車速度 As System.Windows.Forms.Label
    Friend WithEvents lbl列車信号 As System.Windows.Forms.Label
    Friend WithEvents lbl道路交通量 As System.Windows.Forms.Label
    Friend WithEvents cmd自動車通行量000pc As System.Windows.Forms.Button
    Friend WithEvents cmd自動車通行量025pc As System.Windows.Forms.Button
    Friend WithEvents cmd自動車通行量050pc As System.Windows.Forms.Button
    Friend WithEvents cmd自動車通行量100pc As System.Windows.Forms.Button
    Friend WithEvents cmd自動車通行量075pc As System.Windows.Forms.Button
    Friend WithEvents lbl富士山 As System.Windows.Forms.Label
    Friend WithEvents cmd1富士山近景 As System.Windows.Forms.Button
    Friend WithEvents cmd2富士山中景 As System.Windows.Forms.Button
    Friend WithEvents cmd3富士山遠景 As System.Windows.Forms.Button
    Friend WithEvents lbl制限_列車信号 As System.Windows.Forms.Label
    Friend WithEvents lbl制限_列車走行方法 As System.Windows.Forms.Label
    Friend WithEvents lbl制限_列車速度 As System.Windows.Forms.Label
    Friend WithEvents lbl制限_富士山 As System.Windows.Forms.Label
    ''' <summary>
    ''' These are System.Windows.Forms timers, so their Tick events run on the form's UI thread and
    ''' can touch the controls directly without marshalling. They only tick while Enabled is True.
    ''' </summary>
    Friend WithEvents tim減速処理 As System.Windows.Forms.Timer
    Friend WithEvents tim加速処理 As System.Windows.Forms.Timer
    Friend WithEvents cmd汽笛 As System.Windows.Forms.Button
    Friend WithEvents tim走行効果音 As System.Windows.Forms.Timer
    Friend WithEvents tim踏切効果音 As System.Windows.Forms.Timer
    Friend WithEvents tim鉄橋効果音 As System.Windows.Forms.Timer
    Friend WithEvents cmd効果音 As System.Windows.Forms.Button
    Friend WithEvents cmd最前面 As System.Windows.Forms.Button
    Friend WithEvents pic最前面 As System.Windows.Forms.PictureBox
    Friend WithEvents pic効果音 As System.Windows.Forms.PictureBox
    Friend WithEvents rad汽笛_長音 As System.Windows.Forms.RadioButton
    Friend WithEvents rad汽笛_短音 As System.Windows.Forms.RadioButton
    Friend WithEvents timBgm再生 As System.Windows.Forms.Timer
    Friend WithEvents timBgm監視 As System.Windows.Forms.Timer
    Friend WithEvents lblBGM As System.Windows.Forms.Label
    Friend WithEvents cmd0富士山無景 As System.Windows.Forms.Button
    Friend WithEvents picリモコン中背面 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdOpen As System.Windows.Forms.Button
    Friend WithEvents cmd2バラスト走行 As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents timリモコン開閉 As System.Windows.Forms.Timer
    Friend WithEvents tim速度計 As System.Windows.Forms.Timer
    Friend WithEvents timMsg一行処理 As System.Windows.Forms.Timer
    Friend WithEvents timMsg一字処理 As System.Windows.Forms.Timer
    Friend WithEvents pic速度計120 As System.Windows.Forms.PictureBox
    Friend WithEvents pic速度計180 As System.Windows.Forms.PictureBox
    Friend WithEvents pic速度計300 As System.Windows.Forms.PictureBox
    Friend WithEvents pic速度計600 As System.Windows.Forms.PictureBox
    Friend WithEvents lblタイトル加速時間 As System.Windows.Forms.Label
    Friend WithEvents lblタイトル減速時間 As System.Windows.Forms.Label
    Friend WithEvents lbl加速時間 As System.Windows.Forms.Label
    Friend WithEvents lbl減速時間 As System.Windows.Forms.Label
    Friend WithEvents grp全景場面指定テスト As System.Windows.Forms.GroupBox
    Friend WithEvents lbl設定 As System.Windows.Forms.Label
    Friend WithEvents lbl全景 As System.Windows.Forms.Label
    Friend WithEvents cmd効率テスト開始 As System.Windows.Forms.Button
    Friend WithEvents cmd効率テスト終了 As System.Windows.Forms.Button
    Friend WithEvents timパフォーマンス As System.Windows.Forms.Timer
    Friend WithEvents picリモコン中右白 As System.Windows.Forms.PictureBox
    Friend WithEvents picコメント As System.Windows.Forms.PictureBox
    Friend WithEvents pic速度計 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl両 As System.Windows.Forms.Label

    ''' <summary>
    ''' These arrays are declared without a size, so each one is Nothing until code assigns an array
    ''' to it, and indexing one before that throws NullReferenceException. Because they are Public,
    ''' code outside the form can read them or replace them entirely.
    ''' </summary>
    Public cmd走行方法() As Button
    Public cmd駅運行() As Button
    Public cmd列車速度() As Button
    Public cmd自動車通行量() As Button
    Public cmd富士山() As Button
    Public lblMsgLine() As Label
    Public picドラッグ() As PictureBox
    Public lblドラッグ() As Label

    ''' <summary>
    ''' Any setup that depends on the controls existing has to come after this call, because the
    ''' WithEvents fields above are Nothing until something assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base Form's cleanup still runs even if disposing the
        ' container throws.
        Try
            ' The container is disposed only on an explicit Dispose call (disposing True), not
            ' during finalization, when other managed objects may already have been finalized. The
            ' Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets Form run its own cleanup in the same mode, whether
            ' this is an explicit call or the finalizer path.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
