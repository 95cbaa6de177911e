''' <summary>
''' Prepares and prints a fiscal receipt through the sgelcomm driver, using the rows of a payment
''' note that soapdata returns as XML. Imprimabonfiscal_local first clears state with initBon. It
''' then passes each row to Saleline, closes the receipt with Endsale, asks the driver to print, and
''' reports the result back to soapdata. Saleline and Endsale append to two parallel buffers on the
''' driver, CSALECOMMANDS and ABORCODES, adding one code line for every command line. Along the way
''' they accumulate the receipt total, VAT and discount in private fields. The driver's digit
''' settings ROTUNJIRE and NDECROTCANT control how every price, quantity and total is rounded and
''' written.
''' </summary>
Public Class Elcomm
    Public oecr As sgelcomm.DRVELMM
    ''' <summary>
    ''' total and tva accumulate across the sale lines of one receipt until initBon clears them;
    ''' linetot and linetva hold only the most recent line.
    ''' </summary>
    Private total As Double = 0
    Private tva As Double = 0
    ''' <summary>
    ''' Holds the sum of the negated values of lines whose price times quantity is zero or negative,
    ''' so it grows as a positive amount.
    ''' </summary>
    Private discount As Double = 0
    Private linetot As Double = 0
    Private linetva As Double = 0
    Private cRotunjireFormatLaValoare As String = String.Empty
    Private cRotunjireFormatLaCantitate As String = String.Empty

    Public Sub New()
        oecr = New sgelcomm.DRVELMMClass()
        ' Format strings are built once from the driver settings read here, so "N2" results when
        ' ROTUNJIRE is 2.
        cRotunjireFormatLaCantitate = String.Format("N{0}", oecr.NDECROTCANT)
        cRotunjireFormatLaValoare = String.Format("N{0}", oecr.ROTUNJIRE)
    End Sub

#Region "PROPRIETATI"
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


