<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmHELP
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents txtHELP As System.Windows.Forms.TextBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.txtHELP = New System.Windows.Forms.TextBox
		Me.SuspendLayout()
		'
		'txtHELP
		'
		Me.txtHELP.BackColor = System.Drawing.SystemColors.Window
		Me.txtHELP.Location = New System.Drawing.Point(8, 8)
		Me.txtHELP.Multiline = True
		Me.txtHELP.Name = "txtHELP"
		Me.txtHELP.ReadOnly = True
		Me.txtHELP.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtHELP.Size = New System.Drawing.Size(481, 321)
		Me.txtHELP.TabIndex = 0
		Me.txtHELP.TabStop = False
		Me.txtHELP.Text = "Geo to Utm converts WGS84 geographic coordinates (latitude, longitude) to UTM easting and northing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Choose the mode in the Select menu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Manual - type the latitude and the longitude as decimal degrees, or as degrees, minutes and seconds (each side fills the other as you type). Choose N or S and E or W, then press Calculating UTM: X (Easting) and Y (Northing) appear below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Automatic - Open file chooses a text file (*.txt) of points, Begin! converts them, and Save file writes the easting and northing of each point of the last conversion, one line a point, to the file you choose." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clipboard - paste the latitudes into the LATITUDE column and the longitudes into the LONGITUDE column, one value a line, each line ended by Enter, and press Convert: the EASTING and NORTHING columns are filled." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In a file and in the clipboard columns each value is written as D°M'S"", for example 55°45'0""; the seconds may be closed by "" or by two apostrophes (''). In a file each line holds the latitude, a space or a tab, then the longitude. South latitudes and west longitudes are negative, for example -33°52'0""." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Results are in metres on the WGS84 ellipsoid, in 6-degree UTM zones, with a false easting of 500 km and, in the southern hemisphere, a false northing of 10000 km."
		'
		'frmHELP
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(497, 337)
		Me.Controls.Add(Me.txtHELP)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmHELP"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Work of program"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
