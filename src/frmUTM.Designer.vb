<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmUTM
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents mnuMANU As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuAUTO As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuCLIP As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents sep1 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuEXIT As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuCONV As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuWORK As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents sep2 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuABOUT As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuHELP As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Public WithEvents txtNORT As System.Windows.Forms.TextBox
	Public WithEvents txtEAST As System.Windows.Forms.TextBox
	Public WithEvents cbCLIP As System.Windows.Forms.Button
	Public WithEvents txtLONG As System.Windows.Forms.TextBox
	Public WithEvents txtLATI As System.Windows.Forms.TextBox
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents frCLIP As System.Windows.Forms.GroupBox
	Public WithEvents cbSAVE As System.Windows.Forms.Button
	Public WithEvents cbOPEN As System.Windows.Forms.Button
	Public WithEvents cbAUTO As System.Windows.Forms.Button
	Public WithEvents lblFILE2 As System.Windows.Forms.Label
	Public WithEvents lblFILE1 As System.Windows.Forms.Label
	Public WithEvents frAUTO As System.Windows.Forms.GroupBox
	Public WithEvents optW As System.Windows.Forms.RadioButton
	Public WithEvents optE As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents optS As System.Windows.Forms.RadioButton
	Public WithEvents optN As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents cbMANU As System.Windows.Forms.Button
	Public WithEvents txtUTMY As System.Windows.Forms.TextBox
	Public WithEvents txtUTMX As System.Windows.Forms.TextBox
	Public WithEvents txtDOLDEC As System.Windows.Forms.TextBox
	Public WithEvents txtWIRDEC As System.Windows.Forms.TextBox
	Public WithEvents txtDOLSEK As System.Windows.Forms.TextBox
	Public WithEvents txtDOLMIN As System.Windows.Forms.TextBox
	Public WithEvents txtDOLGRAD As System.Windows.Forms.TextBox
	Public WithEvents txtWIRSEK As System.Windows.Forms.TextBox
	Public WithEvents txtWIRMIN As System.Windows.Forms.TextBox
	Public WithEvents txtWIRGRAD As System.Windows.Forms.TextBox
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents frMANU As System.Windows.Forms.GroupBox
	Friend WithEvents diaOPEN As System.Windows.Forms.OpenFileDialog
	Friend WithEvents diaSAVE As System.Windows.Forms.SaveFileDialog
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUTM))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip
		Me.mnuCONV = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuMANU = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuAUTO = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuCLIP = New System.Windows.Forms.ToolStripMenuItem
		Me.sep1 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuEXIT = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuHELP = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuWORK = New System.Windows.Forms.ToolStripMenuItem
		Me.sep2 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuABOUT = New System.Windows.Forms.ToolStripMenuItem
		Me.frCLIP = New System.Windows.Forms.GroupBox
		Me.txtNORT = New System.Windows.Forms.TextBox
		Me.txtEAST = New System.Windows.Forms.TextBox
		Me.cbCLIP = New System.Windows.Forms.Button
		Me.txtLONG = New System.Windows.Forms.TextBox
		Me.txtLATI = New System.Windows.Forms.TextBox
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.frAUTO = New System.Windows.Forms.GroupBox
		Me.cbSAVE = New System.Windows.Forms.Button
		Me.cbOPEN = New System.Windows.Forms.Button
		Me.cbAUTO = New System.Windows.Forms.Button
		Me.lblFILE2 = New System.Windows.Forms.Label
		Me.lblFILE1 = New System.Windows.Forms.Label
		Me.frMANU = New System.Windows.Forms.GroupBox
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.optW = New System.Windows.Forms.RadioButton
		Me.optE = New System.Windows.Forms.RadioButton
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.optS = New System.Windows.Forms.RadioButton
		Me.optN = New System.Windows.Forms.RadioButton
		Me.cbMANU = New System.Windows.Forms.Button
		Me.txtUTMY = New System.Windows.Forms.TextBox
		Me.txtUTMX = New System.Windows.Forms.TextBox
		Me.txtDOLDEC = New System.Windows.Forms.TextBox
		Me.txtWIRDEC = New System.Windows.Forms.TextBox
		Me.txtDOLSEK = New System.Windows.Forms.TextBox
		Me.txtDOLMIN = New System.Windows.Forms.TextBox
		Me.txtDOLGRAD = New System.Windows.Forms.TextBox
		Me.txtWIRSEK = New System.Windows.Forms.TextBox
		Me.txtWIRMIN = New System.Windows.Forms.TextBox
		Me.txtWIRGRAD = New System.Windows.Forms.TextBox
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.diaOPEN = New System.Windows.Forms.OpenFileDialog
		Me.diaSAVE = New System.Windows.Forms.SaveFileDialog
		Me.MainMenu1.SuspendLayout()
		Me.frCLIP.SuspendLayout()
		Me.frAUTO.SuspendLayout()
		Me.frMANU.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'MainMenu1
		'
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCONV, Me.mnuHELP})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(576, 24)
		Me.MainMenu1.TabIndex = 40
		'
		'mnuCONV
		'
		Me.mnuCONV.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMANU, Me.mnuAUTO, Me.mnuCLIP, Me.sep1, Me.mnuEXIT})
		Me.mnuCONV.Name = "mnuCONV"
		Me.mnuCONV.Size = New System.Drawing.Size(48, 20)
		Me.mnuCONV.Text = "&Select"
		'
		'mnuMANU
		'
		Me.mnuMANU.Name = "mnuMANU"
		Me.mnuMANU.Size = New System.Drawing.Size(133, 22)
		Me.mnuMANU.Text = "&Manual"
		'
		'mnuAUTO
		'
		Me.mnuAUTO.Name = "mnuAUTO"
		Me.mnuAUTO.Size = New System.Drawing.Size(133, 22)
		Me.mnuAUTO.Text = "&Automatic"
		'
		'mnuCLIP
		'
		Me.mnuCLIP.Name = "mnuCLIP"
		Me.mnuCLIP.Size = New System.Drawing.Size(133, 22)
		Me.mnuCLIP.Text = "&Clipboard"
		'
		'sep1
		'
		Me.sep1.Name = "sep1"
		Me.sep1.Size = New System.Drawing.Size(130, 6)
		'
		'mnuEXIT
		'
		Me.mnuEXIT.Name = "mnuEXIT"
		Me.mnuEXIT.Size = New System.Drawing.Size(133, 22)
		Me.mnuEXIT.Text = "&Exit"
		'
		'mnuHELP
		'
		Me.mnuHELP.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuWORK, Me.sep2, Me.mnuABOUT})
		Me.mnuHELP.Name = "mnuHELP"
		Me.mnuHELP.Size = New System.Drawing.Size(40, 20)
		Me.mnuHELP.Text = "&Help"
		'
		'mnuWORK
		'
		Me.mnuWORK.Name = "mnuWORK"
		Me.mnuWORK.Size = New System.Drawing.Size(166, 22)
		Me.mnuWORK.Text = "&Work of program"
		'
		'sep2
		'
		Me.sep2.Name = "sep2"
		Me.sep2.Size = New System.Drawing.Size(163, 6)
		'
		'mnuABOUT
		'
		Me.mnuABOUT.Name = "mnuABOUT"
		Me.mnuABOUT.Size = New System.Drawing.Size(166, 22)
		Me.mnuABOUT.Text = "&About"
		'
		'frCLIP
		'
		Me.frCLIP.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.frCLIP.Controls.Add(Me.txtNORT)
		Me.frCLIP.Controls.Add(Me.txtEAST)
		Me.frCLIP.Controls.Add(Me.cbCLIP)
		Me.frCLIP.Controls.Add(Me.txtLONG)
		Me.frCLIP.Controls.Add(Me.txtLATI)
		Me.frCLIP.Controls.Add(Me.Label17)
		Me.frCLIP.Controls.Add(Me.Label16)
		Me.frCLIP.Controls.Add(Me.Label15)
		Me.frCLIP.Controls.Add(Me.Label14)
		Me.frCLIP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frCLIP.Location = New System.Drawing.Point(8, 32)
		Me.frCLIP.Name = "frCLIP"
		Me.frCLIP.Padding = New System.Windows.Forms.Padding(0)
		Me.frCLIP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frCLIP.Size = New System.Drawing.Size(561, 289)
		Me.frCLIP.TabIndex = 39
		Me.frCLIP.TabStop = False
		Me.frCLIP.Text = "Clipboard"
		Me.frCLIP.Visible = False
		'
		'txtNORT
		'
		Me.txtNORT.AcceptsReturn = True
		Me.txtNORT.BackColor = System.Drawing.SystemColors.Window
		Me.txtNORT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtNORT.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNORT.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNORT.Location = New System.Drawing.Point(440, 40)
		Me.txtNORT.MaxLength = 0
		Me.txtNORT.Multiline = True
		Me.txtNORT.Name = "txtNORT"
		Me.txtNORT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNORT.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtNORT.Size = New System.Drawing.Size(113, 241)
		Me.txtNORT.TabIndex = 33
		'
		'txtEAST
		'
		Me.txtEAST.AcceptsReturn = True
		Me.txtEAST.BackColor = System.Drawing.SystemColors.Window
		Me.txtEAST.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtEAST.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtEAST.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtEAST.Location = New System.Drawing.Point(328, 40)
		Me.txtEAST.MaxLength = 0
		Me.txtEAST.Multiline = True
		Me.txtEAST.Name = "txtEAST"
		Me.txtEAST.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtEAST.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtEAST.Size = New System.Drawing.Size(113, 241)
		Me.txtEAST.TabIndex = 45
		'
		'cbCLIP
		'
		Me.cbCLIP.BackColor = System.Drawing.SystemColors.Control
		Me.cbCLIP.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbCLIP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cbCLIP.Location = New System.Drawing.Point(240, 128)
		Me.cbCLIP.Name = "cbCLIP"
		Me.cbCLIP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbCLIP.Size = New System.Drawing.Size(81, 33)
		Me.cbCLIP.TabIndex = 42
		Me.cbCLIP.Text = "Convert"
		Me.cbCLIP.UseVisualStyleBackColor = False
		'
		'txtLONG
		'
		Me.txtLONG.AcceptsReturn = True
		Me.txtLONG.BackColor = System.Drawing.SystemColors.Window
		Me.txtLONG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtLONG.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLONG.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLONG.Location = New System.Drawing.Point(120, 40)
		Me.txtLONG.MaxLength = 0
		Me.txtLONG.Multiline = True
		Me.txtLONG.Name = "txtLONG"
		Me.txtLONG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLONG.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtLONG.Size = New System.Drawing.Size(113, 241)
		Me.txtLONG.TabIndex = 41
		'
		'txtLATI
		'
		Me.txtLATI.AcceptsReturn = True
		Me.txtLATI.BackColor = System.Drawing.SystemColors.Window
		Me.txtLATI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtLATI.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLATI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLATI.Location = New System.Drawing.Point(8, 40)
		Me.txtLATI.MaxLength = 0
		Me.txtLATI.Multiline = True
		Me.txtLATI.Name = "txtLATI"
		Me.txtLATI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLATI.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtLATI.Size = New System.Drawing.Size(113, 241)
		Me.txtLATI.TabIndex = 40
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label17.Location = New System.Drawing.Point(440, 24)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(81, 17)
		Me.Label17.TabIndex = 47
		Me.Label17.Text = "NORTHING:"
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label16.Location = New System.Drawing.Point(328, 24)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(65, 17)
		Me.Label16.TabIndex = 46
		Me.Label16.Text = "EASTING:"
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label15.Location = New System.Drawing.Point(120, 24)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(81, 17)
		Me.Label15.TabIndex = 44
		Me.Label15.Text = "LONGITUDE:"
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label14.Location = New System.Drawing.Point(8, 24)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(73, 17)
		Me.Label14.TabIndex = 43
		Me.Label14.Text = "LATITUDE:"
		'
		'frAUTO
		'
		Me.frAUTO.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.frAUTO.Controls.Add(Me.cbSAVE)
		Me.frAUTO.Controls.Add(Me.cbOPEN)
		Me.frAUTO.Controls.Add(Me.cbAUTO)
		Me.frAUTO.Controls.Add(Me.lblFILE2)
		Me.frAUTO.Controls.Add(Me.lblFILE1)
		Me.frAUTO.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frAUTO.Location = New System.Drawing.Point(8, 32)
		Me.frAUTO.Name = "frAUTO"
		Me.frAUTO.Padding = New System.Windows.Forms.Padding(0)
		Me.frAUTO.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frAUTO.Size = New System.Drawing.Size(561, 265)
		Me.frAUTO.TabIndex = 34
		Me.frAUTO.TabStop = False
		Me.frAUTO.Text = "Automatic"
		Me.frAUTO.Visible = False
		'
		'cbSAVE
		'
		Me.cbSAVE.BackColor = System.Drawing.SystemColors.Control
		Me.cbSAVE.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbSAVE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cbSAVE.Location = New System.Drawing.Point(16, 168)
		Me.cbSAVE.Name = "cbSAVE"
		Me.cbSAVE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbSAVE.Size = New System.Drawing.Size(73, 25)
		Me.cbSAVE.TabIndex = 37
		Me.cbSAVE.Text = "Save file"
		Me.cbSAVE.UseVisualStyleBackColor = False
		'
		'cbOPEN
		'
		Me.cbOPEN.BackColor = System.Drawing.SystemColors.Control
		Me.cbOPEN.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbOPEN.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cbOPEN.Location = New System.Drawing.Point(16, 24)
		Me.cbOPEN.Name = "cbOPEN"
		Me.cbOPEN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbOPEN.Size = New System.Drawing.Size(73, 25)
		Me.cbOPEN.TabIndex = 36
		Me.cbOPEN.Text = "Open file"
		Me.cbOPEN.UseVisualStyleBackColor = False
		'
		'cbAUTO
		'
		Me.cbAUTO.BackColor = System.Drawing.SystemColors.Control
		Me.cbAUTO.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbAUTO.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cbAUTO.Location = New System.Drawing.Point(232, 104)
		Me.cbAUTO.Name = "cbAUTO"
		Me.cbAUTO.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbAUTO.Size = New System.Drawing.Size(89, 33)
		Me.cbAUTO.TabIndex = 35
		Me.cbAUTO.Text = "Begin!"
		Me.cbAUTO.UseVisualStyleBackColor = False
		'
		'lblFILE2
		'
		Me.lblFILE2.BackColor = System.Drawing.SystemColors.Window
		Me.lblFILE2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblFILE2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFILE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.lblFILE2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblFILE2.Location = New System.Drawing.Point(8, 208)
		Me.lblFILE2.Name = "lblFILE2"
		Me.lblFILE2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFILE2.Size = New System.Drawing.Size(545, 25)
		Me.lblFILE2.TabIndex = 38
		'
		'lblFILE1
		'
		Me.lblFILE1.BackColor = System.Drawing.SystemColors.Window
		Me.lblFILE1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblFILE1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFILE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.lblFILE1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblFILE1.Location = New System.Drawing.Point(8, 64)
		Me.lblFILE1.Name = "lblFILE1"
		Me.lblFILE1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFILE1.Size = New System.Drawing.Size(545, 25)
		Me.lblFILE1.TabIndex = 32
		'
		'frMANU
		'
		Me.frMANU.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.frMANU.Controls.Add(Me.Frame2)
		Me.frMANU.Controls.Add(Me.Frame1)
		Me.frMANU.Controls.Add(Me.cbMANU)
		Me.frMANU.Controls.Add(Me.txtUTMY)
		Me.frMANU.Controls.Add(Me.txtUTMX)
		Me.frMANU.Controls.Add(Me.txtDOLDEC)
		Me.frMANU.Controls.Add(Me.txtWIRDEC)
		Me.frMANU.Controls.Add(Me.txtDOLSEK)
		Me.frMANU.Controls.Add(Me.txtDOLMIN)
		Me.frMANU.Controls.Add(Me.txtDOLGRAD)
		Me.frMANU.Controls.Add(Me.txtWIRSEK)
		Me.frMANU.Controls.Add(Me.txtWIRMIN)
		Me.frMANU.Controls.Add(Me.txtWIRGRAD)
		Me.frMANU.Controls.Add(Me.Label13)
		Me.frMANU.Controls.Add(Me.Label12)
		Me.frMANU.Controls.Add(Me.Label11)
		Me.frMANU.Controls.Add(Me.Label10)
		Me.frMANU.Controls.Add(Me.Label9)
		Me.frMANU.Controls.Add(Me.Label8)
		Me.frMANU.Controls.Add(Me.Label7)
		Me.frMANU.Controls.Add(Me.Label6)
		Me.frMANU.Controls.Add(Me.Label5)
		Me.frMANU.Controls.Add(Me.Label4)
		Me.frMANU.Controls.Add(Me.Label3)
		Me.frMANU.Controls.Add(Me.Label2)
		Me.frMANU.Controls.Add(Me.Label1)
		Me.frMANU.ForeColor = System.Drawing.SystemColors.WindowText
		Me.frMANU.Location = New System.Drawing.Point(8, 32)
		Me.frMANU.Name = "frMANU"
		Me.frMANU.Padding = New System.Windows.Forms.Padding(0)
		Me.frMANU.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frMANU.Size = New System.Drawing.Size(561, 289)
		Me.frMANU.TabIndex = 31
		Me.frMANU.TabStop = False
		Me.frMANU.Text = "Manual"
		Me.frMANU.Visible = False
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Frame2.Controls.Add(Me.optW)
		Me.Frame2.Controls.Add(Me.optE)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame2.Location = New System.Drawing.Point(480, 96)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(65, 57)
		Me.Frame2.TabIndex = 27
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Select"
		'
		'optW
		'
		Me.optW.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.optW.Cursor = System.Windows.Forms.Cursors.Default
		Me.optW.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optW.Location = New System.Drawing.Point(16, 32)
		Me.optW.Name = "optW"
		Me.optW.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optW.Size = New System.Drawing.Size(41, 17)
		Me.optW.TabIndex = 29
		Me.optW.TabStop = True
		Me.optW.Text = " W"
		Me.optW.UseVisualStyleBackColor = False
		'
		'optE
		'
		Me.optE.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.optE.Checked = True
		Me.optE.Cursor = System.Windows.Forms.Cursors.Default
		Me.optE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optE.Location = New System.Drawing.Point(16, 16)
		Me.optE.Name = "optE"
		Me.optE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optE.Size = New System.Drawing.Size(41, 17)
		Me.optE.TabIndex = 28
		Me.optE.TabStop = True
		Me.optE.Text = " E"
		Me.optE.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Frame1.Controls.Add(Me.optS)
		Me.Frame1.Controls.Add(Me.optN)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame1.Location = New System.Drawing.Point(480, 20)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(65, 57)
		Me.Frame1.TabIndex = 24
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Select"
		'
		'optS
		'
		Me.optS.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.optS.Cursor = System.Windows.Forms.Cursors.Default
		Me.optS.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optS.Location = New System.Drawing.Point(16, 32)
		Me.optS.Name = "optS"
		Me.optS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optS.Size = New System.Drawing.Size(41, 17)
		Me.optS.TabIndex = 26
		Me.optS.TabStop = True
		Me.optS.Text = " S"
		Me.optS.UseVisualStyleBackColor = False
		'
		'optN
		'
		Me.optN.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.optN.Checked = True
		Me.optN.Cursor = System.Windows.Forms.Cursors.Default
		Me.optN.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optN.Location = New System.Drawing.Point(16, 16)
		Me.optN.Name = "optN"
		Me.optN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optN.Size = New System.Drawing.Size(41, 17)
		Me.optN.TabIndex = 25
		Me.optN.TabStop = True
		Me.optN.Text = " N"
		Me.optN.UseVisualStyleBackColor = False
		'
		'cbMANU
		'
		Me.cbMANU.BackColor = System.Drawing.SystemColors.Control
		Me.cbMANU.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbMANU.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cbMANU.Location = New System.Drawing.Point(200, 176)
		Me.cbMANU.Name = "cbMANU"
		Me.cbMANU.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbMANU.Size = New System.Drawing.Size(153, 41)
		Me.cbMANU.TabIndex = 23
		Me.cbMANU.Text = "Calculating UTM"
		Me.cbMANU.UseVisualStyleBackColor = False
		'
		'txtUTMY
		'
		Me.txtUTMY.AcceptsReturn = True
		Me.txtUTMY.BackColor = System.Drawing.SystemColors.Window
		Me.txtUTMY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtUTMY.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUTMY.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUTMY.Location = New System.Drawing.Point(344, 256)
		Me.txtUTMY.MaxLength = 0
		Me.txtUTMY.Name = "txtUTMY"
		Me.txtUTMY.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUTMY.Size = New System.Drawing.Size(121, 20)
		Me.txtUTMY.TabIndex = 0
		'
		'txtUTMX
		'
		Me.txtUTMX.AcceptsReturn = True
		Me.txtUTMX.BackColor = System.Drawing.SystemColors.Window
		Me.txtUTMX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtUTMX.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUTMX.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUTMX.Location = New System.Drawing.Point(144, 256)
		Me.txtUTMX.MaxLength = 0
		Me.txtUTMX.Name = "txtUTMX"
		Me.txtUTMX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUTMX.Size = New System.Drawing.Size(121, 20)
		Me.txtUTMX.TabIndex = 21
		'
		'txtDOLDEC
		'
		Me.txtDOLDEC.AcceptsReturn = True
		Me.txtDOLDEC.BackColor = System.Drawing.SystemColors.Window
		Me.txtDOLDEC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtDOLDEC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDOLDEC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOLDEC.Location = New System.Drawing.Point(328, 120)
		Me.txtDOLDEC.MaxLength = 0
		Me.txtDOLDEC.Name = "txtDOLDEC"
		Me.txtDOLDEC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDOLDEC.Size = New System.Drawing.Size(137, 20)
		Me.txtDOLDEC.TabIndex = 16
		'
		'txtWIRDEC
		'
		Me.txtWIRDEC.AcceptsReturn = True
		Me.txtWIRDEC.BackColor = System.Drawing.SystemColors.Window
		Me.txtWIRDEC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtWIRDEC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWIRDEC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWIRDEC.Location = New System.Drawing.Point(328, 48)
		Me.txtWIRDEC.MaxLength = 0
		Me.txtWIRDEC.Name = "txtWIRDEC"
		Me.txtWIRDEC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWIRDEC.Size = New System.Drawing.Size(137, 20)
		Me.txtWIRDEC.TabIndex = 15
		'
		'txtDOLSEK
		'
		Me.txtDOLSEK.AcceptsReturn = True
		Me.txtDOLSEK.BackColor = System.Drawing.SystemColors.Window
		Me.txtDOLSEK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtDOLSEK.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDOLSEK.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOLSEK.Location = New System.Drawing.Point(240, 120)
		Me.txtDOLSEK.MaxLength = 0
		Me.txtDOLSEK.Name = "txtDOLSEK"
		Me.txtDOLSEK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDOLSEK.Size = New System.Drawing.Size(41, 20)
		Me.txtDOLSEK.TabIndex = 12
		'
		'txtDOLMIN
		'
		Me.txtDOLMIN.AcceptsReturn = True
		Me.txtDOLMIN.BackColor = System.Drawing.SystemColors.Window
		Me.txtDOLMIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtDOLMIN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDOLMIN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOLMIN.Location = New System.Drawing.Point(176, 120)
		Me.txtDOLMIN.MaxLength = 0
		Me.txtDOLMIN.Name = "txtDOLMIN"
		Me.txtDOLMIN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDOLMIN.Size = New System.Drawing.Size(41, 20)
		Me.txtDOLMIN.TabIndex = 11
		'
		'txtDOLGRAD
		'
		Me.txtDOLGRAD.AcceptsReturn = True
		Me.txtDOLGRAD.BackColor = System.Drawing.SystemColors.Window
		Me.txtDOLGRAD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtDOLGRAD.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDOLGRAD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDOLGRAD.Location = New System.Drawing.Point(112, 120)
		Me.txtDOLGRAD.MaxLength = 0
		Me.txtDOLGRAD.Name = "txtDOLGRAD"
		Me.txtDOLGRAD.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDOLGRAD.Size = New System.Drawing.Size(41, 20)
		Me.txtDOLGRAD.TabIndex = 10
		'
		'txtWIRSEK
		'
		Me.txtWIRSEK.AcceptsReturn = True
		Me.txtWIRSEK.BackColor = System.Drawing.SystemColors.Window
		Me.txtWIRSEK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtWIRSEK.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWIRSEK.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWIRSEK.Location = New System.Drawing.Point(240, 48)
		Me.txtWIRSEK.MaxLength = 0
		Me.txtWIRSEK.Name = "txtWIRSEK"
		Me.txtWIRSEK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWIRSEK.Size = New System.Drawing.Size(41, 20)
		Me.txtWIRSEK.TabIndex = 3
		'
		'txtWIRMIN
		'
		Me.txtWIRMIN.AcceptsReturn = True
		Me.txtWIRMIN.BackColor = System.Drawing.SystemColors.Window
		Me.txtWIRMIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtWIRMIN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWIRMIN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWIRMIN.Location = New System.Drawing.Point(176, 48)
		Me.txtWIRMIN.MaxLength = 0
		Me.txtWIRMIN.Name = "txtWIRMIN"
		Me.txtWIRMIN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWIRMIN.Size = New System.Drawing.Size(41, 20)
		Me.txtWIRMIN.TabIndex = 2
		'
		'txtWIRGRAD
		'
		Me.txtWIRGRAD.AcceptsReturn = True
		Me.txtWIRGRAD.BackColor = System.Drawing.Color.White
		Me.txtWIRGRAD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtWIRGRAD.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWIRGRAD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWIRGRAD.Location = New System.Drawing.Point(112, 48)
		Me.txtWIRGRAD.MaxLength = 0
		Me.txtWIRGRAD.Name = "txtWIRGRAD"
		Me.txtWIRGRAD.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWIRGRAD.Size = New System.Drawing.Size(41, 20)
		Me.txtWIRGRAD.TabIndex = 1
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label13.Location = New System.Drawing.Point(344, 232)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(89, 17)
		Me.Label13.TabIndex = 22
		Me.Label13.Text = "Y (Northing)"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label12.Location = New System.Drawing.Point(144, 232)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(81, 17)
		Me.Label12.TabIndex = 20
		Me.Label12.Text = "X (Easting)"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label11.Location = New System.Drawing.Point(64, 240)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(41, 17)
		Me.Label11.TabIndex = 19
		Me.Label11.Text = "UTM:"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label10.Location = New System.Drawing.Point(8, 120)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(97, 17)
		Me.Label10.TabIndex = 18
		Me.Label10.Text = "LONGITUDE:"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label9.Location = New System.Drawing.Point(16, 48)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(89, 17)
		Me.Label9.TabIndex = 17
		Me.Label9.Text = "LATITUDE:"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label8.Location = New System.Drawing.Point(328, 104)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(97, 17)
		Me.Label8.TabIndex = 14
		Me.Label8.Text = "Decimal value"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.Location = New System.Drawing.Point(328, 32)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(97, 17)
		Me.Label7.TabIndex = 13
		Me.Label7.Text = "Decimal value"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label6.Location = New System.Drawing.Point(232, 104)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(57, 17)
		Me.Label6.TabIndex = 9
		Me.Label6.Text = "Seconds"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.Location = New System.Drawing.Point(168, 104)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(49, 17)
		Me.Label5.TabIndex = 8
		Me.Label5.Text = "Minutes"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.Location = New System.Drawing.Point(104, 104)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(49, 17)
		Me.Label4.TabIndex = 7
		Me.Label4.Text = "Degrees"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.Location = New System.Drawing.Point(232, 32)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(57, 17)
		Me.Label3.TabIndex = 6
		Me.Label3.Text = "Seconds"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.Location = New System.Drawing.Point(168, 32)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(49, 17)
		Me.Label2.TabIndex = 5
		Me.Label2.Text = "Minutes"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.Location = New System.Drawing.Point(104, 32)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(49, 17)
		Me.Label1.TabIndex = 4
		Me.Label1.Text = "Degrees"
		'
		'frmUTM
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(576, 336)
		Me.Controls.Add(Me.frCLIP)
		Me.Controls.Add(Me.frAUTO)
		Me.Controls.Add(Me.frMANU)
		Me.Controls.Add(Me.MainMenu1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(161, 142)
		Me.MaximizeBox = False
		Me.Name = "frmUTM"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = " Geo to Utm"
		Me.MainMenu1.ResumeLayout(False)
		Me.MainMenu1.PerformLayout()
		Me.frCLIP.ResumeLayout(False)
		Me.frCLIP.PerformLayout()
		Me.frAUTO.ResumeLayout(False)
		Me.frMANU.ResumeLayout(False)
		Me.frMANU.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