#End Region

    Function Configure(ByVal cfile As String) As Integer
        Try
            ' The driver signals success with 0; any other result or an exception gives -1 after a
            ' message box.
            If oecr.CONFIGURE(cfile) = 0 Then
                Return 0

            Else
                MsgBox("Configurare Elcomm nereusita ! Verificati continut fisier elcomm.txt !")
                Return -1
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return -1
        End Try

    End Function

    ''' <summary>
    ''' Must run before each receipt because Saleline and Endsale only append to the driver buffers
    ''' and to total, tva and discount.
    ''' </summary>
    Sub initBon()
        total = 0
        tva = 0
        discount = 0
        oecr.CSALECOMMANDS = String.Empty
        oecr.ABORCODES = String.Empty
    End Sub

    Function Imprimabonfiscal_local(ByVal npcod As Integer) As Integer

        Dim ds As New DataSet
        Dim xmlr As System.Xml.XmlReader = Nothing
        Dim strreader As System.IO.StringReader = Nothing
        Dim pretv As Double
        Dim denart As String
        Dim cantit As Double
        Dim tempstr As String
        Dim strptva As String
        Try
            Call initBon()
            ' An empty reply means there is nothing to print and the method returns -1 before
            ' touching the driver.
            tempstr = soapdata.IMPRIMABF_TOATE_NP_COD(npcod, True)
            If tempstr = "" Then
                Return -1
            End If
            strreader = New System.IO.StringReader(tempstr)
            xmlr = New System.Xml.XmlTextReader(strreader)
            ds = New DataSet
            ds.ReadXml(xmlr)
            Try
                ' The row index is passed as the record number that Saleline writes into ABORCODES
                ' for that line.
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    pretv = Convert.ToDouble(ds.Tables(0).Rows(i)("pret_a"))
                    denart = ds.Tables(0).Rows(i)("descriere")
                    cantit = Convert.ToDouble(ds.Tables(0).Rows(i)("cantitate"))
                    strptva = ds.Tables(0).Rows(i)("ptva").ToString
                    ' Keeps the text before the first dot, so "19.00" gives 19; without a dot
                    ' Substring throws, and the inner handler returns -1.
                    strptva = strptva.Substring(0, strptva.IndexOf("."))
                    Dim ptva As Integer = Convert.ToInt32(strptva)
                    Dim masu_id As String = ds.Tables(0).Rows(i)("masu_id")
                    ' Any failed line aborts the whole receipt before Endsale, so nothing is sent
                    ' to the printer.
                    If Saleline(denart, pretv, cantit, ptva, masu_id, i) < 0 Then
                        Return -1
                    End If
                Next
                Dim np_type As Integer = 0
                ' The note type becomes the payment type in Endsale: 0 cash, 1 check, 2 card.
                np_type = soapdata.GETNPTYPE(npcod)
                If Endsale(np_type) <> 0 Then
                    Return -1
                End If
                ' Only a zero result from IMPRIMABON counts as printed; the note totals are then
                ' adjusted using the driver's rounding settings, and the sale is closed with
                ' np_cod taken from the first row.
                If oecr.IMPRIMABON = 0 Then
                    If Not soapdata.FIX_NP_TOT(npcod, oecr.ROTUNJIRE, oecr.ROTUNJIRE, oecr.NDECROTCANT, oecr.NDECROT05, oecr.ROTUNJIRE, oecr.ROTUNJIRE, oecr.SCUTNIVEL) Then
                        MsgBox("Eroare la corectarea pretului de vanzare la nota de plata creata." & vbCrLf & _
                               "Totalul notei de plata la pret vanzare plus TVA poate fi diferit de totalul BON FISCAL.")
                    End If
                    Call soapdata.END_OF_SALE_LOCAL(System.Convert.ToInt32(ds.Tables(0).Rows(0)("np_cod").ToString))
                Else
                    Return -1
                End If
            Catch ex As Exception
                MsgBox("Imprimarea bonului local cu Elcomm a esuat " & ex.Message, MsgBoxStyle.Critical)
                Return -1
            End Try
            Return 0
        Catch ex As Exception
            MsgBox(ex.Message)
            Return -1
        End Try
    End Function

    Function Saleline(ByVal denarticol As String, ByVal preta As Double, ByVal cantitate As Double, ByVal ptva As Double, ByVal um As String, ByVal recordnumber As Integer) As Integer
        Dim pretv As Decimal
        Dim cantitt As Decimal
        Dim codTVA As Integer
        Dim tn As Decimal
        Dim tn_int As Integer
        Dim tvainfrtn As Decimal
        Dim lungimeZecimale_tndiff As Decimal
        Dim tvainfrtn_int As Integer
        Try
            linetot = 0
            linetva = 0
            ' Maps the VAT percentage to the driver's tax level code; -1 means the driver has no
            ' level for it.
            codTVA = oecr.gettaxlevel(ptva)
            If codTVA = -1 Then
                MsgBox("NU EXISTA NIVELUL CORESPUNZATOR PENTRU  ARTICOLUL! " + denarticol)
                Return -1
            End If
            ' Rounds the price to ROTUNJIRE decimals through an integer; with ROTUNJIRE 2, 3.456
            ' gives 345.6, then 346, then 3.46.
            pretv = System.Convert.ToInt32(preta * 10 ^ oecr.ROTUNJIRE) / 10 ^ oecr.ROTUNJIRE
            cantitt = System.Convert.ToInt32(cantitate * 10 ^ oecr.NDECROTCANT) / 10 ^ oecr.NDECROTCANT
            ' When NDECROT05 is 2 or more, the values below are truncated to ROTUNJIRE decimals
            ' unless the dropped part exceeds 0.59 of the last unit; with 2 decimals, 10.1255
            ' gives 10.12 while 10.1265 rounds to 10.13.
            If oecr.NDECROT05 < 2 Then
                linetot = Math.Round(cantitt * pretv, Convert.ToInt16(oecr.ROTUNJIRE), MidpointRounding.AwayFromZero)
                linetva = Math.Round((cantitt * pretv) * ptva / (100 + ptva), Convert.ToInt16(oecr.ROTUNJIRE), MidpointRounding.AwayFromZero)
            Else
                tvainfrtn = (cantitt * pretv) * ptva / (100 + ptva) * 10 ^ oecr.ROTUNJIRE
                tvainfrtn_int = Math.Truncate(tvainfrtn)
                lungimeZecimale_tndiff = tvainfrtn - tvainfrtn_int
                If lungimeZecimale_tndiff <= 0.59 Then
                    linetva = tvainfrtn_int / 10 ^ oecr.ROTUNJIRE
                Else
                    ' This Math.Round call has no MidpointRounding argument, so exact halves use
                    ' the default round-to-even rule, unlike the away-from-zero rounding in the
                    ' first branch.
                    linetva = Math.Round(cantitt * pretv * ptva / (100 + ptva), oecr.ROTUNJIRE)
                End If
                tn = cantitt * pretv * 10 ^ oecr.ROTUNJIRE
                tn_int = Math.Truncate(tn)
                lungimeZecimale_tndiff = tn - tn_int
                If lungimeZecimale_tndiff <= 0.59 Then
                    linetot = tn_int / 10 ^ oecr.ROTUNJIRE
                Else
                    linetot = Math.Round(cantitt * pretv, oecr.ROTUNJIRE)
                End If
            End If


            ' A negative price with a negative quantity is treated as a normal positive sale line.
            If pretv < 0 And cantitt < 0 Then
                pretv = -pretv
                cantitt = -cantitt
            End If
            ' A zero or negative line, such as a discount row of -5 times 1, adds 5 to discount;
            ' it produces no SI command and leaves total and tva unchanged.
            If pretv * cantitt <= 0 Then
                Me.discount -= pretv * cantitt
            Else
                Dim nrint As Integer
                nrint = Math.Truncate(cantitt)
                Dim parteint As String = nrint.ToString().Trim
                Dim temp As Integer
                ' Builds the fixed-decimal text by hand; with NDECROTCANT 3, a quantity of 2.5
                ' gives 500 and the text "2.500".
                temp = Math.Pow(10, oecr.NDECROTCANT) * (cantitt - Math.Truncate(cantitt))
                Dim partezecimala As String = temp.ToString().Trim().PadLeft(oecr.NDECROTCANT, "0"c)
                Dim cantitateafisat As String = String.Format("{0}.{1}", parteint, partezecimala)
                nrint = Math.Truncate(pretv)
                Dim parteintp As String = nrint.ToString().Trim
                temp = Math.Pow(10, oecr.ROTUNJIRE) * (pretv - Math.Truncate(pretv))
                Dim partezecimalap As String = temp.ToString().Trim().PadLeft(oecr.ROTUNJIRE, "0"c)
                Dim pretafiscalizat As String = String.Format("{0}.{1}", parteintp, partezecimalap)
                ' The SI command carries the name cut or padded to 18 characters, the price, the
                ' tax code, the literal fields 1 and *, the quantity and the first three
                ' characters of the unit.
                Dim curCOM As String = String.Format("SI;{0};{1};{2};1;*;{3};{4}", _
                                    denarticol.PadRight(18).Substring(0, 18), pretafiscalizat, _
                                    codTVA.ToString().Trim, cantitateafisat, _
                                    um.ToString().PadRight(10).Substring(0, 3))
                oecr.CSALECOMMANDS = oecr.CSALECOMMANDS + curCOM + vbCrLf
                ' Keeps ABORCODES aligned with CSALECOMMANDS, one line per command; here the line
                ' is the record number.
                oecr.ABORCODES = oecr.ABORCODES + recordnumber.ToString().Trim() + vbCrLf

                total = total + linetot
                tva = tva + linetva

            End If
        Catch ex As Exception
            MsgBox(String.Format("Eroare la imprimare bon fiscal la articolul {0} cu cantitate {1}", denarticol, cantitate) + ex.Message)
            Return -1
        End Try
        Return 0
    End Function

    Function Endsale(ByVal TIPPLATA As Integer) As Integer

        Dim ipartinte As Integer
        Dim total_parte_intreaga As String
        Dim total_partezecimala As String
        Dim strCodPlata As String
        Dim codPLata As String
        If Me.discount <> 0 Then

            ' A discount is written as a subtotal (ST) followed by a value discount (-V), with
            ' codes -3 and -4.
            oecr.CSALECOMMANDS = oecr.CSALECOMMANDS + "ST" + vbCrLf
            oecr.ABORCODES = oecr.ABORCODES + "-3" + vbCrLf

            Dim totaldisc As Double = Math.Round(discount, oecr.ROTUNJIRE, MidpointRounding.AwayFromZero)
            Dim cuPointSiRO As String
            ' The invariant culture writes the amount with a dot as decimal separator and
            ' ROTUNJIRE decimals.
            cuPointSiRO = totaldisc.ToString(cRotunjireFormatLaValoare, System.Globalization.CultureInfo.InvariantCulture)
            oecr.CSALECOMMANDS = oecr.CSALECOMMANDS + String.Format("-V;{0}{1}", cuPointSiRO, vbCrLf)
            oecr.ABORCODES = oecr.ABORCODES + "-4" + vbCrLf
            total -= Math.Round(discount, oecr.ROTUNJIRE, MidpointRounding.AwayFromZero)

        End If
        ' Rounded first, so a sum of line totals just under a whole amount is paid as that amount.
        total = Math.Round(total, oecr.ROTUNJIRE, MidpointRounding.AwayFromZero)
        ipartinte = Math.Truncate(total)
        total_parte_intreaga = ipartinte.ToString().Trim()
        ' Takes the fraction digits; with total 25.07 and ROTUNJIRE 2, the value 7 is padded to
        ' "07", giving "PV;25.07;…".
        ipartinte = (total - CInt(Math.Truncate(total))) * Math.Pow(10, oecr.ROTUNJIRE)
        total_partezecimala = ipartinte.ToString().Trim().PadLeft(oecr.ROTUNJIRE, "0"c)
        codPLata = String.Empty
        strCodPlata = String.Empty

        Try
            ' Any type other than 0, 1 or 2 leaves both the payment name and its code empty, yet
            ' the PV command is still written.
            Select Case TIPPLATA
                Case 2
                    codPLata = "card"
                    strCodPlata = "-3"
                Case 1
                    codPLata = "check"
                    strCodPlata = "-2"
                Case 0
                    codPLata = "cash"
                    strCodPlata = "-1"
            End Select
            oecr.CSALECOMMANDS = oecr.CSALECOMMANDS + String.Format("PV;{0}.{1};{2}{3}", total_parte_intreaga, total_partezecimala, codPLata, vbCrLf)
            oecr.ABORCODES = oecr.ABORCODES + String.Format("{0},{1}", strCodPlata, vbCrLf)

            ' The fiscalinfo command with code -5 always ends the command list.
            oecr.CSALECOMMANDS = oecr.CSALECOMMANDS + "!fiscalinfo" + vbCrLf
            oecr.ABORCODES = oecr.ABORCODES + "-5" + vbCrLf

            ' This check runs after the closing commands were appended, so a negative total
            ' returns -1 with those commands still in the buffers until the next initBon.
            If total < 0 Then
                Throw New Exception("Totalul bonului trebuie sa fie mai mare decat 0!")
            End If
        Catch ex As Exception
            MsgBox("Eroare preparare inchidere:" + ex.Message)
            Return -1
        End Try

        Return 0
    End Function


End Class
