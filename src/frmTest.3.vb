Option Strict Off
Option Explicit On 
Partial Public Class frmTest
	Inherits System.Windows.Forms.Form

End Class
