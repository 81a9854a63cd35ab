<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmABOUT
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
	Public WithEvents cbOK As System.Windows.Forms.Button
	Public WithEvents lblVERSION As System.Windows.Forms.Label
	Public WithEvents lblNAME As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.cbOK = New System.Windows.Forms.Button
		Me.lblVERSION = New System.Windows.Forms.Label
		Me.lblNAME = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'cbOK
		'
		Me.cbOK.Location = New System.Drawing.Point(96, 96)
		Me.cbOK.Name = "cbOK"
		Me.cbOK.Size = New System.Drawing.Size(73, 25)
		Me.cbOK.TabIndex = 0
		Me.cbOK.Text = "OK"
		'
		'lblVERSION
		'
		Me.lblVERSION.Location = New System.Drawing.Point(8, 56)
		Me.lblVERSION.Name = "lblVERSION"
		Me.lblVERSION.Size = New System.Drawing.Size(249, 17)
		Me.lblVERSION.TabIndex = 1
		Me.lblVERSION.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblNAME
		'
		Me.lblNAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
		Me.lblNAME.Location = New System.Drawing.Point(8, 16)
		Me.lblNAME.Name = "lblNAME"
		Me.lblNAME.Size = New System.Drawing.Size(249, 25)
		Me.lblNAME.TabIndex = 2
		Me.lblNAME.Text = "Geo to Utm"
		Me.lblNAME.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'frmABOUT
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(265, 137)
		Me.Controls.Add(Me.cbOK)
		Me.Controls.Add(Me.lblVERSION)
		Me.Controls.Add(Me.lblNAME)
		Me.AcceptButton = Me.cbOK
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmABOUT"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "About"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
