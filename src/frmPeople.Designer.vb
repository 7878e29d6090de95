<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPeople
  Inherits System.Windows.Forms.Form

  'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    Try
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

  'Windows フォーム デザイナーで必要です。
  Private components As System.ComponentModel.IContainer

  'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
  'Windows フォーム デザイナーを使用して変更できます。  
  'コード エディターを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPeople))
    Me.picManA00 = New System.Windows.Forms.PictureBox()
    Me.picManB00 = New System.Windows.Forms.PictureBox()
    Me.picManC00 = New System.Windows.Forms.PictureBox()
    Me.picManD00 = New System.Windows.Forms.PictureBox()
    Me.picManE00 = New System.Windows.Forms.PictureBox()
    Me.picManJ00 = New System.Windows.Forms.PictureBox()
    Me.picManI00 = New System.Windows.Forms.PictureBox()
    Me.picManH00 = New System.Windows.Forms.PictureBox()
    Me.picManG00 = New System.Windows.Forms.PictureBox()
    Me.picManF00 = New System.Windows.Forms.PictureBox()
    Me.picWhite = New System.Windows.Forms.PictureBox()
    Me.picManA01L = New System.Windows.Forms.PictureBox()
    Me.picManA02L = New System.Windows.Forms.PictureBox()
    Me.picManA03L = New System.Windows.Forms.PictureBox()
    Me.picManA04L = New System.Windows.Forms.PictureBox()
    Me.picManA05L = New System.Windows.Forms.PictureBox()
    Me.picManB01L = New System.Windows.Forms.PictureBox()
    Me.picManB02L = New System.Windows.Forms.PictureBox()
    Me.picManB03L = New System.Windows.Forms.PictureBox()
    Me.picManB04L = New System.Windows.Forms.PictureBox()
    Me.picManB05L = New System.Windows.Forms.PictureBox()
    Me.picManC01L = New System.Windows.Forms.PictureBox()
    Me.picManC02L = New System.Windows.Forms.PictureBox()
    Me.picManC03L = New System.Windows.Forms.PictureBox()
    Me.picManC04L = New System.Windows.Forms.PictureBox()
    Me.picManC05L = New System.Windows.Forms.PictureBox()
    Me.picManD01L = New System.Windows.Forms.PictureBox()
    Me.picManD02L = New System.Windows.Forms.PictureBox()
    Me.picManD03L = New System.Windows.Forms.PictureBox()
    Me.picManD04L = New System.Windows.Forms.PictureBox()
    Me.picManD05L = New System.Windows.Forms.PictureBox()
    Me.picManA01R = New System.Windows.Forms.PictureBox()
    Me.picManA02R = New System.Windows.Forms.PictureBox()
    Me.picManA03R = New System.Windows.Forms.PictureBox()
    Me.picManA04R = New System.Windows.Forms.PictureBox()
    Me.picManA05R = New System.Windows.Forms.PictureBox()
    Me.picManB01R = New System.Windows.Forms.PictureBox()
    Me.picManB02R = New System.Windows.Forms.PictureBox()
    Me.picManB03R = New System.Windows.Forms.PictureBox()
    Me.picManB04R = New System.Windows.Forms.PictureBox()
    Me.picManB05R = New System.Windows.Forms.PictureBox()
    Me.picManC01R = New System.Windows.Forms.PictureBox()
    Me.picManC02R = New System.Windows.Forms.PictureBox()
    Me.picManC03R = New System.Windows.Forms.PictureBox()
    Me.picManC04R = New System.Windows.Forms.PictureBox()
    Me.picManC05R = New System.Windows.Forms.PictureBox()
    Me.picMan01 = New System.Windows.Forms.PictureBox()
    Me.picMan02 = New System.Windows.Forms.PictureBox()
    Me.picMan03 = New System.Windows.Forms.PictureBox()
    Me.picMan04 = New System.Windows.Forms.PictureBox()
    Me.picMan05 = New System.Windows.Forms.PictureBox()
    Me.picMan06 = New System.Windows.Forms.PictureBox()
    Me.picMan07 = New System.Windows.Forms.PictureBox()
    Me.picMan08 = New System.Windows.Forms.PictureBox()
    Me.picMan09 = New System.Windows.Forms.PictureBox()
    Me.picMan10 = New System.Windows.Forms.PictureBox()
    Me.picManD01R = New System.Windows.Forms.PictureBox()
    Me.picManD02R = New System.Windows.Forms.PictureBox()
    Me.picManD03R = New System.Windows.Forms.PictureBox()
    Me.picManD04R = New System.Windows.Forms.PictureBox()
    Me.picManD05R = New System.Windows.Forms.PictureBox()
    Me.picManE01L = New System.Windows.Forms.PictureBox()
    Me.picManE02L = New System.Windows.Forms.PictureBox()
    Me.picManE03L = New System.Windows.Forms.PictureBox()
    Me.picManE04L = New System.Windows.Forms.PictureBox()
    Me.picManE05L = New System.Windows.Forms.PictureBox()
    Me.picManE01R = New System.Windows.Forms.PictureBox()
    Me.picManE02R = New System.Windows.Forms.PictureBox()
    Me.picManE03R = New System.Windows.Forms.PictureBox()
    Me.picManE04R = New System.Windows.Forms.PictureBox()
    Me.picManE05R = New System.Windows.Forms.PictureBox()
    Me.picManF01L = New System.Windows.Forms.PictureBox()
    Me.picManF02L = New System.Windows.Forms.PictureBox()
    Me.picManF03L = New System.Windows.Forms.PictureBox()
    Me.picManF04L = New System.Windows.Forms.PictureBox()
    Me.picManF05L = New System.Windows.Forms.PictureBox()
    Me.picManF01R = New System.Windows.Forms.PictureBox()
    Me.picManF02R = New System.Windows.Forms.PictureBox()
    Me.picManF03R = New System.Windows.Forms.PictureBox()
    Me.picManF04R = New System.Windows.Forms.PictureBox()
    Me.picManF05R = New System.Windows.Forms.PictureBox()
    Me.picManG01L = New System.Windows.Forms.PictureBox()
    Me.picManG02L = New System.Windows.Forms.PictureBox()
    Me.picManG03L = New System.Windows.Forms.PictureBox()
    Me.picManG04L = New System.Windows.Forms.PictureBox()
    Me.picManG05L = New System.Windows.Forms.PictureBox()
    Me.picManG01R = New System.Windows.Forms.PictureBox()
    Me.picManG02R = New System.Windows.Forms.PictureBox()
    Me.picManG03R = New System.Windows.Forms.PictureBox()
    Me.picManG04R = New System.Windows.Forms.PictureBox()
    Me.picManG05R = New System.Windows.Forms.PictureBox()
    Me.picManH01L = New System.Windows.Forms.PictureBox()
    Me.picManH02L = New System.Windows.Forms.PictureBox()
    Me.picManH03L = New System.Windows.Forms.PictureBox()
    Me.picManH04L = New System.Windows.Forms.PictureBox()
    Me.picManH05L = New System.Windows.Forms.PictureBox()
    Me.picManH01R = New System.Windows.Forms.PictureBox()
    Me.picManH02R = New System.Windows.Forms.PictureBox()
    Me.picManH03R = New System.Windows.Forms.PictureBox()
    Me.picManH04R = New System.Windows.Forms.PictureBox()
    Me.picManH05R = New System.Windows.Forms.PictureBox()
    Me.picManI01L = New System.Windows.Forms.PictureBox()
    Me.picManI02L = New System.Windows.Forms.PictureBox()
    Me.picManI03L = New System.Windows.Forms.PictureBox()
    Me.picManI04L = New System.Windows.Forms.PictureBox()
    Me.picManI05L = New System.Windows.Forms.PictureBox()
    Me.picManI01R = New System.Windows.Forms.PictureBox()
    Me.picManI02R = New System.Windows.Forms.PictureBox()
    Me.picManI03R = New System.Windows.Forms.PictureBox()
    Me.picManI04R = New System.Windows.Forms.PictureBox()
    Me.picManI05R = New System.Windows.Forms.PictureBox()
    Me.picManJ01L = New System.Windows.Forms.PictureBox()
    Me.picManJ02L = New System.Windows.Forms.PictureBox()
    Me.picManJ03L = New System.Windows.Forms.PictureBox()
    Me.picManJ04L = New System.Windows.Forms.PictureBox()
    Me.picManJ05L = New System.Windows.Forms.PictureBox()
    Me.picManJ01R = New System.Windows.Forms.PictureBox()
    Me.picManJ02R = New System.Windows.Forms.PictureBox()
    Me.picManJ03R = New System.Windows.Forms.PictureBox()
    Me.picManJ04R = New System.Windows.Forms.PictureBox()
    Me.picManJ05R = New System.Windows.Forms.PictureBox()
    Me.timWalkL = New System.Windows.Forms.Timer(Me.components)
    Me.picManDummy = New System.Windows.Forms.PictureBox()
    Me.timWalkR = New System.Windows.Forms.Timer(Me.components)
    Me.picManK00 = New System.Windows.Forms.PictureBox()
    Me.picManL00 = New System.Windows.Forms.PictureBox()
    Me.picManM00 = New System.Windows.Forms.PictureBox()
    Me.picManN00 = New System.Windows.Forms.PictureBox()
    Me.picManO00 = New System.Windows.Forms.PictureBox()
    Me.picManP00 = New System.Windows.Forms.PictureBox()
    Me.tim後口乗車_左向移動 = New System.Windows.Forms.Timer(Me.components)
    Me.tim前口乗車_右向移動 = New System.Windows.Forms.Timer(Me.components)
    Me.picRider01 = New System.Windows.Forms.PictureBox()
    Me.picRider02 = New System.Windows.Forms.PictureBox()
    Me.picRider03 = New System.Windows.Forms.PictureBox()
    Me.picRider04 = New System.Windows.Forms.PictureBox()
    Me.picRider05 = New System.Windows.Forms.PictureBox()
    Me.picRider06 = New System.Windows.Forms.PictureBox()
    Me.picRider07 = New System.Windows.Forms.PictureBox()
    Me.picRider08 = New System.Windows.Forms.PictureBox()
    Me.picRider09 = New System.Windows.Forms.PictureBox()
    Me.picRider10 = New System.Windows.Forms.PictureBox()
    Me.picRider00 = New System.Windows.Forms.PictureBox()
    CType(Me.picManA00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManB00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManC00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManD00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManE00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManJ00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManI00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManH00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManG00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManF00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picWhite, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManA01L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManA02L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManA03L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManA04L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManA05L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManB01L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManB02L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManB03L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManB04L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManB05L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManC01L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManC02L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManC03L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManC04L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManC05L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManD01L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManD02L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManD03L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManD04L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManD05L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManA01R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManA02R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManA03R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManA04R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManA05R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManB01R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManB02R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManB03R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManB04R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManB05R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManC01R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManC02R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManC03R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManC04R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManC05R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picMan01, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picMan02, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picMan03, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picMan04, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picMan05, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picMan06, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picMan07, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picMan08, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picMan09, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picMan10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManD01R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManD02R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManD03R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManD04R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManD05R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManE01L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManE02L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManE03L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManE04L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManE05L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManE01R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManE02R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManE03R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManE04R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManE05R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManF01L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManF02L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManF03L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManF04L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManF05L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManF01R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManF02R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManF03R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManF04R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManF05R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManG01L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManG02L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManG03L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManG04L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManG05L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManG01R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManG02R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManG03R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManG04R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManG05R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManH01L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManH02L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManH03L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManH04L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManH05L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManH01R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManH02R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManH03R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManH04R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManH05R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManI01L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManI02L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManI03L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManI04L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManI05L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManI01R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManI02R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManI03R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManI04R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManI05R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManJ01L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManJ02L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManJ03L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManJ04L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManJ05L, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManJ01R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManJ02R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManJ03R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManJ04R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManJ05R, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManDummy, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManK00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManL00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManM00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManN00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManO00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picManP00, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picRider01, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picRider02, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picRider03, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picRider04, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picRider05, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picRider06, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picRider07, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picRider08, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picRider09, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picRider10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picRider00, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'picManA00
    '
    Me.picManA00.Image = CType(resources.GetObject("picManA00.Image"), System.Drawing.Image)
    Me.picManA00.Location = New System.Drawing.Point(12, 297)
    Me.picManA00.Name = "picManA00"
    Me.picManA00.Size = New System.Drawing.Size(28, 52)
    Me.picManA00.TabIndex = 1
    Me.picManA00.TabStop = False
    '
    'picManB00
    '
    Me.picManB00.Image = CType(resources.GetObject("picManB00.Image"), System.Drawing.Image)
    Me.picManB00.Location = New System.Drawing.Point(12, 355)
    Me.picManB00.Name = "picManB00"
    Me.picManB00.Size = New System.Drawing.Size(28, 52)
    Me.picManB00.TabIndex = 2
    Me.picManB00.TabStop = False
    '
    'picManC00
    '
    Me.picManC00.Image = CType(resources.GetObject("picManC00.Image"), System.Drawing.Image)
    Me.picManC00.Location = New System.Drawing.Point(12, 413)
    Me.picManC00.Name = "picManC00"
    Me.picManC00.Size = New System.Drawing.Size(28, 52)
    Me.picManC00.TabIndex = 3
    Me.picManC00.TabStop = False
    '
    'picManD00
    '
    Me.picManD00.Image = CType(resources.GetObject("picManD00.Image"), System.Drawing.Image)
    Me.picManD00.Location = New System.Drawing.Point(12, 471)
    Me.picManD00.Name = "picManD00"
    Me.picManD00.Size = New System.Drawing.Size(28, 52)
    Me.picManD00.TabIndex = 4
    Me.picManD00.TabStop = False
    '
    'picManE00
    '
    Me.picManE00.Image = CType(resources.GetObject("picManE00.Image"), System.Drawing.Image)
    Me.picManE00.Location = New System.Drawing.Point(12, 529)
    Me.picManE00.Name = "picManE00"
    Me.picManE00.Size = New System.Drawing.Size(28, 52)
    Me.picManE00.TabIndex = 5
    Me.picManE00.TabStop = False
    '
    'picManJ00
    '
    Me.picManJ00.Image = CType(resources.GetObject("picManJ00.Image"), System.Drawing.Image)
    Me.picManJ00.Location = New System.Drawing.Point(12, 819)
    Me.picManJ00.Name = "picManJ00"
    Me.picManJ00.Size = New System.Drawing.Size(28, 52)
    Me.picManJ00.TabIndex = 10
    Me.picManJ00.TabStop = False
    '
    'picManI00
    '
    Me.picManI00.Image = CType(resources.GetObject("picManI00.Image"), System.Drawing.Image)
    Me.picManI00.Location = New System.Drawing.Point(12, 761)
    Me.picManI00.Name = "picManI00"
    Me.picManI00.Size = New System.Drawing.Size(28, 52)
    Me.picManI00.TabIndex = 9
    Me.picManI00.TabStop = False
    '
    'picManH00
    '
    Me.picManH00.Image = CType(resources.GetObject("picManH00.Image"), System.Drawing.Image)
    Me.picManH00.Location = New System.Drawing.Point(12, 703)
    Me.picManH00.Name = "picManH00"
    Me.picManH00.Size = New System.Drawing.Size(28, 52)
    Me.picManH00.TabIndex = 8
    Me.picManH00.TabStop = False
    '
    'picManG00
    '
    Me.picManG00.Image = CType(resources.GetObject("picManG00.Image"), System.Drawing.Image)
    Me.picManG00.Location = New System.Drawing.Point(12, 645)
    Me.picManG00.Name = "picManG00"
    Me.picManG00.Size = New System.Drawing.Size(28, 52)
    Me.picManG00.TabIndex = 7
    Me.picManG00.TabStop = False
    '
    'picManF00
    '
    Me.picManF00.Image = CType(resources.GetObject("picManF00.Image"), System.Drawing.Image)
    Me.picManF00.Location = New System.Drawing.Point(12, 587)
    Me.picManF00.Name = "picManF00"
    Me.picManF00.Size = New System.Drawing.Size(28, 52)
    Me.picManF00.TabIndex = 6
    Me.picManF00.TabStop = False
    '
    'picWhite
    '
    Me.picWhite.Location = New System.Drawing.Point(12, 236)
    Me.picWhite.Name = "picWhite"
    Me.picWhite.Size = New System.Drawing.Size(28, 52)
    Me.picWhite.TabIndex = 11
    Me.picWhite.TabStop = False
    '
    'picManA01L
    '
    Me.picManA01L.Image = CType(resources.GetObject("picManA01L.Image"), System.Drawing.Image)
    Me.picManA01L.Location = New System.Drawing.Point(48, 297)
    Me.picManA01L.Name = "picManA01L"
    Me.picManA01L.Size = New System.Drawing.Size(28, 52)
    Me.picManA01L.TabIndex = 12
    Me.picManA01L.TabStop = False
    '
    'picManA02L
    '
    Me.picManA02L.Image = CType(resources.GetObject("picManA02L.Image"), System.Drawing.Image)
    Me.picManA02L.Location = New System.Drawing.Point(77, 297)
    Me.picManA02L.Name = "picManA02L"
    Me.picManA02L.Size = New System.Drawing.Size(28, 52)
    Me.picManA02L.TabIndex = 13
    Me.picManA02L.TabStop = False
    '
    'picManA03L
    '
    Me.picManA03L.Image = CType(resources.GetObject("picManA03L.Image"), System.Drawing.Image)
    Me.picManA03L.Location = New System.Drawing.Point(106, 297)
    Me.picManA03L.Name = "picManA03L"
    Me.picManA03L.Size = New System.Drawing.Size(28, 52)
    Me.picManA03L.TabIndex = 14
    Me.picManA03L.TabStop = False
    '
    'picManA04L
    '
    Me.picManA04L.Image = CType(resources.GetObject("picManA04L.Image"), System.Drawing.Image)
    Me.picManA04L.Location = New System.Drawing.Point(135, 297)
    Me.picManA04L.Name = "picManA04L"
    Me.picManA04L.Size = New System.Drawing.Size(28, 52)
    Me.picManA04L.TabIndex = 15
    Me.picManA04L.TabStop = False
    '
    'picManA05L
    '
    Me.picManA05L.Image = CType(resources.GetObject("picManA05L.Image"), System.Drawing.Image)
    Me.picManA05L.Location = New System.Drawing.Point(164, 297)
    Me.picManA05L.Name = "picManA05L"
    Me.picManA05L.Size = New System.Drawing.Size(28, 52)
    Me.picManA05L.TabIndex = 16
    Me.picManA05L.TabStop = False
    '
    'picManB01L
    '
    Me.picManB01L.Image = CType(resources.GetObject("picManB01L.Image"), System.Drawing.Image)
    Me.picManB01L.Location = New System.Drawing.Point(48, 355)
    Me.picManB01L.Name = "picManB01L"
    Me.picManB01L.Size = New System.Drawing.Size(28, 52)
    Me.picManB01L.TabIndex = 17
    Me.picManB01L.TabStop = False
    '
    'picManB02L
    '
    Me.picManB02L.Image = CType(resources.GetObject("picManB02L.Image"), System.Drawing.Image)
    Me.picManB02L.Location = New System.Drawing.Point(77, 355)
    Me.picManB02L.Name = "picManB02L"
    Me.picManB02L.Size = New System.Drawing.Size(28, 52)
    Me.picManB02L.TabIndex = 18
    Me.picManB02L.TabStop = False
    '
    'picManB03L
    '
    Me.picManB03L.Image = CType(resources.GetObject("picManB03L.Image"), System.Drawing.Image)
    Me.picManB03L.Location = New System.Drawing.Point(106, 355)
    Me.picManB03L.Name = "picManB03L"
    Me.picManB03L.Size = New System.Drawing.Size(28, 52)
    Me.picManB03L.TabIndex = 19
    Me.picManB03L.TabStop = False
    '
    'picManB04L
    '
    Me.picManB04L.Image = CType(resources.GetObject("picManB04L.Image"), System.Drawing.Image)
    Me.picManB04L.Location = New System.Drawing.Point(135, 355)
    Me.picManB04L.Name = "picManB04L"
    Me.picManB04L.Size = New System.Drawing.Size(28, 52)
    Me.picManB04L.TabIndex = 20
    Me.picManB04L.TabStop = False
    '
    'picManB05L
    '
    Me.picManB05L.Image = CType(resources.GetObject("picManB05L.Image"), System.Drawing.Image)
    Me.picManB05L.Location = New System.Drawing.Point(164, 355)
    Me.picManB05L.Name = "picManB05L"
    Me.picManB05L.Size = New System.Drawing.Size(28, 52)
    Me.picManB05L.TabIndex = 21
    Me.picManB05L.TabStop = False
    '
    'picManC01L
    '
    Me.picManC01L.Image = CType(resources.GetObject("picManC01L.Image"), System.Drawing.Image)
    Me.picManC01L.Location = New System.Drawing.Point(48, 413)
    Me.picManC01L.Name = "picManC01L"
    Me.picManC01L.Size = New System.Drawing.Size(28, 52)
    Me.picManC01L.TabIndex = 22
    Me.picManC01L.TabStop = False
    '
    'picManC02L
    '
    Me.picManC02L.Image = CType(resources.GetObject("picManC02L.Image"), System.Drawing.Image)
    Me.picManC02L.Location = New System.Drawing.Point(77, 413)
    Me.picManC02L.Name = "picManC02L"
    Me.picManC02L.Size = New System.Drawing.Size(28, 52)
    Me.picManC02L.TabIndex = 23
    Me.picManC02L.TabStop = False
    '
    'picManC03L
    '
    Me.picManC03L.Image = CType(resources.GetObject("picManC03L.Image"), System.Drawing.Image)
    Me.picManC03L.Location = New System.Drawing.Point(106, 413)
    Me.picManC03L.Name = "picManC03L"
    Me.picManC03L.Size = New System.Drawing.Size(28, 52)
    Me.picManC03L.TabIndex = 24
    Me.picManC03L.TabStop = False
    '
    'picManC04L
    '
    Me.picManC04L.Image = CType(resources.GetObject("picManC04L.Image"), System.Drawing.Image)
    Me.picManC04L.Location = New System.Drawing.Point(135, 413)
    Me.picManC04L.Name = "picManC04L"
    Me.picManC04L.Size = New System.Drawing.Size(28, 52)
    Me.picManC04L.TabIndex = 25
    Me.picManC04L.TabStop = False
    '
    'picManC05L
    '
    Me.picManC05L.Image = CType(resources.GetObject("picManC05L.Image"), System.Drawing.Image)
    Me.picManC05L.Location = New System.Drawing.Point(164, 413)
    Me.picManC05L.Name = "picManC05L"
    Me.picManC05L.Size = New System.Drawing.Size(28, 52)
    Me.picManC05L.TabIndex = 26
    Me.picManC05L.TabStop = False
    '
    'picManD01L
    '
    Me.picManD01L.Image = CType(resources.GetObject("picManD01L.Image"), System.Drawing.Image)
    Me.picManD01L.Location = New System.Drawing.Point(48, 471)
    Me.picManD01L.Name = "picManD01L"
    Me.picManD01L.Size = New System.Drawing.Size(28, 52)
    Me.picManD01L.TabIndex = 27
    Me.picManD01L.TabStop = False
    '
    'picManD02L
    '
    Me.picManD02L.Image = CType(resources.GetObject("picManD02L.Image"), System.Drawing.Image)
    Me.picManD02L.Location = New System.Drawing.Point(77, 471)
    Me.picManD02L.Name = "picManD02L"
    Me.picManD02L.Size = New System.Drawing.Size(28, 52)
    Me.picManD02L.TabIndex = 28
    Me.picManD02L.TabStop = False
    '
    'picManD03L
    '
    Me.picManD03L.Image = CType(resources.GetObject("picManD03L.Image"), System.Drawing.Image)
    Me.picManD03L.Location = New System.Drawing.Point(106, 471)
    Me.picManD03L.Name = "picManD03L"
    Me.picManD03L.Size = New System.Drawing.Size(28, 52)
    Me.picManD03L.TabIndex = 29
    Me.picManD03L.TabStop = False
    '
    'picManD04L
    '
    Me.picManD04L.Image = CType(resources.GetObject("picManD04L.Image"), System.Drawing.Image)
    Me.picManD04L.Location = New System.Drawing.Point(135, 471)
    Me.picManD04L.Name = "picManD04L"
    Me.picManD04L.Size = New System.Drawing.Size(28, 52)
    Me.picManD04L.TabIndex = 30
    Me.picManD04L.TabStop = False
    '
    'picManD05L
    '
    Me.picManD05L.Image = CType(resources.GetObject("picManD05L.Image"), System.Drawing.Image)
    Me.picManD05L.Location = New System.Drawing.Point(164, 471)
    Me.picManD05L.Name = "picManD05L"
    Me.picManD05L.Size = New System.Drawing.Size(28, 52)
    Me.picManD05L.TabIndex = 31
    Me.picManD05L.TabStop = False
    '
    'picManA01R
    '
    Me.picManA01R.Location = New System.Drawing.Point(199, 297)
    Me.picManA01R.Name = "picManA01R"
    Me.picManA01R.Size = New System.Drawing.Size(28, 52)
    Me.picManA01R.TabIndex = 32
    Me.picManA01R.TabStop = False
    '
    'picManA02R
    '
    Me.picManA02R.Location = New System.Drawing.Point(228, 297)
    Me.picManA02R.Name = "picManA02R"
    Me.picManA02R.Size = New System.Drawing.Size(28, 52)
    Me.picManA02R.TabIndex = 33
    Me.picManA02R.TabStop = False
    '
    'picManA03R
    '
    Me.picManA03R.Location = New System.Drawing.Point(257, 297)
    Me.picManA03R.Name = "picManA03R"
    Me.picManA03R.Size = New System.Drawing.Size(28, 52)
    Me.picManA03R.TabIndex = 34
    Me.picManA03R.TabStop = False
    '
    'picManA04R
    '
    Me.picManA04R.Location = New System.Drawing.Point(286, 297)
    Me.picManA04R.Name = "picManA04R"
    Me.picManA04R.Size = New System.Drawing.Size(28, 52)
    Me.picManA04R.TabIndex = 35
    Me.picManA04R.TabStop = False
    '
    'picManA05R
    '
    Me.picManA05R.Location = New System.Drawing.Point(315, 297)
    Me.picManA05R.Name = "picManA05R"
    Me.picManA05R.Size = New System.Drawing.Size(28, 52)
    Me.picManA05R.TabIndex = 36
    Me.picManA05R.TabStop = False
    '
    'picManB01R
    '
    Me.picManB01R.Location = New System.Drawing.Point(199, 355)
    Me.picManB01R.Name = "picManB01R"
    Me.picManB01R.Size = New System.Drawing.Size(28, 52)
    Me.picManB01R.TabIndex = 37
    Me.picManB01R.TabStop = False
    '
    'picManB02R
    '
    Me.picManB02R.Location = New System.Drawing.Point(228, 355)
    Me.picManB02R.Name = "picManB02R"
    Me.picManB02R.Size = New System.Drawing.Size(28, 52)
    Me.picManB02R.TabIndex = 38
    Me.picManB02R.TabStop = False
    '
    'picManB03R
    '
    Me.picManB03R.Location = New System.Drawing.Point(257, 355)
    Me.picManB03R.Name = "picManB03R"
    Me.picManB03R.Size = New System.Drawing.Size(28, 52)
    Me.picManB03R.TabIndex = 39
    Me.picManB03R.TabStop = False
    '
    'picManB04R
    '
    Me.picManB04R.Location = New System.Drawing.Point(286, 355)
    Me.picManB04R.Name = "picManB04R"
    Me.picManB04R.Size = New System.Drawing.Size(28, 52)
    Me.picManB04R.TabIndex = 40
    Me.picManB04R.TabStop = False
    '
    'picManB05R
    '
    Me.picManB05R.Location = New System.Drawing.Point(315, 355)
    Me.picManB05R.Name = "picManB05R"
    Me.picManB05R.Size = New System.Drawing.Size(28, 52)
    Me.picManB05R.TabIndex = 41
    Me.picManB05R.TabStop = False
    '
    'picManC01R
    '
    Me.picManC01R.Location = New System.Drawing.Point(199, 413)
    Me.picManC01R.Name = "picManC01R"
    Me.picManC01R.Size = New System.Drawing.Size(28, 52)
    Me.picManC01R.TabIndex = 42
    Me.picManC01R.TabStop = False
    '
    'picManC02R
    '
    Me.picManC02R.Location = New System.Drawing.Point(228, 413)
    Me.picManC02R.Name = "picManC02R"
    Me.picManC02R.Size = New System.Drawing.Size(28, 52)
    Me.picManC02R.TabIndex = 43
    Me.picManC02R.TabStop = False
    '
    'picManC03R
    '
    Me.picManC03R.Location = New System.Drawing.Point(257, 413)
    Me.picManC03R.Name = "picManC03R"
    Me.picManC03R.Size = New System.Drawing.Size(28, 52)
    Me.picManC03R.TabIndex = 44
    Me.picManC03R.TabStop = False
    '
    'picManC04R
    '
    Me.picManC04R.Location = New System.Drawing.Point(286, 413)
    Me.picManC04R.Name = "picManC04R"
    Me.picManC04R.Size = New System.Drawing.Size(28, 52)
    Me.picManC04R.TabIndex = 45
    Me.picManC04R.TabStop = False
    '
    'picManC05R
    '
    Me.picManC05R.Location = New System.Drawing.Point(315, 413)
    Me.picManC05R.Name = "picManC05R"
    Me.picManC05R.Size = New System.Drawing.Size(28, 52)
    Me.picManC05R.TabIndex = 46
    Me.picManC05R.TabStop = False
    '
    'picMan01
    '
    Me.picMan01.BackColor = System.Drawing.Color.White
    Me.picMan01.Location = New System.Drawing.Point(12, 21)
    Me.picMan01.Name = "picMan01"
    Me.picMan01.Size = New System.Drawing.Size(21, 39)
    Me.picMan01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picMan01.TabIndex = 47
    Me.picMan01.TabStop = False
    '
    'picMan02
    '
    Me.picMan02.BackColor = System.Drawing.Color.White
    Me.picMan02.Location = New System.Drawing.Point(36, 21)
    Me.picMan02.Name = "picMan02"
    Me.picMan02.Size = New System.Drawing.Size(21, 39)
    Me.picMan02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picMan02.TabIndex = 48
    Me.picMan02.TabStop = False
    '
    'picMan03
    '
    Me.picMan03.BackColor = System.Drawing.Color.White
    Me.picMan03.Location = New System.Drawing.Point(60, 21)
    Me.picMan03.Name = "picMan03"
    Me.picMan03.Size = New System.Drawing.Size(21, 39)
    Me.picMan03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picMan03.TabIndex = 49
    Me.picMan03.TabStop = False
    '
    'picMan04
    '
    Me.picMan04.BackColor = System.Drawing.Color.White
    Me.picMan04.Location = New System.Drawing.Point(84, 21)
    Me.picMan04.Name = "picMan04"
    Me.picMan04.Size = New System.Drawing.Size(21, 39)
    Me.picMan04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picMan04.TabIndex = 50
    Me.picMan04.TabStop = False
    '
    'picMan05
    '
    Me.picMan05.BackColor = System.Drawing.Color.White
    Me.picMan05.Location = New System.Drawing.Point(108, 21)
    Me.picMan05.Name = "picMan05"
    Me.picMan05.Size = New System.Drawing.Size(21, 39)
    Me.picMan05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picMan05.TabIndex = 51
    Me.picMan05.TabStop = False
    '
    'picMan06
    '
    Me.picMan06.BackColor = System.Drawing.Color.White
    Me.picMan06.Location = New System.Drawing.Point(132, 21)
    Me.picMan06.Name = "picMan06"
    Me.picMan06.Size = New System.Drawing.Size(21, 39)
    Me.picMan06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picMan06.TabIndex = 52
    Me.picMan06.TabStop = False
    '
    'picMan07
    '
    Me.picMan07.BackColor = System.Drawing.Color.White
    Me.picMan07.Location = New System.Drawing.Point(156, 21)
    Me.picMan07.Name = "picMan07"
    Me.picMan07.Size = New System.Drawing.Size(21, 39)
    Me.picMan07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picMan07.TabIndex = 53
    Me.picMan07.TabStop = False
    '
    'picMan08
    '
    Me.picMan08.BackColor = System.Drawing.Color.White
    Me.picMan08.Location = New System.Drawing.Point(180, 21)
    Me.picMan08.Name = "picMan08"
    Me.picMan08.Size = New System.Drawing.Size(21, 39)
    Me.picMan08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picMan08.TabIndex = 54
    Me.picMan08.TabStop = False
    '
    'picMan09
    '
    Me.picMan09.BackColor = System.Drawing.Color.White
    Me.picMan09.Location = New System.Drawing.Point(204, 21)
    Me.picMan09.Name = "picMan09"
    Me.picMan09.Size = New System.Drawing.Size(21, 39)
    Me.picMan09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picMan09.TabIndex = 55
    Me.picMan09.TabStop = False
    '
    'picMan10
    '
    Me.picMan10.BackColor = System.Drawing.Color.White
    Me.picMan10.Location = New System.Drawing.Point(228, 21)
    Me.picMan10.Name = "picMan10"
    Me.picMan10.Size = New System.Drawing.Size(21, 39)
    Me.picMan10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picMan10.TabIndex = 56
    Me.picMan10.TabStop = False
    '
    'picManD01R
    '
    Me.picManD01R.Location = New System.Drawing.Point(199, 471)
    Me.picManD01R.Name = "picManD01R"
    Me.picManD01R.Size = New System.Drawing.Size(28, 52)
    Me.picManD01R.TabIndex = 57
    Me.picManD01R.TabStop = False
    '
    'picManD02R
    '
    Me.picManD02R.Location = New System.Drawing.Point(228, 471)
    Me.picManD02R.Name = "picManD02R"
    Me.picManD02R.Size = New System.Drawing.Size(28, 52)
    Me.picManD02R.TabIndex = 58
    Me.picManD02R.TabStop = False
    '
    'picManD03R
    '
    Me.picManD03R.Location = New System.Drawing.Point(257, 471)
    Me.picManD03R.Name = "picManD03R"
    Me.picManD03R.Size = New System.Drawing.Size(28, 52)
    Me.picManD03R.TabIndex = 59
    Me.picManD03R.TabStop = False
    '
    'picManD04R
    '
    Me.picManD04R.Location = New System.Drawing.Point(286, 471)
    Me.picManD04R.Name = "picManD04R"
    Me.picManD04R.Size = New System.Drawing.Size(28, 52)
    Me.picManD04R.TabIndex = 60
    Me.picManD04R.TabStop = False
    '
    'picManD05R
    '
    Me.picManD05R.Location = New System.Drawing.Point(315, 471)
    Me.picManD05R.Name = "picManD05R"
    Me.picManD05R.Size = New System.Drawing.Size(28, 52)
    Me.picManD05R.TabIndex = 61
    Me.picManD05R.TabStop = False
    '
    'picManE01L
    '
    Me.picManE01L.Image = CType(resources.GetObject("picManE01L.Image"), System.Drawing.Image)
    Me.picManE01L.Location = New System.Drawing.Point(48, 529)
    Me.picManE01L.Name = "picManE01L"
    Me.picManE01L.Size = New System.Drawing.Size(28, 52)
    Me.picManE01L.TabIndex = 62
    Me.picManE01L.TabStop = False
    '
    'picManE02L
    '
    Me.picManE02L.Image = CType(resources.GetObject("picManE02L.Image"), System.Drawing.Image)
    Me.picManE02L.Location = New System.Drawing.Point(77, 529)
    Me.picManE02L.Name = "picManE02L"
    Me.picManE02L.Size = New System.Drawing.Size(28, 52)
    Me.picManE02L.TabIndex = 63
    Me.picManE02L.TabStop = False
    '
    'picManE03L
    '
    Me.picManE03L.Image = CType(resources.GetObject("picManE03L.Image"), System.Drawing.Image)
    Me.picManE03L.Location = New System.Drawing.Point(106, 529)
    Me.picManE03L.Name = "picManE03L"
    Me.picManE03L.Size = New System.Drawing.Size(28, 52)
    Me.picManE03L.TabIndex = 64
    Me.picManE03L.TabStop = False
    '
    'picManE04L
    '
    Me.picManE04L.Image = CType(resources.GetObject("picManE04L.Image"), System.Drawing.Image)
    Me.picManE04L.Location = New System.Drawing.Point(135, 529)
    Me.picManE04L.Name = "picManE04L"
    Me.picManE04L.Size = New System.Drawing.Size(28, 52)
    Me.picManE04L.TabIndex = 65
    Me.picManE04L.TabStop = False
    '
    'picManE05L
    '
    Me.picManE05L.Image = CType(resources.GetObject("picManE05L.Image"), System.Drawing.Image)
    Me.picManE05L.Location = New System.Drawing.Point(164, 529)
    Me.picManE05L.Name = "picManE05L"
    Me.picManE05L.Size = New System.Drawing.Size(28, 52)
    Me.picManE05L.TabIndex = 66
    Me.picManE05L.TabStop = False
    '
    'picManE01R
    '
    Me.picManE01R.Location = New System.Drawing.Point(199, 529)
    Me.picManE01R.Name = "picManE01R"
    Me.picManE01R.Size = New System.Drawing.Size(28, 52)
    Me.picManE01R.TabIndex = 67
    Me.picManE01R.TabStop = False
    '
    'picManE02R
    '
    Me.picManE02R.Location = New System.Drawing.Point(228, 529)
    Me.picManE02R.Name = "picManE02R"
    Me.picManE02R.Size = New System.Drawing.Size(28, 52)
    Me.picManE02R.TabIndex = 68
    Me.picManE02R.TabStop = False
    '
    'picManE03R
    '
    Me.picManE03R.Location = New System.Drawing.Point(257, 529)
    Me.picManE03R.Name = "picManE03R"
    Me.picManE03R.Size = New System.Drawing.Size(28, 52)
    Me.picManE03R.TabIndex = 69
    Me.picManE03R.TabStop = False
    '
    'picManE04R
    '
    Me.picManE04R.Location = New System.Drawing.Point(286, 529)
    Me.picManE04R.Name = "picManE04R"
    Me.picManE04R.Size = New System.Drawing.Size(28, 52)
    Me.picManE04R.TabIndex = 70
    Me.picManE04R.TabStop = False
    '
    'picManE05R
    '
    Me.picManE05R.Location = New System.Drawing.Point(315, 529)
    Me.picManE05R.Name = "picManE05R"
    Me.picManE05R.Size = New System.Drawing.Size(28, 52)
    Me.picManE05R.TabIndex = 71
    Me.picManE05R.TabStop = False
    '
    'picManF01L
    '
    Me.picManF01L.Image = CType(resources.GetObject("picManF01L.Image"), System.Drawing.Image)
    Me.picManF01L.Location = New System.Drawing.Point(48, 587)
    Me.picManF01L.Name = "picManF01L"
    Me.picManF01L.Size = New System.Drawing.Size(28, 52)
    Me.picManF01L.TabIndex = 72
    Me.picManF01L.TabStop = False
    '
    'picManF02L
    '
    Me.picManF02L.Image = CType(resources.GetObject("picManF02L.Image"), System.Drawing.Image)
    Me.picManF02L.Location = New System.Drawing.Point(77, 587)
    Me.picManF02L.Name = "picManF02L"
    Me.picManF02L.Size = New System.Drawing.Size(28, 52)
    Me.picManF02L.TabIndex = 73
    Me.picManF02L.TabStop = False
    '
    'picManF03L
    '
    Me.picManF03L.Image = CType(resources.GetObject("picManF03L.Image"), System.Drawing.Image)
    Me.picManF03L.Location = New System.Drawing.Point(106, 587)
    Me.picManF03L.Name = "picManF03L"
    Me.picManF03L.Size = New System.Drawing.Size(28, 52)
    Me.picManF03L.TabIndex = 74
    Me.picManF03L.TabStop = False
    '
    'picManF04L
    '
    Me.picManF04L.Image = CType(resources.GetObject("picManF04L.Image"), System.Drawing.Image)
    Me.picManF04L.Location = New System.Drawing.Point(135, 587)
    Me.picManF04L.Name = "picManF04L"
    Me.picManF04L.Size = New System.Drawing.Size(28, 52)
    Me.picManF04L.TabIndex = 75
    Me.picManF04L.TabStop = False
    '
    'picManF05L
    '
    Me.picManF05L.Image = CType(resources.GetObject("picManF05L.Image"), System.Drawing.Image)
    Me.picManF05L.Location = New System.Drawing.Point(164, 587)
    Me.picManF05L.Name = "picManF05L"
    Me.picManF05L.Size = New System.Drawing.Size(28, 52)
    Me.picManF05L.TabIndex = 76
    Me.picManF05L.TabStop = False
    '
    'picManF01R
    '
    Me.picManF01R.Location = New System.Drawing.Point(199, 587)
    Me.picManF01R.Name = "picManF01R"
    Me.picManF01R.Size = New System.Drawing.Size(28, 52)
    Me.picManF01R.TabIndex = 77
    Me.picManF01R.TabStop = False
    '
    'picManF02R
    '
    Me.picManF02R.Location = New System.Drawing.Point(228, 587)
    Me.picManF02R.Name = "picManF02R"
    Me.picManF02R.Size = New System.Drawing.Size(28, 52)
    Me.picManF02R.TabIndex = 78
    Me.picManF02R.TabStop = False
    '
    'picManF03R
    '
    Me.picManF03R.Location = New System.Drawing.Point(257, 587)
    Me.picManF03R.Name = "picManF03R"
    Me.picManF03R.Size = New System.Drawing.Size(28, 52)
    Me.picManF03R.TabIndex = 79
    Me.picManF03R.TabStop = False
    '
    'picManF04R
    '
    Me.picManF04R.Location = New System.Drawing.Point(286, 587)
    Me.picManF04R.Name = "picManF04R"
    Me.picManF04R.Size = New System.Drawing.Size(28, 52)
    Me.picManF04R.TabIndex = 80
    Me.picManF04R.TabStop = False
    '
    'picManF05R
    '
    Me.picManF05R.Location = New System.Drawing.Point(315, 587)
    Me.picManF05R.Name = "picManF05R"
    Me.picManF05R.Size = New System.Drawing.Size(28, 52)
    Me.picManF05R.TabIndex = 81
    Me.picManF05R.TabStop = False
    '
    'picManG01L
    '
    Me.picManG01L.Image = CType(resources.GetObject("picManG01L.Image"), System.Drawing.Image)
    Me.picManG01L.Location = New System.Drawing.Point(48, 645)
    Me.picManG01L.Name = "picManG01L"
    Me.picManG01L.Size = New System.Drawing.Size(28, 52)
    Me.picManG01L.TabIndex = 82
    Me.picManG01L.TabStop = False
    '
    'picManG02L
    '
    Me.picManG02L.Image = CType(resources.GetObject("picManG02L.Image"), System.Drawing.Image)
    Me.picManG02L.Location = New System.Drawing.Point(77, 645)
    Me.picManG02L.Name = "picManG02L"
    Me.picManG02L.Size = New System.Drawing.Size(28, 52)
    Me.picManG02L.TabIndex = 83
    Me.picManG02L.TabStop = False
    '
    'picManG03L
    '
    Me.picManG03L.Image = CType(resources.GetObject("picManG03L.Image"), System.Drawing.Image)
    Me.picManG03L.Location = New System.Drawing.Point(106, 645)
    Me.picManG03L.Name = "picManG03L"
    Me.picManG03L.Size = New System.Drawing.Size(28, 52)
    Me.picManG03L.TabIndex = 84
    Me.picManG03L.TabStop = False
    '
    'picManG04L
    '
    Me.picManG04L.Image = CType(resources.GetObject("picManG04L.Image"), System.Drawing.Image)
    Me.picManG04L.Location = New System.Drawing.Point(135, 645)
    Me.picManG04L.Name = "picManG04L"
    Me.picManG04L.Size = New System.Drawing.Size(28, 52)
    Me.picManG04L.TabIndex = 85
    Me.picManG04L.TabStop = False
    '
    'picManG05L
    '
    Me.picManG05L.Image = CType(resources.GetObject("picManG05L.Image"), System.Drawing.Image)
    Me.picManG05L.Location = New System.Drawing.Point(164, 645)
    Me.picManG05L.Name = "picManG05L"
    Me.picManG05L.Size = New System.Drawing.Size(28, 52)
    Me.picManG05L.TabIndex = 86
    Me.picManG05L.TabStop = False
    '
    'picManG01R
    '
    Me.picManG01R.Location = New System.Drawing.Point(199, 645)
    Me.picManG01R.Name = "picManG01R"
    Me.picManG01R.Size = New System.Drawing.Size(28, 52)
    Me.picManG01R.TabIndex = 87
    Me.picManG01R.TabStop = False
    '
    'picManG02R
    '
    Me.picManG02R.Location = New System.Drawing.Point(228, 645)
    Me.picManG02R.Name = "picManG02R"
    Me.picManG02R.Size = New System.Drawing.Size(28, 52)
    Me.picManG02R.TabIndex = 88
    Me.picManG02R.TabStop = False
    '
    'picManG03R
    '
    Me.picManG03R.Location = New System.Drawing.Point(257, 645)
    Me.picManG03R.Name = "picManG03R"
    Me.picManG03R.Size = New System.Drawing.Size(28, 52)
    Me.picManG03R.TabIndex = 89
    Me.picManG03R.TabStop = False
    '
    'picManG04R
    '
    Me.picManG04R.Location = New System.Drawing.Point(286, 645)
    Me.picManG04R.Name = "picManG04R"
    Me.picManG04R.Size = New System.Drawing.Size(28, 52)
    Me.picManG04R.TabIndex = 90
    Me.picManG04R.TabStop = False
    '
    'picManG05R
    '
    Me.picManG05R.Location = New System.Drawing.Point(315, 645)
    Me.picManG05R.Name = "picManG05R"
    Me.picManG05R.Size = New System.Drawing.Size(28, 52)
    Me.picManG05R.TabIndex = 91
    Me.picManG05R.TabStop = False
    '
    'picManH01L
    '
    Me.picManH01L.Image = CType(resources.GetObject("picManH01L.Image"), System.Drawing.Image)
    Me.picManH01L.Location = New System.Drawing.Point(48, 703)
    Me.picManH01L.Name = "picManH01L"
    Me.picManH01L.Size = New System.Drawing.Size(28, 52)
    Me.picManH01L.TabIndex = 92
    Me.picManH01L.TabStop = False
    '
    'picManH02L
    '
    Me.picManH02L.Image = CType(resources.GetObject("picManH02L.Image"), System.Drawing.Image)
    Me.picManH02L.Location = New System.Drawing.Point(77, 703)
    Me.picManH02L.Name = "picManH02L"
    Me.picManH02L.Size = New System.Drawing.Size(28, 52)
    Me.picManH02L.TabIndex = 93
    Me.picManH02L.TabStop = False
    '
    'picManH03L
    '
    Me.picManH03L.Image = CType(resources.GetObject("picManH03L.Image"), System.Drawing.Image)
    Me.picManH03L.Location = New System.Drawing.Point(106, 703)
    Me.picManH03L.Name = "picManH03L"
    Me.picManH03L.Size = New System.Drawing.Size(28, 52)
    Me.picManH03L.TabIndex = 94
    Me.picManH03L.TabStop = False
    '
    'picManH04L
    '
    Me.picManH04L.Image = CType(resources.GetObject("picManH04L.Image"), System.Drawing.Image)
    Me.picManH04L.Location = New System.Drawing.Point(135, 703)
    Me.picManH04L.Name = "picManH04L"
    Me.picManH04L.Size = New System.Drawing.Size(28, 52)
    Me.picManH04L.TabIndex = 95
    Me.picManH04L.TabStop = False
    '
    'picManH05L
    '
    Me.picManH05L.Image = CType(resources.GetObject("picManH05L.Image"), System.Drawing.Image)
    Me.picManH05L.Location = New System.Drawing.Point(164, 703)
    Me.picManH05L.Name = "picManH05L"
    Me.picManH05L.Size = New System.Drawing.Size(28, 52)
    Me.picManH05L.TabIndex = 96
    Me.picManH05L.TabStop = False
    '
    'picManH01R
    '
    Me.picManH01R.Location = New System.Drawing.Point(199, 703)
    Me.picManH01R.Name = "picManH01R"
    Me.picManH01R.Size = New System.Drawing.Size(28, 52)
    Me.picManH01R.TabIndex = 97
    Me.picManH01R.TabStop = False
    '
    'picManH02R
    '
    Me.picManH02R.Location = New System.Drawing.Point(228, 703)
    Me.picManH02R.Name = "picManH02R"
    Me.picManH02R.Size = New System.Drawing.Size(28, 52)
    Me.picManH02R.TabIndex = 98
    Me.picManH02R.TabStop = False
    '
    'picManH03R
    '
    Me.picManH03R.Location = New System.Drawing.Point(257, 703)
    Me.picManH03R.Name = "picManH03R"
    Me.picManH03R.Size = New System.Drawing.Size(28, 52)
    Me.picManH03R.TabIndex = 99
    Me.picManH03R.TabStop = False
    '
    'picManH04R
    '
    Me.picManH04R.Location = New System.Drawing.Point(286, 703)
    Me.picManH04R.Name = "picManH04R"
    Me.picManH04R.Size = New System.Drawing.Size(28, 52)
    Me.picManH04R.TabIndex = 100
    Me.picManH04R.TabStop = False
    '
    'picManH05R
    '
    Me.picManH05R.Location = New System.Drawing.Point(315, 703)
    Me.picManH05R.Name = "picManH05R"
    Me.picManH05R.Size = New System.Drawing.Size(28, 52)
    Me.picManH05R.TabIndex = 101
    Me.picManH05R.TabStop = False
    '
    'picManI01L
    '
    Me.picManI01L.Image = CType(resources.GetObject("picManI01L.Image"), System.Drawing.Image)
    Me.picManI01L.Location = New System.Drawing.Point(48, 761)
    Me.picManI01L.Name = "picManI01L"
    Me.picManI01L.Size = New System.Drawing.Size(28, 52)
    Me.picManI01L.TabIndex = 102
    Me.picManI01L.TabStop = False
    '
    'picManI02L
    '
    Me.picManI02L.Image = CType(resources.GetObject("picManI02L.Image"), System.Drawing.Image)
    Me.picManI02L.Location = New System.Drawing.Point(77, 761)
    Me.picManI02L.Name = "picManI02L"
    Me.picManI02L.Size = New System.Drawing.Size(28, 52)
    Me.picManI02L.TabIndex = 103
    Me.picManI02L.TabStop = False
    '
    'picManI03L
    '
    Me.picManI03L.Image = CType(resources.GetObject("picManI03L.Image"), System.Drawing.Image)
    Me.picManI03L.Location = New System.Drawing.Point(106, 761)
    Me.picManI03L.Name = "picManI03L"
    Me.picManI03L.Size = New System.Drawing.Size(28, 52)
    Me.picManI03L.TabIndex = 104
    Me.picManI03L.TabStop = False
    '
    'picManI04L
    '
    Me.picManI04L.Image = CType(resources.GetObject("picManI04L.Image"), System.Drawing.Image)
    Me.picManI04L.Location = New System.Drawing.Point(135, 761)
    Me.picManI04L.Name = "picManI04L"
    Me.picManI04L.Size = New System.Drawing.Size(28, 52)
    Me.picManI04L.TabIndex = 105
    Me.picManI04L.TabStop = False
    '
    'picManI05L
    '
    Me.picManI05L.Image = CType(resources.GetObject("picManI05L.Image"), System.Drawing.Image)
    Me.picManI05L.Location = New System.Drawing.Point(164, 761)
    Me.picManI05L.Name = "picManI05L"
    Me.picManI05L.Size = New System.Drawing.Size(28, 52)
    Me.picManI05L.TabIndex = 106
    Me.picManI05L.TabStop = False
    '
    'picManI01R
    '
    Me.picManI01R.Location = New System.Drawing.Point(199, 761)
    Me.picManI01R.Name = "picManI01R"
    Me.picManI01R.Size = New System.Drawing.Size(28, 52)
    Me.picManI01R.TabIndex = 107
    Me.picManI01R.TabStop = False
    '
    'picManI02R
    '
    Me.picManI02R.Location = New System.Drawing.Point(228, 761)
    Me.picManI02R.Name = "picManI02R"
    Me.picManI02R.Size = New System.Drawing.Size(28, 52)
    Me.picManI02R.TabIndex = 108
    Me.picManI02R.TabStop = False
    '
    'picManI03R
    '
    Me.picManI03R.Location = New System.Drawing.Point(257, 761)
    Me.picManI03R.Name = "picManI03R"
    Me.picManI03R.Size = New System.Drawing.Size(28, 52)
    Me.picManI03R.TabIndex = 109
    Me.picManI03R.TabStop = False
    '
    'picManI04R
    '
    Me.picManI04R.Location = New System.Drawing.Point(286, 761)
    Me.picManI04R.Name = "picManI04R"
    Me.picManI04R.Size = New System.Drawing.Size(28, 52)
    Me.picManI04R.TabIndex = 110
    Me.picManI04R.TabStop = False
    '
    'picManI05R
    '
    Me.picManI05R.Location = New System.Drawing.Point(315, 761)
    Me.picManI05R.Name = "picManI05R"
    Me.picManI05R.Size = New System.Drawing.Size(28, 52)
    Me.picManI05R.TabIndex = 111
    Me.picManI05R.TabStop = False
    '
    'picManJ01L
    '
    Me.picManJ01L.Image = CType(resources.GetObject("picManJ01L.Image"), System.Drawing.Image)
    Me.picManJ01L.Location = New System.Drawing.Point(48, 819)
    Me.picManJ01L.Name = "picManJ01L"
    Me.picManJ01L.Size = New System.Drawing.Size(28, 52)
    Me.picManJ01L.TabIndex = 112
    Me.picManJ01L.TabStop = False
    '
    'picManJ02L
    '
    Me.picManJ02L.Image = CType(resources.GetObject("picManJ02L.Image"), System.Drawing.Image)
    Me.picManJ02L.Location = New System.Drawing.Point(77, 819)
    Me.picManJ02L.Name = "picManJ02L"
    Me.picManJ02L.Size = New System.Drawing.Size(28, 52)
    Me.picManJ02L.TabIndex = 113
    Me.picManJ02L.TabStop = False
    '
    'picManJ03L
    '
    Me.picManJ03L.Image = CType(resources.GetObject("picManJ03L.Image"), System.Drawing.Image)
    Me.picManJ03L.Location = New System.Drawing.Point(106, 819)
    Me.picManJ03L.Name = "picManJ03L"
    Me.picManJ03L.Size = New System.Drawing.Size(28, 52)
    Me.picManJ03L.TabIndex = 114
    Me.picManJ03L.TabStop = False
    '
    'picManJ04L
    '
    Me.picManJ04L.Image = CType(resources.GetObject("picManJ04L.Image"), System.Drawing.Image)
    Me.picManJ04L.Location = New System.Drawing.Point(135, 819)
    Me.picManJ04L.Name = "picManJ04L"
    Me.picManJ04L.Size = New System.Drawing.Size(28, 52)
    Me.picManJ04L.TabIndex = 115
    Me.picManJ04L.TabStop = False
    '
    'picManJ05L
    '
    Me.picManJ05L.Image = CType(resources.GetObject("picManJ05L.Image"), System.Drawing.Image)
    Me.picManJ05L.Location = New System.Drawing.Point(164, 819)
    Me.picManJ05L.Name = "picManJ05L"
    Me.picManJ05L.Size = New System.Drawing.Size(28, 52)
    Me.picManJ05L.TabIndex = 116
    Me.picManJ05L.TabStop = False
    '
    'picManJ01R
    '
    Me.picManJ01R.Location = New System.Drawing.Point(199, 819)
    Me.picManJ01R.Name = "picManJ01R"
    Me.picManJ01R.Size = New System.Drawing.Size(28, 52)
    Me.picManJ01R.TabIndex = 117
    Me.picManJ01R.TabStop = False
    '
    'picManJ02R
    '
    Me.picManJ02R.Location = New System.Drawing.Point(228, 819)
    Me.picManJ02R.Name = "picManJ02R"
    Me.picManJ02R.Size = New System.Drawing.Size(28, 52)
    Me.picManJ02R.TabIndex = 118
    Me.picManJ02R.TabStop = False
    '
    'picManJ03R
    '
    Me.picManJ03R.Location = New System.Drawing.Point(257, 819)
    Me.picManJ03R.Name = "picManJ03R"
    Me.picManJ03R.Size = New System.Drawing.Size(28, 52)
    Me.picManJ03R.TabIndex = 119
    Me.picManJ03R.TabStop = False
    '
    'picManJ04R
    '
    Me.picManJ04R.Location = New System.Drawing.Point(286, 819)
    Me.picManJ04R.Name = "picManJ04R"
    Me.picManJ04R.Size = New System.Drawing.Size(28, 52)
    Me.picManJ04R.TabIndex = 120
    Me.picManJ04R.TabStop = False
    '
    'picManJ05R
    '
    Me.picManJ05R.Location = New System.Drawing.Point(315, 819)
    Me.picManJ05R.Name = "picManJ05R"
    Me.picManJ05R.Size = New System.Drawing.Size(28, 52)
    Me.picManJ05R.TabIndex = 121
    Me.picManJ05R.TabStop = False
    '
    'timWalkL
    '
    Me.timWalkL.Interval = 300
    '
    'picManDummy
    '
    Me.picManDummy.Location = New System.Drawing.Point(315, 236)
    Me.picManDummy.Name = "picManDummy"
    Me.picManDummy.Size = New System.Drawing.Size(28, 52)
    Me.picManDummy.TabIndex = 122
    Me.picManDummy.TabStop = False
    '
    'timWalkR
    '
    Me.timWalkR.Interval = 300
    '
    'picManK00
    '
    Me.picManK00.Image = CType(resources.GetObject("picManK00.Image"), System.Drawing.Image)
    Me.picManK00.Location = New System.Drawing.Point(12, 877)
    Me.picManK00.Name = "picManK00"
    Me.picManK00.Size = New System.Drawing.Size(28, 52)
    Me.picManK00.TabIndex = 123
    Me.picManK00.TabStop = False
    '
    'picManL00
    '
    Me.picManL00.Image = CType(resources.GetObject("picManL00.Image"), System.Drawing.Image)
    Me.picManL00.Location = New System.Drawing.Point(42, 877)
    Me.picManL00.Name = "picManL00"
    Me.picManL00.Size = New System.Drawing.Size(28, 52)
    Me.picManL00.TabIndex = 124
    Me.picManL00.TabStop = False
    '
    'picManM00
    '
    Me.picManM00.Image = CType(resources.GetObject("picManM00.Image"), System.Drawing.Image)
    Me.picManM00.Location = New System.Drawing.Point(72, 877)
    Me.picManM00.Name = "picManM00"
    Me.picManM00.Size = New System.Drawing.Size(28, 52)
    Me.picManM00.TabIndex = 125
    Me.picManM00.TabStop = False
    '
    'picManN00
    '
    Me.picManN00.Image = CType(resources.GetObject("picManN00.Image"), System.Drawing.Image)
    Me.picManN00.Location = New System.Drawing.Point(102, 877)
    Me.picManN00.Name = "picManN00"
    Me.picManN00.Size = New System.Drawing.Size(28, 52)
    Me.picManN00.TabIndex = 126
    Me.picManN00.TabStop = False
    '
    'picManO00
    '
    Me.picManO00.Image = CType(resources.GetObject("picManO00.Image"), System.Drawing.Image)
    Me.picManO00.Location = New System.Drawing.Point(132, 877)
    Me.picManO00.Name = "picManO00"
    Me.picManO00.Size = New System.Drawing.Size(28, 52)
    Me.picManO00.TabIndex = 127
    Me.picManO00.TabStop = False
    '
    'picManP00
    '
    Me.picManP00.Image = CType(resources.GetObject("picManP00.Image"), System.Drawing.Image)
    Me.picManP00.Location = New System.Drawing.Point(162, 877)
    Me.picManP00.Name = "picManP00"
    Me.picManP00.Size = New System.Drawing.Size(28, 52)
    Me.picManP00.TabIndex = 128
    Me.picManP00.TabStop = False
    '
    'tim後口乗車_左向移動
    '
    Me.tim後口乗車_左向移動.Interval = 300
    '
    'tim前口乗車_右向移動
    '
    Me.tim前口乗車_右向移動.Interval = 300
    '
    'picRider01
    '
    Me.picRider01.BackColor = System.Drawing.Color.White
    Me.picRider01.Location = New System.Drawing.Point(12, 66)
    Me.picRider01.Name = "picRider01"
    Me.picRider01.Size = New System.Drawing.Size(18, 35)
    Me.picRider01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picRider01.TabIndex = 129
    Me.picRider01.TabStop = False
    '
    'picRider02
    '
    Me.picRider02.BackColor = System.Drawing.Color.White
    Me.picRider02.Location = New System.Drawing.Point(36, 66)
    Me.picRider02.Name = "picRider02"
    Me.picRider02.Size = New System.Drawing.Size(18, 35)
    Me.picRider02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picRider02.TabIndex = 130
    Me.picRider02.TabStop = False
    '
    'picRider03
    '
    Me.picRider03.BackColor = System.Drawing.Color.White
    Me.picRider03.Location = New System.Drawing.Point(60, 66)
    Me.picRider03.Name = "picRider03"
    Me.picRider03.Size = New System.Drawing.Size(18, 35)
    Me.picRider03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picRider03.TabIndex = 131
    Me.picRider03.TabStop = False
    '
    'picRider04
    '
    Me.picRider04.BackColor = System.Drawing.Color.White
    Me.picRider04.Location = New System.Drawing.Point(84, 66)
    Me.picRider04.Name = "picRider04"
    Me.picRider04.Size = New System.Drawing.Size(18, 35)
    Me.picRider04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picRider04.TabIndex = 132
    Me.picRider04.TabStop = False
    '
    'picRider05
    '
    Me.picRider05.BackColor = System.Drawing.Color.White
    Me.picRider05.Location = New System.Drawing.Point(108, 66)
    Me.picRider05.Name = "picRider05"
    Me.picRider05.Size = New System.Drawing.Size(18, 35)
    Me.picRider05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picRider05.TabIndex = 133
    Me.picRider05.TabStop = False
    '
    'picRider06
    '
    Me.picRider06.BackColor = System.Drawing.Color.White
    Me.picRider06.Location = New System.Drawing.Point(132, 66)
    Me.picRider06.Name = "picRider06"
    Me.picRider06.Size = New System.Drawing.Size(18, 35)
    Me.picRider06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picRider06.TabIndex = 134
    Me.picRider06.TabStop = False
    '
    'picRider07
    '
    Me.picRider07.BackColor = System.Drawing.Color.White
    Me.picRider07.Location = New System.Drawing.Point(156, 66)
    Me.picRider07.Name = "picRider07"
    Me.picRider07.Size = New System.Drawing.Size(18, 35)
    Me.picRider07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picRider07.TabIndex = 135
    Me.picRider07.TabStop = False
    '
    'picRider08
    '
    Me.picRider08.BackColor = System.Drawing.Color.White
    Me.picRider08.Location = New System.Drawing.Point(180, 66)
    Me.picRider08.Name = "picRider08"
    Me.picRider08.Size = New System.Drawing.Size(18, 35)
    Me.picRider08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picRider08.TabIndex = 136
    Me.picRider08.TabStop = False
    '
    'picRider09
    '
    Me.picRider09.BackColor = System.Drawing.Color.White
    Me.picRider09.Location = New System.Drawing.Point(204, 66)
    Me.picRider09.Name = "picRider09"
    Me.picRider09.Size = New System.Drawing.Size(18, 35)
    Me.picRider09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picRider09.TabIndex = 137
    Me.picRider09.TabStop = False
    '
    'picRider10
    '
    Me.picRider10.BackColor = System.Drawing.Color.White
    Me.picRider10.Location = New System.Drawing.Point(228, 66)
    Me.picRider10.Name = "picRider10"
    Me.picRider10.Size = New System.Drawing.Size(18, 35)
    Me.picRider10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picRider10.TabIndex = 138
    Me.picRider10.TabStop = False
    '
    'picRider00
    '
    Me.picRider00.BackColor = System.Drawing.Color.White
    Me.picRider00.Location = New System.Drawing.Point(273, 66)
    Me.picRider00.Name = "picRider00"
    Me.picRider00.Size = New System.Drawing.Size(18, 35)
    Me.picRider00.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picRider00.TabIndex = 139
    Me.picRider00.TabStop = False
    '
    'frmPeople
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(400, 60)
    Me.Controls.Add(Me.picRider00)
    Me.Controls.Add(Me.picRider10)
    Me.Controls.Add(Me.picRider09)
    Me.Controls.Add(Me.picRider08)
    Me.Controls.Add(Me.picRider07)
    Me.Controls.Add(Me.picRider06)
    Me.Controls.Add(Me.picRider05)
    Me.Controls.Add(Me.picRider04)
    Me.Controls.Add(Me.picRider03)
    Me.Controls.Add(Me.picRider02)
    Me.Controls.Add(Me.picRider01)
    Me.Controls.Add(Me.picManP00)
    Me.Controls.Add(Me.picManO00)
    Me.Controls.Add(Me.picManN00)
    Me.Controls.Add(Me.picManM00)
    Me.Controls.Add(Me.picManL00)
    Me.Controls.Add(Me.picManK00)
    Me.Controls.Add(Me.picManDummy)
    Me.Controls.Add(Me.picManJ05R)
    Me.Controls.Add(Me.picManJ04R)
    Me.Controls.Add(Me.picManJ03R)
    Me.Controls.Add(Me.picManJ02R)
    Me.Controls.Add(Me.picManJ01R)
    Me.Controls.Add(Me.picManJ05L)
    Me.Controls.Add(Me.picManJ04L)
    Me.Controls.Add(Me.picManJ03L)
    Me.Controls.Add(Me.picManJ02L)
    Me.Controls.Add(Me.picManJ01L)
    Me.Controls.Add(Me.picManI05R)
    Me.Controls.Add(Me.picManI04R)
    Me.Controls.Add(Me.picManI03R)
    Me.Controls.Add(Me.picManI02R)
    Me.Controls.Add(Me.picManI01R)
    Me.Controls.Add(Me.picManI05L)
    Me.Controls.Add(Me.picManI04L)
    Me.Controls.Add(Me.picManI03L)
    Me.Controls.Add(Me.picManI02L)
    Me.Controls.Add(Me.picManI01L)
    Me.Controls.Add(Me.picManH05R)
    Me.Controls.Add(Me.picManH04R)
    Me.Controls.Add(Me.picManH03R)
    Me.Controls.Add(Me.picManH02R)
    Me.Controls.Add(Me.picManH01R)
    Me.Controls.Add(Me.picManH05L)
    Me.Controls.Add(Me.picManH04L)
    Me.Controls.Add(Me.picManH03L)
    Me.Controls.Add(Me.picManH02L)
    Me.Controls.Add(Me.picManH01L)
    Me.Controls.Add(Me.picManG05R)
    Me.Controls.Add(Me.picManG04R)
    Me.Controls.Add(Me.picManG03R)
    Me.Controls.Add(Me.picManG02R)
    Me.Controls.Add(Me.picManG01R)
    Me.Controls.Add(Me.picManG05L)
    Me.Controls.Add(Me.picManG04L)
    Me.Controls.Add(Me.picManG03L)
    Me.Controls.Add(Me.picManG02L)
    Me.Controls.Add(Me.picManG01L)
    Me.Controls.Add(Me.picManF05R)
    Me.Controls.Add(Me.picManF04R)
    Me.Controls.Add(Me.picManF03R)
    Me.Controls.Add(Me.picManF02R)
    Me.Controls.Add(Me.picManF01R)
    Me.Controls.Add(Me.picManF05L)
    Me.Controls.Add(Me.picManF04L)
    Me.Controls.Add(Me.picManF03L)
    Me.Controls.Add(Me.picManF02L)
    Me.Controls.Add(Me.picManF01L)
    Me.Controls.Add(Me.picManE05R)
    Me.Controls.Add(Me.picManE04R)
    Me.Controls.Add(Me.picManE03R)
    Me.Controls.Add(Me.picManE02R)
    Me.Controls.Add(Me.picManE01R)
    Me.Controls.Add(Me.picManE05L)
    Me.Controls.Add(Me.picManE04L)
    Me.Controls.Add(Me.picManE03L)
    Me.Controls.Add(Me.picManE02L)
    Me.Controls.Add(Me.picManE01L)
    Me.Controls.Add(Me.picManD05R)
    Me.Controls.Add(Me.picManD04R)
    Me.Controls.Add(Me.picManD03R)
    Me.Controls.Add(Me.picManD02R)
    Me.Controls.Add(Me.picManD01R)
    Me.Controls.Add(Me.picMan10)
    Me.Controls.Add(Me.picMan09)
    Me.Controls.Add(Me.picMan08)
    Me.Controls.Add(Me.picMan07)
    Me.Controls.Add(Me.picMan06)
    Me.Controls.Add(Me.picMan05)
    Me.Controls.Add(Me.picMan04)
    Me.Controls.Add(Me.picMan03)
    Me.Controls.Add(Me.picMan02)
    Me.Controls.Add(Me.picMan01)
    Me.Controls.Add(Me.picManC05R)
    Me.Controls.Add(Me.picManC04R)
    Me.Controls.Add(Me.picManC03R)
    Me.Controls.Add(Me.picManC02R)
    Me.Controls.Add(Me.picManC01R)
    Me.Controls.Add(Me.picManB05R)
    Me.Controls.Add(Me.picManB04R)
    Me.Controls.Add(Me.picManB03R)
    Me.Controls.Add(Me.picManB02R)
    Me.Controls.Add(Me.picManB01R)
    Me.Controls.Add(Me.picManA05R)
    Me.Controls.Add(Me.picManA04R)
    Me.Controls.Add(Me.picManA03R)
    Me.Controls.Add(Me.picManA02R)
    Me.Controls.Add(Me.picManA01R)
    Me.Controls.Add(Me.picManD05L)
    Me.Controls.Add(Me.picManD04L)
    Me.Controls.Add(Me.picManD03L)
    Me.Controls.Add(Me.picManD02L)
    Me.Controls.Add(Me.picManD01L)
    Me.Controls.Add(Me.picManC05L)
    Me.Controls.Add(Me.picManC04L)
    Me.Controls.Add(Me.picManC03L)
    Me.Controls.Add(Me.picManC02L)
    Me.Controls.Add(Me.picManC01L)
    Me.Controls.Add(Me.picManB05L)
    Me.Controls.Add(Me.picManB04L)
    Me.Controls.Add(Me.picManB03L)
    Me.Controls.Add(Me.picManB02L)
    Me.Controls.Add(Me.picManB01L)
    Me.Controls.Add(Me.picManA05L)
    Me.Controls.Add(Me.picManA04L)
    Me.Controls.Add(Me.picManA03L)
    Me.Controls.Add(Me.picManA02L)
    Me.Controls.Add(Me.picManA01L)
    Me.Controls.Add(Me.picWhite)
    Me.Controls.Add(Me.picManJ00)
    Me.Controls.Add(Me.picManI00)
    Me.Controls.Add(Me.picManH00)
    Me.Controls.Add(Me.picManG00)
    Me.Controls.Add(Me.picManF00)
    Me.Controls.Add(Me.picManE00)
    Me.Controls.Add(Me.picManD00)
    Me.Controls.Add(Me.picManC00)
    Me.Controls.Add(Me.picManB00)
    Me.Controls.Add(Me.picManA00)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Name = "frmPeople"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "frmPeople"
    CType(Me.picManA00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManB00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManC00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManD00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManE00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManJ00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManI00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManH00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManG00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManF00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picWhite, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManA01L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManA02L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManA03L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManA04L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManA05L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManB01L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManB02L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManB03L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManB04L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManB05L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManC01L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManC02L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManC03L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManC04L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManC05L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManD01L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManD02L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManD03L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManD04L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManD05L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManA01R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManA02R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManA03R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManA04R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManA05R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManB01R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManB02R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManB03R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManB04R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManB05R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManC01R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManC02R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManC03R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManC04R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManC05R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picMan01, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picMan02, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picMan03, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picMan04, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picMan05, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picMan06, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picMan07, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picMan08, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picMan09, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picMan10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManD01R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManD02R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManD03R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManD04R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManD05R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManE01L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManE02L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManE03L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManE04L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManE05L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManE01R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManE02R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManE03R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManE04R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManE05R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManF01L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManF02L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManF03L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManF04L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManF05L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManF01R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManF02R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManF03R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManF04R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManF05R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManG01L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManG02L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManG03L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManG04L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManG05L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManG01R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManG02R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManG03R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManG04R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManG05R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManH01L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManH02L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManH03L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManH04L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManH05L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManH01R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManH02R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManH03R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManH04R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManH05R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManI01L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManI02L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManI03L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManI04L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManI05L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManI01R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManI02R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManI03R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManI04R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManI05R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManJ01L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManJ02L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManJ03L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManJ04L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManJ05L, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManJ01R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManJ02R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManJ03R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManJ04R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManJ05R, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManDummy, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManK00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManL00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManM00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManN00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManO00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picManP00, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picRider01, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picRider02, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picRider03, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picRider04, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picRider05, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picRider06, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picRider07, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picRider08, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picRider09, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picRider10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picRider00, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents picManA00 As System.Windows.Forms.PictureBox
  Friend WithEvents picManB00 As System.Windows.Forms.PictureBox
  Friend WithEvents picManC00 As System.Windows.Forms.PictureBox
  Friend WithEvents picManD00 As System.Windows.Forms.PictureBox
  Friend WithEvents picManE00 As System.Windows.Forms.PictureBox
  Friend WithEvents picManJ00 As System.Windows.Forms.PictureBox
  Friend WithEvents picManI00 As System.Windows.Forms.PictureBox
  Friend WithEvents picManH00 As System.Windows.Forms.PictureBox
  Friend WithEvents picManG00 As System.Windows.Forms.PictureBox
  Friend WithEvents picManF00 As System.Windows.Forms.PictureBox
  Friend WithEvents picWhite As System.Windows.Forms.PictureBox
  Friend WithEvents picManA01L As System.Windows.Forms.PictureBox
  Friend WithEvents picManA02L As System.Windows.Forms.PictureBox
  Friend WithEvents picManA03L As System.Windows.Forms.PictureBox
  Friend WithEvents picManA04L As System.Windows.Forms.PictureBox
  Friend WithEvents picManA05L As System.Windows.Forms.PictureBox
  Friend WithEvents picManB01L As System.Windows.Forms.PictureBox
  Friend WithEvents picManB02L As System.Windows.Forms.PictureBox
  Friend WithEvents picManB03L As System.Windows.Forms.PictureBox
  Friend WithEvents picManB04L As System.Windows.Forms.PictureBox
  Friend WithEvents picManB05L As System.Windows.Forms.PictureBox
  Friend WithEvents picManC01L As System.Windows.Forms.PictureBox
  Friend WithEvents picManC02L As System.Windows.Forms.PictureBox
  Friend WithEvents picManC03L As System.Windows.Forms.PictureBox
  Friend WithEvents picManC04L As System.Windows.Forms.PictureBox
  Friend WithEvents picManC05L As System.Windows.Forms.PictureBox
  Friend WithEvents picManD01L As System.Windows.Forms.PictureBox
  Friend WithEvents picManD02L As System.Windows.Forms.PictureBox
  Friend WithEvents picManD03L As System.Windows.Forms.PictureBox
  Friend WithEvents picManD04L As System.Windows.Forms.PictureBox
  Friend WithEvents picManD05L As System.Windows.Forms.PictureBox
  Friend WithEvents picManA01R As System.Windows.Forms.PictureBox
  Friend WithEvents picManA02R As System.Windows.Forms.PictureBox
  Friend WithEvents picManA03R As System.Windows.Forms.PictureBox
  Friend WithEvents picManA04R As System.Windows.Forms.PictureBox
  Friend WithEvents picManA05R As System.Windows.Forms.PictureBox
  Friend WithEvents picManB01R As System.Windows.Forms.PictureBox
  Friend WithEvents picManB02R As System.Windows.Forms.PictureBox
  Friend WithEvents picManB03R As System.Windows.Forms.PictureBox
  Friend WithEvents picManB04R As System.Windows.Forms.PictureBox
  Friend WithEvents picManB05R As System.Windows.Forms.PictureBox
  Friend WithEvents picManC01R As System.Windows.Forms.PictureBox
  Friend WithEvents picManC02R As System.Windows.Forms.PictureBox
  Friend WithEvents picManC03R As System.Windows.Forms.PictureBox
  Friend WithEvents picManC04R As System.Windows.Forms.PictureBox
  Friend WithEvents picManC05R As System.Windows.Forms.PictureBox
  Friend WithEvents picMan01 As System.Windows.Forms.PictureBox
  Friend WithEvents picMan02 As System.Windows.Forms.PictureBox
  Friend WithEvents picMan03 As System.Windows.Forms.PictureBox
  Friend WithEvents picMan04 As System.Windows.Forms.PictureBox
  Friend WithEvents picMan05 As System.Windows.Forms.PictureBox
  Friend WithEvents picMan06 As System.Windows.Forms.PictureBox
  Friend WithEvents picMan07 As System.Windows.Forms.PictureBox
  Friend WithEvents picMan08 As System.Windows.Forms.PictureBox
  Friend WithEvents picMan09 As System.Windows.Forms.PictureBox
  Friend WithEvents picMan10 As System.Windows.Forms.PictureBox
  Friend WithEvents picManD01R As System.Windows.Forms.PictureBox
  Friend WithEvents picManD02R As System.Windows.Forms.PictureBox
  Friend WithEvents picManD03R As System.Windows.Forms.PictureBox
  Friend WithEvents picManD04R As System.Windows.Forms.PictureBox
  Friend WithEvents picManD05R As System.Windows.Forms.PictureBox
  Friend WithEvents picManE01L As System.Windows.Forms.PictureBox
  Friend WithEvents picManE02L As System.Windows.Forms.PictureBox
  Friend WithEvents picManE03L As System.Windows.Forms.PictureBox
  Friend WithEvents picManE04L As System.Windows.Forms.PictureBox
  Friend WithEvents picManE05L As System.Windows.Forms.PictureBox
  Friend WithEvents picManE01R As System.Windows.Forms.PictureBox
  Friend WithEvents picManE02R As System.Windows.Forms.PictureBox
  Friend WithEvents picManE03R As System.Windows.Forms.PictureBox
  Friend WithEvents picManE04R As System.Windows.Forms.PictureBox
  Friend WithEvents picManE05R As System.Windows.Forms.PictureBox
  Friend WithEvents picManF01L As System.Windows.Forms.PictureBox
  Friend WithEvents picManF02L As System.Windows.Forms.PictureBox
  Friend WithEvents picManF03L As System.Windows.Forms.PictureBox
  Friend WithEvents picManF04L As System.Windows.Forms.PictureBox
  Friend WithEvents picManF05L As System.Windows.Forms.PictureBox
  Friend WithEvents picManF01R As System.Windows.Forms.PictureBox
  Friend WithEvents picManF02R As System.Windows.Forms.PictureBox
  Friend WithEvents picManF03R As System.Windows.Forms.PictureBox
  Friend WithEvents picManF04R As System.Windows.Forms.PictureBox
  Friend WithEvents picManF05R As System.Windows.Forms.PictureBox
  Friend WithEvents picManG01L As System.Windows.Forms.PictureBox
  Friend WithEvents picManG02L As System.Windows.Forms.PictureBox
  Friend WithEvents picManG03L As System.Windows.Forms.PictureBox
  Friend WithEvents picManG04L As System.Windows.Forms.PictureBox
  Friend WithEvents picManG05L As System.Windows.Forms.PictureBox
  Friend WithEvents picManG01R As System.Windows.Forms.PictureBox
  Friend WithEvents picManG02R As System.Windows.Forms.PictureBox
  Friend WithEvents picManG03R As System.Windows.Forms.PictureBox
  Friend WithEvents picManG04R As System.Windows.Forms.PictureBox
  Friend WithEvents picManG05R As System.Windows.Forms.PictureBox
  Friend WithEvents picManH01L As System.Windows.Forms.PictureBox
  Friend WithEvents picManH02L As System.Windows.Forms.PictureBox
  Friend WithEvents picManH03L As System.Windows.Forms.PictureBox
  Friend WithEvents picManH04L As System.Windows.Forms.PictureBox
  Friend WithEvents picManH05L As System.Windows.Forms.PictureBox
  Friend WithEvents picManH01R As System.Windows.Forms.PictureBox
  Friend WithEvents picManH02R As System.Windows.Forms.PictureBox
  Friend WithEvents picManH03R As System.Windows.Forms.PictureBox
  Friend WithEvents picManH04R As System.Windows.Forms.PictureBox
  Friend WithEvents picManH05R As System.Windows.Forms.PictureBox
  Friend WithEvents picManI01L As System.Windows.Forms.PictureBox
  Friend WithEvents picManI02L As System.Windows.Forms.PictureBox
  Friend WithEvents picManI03L As System.Windows.Forms.PictureBox
  Friend WithEvents picManI04L As System.Windows.Forms.PictureBox
  Friend WithEvents picManI05L As System.Windows.Forms.PictureBox
  Friend WithEvents picManI01R As System.Windows.Forms.PictureBox
  Friend WithEvents picManI02R As System.Windows.Forms.PictureBox
  Friend WithEvents picManI03R As System.Windows.Forms.PictureBox
  Friend WithEvents picManI04R As System.Windows.Forms.PictureBox
  Friend WithEvents picManI05R As System.Windows.Forms.PictureBox
  Friend WithEvents picManJ01L As System.Windows.Forms.PictureBox
  Friend WithEvents picManJ02L As System.Windows.Forms.PictureBox
  Friend WithEvents picManJ03L As System.Windows.Forms.PictureBox
  Friend WithEvents picManJ04L As System.Windows.Forms.PictureBox
  Friend WithEvents picManJ05L As System.Windows.Forms.PictureBox
  Friend WithEvents picManJ01R As System.Windows.Forms.PictureBox
  Friend WithEvents picManJ02R As System.Windows.Forms.PictureBox
  Friend WithEvents picManJ03R As System.Windows.Forms.PictureBox
  Friend WithEvents picManJ04R As System.Windows.Forms.PictureBox
  Friend WithEvents picManJ05R As System.Windows.Forms.PictureBox
  Friend WithEvents timWalkL As System.Windows.Forms.Timer
  Friend WithEvents picManDummy As System.Windows.Forms.PictureBox
  Friend WithEvents timWalkR As System.Windows.Forms.Timer
  Friend WithEvents picManK00 As System.Windows.Forms.PictureBox
  Friend WithEvents picManL00 As System.Windows.Forms.PictureBox
  Friend WithEvents picManM00 As System.Windows.Forms.PictureBox
  Friend WithEvents picManN00 As System.Windows.Forms.PictureBox
  Friend WithEvents picManO00 As System.Windows.Forms.PictureBox
  Friend WithEvents picManP00 As System.Windows.Forms.PictureBox
  Friend WithEvents tim後口乗車_左向移動 As System.Windows.Forms.Timer
  Friend WithEvents tim前口乗車_右向移動 As System.Windows.Forms.Timer
  Friend WithEvents picRider01 As System.Windows.Forms.PictureBox
  Friend WithEvents picRider02 As System.Windows.Forms.PictureBox
  Friend WithEvents picRider03 As System.Windows.Forms.PictureBox
  Friend WithEvents picRider04 As System.Windows.Forms.PictureBox
  Friend WithEvents picRider05 As System.Windows.Forms.PictureBox
  Friend WithEvents picRider06 As System.Windows.Forms.PictureBox
  Friend WithEvents picRider07 As System.Windows.Forms.PictureBox
  Friend WithEvents picRider08 As System.Windows.Forms.PictureBox
  Friend WithEvents picRider09 As System.Windows.Forms.PictureBox
  Friend WithEvents picRider10 As System.Windows.Forms.PictureBox
  Friend WithEvents picRider00 As System.Windows.Forms.PictureBox
End Class
