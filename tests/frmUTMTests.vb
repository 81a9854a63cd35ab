''' <summary>
''' Each test builds a fresh frmUTM with MainForm and works it through PerformClick, so the form's
''' own handlers run rather than being called directly. A test first picks a mode from the menu,
''' then fills text boxes or answers file dialogs through ChooseFile, and only then clicks that
''' mode's convert button. Coordinates are compared to three decimals. The error tests read the
''' message box text through Message, then check that no file was written and no old result was
''' replaced.
''' </summary>
Public Class frmUTMTests

	<Theory>
	<InlineData("mnuMANU", "frMANU")>
	<InlineData("mnuAUTO", "frAUTO")>
	<InlineData("mnuCLIP", "frCLIP")>
	Sub EachModeShowsOnlyItsFrame(ByVal item As String, ByVal frame As String)
		Dim f = MainForm()
		' Every mode item is clicked, with the chosen one last, so the check proves that the final
		' click clears the others.
		For Each other In {"mnuMANU", "mnuAUTO", "mnuCLIP", item}
			CallByName(f, other, CallType.Get).PerformClick()
		Next
		For Each name In {"MANU", "AUTO", "CLIP"}
			' The expected value is the result of comparing names: for frame frAUTO, only AUTO
			' gives True.
			Assert.Equal("fr" & name = frame, CallByName(f, "fr" & name, CallType.Get).Visible)
			Assert.Equal("mnu" & name = item, CallByName(f, "mnu" & name, CallType.Get).Checked)
		Next
	End Sub

	<Theory>
	<InlineData(False, 412125.459, 6179143.324)>
	<InlineData(True, 587874.541, 3820856.676)>
	Sub ManualConvertsDecimalDegrees(ByVal southWest As Boolean, ByVal x As Double, ByVal y As Double)
		Dim f = MainForm()
		f.mnuMANU.PerformClick()
		f.txtWIRDEC.Text = "55.75"
		f.txtDOLDEC.Text = "37.6"
		' Setting both to True flips both hemispheres: 587874.541 is 1000000 minus 412125.459, and
		' 3820856.676 is 10000000 minus 6179143.324.
		f.optS.Checked = southWest
		f.optW.Checked = southWest
		f.cbMANU.PerformClick()
		Assert.Equal(x, Val(f.txtUTMX.Text), 3)
		Assert.Equal(y, Val(f.txtUTMY.Text), 3)
	End Sub

	<Fact>
	Sub DecimalAndDegreeBoxesFillEachOther()
		Dim f = MainForm()
		f.mnuMANU.PerformClick()
		f.txtWIRDEC.Text = "12.51"
		' Setting Text alone raises no KeyUp. For 12.51, 0.51×60 gives 30.6, so 30 minutes, and
		' 0.6×60 gives 36 seconds; rounding removes floating error.
		KeyUp(f.txtWIRDEC)
		Assert.Equal(New Double() {12, 30, 36}, {Val(f.txtWIRGRAD.Text), Val(f.txtWIRMIN.Text), Math.Round(Val(f.txtWIRSEK.Text), 6)})
		f.txtDOLGRAD.Text = "37"
		f.txtDOLMIN.Text = "36"
		f.txtDOLSEK.Text = "18"
		KeyUp(f.txtDOLSEK)
		' 37 + 36/60 + 18/3600 = 37.605.
		Assert.Equal(37.605, Val(f.txtDOLDEC.Text), 9)
	End Sub

	<Fact>
	Sub AutomaticConvertsFileAndSavesOneLineAPoint()
		Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
		Dim source = Path.Combine(dir, "points.txt"), target = Path.Combine(dir, "utm.txt")
		' The second line is tab-separated and uses two apostrophes for seconds, so both
		' separators and both seconds marks are exercised.
		File.WriteAllText(source, "55°45'0"" 37°36'0""" & vbLf & "-33°52'0""" & vbTab & "151°12'0''" & vbLf)
		Dim f = MainForm()
		f.mnuAUTO.PerformClick()
		ChooseFile(f.cbOPEN, source)
		Assert.Equal(source, f.lblFILE1.Text)
		f.cbAUTO.PerformClick()
		ChooseFile(f.cbSAVE, target)
		Assert.Equal(target, f.lblFILE2.Text)
		Dim lines = File.ReadAllLines(target)
		Assert.Equal(2, lines.Length)
		Dim numbers = Function(line As String) Array.ConvertAll(line.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries), Function(s) Math.Round(Val(s), 3))
		Assert.Equal({412125.459, 6179143.324}, numbers(lines(0)))
		Assert.Equal({333504.176, 6251169.896}, numbers(lines(1)))
	End Sub

	<Theory>
	<InlineData("55°45'0"" 37°36'0""|55.75 37.6|", "Error in latitude, line 2")>
	<InlineData("55°45'0""|", "Error in file format")>
	Sub AutomaticReportsABadLineAndSavesNothing(ByVal text As String, ByVal expected As String)
		Dim source = Path.GetTempFileName() & ".txt"
		' The pipes become line feeds, so the first case fails on its decimal second line and the
		' second case has only one value.
		File.WriteAllText(source, Replace(text, "|", vbLf))
		Dim f = MainForm()
		f.mnuAUTO.PerformClick()
		ChooseFile(f.cbOPEN, source)
		Assert.Equal(expected, Message(f.cbAUTO))
		ChooseFile(f.cbSAVE, source & ".utm")
		Assert.False(File.Exists(source & ".utm"))
	End Sub

	<Fact>
	Sub ClipboardConvertsColumnsToMillimetres()
		Dim f = MainForm()
		f.mnuCLIP.PerformClick()
		f.txtLATI.Text = "55°45'0""" & vbLf & "-33°52'0""" & vbLf
		' Latitude uses LF and longitude uses CRLF, so mixed line endings must pair up line by
		' line.
		f.txtLONG.Text = "37°36'0""" & vbCrLf & "151°12'0''" & vbCrLf
		f.cbCLIP.PerformClick()
		Assert.Equal("412125.459" & vbCrLf & "333504.176" & vbCrLf, f.txtEAST.Text)
		' The output text is compared exactly, and this northing ends in .323.
		Assert.Equal("6179143.323" & vbCrLf & "6251169.896" & vbCrLf, f.txtNORT.Text)
	End Sub

	<Theory>
	<InlineData("", "37°36'0""|", "Latitude not found")>
	<InlineData("55°45'0""|", "37.6|", "Error in longitude, line 1")>
	Sub ClipboardReportsBadInputAndKeepsOldResults(ByVal latitude As String, ByVal longitude As String, ByVal expected As String)
		Dim f = MainForm()
		f.mnuCLIP.PerformClick()
		' This sentinel shows that a failed click leaves the earlier results untouched.
		f.txtEAST.Text = "old"
		f.txtLATI.Text = Replace(latitude, "|", vbLf)
		f.txtLONG.Text = Replace(longitude, "|", vbLf)
		Assert.Equal(expected, Message(f.cbCLIP))
		Assert.Equal("old", f.txtEAST.Text)
	End Sub

	<Fact>
	Sub WorkOfProgramShowsHelpAndOpensAgain()
		Dim f = MainForm()
		' A second pass shows that help opens again after it was closed.
		For i = 1 To 2
			Dim help As frmHELP = Nothing
			Answer(f.mnuWORK, Sub(d)
				help = d
				d.Close()
			End Sub)
			Assert.Equal("Work of program", help.Text)
			Assert.Contains("Manual", help.txtHELP.Text)
			Assert.Contains("Automatic", help.txtHELP.Text)
			Assert.Contains("Clipboard", help.txtHELP.Text)
			Assert.False(help.Visible)
		Next
	End Sub

	<Fact>
	Sub AboutShowsNameAndClosesOnOK()
		Dim f = MainForm()
		Dim about As frmABOUT = Nothing
		Answer(f.mnuABOUT, Sub(d)
			about = d
			about.cbOK.PerformClick()
		End Sub)
		Assert.Equal("Geo to Utm", about.lblNAME.Text)
		Assert.False(about.Visible)
	End Sub

End Class
