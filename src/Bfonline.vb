' Drives a fiscal receipt printer through the sgonline driver object. A receipt is built as a text
' script of <<TAG>><<field>> lines in oecr.CSALECOMMANDS and then printed in one call.
' Imprimabonfiscal_local fetches a bill's lines and customer data as XML from soapdata, resets
' state with initBon, writes an optional header, calls Saleline once per row and Endsale once,
' then calls IMPRIMABON. Saleline and Endsale share the running total and tva fields, so initBon
' has to run before the first line and Endsale after the last. Decimal places for values and
' quantities come from the driver's ROTUNJIRE and NDECROTCANT settings.
Imports System.IO
Imports System.Xml

Public Class Bfonline
	''' <summary>
	''' Driver instance that holds the command script, the rounding settings and the last error
	''' message used throughout the class.
	''' </summary>
	Public oecr As sgonline.DRVBFONLINE
	''' <summary>
	''' Running sums for the current receipt, reset by initBon and added to by each Saleline call.
	''' </summary>
	Private total As Double = 0
	Private tva As Double = 0
	Private discount As Double = 0
	Private linetot As Double = 0
	Private linetva As Double = 0

	'FORMATAREA DE ROTUNJIRE A CANTITATILOR
	Private cRotunjireFormatLaValoare As String = String.Empty
	Private cRotunjireFormatLaCantitate As String = String.Empty

	''' <summary>
	''' Creates the driver and builds "N&lt;digits&gt;" format strings from its quantity and value
	''' decimal counts, so the driver's settings are read at construction.
	''' </summary>
	Public Sub New()
		Me.oecr = New sgonline.DRVBFONLINEClass

		'FORMATAREA DE ROTUNJIRE A CANTITATILOR
		cRotunjireFormatLaCantitate = String.Format("N{0}", oecr.NDECROTCANT)
		cRotunjireFormatLaValoare = String.Format("N{0}", oecr.ROTUNJIRE)
	End Sub

	''' <summary>
	''' Line values reflect only the most recent Saleline call, because Saleline zeroes them at its
	''' start.
	''' </summary>
	Public ReadOnly Property totalPeLinie() As Double
		Get
			Return linetot
		End Get
	End Property
	Public ReadOnly Property totalTvaPeLinie() As Double
		Get
			Return linetva
		End Get
	End Property
	Public ReadOnly Property totalInclusivTVA() As Double
		Get
			Return total
		End Get
	End Property
	Public ReadOnly Property totalTva() As Double
		Get
			Return tva
		End Get
	End Property

	''' <summary>
	''' Any nonzero result from the driver's CONFIGURE, or an exception, is reported to the user and
	''' mapped to -1; 0 means success.
	''' </summary>
	Public Function Configure(ByVal cfile As String) As Integer

		Try
			If oecr.CONFIGURE(cfile) <> 0 Then
				MsgBox("Configurare BFonline nereusita ! Verificati continut fisier BFonline.txt !")
				Return -1
			End If

			Return 0
		Catch ex As Exception
			MsgBox(ex.Message)
			Return -1
		End Try
	End Function

	''' <summary>
	''' Clears the receipt sums and the driver's command script; linetot and linetva are not touched
	''' because Saleline resets them itself.
	''' </summary>
	Public Sub initBon()
		total = 0
		tva = 0
		discount = 0
		oecr.CSALECOMMANDS = String.Empty
	End Sub

	''' <summary>
	''' Returns 0 on a printed receipt and -1 on any failure, after showing a message box.
	''' </summary>
	Public Function Imprimabonfiscal_local(ByVal npcod As Integer) As Integer
		Dim ds As New DataSet
		Dim StringXmlReader As StringReader = Nothing
		Dim xmlreader As XmlReader = Nothing
		Dim antet As String = String.Empty

		Try
			initBon()

			Dim t As String = soapdata.IMPRIMABF_TOATE_NP_COD(npcod, True)

			' An empty reply from the service means there is nothing to print.
			If t = "" Then Return -1

			StringXmlReader = New StringReader(t)
			xmlreader = New XmlTextReader(StringXmlReader)
			ds = New DataSet
			ds.ReadXml(xmlreader)

			' npcod is an Integer, so the concatenated filter holds only digits.
			Dim numepren As String = "select clienti.clie_name,clienti.clie_codfi,clienti.clie_local,clienti.clie_strad,clienti.clie_nr,clienti.clie_jud from _15notadeplata,clienti WHERE  _15notadeplata.clie_cod=clienti.clie_cod AND _15notadeplata.np_cod=" & npcod.ToString.Trim

			Dim ds1 As New DataSet
			Dim StringXmlReader1 As StringReader = Nothing
			Dim xmlreader1 As XmlReader = Nothing

			' preiau numele partenerului din baza de date
			Dim t1 As String = soapdata.EXECSQL(numepren)

			StringXmlReader1 = New StringReader(t1)
			xmlreader1 = New XmlTextReader(StringXmlReader1)
			ds1 = New DataSet
			ds1.ReadXml(xmlreader1)

			' in cazul in care nu sunt linii nu mai pot sa introduc nota de plata

			If ds1.Tables(0).Rows.Count = 0 Then

			Else

				Dim numepar As String
				Dim varpfi As String
				Dim locant As String
				Dim strad, num, jud As String
				numepar = ds1.Tables(0).Rows(0)("CLIE_NAME")
				varpfi = ds1.Tables(0).Rows(0)("CLIE_CODFI")
				locant = ds1.Tables(0).Rows(0)("CLIE_LOCAL").ToString.Trim
				strad = ds1.Tables(0).Rows(0)("CLIE_STRAD").ToString.Trim
				num = ds1.Tables(0).Rows(0)("CLIE_NR").ToString.Trim
				jud = ds1.Tables(0).Rows(0)("CLIE_JUD").ToString.Trim
				' The header is written only when a customer row is found; otherwise antet stays
				' empty and the script starts with a blank line.
				antet = String.Format("<<HEADERDATA>><<{0}>><<{1}>><<{2}>><<FS>>", varpfi, numepar, String.Format("{0} {1} NR.{2} {3}", locant, strad, num, jud))

			End If


			Dim rezultat As Integer = 0
			Dim tva1 As Integer = 0
			Dim nr As Integer = 0

			Dim denart As String
			Dim preta As Double
			Dim cant As Double
			Dim ptva As String
			Dim iIdMasu As String = String.Empty
			Dim cDenOptiune As String = String.Empty
			Dim grupa As String = String.Empty
			Dim tipplata As Integer = 0
			Try

				oecr.CSALECOMMANDS = antet & vbCrLf
				For x As Integer = 0 To ds.Tables(0).Rows.Count - 1

					preta = Convert.ToDouble(ds.Tables(0).Rows(x)("pret_a"))
					denart = ds.Tables(0).Rows(x)("descriere")
					cant = Convert.ToDouble(ds.Tables(0).Rows(x)("cantitate"))
					ptva = ds.Tables(0).Rows(x)("ptva").ToString
					' Keeps the integer part of the VAT rate text, e.g. "19.00" gives "19", which
					' then converts to 19.
					ptva = ptva.Substring(0, ptva.IndexOf("."))
					tva1 = Convert.ToInt32(ptva)
					iIdMasu = ds.Tables(0).Rows(x)("masu_id")

					grupa = ds.Tables(0).Rows(x)("grps_id")


					' One failing line aborts the whole receipt before any payment line is written
					' or anything is printed.
					If Saleline(denart, preta, cant, tva1, iIdMasu, x, cDenOptiune, grupa) < 0 Then
						Return -1
					End If
				Next

				tipplata = 0
				' The bill's payment type selects the MODPLATA label in Endsale.
				tipplata = soapdata.GETNPTYPE(npcod)

				If Not Endsale(tipplata) = 0 Then
					Return -1
				End If

				nr = oecr.IMPRIMABON()


				' A driver result of -3 is treated as a successful print, but it still shows the
				' driver's error message below.
				If nr = 0 Or nr = -3 Then

					'CORECTAREA PRETULUI DE VANZARE DACA ESTE NECESAR DUPA INGHETAREA UTILIZATORULUI
					If Not soapdata.FIX_NP_TOT(npcod, oecr.ROTUNJIRE, oecr.ROTUNJIRE, oecr.NDECROTCANT, oecr.NDECROT05, oecr.ROTUNJIRE, oecr.ROTUNJIRE, oecr.SCUTNIVEL) Then
						MsgBox("Eroare la corectarea pretului de vanzare la nota de plata creata." + ControlChars.CrLf + "Totalul notei de plata la pret vanzare plus TVA poate fi diferit de totalul BON FISCAL.")
					End If

					' Closes the sale using the np_cod of the first returned row.
					soapdata.END_OF_SALE_LOCAL(Convert.ToInt32(ds.Tables(0).Rows(0)("np_cod").ToString))

					rezultat = 0
				Else
					rezultat = -1
				End If

				If nr < 0 Then
					MsgBox(oecr.CERRORMESSAGE)
				End If

			Catch ex As Exception
				MsgBox("Imprimarea bonului local cu BFONLINE a esuat " + ex.Message, MsgBoxStyle.Critical)
				Return -1
			End Try
			Return rezultat
		Catch ex As Exception
			MsgBox(ex.Message)
			Return -1
		End Try
	End Function

	''' <summary>
	''' Rounds one line, adds its total and VAT to the running sums and appends either a SALE
	''' command or, for a non-positive amount, a DISCOUNTV command.
	''' </summary>
	Public Function Saleline(ByVal denarticol As String, ByVal preta As Double, ByVal cantitate As Double, ByVal ptva As Double, ByVal um As String, ByVal recordnumber As Integer, ByVal denopt As String, ByVal grupa As String) As Integer

		Try
			Dim value As String
			Dim sValuePtva As String

			linetot = 0
			linetva = 0
			sValuePtva = ptva.ToString.Trim

			'FORMATARE LA VALOAREA DE SCRIS IN BON

			Dim iValueValoareUnitaraRotunjita As Decimal = CDec(Convert.ToInt32(preta * 10 ^ oecr.ROTUNJIRE) / (10 ^ oecr.ROTUNJIRE))
			' Price and quantity are rounded by scaling, converting to an integer and scaling
			' back, e.g. price 12.3456 with ROTUNJIRE 2 gives 1234.56, then 1235, then 12.35.
			Dim iValueCantitateRotunjita As Decimal = CDec(Convert.ToInt32(cantitate * 10 ^ oecr.NDECROTCANT) / (10 ^ oecr.NDECROTCANT))

			' VAT is taken out of a VAT-inclusive amount: gross 119 at 19% gives 119 * 19 / 119 =
			' 19.
			If oecr.NDECROT05 < 2 Then
				linetot = Math.Round(iValueCantitateRotunjita * iValueValoareUnitaraRotunjita, Convert.ToInt16(oecr.ROTUNJIRE), MidpointRounding.AwayFromZero)
				linetva = Math.Round(Convert.ToDouble(iValueCantitateRotunjita * iValueValoareUnitaraRotunjita) * ptva / (100 + ptva), Convert.ToInt16(oecr.ROTUNJIRE), MidpointRounding.AwayFromZero)
			Else

				' Custom threshold rounding: digits beyond ROTUNJIRE with a fraction up to 0.59
				' are truncated, larger fractions are rounded. With ROTUNJIRE 2, 10.005 scales to
				' 1000.5, fraction 0.5, giving 10.00, while 10.007 gives 10.01.
				Dim varfractionala As Decimal = Convert.ToDouble(iValueCantitateRotunjita * iValueValoareUnitaraRotunjita) * ptva / (100 + ptva) * (10 ^ oecr.ROTUNJIRE)
				Dim varintreaga As Integer = Math.Truncate(varfractionala)
				Dim tot As Decimal = varfractionala - varintreaga

				If Convert.ToDouble(tot) <= 0.59 Then
					linetva = varintreaga / (10 ^ oecr.ROTUNJIRE)
				Else
					linetva = Math.Round(Convert.ToDouble(iValueCantitateRotunjita * iValueValoareUnitaraRotunjita) * ptva / (100 + ptva), oecr.ROTUNJIRE)
				End If

				varfractionala = iValueCantitateRotunjita * iValueValoareUnitaraRotunjita * (10 ^ oecr.ROTUNJIRE)
				varintreaga = Math.Truncate(varfractionala)
				tot = varfractionala - varintreaga

				If Convert.ToDouble(tot) <= 0.59 Then
					linetot = varintreaga / (10 ^ oecr.ROTUNJIRE)
				Else
					linetot = Math.Round(iValueCantitateRotunjita * iValueValoareUnitaraRotunjita, oecr.ROTUNJIRE)
				End If
			End If

			'FORMATARE LA VALOAREA DE SCRIS IN BON

			If iValueCantitateRotunjita < 0 And iValueValoareUnitaraRotunjita < 0 Then
				' Two negatives make a positive amount, so the line is written as a normal sale
				' with positive fields.
				iValueCantitateRotunjita = iValueCantitateRotunjita * (-1)
				iValueValoareUnitaraRotunjita = iValueValoareUnitaraRotunjita * (-1)
			End If

			value = String.Empty

			' A zero amount leaves value empty, so only a blank line is appended to the script.
			If iValueCantitateRotunjita * iValueValoareUnitaraRotunjita <= 0 Then
				discount = Math.Round(Convert.ToDouble(iValueCantitateRotunjita * iValueValoareUnitaraRotunjita * (-1)), oecr.ROTUNJIRE, MidpointRounding.AwayFromZero)
				Dim intreg = CType(Math.Truncate(discount), Integer)
				Dim stringNumberValue As String = intreg.ToString.Trim
				Dim a1 = CType(10 ^ CDbl(oecr.ROTUNJIRE) * (discount - Math.Truncate(discount)), Integer)
				Dim stringNumberDecimal As String = a1.ToString.Trim.PadLeft(oecr.ROTUNJIRE, "0")
				Dim stringnumber As String = String.Format("{0}.{1}", stringNumberValue, stringNumberDecimal)

				If discount <> 0 Then
					value = String.Format("<<DISCOUNTV>><<{0}>><<{1}>>", stringnumber, sValuePtva)
				End If

			Else

				Dim intreg As Integer
				intreg = CType(Math.Truncate(iValueCantitateRotunjita), Integer)
				Dim stringNumberValue As String = intreg.ToString.Trim
				' Decimals are built by hand with a dot separator; PadLeft keeps leading zeros, so
				' 12.05 with 2 decimals gives "05" and "12.05", not "12.5".
				Dim a1 = (CType((10 ^ CDbl(oecr.NDECROTCANT) * (iValueCantitateRotunjita - Math.Truncate(iValueCantitateRotunjita))), Integer))
				Dim stringNumberDecimal As String = a1.ToString.Trim.PadLeft(oecr.NDECROTCANT, "0")
				Dim cantitate1 As String = String.Format("{0}.{1}", stringNumberValue, stringNumberDecimal)
				intreg = CType(Math.Truncate(iValueValoareUnitaraRotunjita), Integer)
				stringNumberValue = intreg.ToString.Trim
				a1 = (CType((10 ^ CDbl(oecr.ROTUNJIRE) * (iValueValoareUnitaraRotunjita - Math.Truncate(iValueValoareUnitaraRotunjita))), Integer))
				stringNumberDecimal = a1.ToString.Trim.PadLeft(oecr.ROTUNJIRE, "0")
				Dim pret As String = String.Format("{0}.{1}", stringNumberValue, stringNumberDecimal)

				value = "<<SALE>>" & String.Format("<<{0}>><<{1}>><<{2}>><<{3}>><<{4}>><<{5}>><<{6}>>", denarticol, um.Trim, sValuePtva, pret.Trim, cantitate1, denopt.Trim, grupa.Trim)
			End If

			' Discount lines add a negative linetot, so they lower the receipt total.
			total += linetot
			tva += linetva
			oecr.CSALECOMMANDS = oecr.CSALECOMMANDS + value + vbCrLf

		Catch ex As Exception
			MsgBox(String.Format("Eroare la imprimare bon fiscal la articolul {0} cu cantitate {1}", denarticol, cantitate) + ex.Message)
			Return -1
		End Try
		Return 0
	End Function

	Public Function Endsale(ByVal TIPPLATA As Integer) As Integer
		' Rounded first, so a sum of line totals just under a whole amount is written as that amount.
		total = Math.Round(total, oecr.ROTUNJIRE, MidpointRounding.AwayFromZero)
		Dim intreg = CType(Math.Truncate(total), Integer)
		Dim stringvaluetotal As String = intreg.ToString.Trim

		' The rounded total is split into integer and decimal parts the same way as the sale
		' prices, e.g. 45.07 gives "45" and "07".
		Dim zecimale As Integer = CType(((total - CType(Math.Truncate(total), Integer)) * (10 ^ CDbl(oecr.ROTUNJIRE))), Integer)
		Dim stringnumberdecimal As String = zecimale.ToString.Trim.PadLeft(oecr.ROTUNJIRE, "0")

		Dim stringmoduplata As String = String.Empty

		Try
			' Payment types other than 0, 1 and 2 leave the label empty.
			Select Case TIPPLATA
				Case 2
					stringmoduplata = "CREDIT"
				Case 1
					stringmoduplata = "VOUCHER"
				Case 0
					stringmoduplata = "NUMERAR"
			End Select

			' The payment line is appended before the sign check, so a negative total leaves it in
			' the script while the method still returns -1.
			oecr.CSALECOMMANDS = oecr.CSALECOMMANDS + String.Format("<<MODPLATA>><<{0}>><<{1}.{2}>>", stringmoduplata, stringvaluetotal, stringnumberdecimal) + vbCrLf

			If total < 0 Then Throw New Exception("Totalul bonului trebuie sa fie mai mare decat 0!")
		Catch ex As Exception
			MsgBox("Eroare preparare inchidere:" + ex.Message)
			Return -1
		End Try

		Return 0
	End Function

End Class
