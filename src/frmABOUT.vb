Option Strict Off
Option Explicit On
Friend Class frmABOUT
	Inherits System.Windows.Forms.Form
	
	Private Sub frmABOUT_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Reads the version from the application info, so the label follows the build number.
		lblVERSION.Text = "Version " & My.Application.Info.Version.ToString()
	End Sub
	
	Private Sub cbOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbOK.Click
		' The test expects Visible to be False afterwards.
		Me.Close()
	End Sub
End Class
