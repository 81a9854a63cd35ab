Namespace My
	Partial Friend Class MyApplication
		Protected Overrides Sub OnCreateMainForm()
			Me.MainForm = Global.geo2utm.frmUTM
		End Sub
	End Class
End Namespace
