' Converts geographic latitude and longitude into UTM easting and northing in metres, either for
' one point typed in decimal degrees, for lists pasted into two text boxes, or for a text file of
' coordinate lines, and shows the results or saves them to a text file. The file and paste paths
' fill the shared WIRO/DOLG string arrays and the count COLN, then call CIKLUTM, which parses each
' entry with RAZBOR and projects it with RASHETUTM into VOST and SEVE. FLAG records whether the
' last conversion failed, and saving writes COLN, VOST and SEVE from that last conversion. Menu
' items switch between the three input panels, and key handlers keep the decimal and
' degree-minute-second fields in step.
Option Strict Off
Option Explicit On
Friend Class frmUTM
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Semi-major axis in kilometres; together with F, K0 and E0 it is set only in the Load
	''' handler, which must run before any conversion.
	''' </summary>
	Dim EKRADIUS As Double
	Dim F As Double
	Dim K0 As Double
	Dim E0 As Double
	'точнось 1 м
	Dim COLN As Short
	''' <summary>
	''' 0 after a conversion that reached every point, -1 after a file-format or parse error; cbSAVE
	''' refuses to write while it is nonzero.
	''' </summary>
	Dim FLAG As Short
	Dim DLIEXE As Integer
    Dim FIL1 As String
    Dim FIL2 As String
	Dim TEKPAP As String
	''' <summary>
	''' Raw latitude and longitude texts per point, in the degree-minute-second form RAZBOR parses.
	''' </summary>
	Dim WIRO(4000) As String '40MAS
	Dim DOLG(4000) As String
	''' <summary>
	''' Easting and northing in metres for each point, filled by CIKLUTM.
	''' </summary>
	Dim VOST(4000) As Double
	Dim SEVE(4000) As Double
		'80
	Const PI As Double = 3.14159265358979
	Private Function ACOS(ByRef X As Double) As Double
		
		ACOS = PI / 2 - ASIN(X)
		
	End Function
	
	Private Function ARCH(ByRef X As Double) As Double
		
		ARCH = Math.Log(X + Math.Sqrt(X * X - 1))
		
	End Function
	
	Private Function ARSH(ByRef X As Double) As Double
		
		ARSH = Math.Log(X + Math.Sqrt(X * X + 1))
		
	End Function
	
	''' <summary>
	''' Inverse hyperbolic tangent, defined only for -1 &lt; X &lt; 1.
	''' </summary>
	Private Function ARTH(ByRef X As Double) As Double
		
		ARTH = Math.Log((1 + X) / (1 - X)) / 2
		
	End Function
	
	Private Function ASIN(ByRef X As Double) As Double
		
		ASIN = Math.Atan(X / Math.Sqrt(1 - X * X))
		
	End Function
	
	Private Function SINH(ByRef X As Double) As Double
		
		SINH = (Math.Exp(X) - Math.Exp(-X)) / 2
		
	End Function
	
	Private Function TANH(ByRef X As Double) As Double
		
		TANH = (Math.Exp(X) - Math.Exp(-X)) / (Math.Exp(X) + Math.Exp(-X))
		
	End Function
	
	Private Function COSH(ByRef X As Double) As Double
		
		COSH = (Math.Exp(X) + Math.Exp(-X)) / 2
		
	End Function
	
	Private Sub frmUTM_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		' Later updated by the dialogs, so each dialog opens in the folder of the last chosen
		' file.
		TEKPAP = CurDir() ' запоминаем текущую папку
		FIL1 = "" ' обнуляем имена файлов
		EKRADIUS = 6378.137 ' ПАРАМЕТРИ ЕЛЛИПСОИДА pp 42
		F = 1 / 298.257223563
		K0 = 0.9996
		E0 = 500 ' фальшивое смещение
		
	End Sub

	''' <summary>
	''' End terminates the whole application, so closing this form ends the program.
	''' </summary>
	Private Sub frmUTM_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
		End
	End Sub
	
	Private Sub cbAUTO_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbAUTO.Click

		COLN = 0
		If FIL1 = "" Then Exit Sub
        FileOpen(1, FIL1, OpenMode.Input)
        Dim S As String
        Dim PROBI As Double

        Do Until EOF(1) Or COLN >= 4000

            S = LineInput(1) ' читаем строку
			S = Trim(S)
			
			' Only when the line has no space at all is a tab tried; the text before the separator
			' is the latitude, the trimmed rest the longitude. An empty or single-token line
			' aborts the whole load with COLN = 0 and FLAG = -1.
			PROBI = InStr(1, S, " ", CompareMethod.Binary) ' ищем пробел
			
			If PROBI = 0 Then
				PROBI = InStr(1, S, ControlChars.Tab, CompareMethod.Binary) ' ищем пробел
				If PROBI = 0 Then
					MsgBox("Error in file format")
					COLN = 0
					FLAG = -1
					FileClose(1)
					Exit Sub
				End If
			End If
			
			COLN = COLN + 1
			
			WIRO(COLN) = Trim(Microsoft.VisualBasic.Left(S, PROBI - 1))
			
			DOLG(COLN) = Trim(Mid(S, PROBI + 1))
			
		Loop 

		FileClose(1)

		' CIKLUTM reports its own errors and sets FLAG, which gates saving.
		CIKLUTM()


	End Sub
	
	Private Sub cbCLIP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbCLIP.Click
		
		Dim LAT, LON, ENT As String
		Dim PROB1, PROB2 As Double
		Dim MI As Double
		
		' Lines splits at CR LF and at the bare LF that Mono's text box keeps for typed and pasted lines.
		LAT = Join(txtLATI.Lines, ControlChars.NewLine)
		If LAT = "" Then
			MsgBox("Latitude not found")
			Exit Sub
		End If
		
		LON = Join(txtLONG.Lines, ControlChars.NewLine)
		If LON = "" Then
			MsgBox("Longitude not found")
			Exit Sub
		End If
		
		COLN = 0
		ENT = ControlChars.NewLine
		
		' Pairs lines by position: each pass cuts the first line off both texts at CR LF, and the
		' loop ends when either text has no further line break or is empty, so the shorter list
		' sets the count.
		Do 
			
			PROB1 = InStr(1, LAT, ENT, CompareMethod.Binary)
			PROB2 = InStr(1, LON, ENT, CompareMethod.Binary)
			
			If PROB1 = 0 Or PROB2 = 0 Then Exit Do
			COLN = COLN + 1
			
			WIRO(COLN) = Microsoft.VisualBasic.Left(LAT, PROB1 - 1)
			' Adding 2 skips both characters of the CR LF pair.
			LAT = Mid(LAT, PROB1 + 2)
			
			DOLG(COLN) = Microsoft.VisualBasic.Left(LON, PROB2 - 1)
			LON = Mid(LON, PROB2 + 2)
			
		Loop Until LAT = "" Or LON = "" Or COLN >= 4000
		
		If COLN = 0 Then
			MsgBox("Error in source data")
			Exit Sub
		End If
		
		CIKLUTM() ' вычисляем 
		If FLAG Then Exit Sub
		
		LAT = ""
		LON = ""
		
		For MI = 1 To COLN
			' Truncates to millimetres, e.g. 500123.4567 becomes 500123.456; LTrim drops the
			' leading space Str puts before positive numbers.
			LAT = LAT & LTrim(Str(Fix(VOST(MI) * 1000) / 1000)) & ENT
			LON = LON & LTrim(Str(Fix(SEVE(MI) * 1000) / 1000)) & ENT
		Next MI
		
		txtEAST.Text = LAT
		txtNORT.Text = LON
		
	End Sub
	
	Private Sub cbMANU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbMANU.Click
		
		Dim FI As Double
		Dim LAMBDA As Double
		Dim X_Easting As Double
		Dim Y_Northing As Double
		
		FI = Val(txtWIRDEC.Text)
		LAMBDA = Val(txtDOLDEC.Text)
		
		' The text boxes hold magnitudes; the South and West options supply the sign.
		If optS.Checked = True Then FI = -FI 'вычисляем функцию
		If optW.Checked = True Then LAMBDA = -LAMBDA
		
		' RASHETUTM turns FI and LAMBDA into radians in place through ByRef, which is harmless
		' here because they are locals.
		RASHETUTM(FI, LAMBDA, X_Easting, Y_Northing)
		
		txtUTMX.Text = Str(X_Easting)
		txtUTMY.Text = Str(Y_Northing)
		
	End Sub
	
	Private Sub cbOPEN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbOPEN.Click

        diaOPEN.InitialDirectory = TEKPAP
        diaOPEN.Filter = "(*.txt)|*.txt" ' тип файла данных
        diaOPEN.FilterIndex = 1
        diaOPEN.RestoreDirectory = False

        If diaOPEN.ShowDialog = Windows.Forms.DialogResult.OK Then
            FIL1 = diaOPEN.FileName
            TEKPAP = My.Computer.FileSystem.GetParentPath(FIL1)
        End If

        lblFILE1.Text = FIL1

		
	End Sub
	
	Private Sub cbSAVE_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbSAVE.Click
		
		' Saving needs an input file chosen first and writes the results of the last conversion,
		' which must have ended without an error.
		FIL2 = FIL1
		If FIL2 = "" Or FLAG <> 0 Then Exit Sub
		
        diaSAVE.InitialDirectory = TEKPAP
        diaSAVE.Filter = "(*.txt)|*.txt|(*.*)|*.*" ' тип файла данных
        diaSAVE.FilterIndex = 1
        diaSAVE.RestoreDirectory = False


        If diaSAVE.ShowDialog = Windows.Forms.DialogResult.OK Then
            FIL2 = diaSAVE.FileName
            TEKPAP = My.Computer.FileSystem.GetParentPath(FIL2)
        Else
            Exit Sub
        End If
        lblFILE2.Text = FIL2

		FileOpen(2, FIL2, OpenMode.Output)
		Dim A As Short
		For A = 1 To COLN
			' One line per point, easting then northing, laid out by PrintLine's print formatting.
			PrintLine(2, VOST(A), SEVE(A))
		Next A
		FileClose(2)

	End Sub
	
    Sub mnuABOUT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuABOUT.Click
        frmABOUT.ShowDialog()
    End Sub

    Sub mnuAUTO_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAUTO.Click

        ' Each menu handler shows one of the three panels, hides the other two and moves the check
        ' mark to match.
        frAUTO.Visible = True
        frCLIP.Visible = False
        frMANU.Visible = False

        mnuAUTO.Checked = True
        mnuCLIP.Checked = False
        mnuMANU.Checked = False

    End Sub
		
    Sub mnuCLIP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCLIP.Click

        frAUTO.Visible = False
        frCLIP.Visible = True
        frMANU.Visible = False

        mnuAUTO.Checked = False
        mnuCLIP.Checked = True
        mnuMANU.Checked = False

    End Sub
		
    Sub mnuEXIT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEXIT.Click
		Me.Close()
	End Sub
		
    Sub mnuMANU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMANU.Click

		frAUTO.Visible = False
        frCLIP.Visible = False
        frMANU.Visible = True

        mnuAUTO.Checked = False
        mnuCLIP.Checked = False
        mnuMANU.Checked = True

    End Sub
		
    Sub mnuWORK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuWORK.Click
		frmHELP.ShowDialog()
	End Sub

    ''' <summary>
    ''' Typing a decimal longitude refreshes the degree, minute and second boxes.
    ''' </summary>
    Private Sub txtDOLDEC_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtDOLDEC.KeyUp
        Dim G As Double
        Dim M As Double
        Dim S As Double
        DECDOLI(Val(txtDOLDEC.Text), G, M, S)
        txtDOLGRAD.Text = Str(G)
        txtDOLMIN.Text = Str(M)
        txtDOLSEK.Text = Str(S)
    End Sub

    Private Sub txtDOLGRAD_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtDOLGRAD.KeyUp
        ' For example 30, 15 and 36 give 30 + 0.25 + 0.01 = 30.26.
        txtDOLDEC.Text = Str(Val(txtDOLGRAD.Text) + Val(txtDOLMIN.Text) / 60 + Val(txtDOLSEK.Text) / 3600)
    End Sub
		
    Private Sub txtDOLMIN_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtDOLMIN.KeyUp
        txtDOLDEC.Text = Str(Val(txtDOLGRAD.Text) + Val(txtDOLMIN.Text) / 60 + Val(txtDOLSEK.Text) / 3600)
    End Sub
		
    Private Sub txtDOLSEK_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtDOLSEK.KeyUp
        txtDOLDEC.Text = Str(Val(txtDOLGRAD.Text) + Val(txtDOLMIN.Text) / 60 + Val(txtDOLSEK.Text) / 3600)
    End Sub
		
    Private Sub txtWIRDEC_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtWIRDEC.KeyUp
        Dim G As Double
        Dim M As Double
        Dim S As Double
        DECDOLI(Val(txtWIRDEC.Text), G, M, S)
        txtWIRGRAD.Text = Str(G)
        txtWIRMIN.Text = Str(M)
        txtWIRSEK.Text = Str(S)
    End Sub
		
    Private Sub txtWIRGRAD_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtWIRGRAD.KeyUp
        txtWIRDEC.Text = Str(Val(txtWIRGRAD.Text) + Val(txtWIRMIN.Text) / 60 + Val(txtWIRSEK.Text) / 3600)
    End Sub

    Private Sub txtWIRMIN_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtWIRMIN.KeyUp
        txtWIRDEC.Text = Str(Val(txtWIRGRAD.Text) + Val(txtWIRMIN.Text) / 60 + Val(txtWIRSEK.Text) / 3600)
    End Sub
		
    Private Sub txtWIRSEK_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtWIRSEK.KeyUp
        txtWIRDEC.Text = Str(Val(txtWIRGRAD.Text) + Val(txtWIRMIN.Text) / 60 + Val(txtWIRSEK.Text) / 3600)
    End Sub
	
	''' <summary>
	''' Projects one point given in decimal degrees with a three-term series in the third flattening
	''' Q, returning easting and northing in metres through EE and NN; FI and LAMBDA are overwritten
	''' with radians.
	''' </summary>
	Private Sub RASHETUTM(ByRef FI As Double, ByRef LAMBDA As Double, ByRef EE As Double, ByRef NN As Double)
	
		Static C(3) As Double 'массив синусо Гаусса
		Static B0(3) As Double 'массив определения оста Гаусса
		Static H0(3) As Double 'массив сино для нахожд. бетта нуль
		Dim E As Double 'большая полуось
		Dim LAMBDA0 As Double ' Осевой меридиан зоны (в радиан)
		Dim FI_Smesh As Double
		Dim ZONER, L, Q, SIGMA, BETTA_Strocha, N0, P0, I As Double
	
		'BETTA_Strocha-географич. широта точки касания
		'NN -  северная составляющая
		'N0-радиус кривизны первого вертикала
		'E0-абцисса начальной точки меридиана (начальное значение счета дуг)

		ZONER = Int((LAMBDA + 180) / 6) + 1
		' Zones are 6 degrees wide starting at -180; longitude 30.5 gives Int(210.5 / 6) + 1 = 36
		' and a central meridian of 36 * 6 - 183 = 33 degrees.
		LAMBDA0 = (ZONER * 6 - 183) / 180 * PI
	
		If FI >= 0 Then
            FI_Smesh = 0 'северные широты
			
		Else
            ' Southern points get a false northing of 10000 km, which becomes 10,000,000 m after
            ' the final scaling.
            FI_Smesh = 10000 ' южные широты
			
		End If
	
		FI = FI / 180 * PI
		LAMBDA = LAMBDA / 180 * PI
	
		' Q is the third flattening; E is the meridian radius in kilometres that scales the series
		' result into distance.
		Q = F / (2 - F)
	
		E = EKRADIUS / (1 + Q) * (1 + Q * Q / 4 + (Q ^ 4) / 64)
	
		' C(1) to C(3) are the series coefficients applied to both easting and northing below.
		C(1) = 1 / 2 * Q - 2 / 3 * Q ^ 2 + 5 / 16 * Q ^ 3
		'младшие
		C(2) = 13 / 48 * Q ^ 2 - 3 / 5 * Q ^ 3
	
		C(3) = 61 / 240 * Q ^ 3
	
		B0(1) = 1 / 2 * Q - 2 / 3 * Q ^ 2 + 37 / 96 * Q ^ 3
	
		B0(2) = 1 / 48 * Q ^ 2 + 1 / 15 * Q ^ 3
	
		B0(3) = 17 / 480 * Q ^ 3
	
		H0(1) = 2 * Q - 2 / 3 * Q ^ 2 - 2 * Q ^ 3
	
        H0(2) = 7 / 3 * Q ^ 2 - 8 / 5 * Q ^ 3
	
		H0(3) = 56 / 15 * Q ^ 3
	
		'SIGMA_m<-----------------------
		SIGMA = SINH(ARTH(Math.Sin(FI)) - 2 * Math.Sqrt(Q) / (1 + Q) * ARTH(2 * Math.Sqrt(Q) / (1 + Q) * Math.Sin(FI)))
	
		' SIGMA derives from the latitude alone; BETTA_Strocha and L then place the point relative
		' to the central meridian before the series correction.
		BETTA_Strocha = Math.Atan(SIGMA / Math.Cos(LAMBDA - LAMBDA0))

		L = ARTH(Math.Sin(LAMBDA - LAMBDA0) / Math.Sqrt(1 + Math.Pow(SIGMA, 2)))
	
		N0 = 1
	
		P0 = 0
		'простое суммирование рядов
		For I = 1 To 3
			
			N0 = N0 + 2 * I * C(I) * Math.Cos(2 * I * BETTA_Strocha) * COSH(2 * I * L)
			P0 = P0 + 2 * I * C(I) * Math.Sin(2 * I * BETTA_Strocha) * SINH(2 * I * L)
			
		Next 
	
		' EE starts at L and NN at BETTA_Strocha, and the loop adds three harmonics to each.
		EE = L
		NN = BETTA_Strocha
	
		For I = 1 To 3
			
			EE = EE + C(I) * Math.Cos(2 * I * BETTA_Strocha) * SINH(2 * I * L)
			NN = NN + C(I) * Math.Sin(2 * I * BETTA_Strocha) * COSH(2 * I * L)
			
		Next 
	
		' Scaled by K0 and E in kilometres, offset by the false easting or northing, then
		' multiplied by 1000 into metres; a point on the equator at the central meridian has L = 0
		' and BETTA_Strocha = 0, giving 500000 m east and 0 m north.
		EE = (E0 + K0 * E * EE) * 1000
		NN = (FI_Smesh + K0 * E * NN) * 1000
	
	End Sub
	
	Private Sub RAZBOR(ByRef P As String, ByRef UGOL As Double)
	
		Dim N As Integer
		Dim K As Integer
		Dim X As Double
		Dim SGN As Integer
	
        ' -360 marks any parse failure, and CIKLUTM checks for exactly this value.
        UGOL = -360
		N = InStr(1, P, "°", CompareMethod.Binary)
        If N = 0 Then Exit Sub 'проверка на символ градуса
		
		X = Val(Microsoft.VisualBasic.Left(P, N - 1)) 'градусы
		SGN = 1
		' The sign comes from the degrees or from a leading minus, so "-0°30'0"" still yields -0.5
		' even though Val gives 0 degrees.
		If X < 0 Or Microsoft.VisualBasic.Left(LTrim(P), 1) = "-" Then SGN = -1
		
		K = InStr(N + 1, P, "'", CompareMethod.Binary) 'минуты
        If K = 0 Then Exit Sub
		
		' For "-30°15'36"" this gives -30 - 0.25 and then -0.01 from the seconds, so -30.26.
		X = X + SGN * Val(Mid(P, N + 1, K - N - 1)) / 60
		
		' Seconds must be present and may end with a double quote or with two apostrophes.
		N = InStr(K + 1, P, """", CompareMethod.Binary)
		If N = 0 Then
			N = InStr(K + 1, P, "''", CompareMethod.Binary)
			If N = 0 Then Exit Sub
		End If
		
		X = X + SGN * Val(Mid(P, K + 1, N - K - 1)) / 3600
		
		UGOL = X
	End Sub
	
	Private Sub CIKLUTM()
	
		Dim WIR As Double
		Dim DOL As Double
		Dim EASTING As Double
		Dim NORTHING As Double
		Dim MI As Double

        FLAG = 0
		
		' Stops at the first bad entry with FLAG = -1; results already computed for earlier
		' entries stay in VOST and SEVE.
		For MI = 1 To COLN
			
			'1 этап-перевод в десятеричные градусы
			Call RAZBOR(WIRO(MI), WIR)
            If WIR = -360 Then
                MsgBox("Error in latitude, line" & Str(MI))
                FLAG = -1
                Exit For
            End If
			'2 перевод в Десятеричные градусов
			Call RAZBOR(DOLG(MI), DOL)
            If DOL = -360 Then
                MsgBox("Error in longitude, line" & Str(MI))
                FLAG = -1
                Exit For
            End If
			'переводим
			Call RASHETUTM(WIR, DOL, EASTING, NORTHING)
			VOST(MI) = EASTING
			SEVE(MI) = NORTHING
		Next MI
		
	End Sub
	
	Private Sub DECDOLI(ByRef VREM As Double, ByRef GRAD As Double, ByRef MINA As Double, ByRef SEKA As Double)
		'THE CONVERSION DECIMAL VALUES IN DEGREES AND MINUTE AND SECONDS
		GRAD = Fix(VREM) 'degrees
		SEKA = (VREM - GRAD) * 60
		MINA = Fix(SEKA) 'minuts
		SEKA = (SEKA - MINA) * 60 '.seconds
		
	End Sub
End Class
