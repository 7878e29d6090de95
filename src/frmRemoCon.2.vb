Option Strict Off
Option Explicit On
Partial Public Class frmRemoCon
	Inherits System.Windows.Forms.Form
#Region "デザイナ"
#End Region
End Class
