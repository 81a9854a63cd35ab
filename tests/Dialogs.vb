' Drives the main window as a user does, and answers the modal dialogs that its clicks open.
Module Dialogs

	Function MainForm() As frmUTM
		Dim f As New frmUTM
		f.Show()
		Return f
	End Function

	' Raises the box's own KeyUp, so that the form's Handles wiring runs.
	Sub KeyUp(ByVal box As TextBox)
		GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {New KeyEventArgs(Keys.D1)})
	End Sub

	' Clicks a button or menu item; answer gets the dialog that the click opens, if it opens one.
	Sub Answer(ByVal item As Object, ByVal answer As Action(Of Form))
		Dim t As New Timer With {.Interval = 300}
		AddHandler t.Tick, Sub()
			t.Stop()
			answer(Application.OpenForms(Application.OpenForms.Count - 1))
		End Sub
		t.Start()
		item.PerformClick()
		t.Stop()
	End Sub

	' The text of the message box that the click opens; Mono's box keeps it in a private field.
	Function Message(ByVal item As Object) As String
		Dim text As String = Nothing
		Answer(item, Sub(d)
			text = d.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d)
			d.Close()
		End Sub)
		Return text
	End Function

	' Answers Mono's Open or Save file dialog with a full path.
	Sub ChooseFile(ByVal item As Object, ByVal path As String)
		Answer(item, Sub(d)
			For Each box As ComboBox In Find(Of ComboBox)(d)
				If box.Text = "" Then box.Text = path
			Next
			For Each b As Button In Find(Of Button)(d)
				If b.Text = "Open" Or b.Text = "Save" Then b.PerformClick()
			Next
		End Sub)
	End Sub

	Function Find(Of T As Control)(ByVal parent As Control) As List(Of T)
		Dim found As New List(Of T)
		For Each c As Control In parent.Controls
			If TypeOf c Is T Then found.Add(c)
			found.AddRange(Find(Of T)(c))
		Next
		Return found
	End Function

End Module
