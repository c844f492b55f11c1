' Shared helpers for a forms application: opening the ADO connection to the prosper database, date
' string conversions, formatting driven by a control's Tag, temporary file creation, a fixed
' currency rate, a cached company setting, and forcing a form topmost. OuvrirDbProsper calls
' DbProvider before OuvrirConnexion, and DbProvider fills the shared Instance that OuvrirConnexion
' uses when no server is passed. GestionInterneEnEuros reads through dbProsper, so the connection
' must already be open. Formatage and ValeurRéduite read the same Ft pattern from the Tag.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Module Divers

	Public Const NBPARAMDEVOPT As Short = 299

	Public dbProsper As ADODB.Connection

	Public Instance As String
	Public InstanceDéjàLue As Boolean

	Public Const cdlPDSelection As Integer = 1
	Public Const cdlPDPageNums As Integer = 2
	Public Const cdlPDNoSelection As Integer = 4
	Public Const cdlPDNoPageNums As Integer = 8
	Public Const cdlPDNoNbEx As Integer = 16

	''' <summary>
	''' Cache for GestionInterneEnEuros: 0 means not read yet, 1 means no row was found, and 2 means
	''' the value is OUI. A row holding any other value leaves it at 0, so the query runs again on
	''' the next call.
	''' </summary>
	Private typeEE As Byte
	''' <summary>
	''' Blocks nested calls to Formatage while one is running. Both the normal exit and the error
	''' exit reset it.
	''' </summary>
	Private ModeFormatage As Boolean

	Private Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer

	Public Sub OuvrirDbProsper()
		dbProsper = OuvrirConnexion(Rbase & "\" & Rfich & "\prosper.mdb", DbProvider())
		' A failed connection ends the whole application.
		If dbProsper Is Nothing Then End
	End Sub

	''' <summary>
	''' Returns 2 when SQLserver.dat exists under Rbase and 0 otherwise. As a side effect, it reads
	''' the file's first field into Instance. Read errors are ignored, so Instance keeps its old
	''' value if the file is empty.
	''' </summary>
	Public Function DbProvider() As Integer
		Dim f As Integer

		f = FreeFile()
		If Dir(Rbase & "\SQLserver.dat") > "" Then
			FileOpen(f, Rbase & "\SQLserver.dat", OpenMode.Input)
			On Error Resume Next
			Input(f, Instance)
			On Error GoTo 0
			FileClose(f)
			DbProvider = 2              'SQlServer OLE DB
		Else
			DbProvider = 0              'ACCESS
		End If
	End Function

	''' <summary>
	''' lngTypeSource 0 opens through Jet and 2 through SQL Server. Any other value returns a new,
	''' unopened connection. On an exception, the message is always shown, then the function returns
	''' Nothing. blnSilencieux suppresses only the second message box.
	''' </summary>
	Public Function OuvrirConnexion(ByVal strDataSource As String, ByVal lngTypeSource As Integer, _
	 Optional ByVal strParametre As String = "", Optional ByVal blnSilencieux As Boolean = False) As ADODB.Connection

		Dim RetMsg As String
		Dim delim1 As Integer
		Dim delim2 As Integer
		Dim cnOld As Cursor
		Dim RefSource As String
		Dim conn As ADODB.Connection
		Dim strInstance As String

		'strparametre= prospeNet , SQlserver_Instance

		RetMsg = ""
		delim2 = 0
		delim1 = 0

		Try

			cnOld = Cursor.Current
			Cursor.Current = Cursors.WaitCursor

			conn = New ADODB.Connection

ChoixSource:
			Select Case lngTypeSource

				Case 0          'Provider
					' The password clause is added only when the path contains prosper.mdb.
					conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDataSource & ";" & _
					  IIf(InStr(LCase(strDataSource), "prosper.mdb") > 0, "Jet OLEDB:Database Password=<password>;", "")
					conn.Open()

				Case 2       'SQlServer OLE DB

					' In SQL Server mode, an .mdb file other than prosper.mdb is still opened with
					' Jet, by switching to case 0 and running the Select again.
					If Right(LCase(strDataSource), 4) = ".mdb" And Right(LCase(strDataSource), 11) <> "prosper.mdb" Then
						lngTypeSource = 0
						GoTo ChoixSource
					End If

					strInstance = strParametre : If strInstance = "" Then strInstance = Instance
					' For an .mdb path, TableSpace supplies the catalog name. Otherwise the
					' catalog is the text after the first "/" or the whole string; for example,
					' "srv/Compta" gives "Compta".
					If Right(LCase(strDataSource), 4) = ".mdb" Then RefSource = TableSpace(strDataSource) Else _
					 delim1 = InStr(strDataSource, "/") : If delim1 = 0 Then RefSource = strDataSource Else RefSource = Mid(strDataSource, delim1 + 1)

					conn.ConnectionString = "Provider=SQLOLEDB;Persist Security Info=False;Trusted_Connection=true;User ID=PROSPER;pwd=<password>;Initial Catalog=" & RefSource & _
					  ";server=" & strInstance

					conn.Open()

			End Select

			Cursor.Current = cnOld

		Catch exc As Exception

			MsgBox(exc.Message)
			' Leaves the Try block for the failure handling below, which restores the cursor and
			' returns Nothing.
			GoTo OuvrirConnexion

		End Try

		Return conn

OuvrirConnexion:

		If blnSilencieux = False Then
			Cursor.Current = Cursors.Default
			Beep()
			MsgBox(RetMsg, CType(MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, MsgBoxStyle), "PROSPER - Connexion à une source de données")
		End If

		conn = Nothing

		Cursor.Current = cnOld

		Return conn

	End Function

	''' <summary>
	''' Derives a catalog name from a Jet path. "C:\Base\Societe1\prosper.mdb" gives the parent
	''' folder "Societe1", "C:\x\Stock.mdb" gives the file name "Stock", and any other extension
	''' gives "".
	''' </summary>
	Public Function TableSpace(ByVal strSourceJet As String) As String

		Dim delim1 As Integer
		Dim delim2 As Integer
		Dim RefSource As String

		RefSource = ""
		If Right(LCase(strSourceJet), 11) = "prosper.mdb" Then
			delim1 = InStrRev(strSourceJet, "\")
			' Searching from delim1 - 1 finds the backslash before the last one. If there is none,
			' delim2 is 0 and the name starts at the first character.
			delim2 = InStrRev(strSourceJet, "\", delim1 - 1)
			RefSource = Mid(strSourceJet, delim2 + 1, delim1 - delim2 - 1)
		ElseIf Right(LCase(strSourceJet), 4) = ".mdb" Then
			delim1 = InStrRev(strSourceJet, "\")
			Dim tmp As String : tmp = Mid(strSourceJet, delim1 + 1)
			RefSource = Left(tmp, Len(tmp) - 4)
		End If

		TableSpace = RefSource

	End Function

	''' <summary>
	''' DateString is month-day-year. Swapping the first two parts rebuilds it as day-month-year
	''' before formatting.
	''' </summary>
	Public Function DateDuJour() As String
		Dim z As String
		Dim y(4) As String
		y(0) = Mid(DateString, 4, 2) : y(1) = "-"
		y(2) = Left(DateString, 2) : y(3) = "-"
		y(4) = Right(DateString, 4)
		z = y(0) & y(1) & y(2) & y(3) & y(4)
		DateDuJour = CType(VB6.Format(z, "dd/mm/yyyy"), String)
	End Function

	Public Function DateDuJourInversée() As String
		Dim z As String
		Dim y(4) As String
		y(0) = Mid(DateString, 4, 2) : y(1) = "-"
		y(2) = Left(DateString, 2) : y(3) = "-"
		y(4) = Right(DateString, 4)
		z = y(0) & y(1) & y(2) & y(3) & y(4)
		DateDuJourInversée = CType(VB6.Format(z, "yyyy/mm/dd"), String)
	End Function

	''' <summary>
	''' Expects a 10-character date with separators at positions 3 and 6. "JJ/MM/AAAA" becomes
	''' "AAAA/MM/JJ". Empty input stays empty.
	''' </summary>
	Public Function DateInversée(ByRef z As String) As String
		If z > "" Then
			DateInversée = Right(z, 4) & Mid(z, 3, 4) & Left(z, 2)
		Else
			DateInversée = ""
		End If
	End Function

	''' <summary>
	''' Reverses DateInversée: "AAAA/MM/JJ" becomes "JJ/MM/AAAA".
	''' </summary>
	Public Function DateEnSensNormal(ByRef z As String) As String
		If z > "" Then
			DateEnSensNormal = Right(z, 2) & Mid(z, 5, 4) & Left(z, 4)
		Else
			DateEnSensNormal = ""
		End If
	End Function

	Public Sub Formatage(ByRef Zone As System.Windows.Forms.Control, ByRef md As Short, Optional ByRef Donnée As Object = Nothing)

		Dim i As Short
		Dim j As Short
		Dim Modèle As String
		Dim Champ As Object
		Dim X As String
		Dim Retrait As Short
		Dim ModeK As Short

		On Error GoTo err_Format

		If ModeFormatage Then Exit Sub
		ModeFormatage = True

		If Not IsNothing(Donnée) Then
			Champ = Donnée
		Else
			Champ = Zone.Text
		End If

		' The Tag holds Ft="pattern". Adding 4 skips past Ft=" and the pattern ends at the next
		' double quote. A trailing k means zero values are still displayed.
		i = InStr(CType(Zone.Tag, String), "Ft=")

		If i > 0 Then

			i = i + 4
			j = InStr(i, CType(Zone.Tag, String), Chr(34))

			If j > 0 Then

				Modèle = Mid(CType(Zone.Tag, String), i, j - i)
				If Right(Modèle, 1) = "k" Then
					ModeK = 1 : Modèle = Left(Modèle, Len(Modèle) - 1)
				Else
					ModeK = 0
				End If

				' A pattern without "dd/" is treated as numeric: any % is removed and the text
				' goes through Val.
				If InStr(Modèle, "dd/") = 0 Then
					Champ = Val(Replace(CType(Champ, String), "%", ""))
				Else
					If Champ = "" Then GoTo fin_Format
					' Every non-digit becomes "/", so "1.2.03" becomes "1/2/03".
					For i = 1 To Len(Champ)
						X = Mid(CType(Champ, String), i, 1)
						If X < "0" Or X > "9" Then Mid(Champ, i) = "/"
					Next
					' With no separator, the digits are split as day, month and year, so "010203"
					' becomes "01/02/03".
					If InStr(CStr(Champ), "/") = 0 Then
						Champ = Left(CStr(Champ), 2) & "/" & Mid(CStr(Champ), 3, 2) & _
						 "/" & Mid(CStr(Champ), 5)
					Else
						' Pads a one-digit day, then a one-digit month, so "1/2/03" becomes
						' "01/2/03" and then "01/02/03".
						If Mid(CType(Champ, String), 2, 1) = "/" Then Champ = "0" & Champ
						If Mid(CType(Champ, String), 5, 1) = "/" And Len(Champ) < 10 Then
							Champ = Left(CStr(Champ), 3) & "0" & Mid(CStr(Champ), 4)
						End If
					End If
					' A two-digit year from 00 to 89 gets the prefix 20, and 90 to 99 gets 19. So
					' year 03 becomes 2003 and year 95 becomes 1995.
					If Mid(CType(Champ, String), Len(Champ) - 2, 1) = "/" Then
						X = Right(CType(Champ, String), 2)
						If X >= "00" And X < "90" Then
							Champ = Left(CStr(Champ), Len(Champ) - 2) & "20" & X
						Else
							Champ = Left(CStr(Champ), Len(Champ) - 2) & "19" & X
						End If
					End If
					' Error 5 sends anything that is not dd/mm/yyyy, or not a valid date, to
					' err_Format.
					If Not (Len(Champ) = 10 And Mid(CType(Champ, String), 3, 1) = "/" And _
					  Mid(CType(Champ, String), 6, 1) = "/") Then Error 5
					If Not IsDate(Champ) Then Error 5
				End If

				X = VB6.Format(Champ, Modèle)
				' Parentheses around a formatted value are removed. Retrait of 2 then shortens the
				' allowed length by two.
				i = InStr(X, "(")

				If i > 0 Then
					j = InStr(i + 1, X, ")")
					If j > 0 Then
						X = Left(X, i - 1) & Mid(X, i + 1, j - i - 1) & Mid(X, j + 1)
						Retrait = 2
					End If
				End If

				' The allowed width is the pattern length without its backslash escapes. With md =
				' 1, overflow beeps and returns focus; otherwise the control shows ###.
				If Len(X) > Len(Replace(Modèle, "\", "")) - Retrait Then
					'Dépassement du format
					If md = 1 Then Beep() : Zone.Focus() Else Zone.Text = "###"
				Else
					' Values within 0.00001 of zero are shown as blank unless the pattern ended in
					' k.
					If Math.Abs(Val(Replace(X, "%", ""))) < 0.00001 And ModeK = 0 Then X = ""
					Zone.Text = X
				End If

			End If

		Else

			Zone.Text = CStr(Champ)

		End If

		On Error GoTo 0

fin_Format:
100:
		ModeFormatage = False
		Exit Sub

err_Format:
99:
		' With md = 1, errors beep and refocus the control, and a focus failure is ignored.
		' Otherwise the control shows ###.
		If md = 1 Then Beep() : On Error Resume Next : Zone.Focus() : On Error GoTo 0 : System.Windows.Forms.Application.DoEvents() Else Zone.Text = "###"
		Resume fin_Format

	End Sub

	''' <summary>
	''' Formats with the Tag pattern and returns the bare value text. Content inside parentheses is
	''' returned without them. The result is "" when the text is longer than the pattern, or near
	''' zero without k. A non-numeric Donnée falls back to Val of the control text.
	''' </summary>
	Public Function ValeurRéduite(ByRef Zone As System.Windows.Forms.Control, Optional ByRef Donnée As Object = Nothing) As String

		Dim Champ As Object
		Dim i As Short
		Dim j As Short
		Dim Modèle As String
		Dim X As String
		Dim ModeK As Short

		ValeurRéduite = ""

		If IsNumeric(Donnée) Then Champ = Donnée Else Champ = Val(Zone.Text)
		i = InStr(CType(Zone.Tag, String), "Ft=")

		If i > 0 Then

			i = i + 4
			j = InStr(i, CType(Zone.Tag, String), Chr(34))

			If j > 0 Then

				Modèle = Mid(CType(Zone.Tag, String), i, j - i)
				If Right(Modèle, 1) = "k" Then
					ModeK = 1 : Modèle = Left(Modèle, Len(Modèle) - 1)
				Else
					ModeK = 0
				End If

				X = VB6.Format(Champ, Modèle)

				If Len(X) > Len(Modèle) Then
					ValeurRéduite = ""
				Else
					i = InStr(X, "(")
					If i > 0 Then
						j = InStr(i + 1, X, ")")
						If j > 0 Then
							ValeurRéduite = Mid(X, i + 1, j - i - 1)
						Else
							ValeurRéduite = Trim(X)
						End If
					Else
						ValeurRéduite = Trim(X)
					End If
				End If

			End If

		Else

			ValeurRéduite = Trim(Str(Champ))

		End If

		If Math.Abs(Val(ValeurRéduite)) < 0.00001 And ModeK = 0 Then ValeurRéduite = ""

	End Function

	''' <summary>
	''' Builds a name from the last four characters of Timer × 100. It creates the empty file to
	''' reserve the name. After a clash it busy-waits 0.3 s so the timer moves on. Counter values 1
	''' to 9 give nine attempts before it returns "".
	''' </summary>
	Public Function FichierTemporaire(ByRef Ext As String) As String

		Dim Compteur As Short
		Dim ff As Single
		Dim h As Short
		Dim Chemin As String
		Dim g$

		Chemin = Rbase & "\FICHTEMP\"
		Compteur = 0

		Do
			Compteur = Compteur + 1
			If Compteur = 10 Then
				'Le chemin "\Rbase\FICHTEMP" n'est pas ouvert.
				MsgBox("Impossible de créer un fichier temporaire.", _
				 CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), "Prosper pour Windows")
				FichierTemporaire = ""
				Exit Do
			End If
			g$ = Chemin & Right(Str(DateAndTime.Timer * 100), 4) & IIf(Ext > "", Ext, ".tmp")
			If Dir(g$) = "" Then
				h = FreeFile()
				FileOpen(h, g$, OpenMode.Output)
				FileClose(h)
				FichierTemporaire = g$
				Exit Do
			End If
			ff = DateAndTime.Timer + 0.3
			Do Until DateAndTime.Timer > ff
			Loop
		Loop

	End Function

	Public Function TauxEuro() As Double
		TauxEuro = 0.1524490172374104
	End Function

	Public Function ValeurEnEuros(ByVal z As Double) As Double
		ValeurEnEuros = z * TauxEuro()
	End Function

	Public Function ValeurEnFrancs(ByVal z As Double) As Double
		Dim Taux As Double
		Taux = TauxEuro()
		' With a zero rate, the result is left at 0.
		If Taux <> 0 Then ValeurEnFrancs = z / Taux
	End Function

	Public Function GestionInterneEnEuros() As Boolean

		Dim d_s As New ADODB.Recordset

		If typeEE = 0 Then
			' Runs only while typeEE is 0, so a found OUI or a missing row is cached for later
			' calls.
			d_s.Open("SELECT VALEUR FROM PARAMDIVERS WHERE CHAPITRE='Société' AND CLE='Gestion en Euros'", dbProsper, ADODB.CursorTypeEnum.adOpenStatic)
			If Not d_s.EOF Then
				If UCase(DbTrim(d_s.Fields("VALEUR"))) = "OUI" Then
					typeEE = 2
				End If
			Else
				typeEE = 1
			End If
			d_s.Close()
			d_s = Nothing
		End If

		GestionInterneEnEuros = (typeEE = 2)

	End Function

	Public Function DbTrim(ByRef z As ADODB.Field) As String
		' A database Null gives "". Any other value is converted to text with trailing spaces
		' removed.
		If IsDBNull(z.Value) Then DbTrim = "" Else DbTrim = RTrim(z.Value)
	End Function

	Public Sub FeuilleEnPremierPlan(ByRef frmFeuille As System.Windows.Forms.Form)
		Const SWP_NOMOVE As Short = &H2S
		Const SWP_NOSIZE As Short = &H1S
		Const HWND_TOPMOST As Short = -1
		Dim z As Integer
		frmFeuille.Show()
		' Xor of 2 and 1 gives 3, the same as Or here, so the zero position and size are ignored.
		' HWND_TOPMOST keeps the form above non-topmost windows.
		z = SetWindowPos(frmFeuille.Handle.ToInt32, HWND_TOPMOST, 0, 0, 0, 0, SWP_NOSIZE Xor SWP_NOMOVE)
	End Sub

End Module
