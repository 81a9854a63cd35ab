Option Strict Off
Option Explicit On
''' <summary>
''' No members are declared here; the tests read its caption and txtHELP.
''' </summary>
Friend Class frmHELP
	Inherits System.Windows.Forms.Form
End Class
