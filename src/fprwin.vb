''' <summary>
''' Builds a sale command buffer held by a sgfprwin.DRVFP driver and keeps running totals of sale
''' value and tax. A sale goes Initsale, then Saleline for each item, then Endsale with the payment
''' type, then IMPRIMABON to hand the buffer to the driver. Each of these steps appends lines to the
''' driver's CSALECOMMANDS. Saleline scales prices and quantities to integers using the driver's
''' decimal settings and updates the totals with the driver's rounding mode. Imprimabonfiscal_local
''' runs that sequence through BfFprwin from XML rows fetched by sale code, then reports the sale
''' back. The functions return 0 on success and -1 on failure, usually after a message box.
''' </summary>
Public Class fprwin
Private oecr As sgfprwin.DRVFP
Private TOTSALE As Double = 0
Private TOTTVA As Double = 0
Private linetot As Double = 0
Private linetva As Double = 0

Public ReadOnly Property TOTAL() As Double
    Get
        Return TOTSALE
    End Get
End Property

Public ReadOnly Property TVA() As Double
    Get
        Return TOTTVA
    End Get
End Property
Public ReadOnly Property LTOTAL() As Double
    Get
        Return linetot
    End Get
End Property
Public ReadOnly Property LTVA() As Double
    Get
        Return linetva
    End Get
End Property

Public Sub New()
    oecr = New sgfprwin.DRVFP
End Sub
Public Function Saleline(ByVal denarticol As String, ByVal preta As Double, ByVal cantitate As Double, ByVal ptva As Double) As Integer
    Dim liniebon As String
    Dim denumir As String = ""
    Dim pret As Long
    Dim cant As Long
    Dim simboltva As Integer
    Dim saletot As Integer = 0
    linetot = 0
    linetva = 0
    Try
        simboltva = oecr.gettaxlevel(ptva)
        denumir = denarticol.PadRight(24, " ").Substring(0, 24).Trim.PadRight(24, " ")

        If simboltva < 0 Then
            MsgBox("PROCENT TVA " & ptva.ToString & " NESETAT IN FISERUL FPRWIN.TXT" & _
                   "Articol:" & denumir)
            Return -1
        End If
        pret = CInt(Math.Round(preta * 10 ^ oecr.ROTUNJIRE, 0, MidpointRounding.AwayFromZero))
        cant = CInt(Math.Round(cantitate * 10 ^ oecr.NDECROTCANT, 0, MidpointRounding.AwayFromZero))
        If cant * pret >= 0 Then
            liniebon = "*" & denumir & pret.ToString.Trim.PadLeft(8, "0") & "2" & _
                cant.ToString.Trim.PadLeft(9, "0") & simboltva.ToString.Trim & "00"
            If cant * pret > 0 Then
                oecr.CSALECOMMANDS += liniebon & vbNewLine
            End If
        Else
            linetot = cant * pret / (10 ^ oecr.ROTUNJIRE * 10 ^ oecr.NDECROTCANT)
            If oecr.NDECROT05 = 1 Then
                linetot = Math.Ceiling(10 ^ oecr.ROTUNJIRE * linetot) / 10 ^ oecr.ROTUNJIRE
            Else
                linetot = Math.Floor(10 ^ oecr.ROTUNJIRE * linetot) / 10 ^ oecr.ROTUNJIRE
            End If
            saletot = -CInt(linetot * 10 ^ oecr.ROTUNJIRE)
            liniebon = "-" & saletot.ToString.Trim.PadLeft(8, "0") & "2" & simboltva.ToString.Trim
            oecr.CSALECOMMANDS += liniebon & vbNewLine
        End If
    Catch ex As Exception
        MsgBox("Eroare la preparare comanda vanzare:" & ex.Message & " " & denumir.Trim)
        Return (-1)
    End Try
    Try
        linetot = cant * pret / (10 ^ oecr.ROTUNJIRE * 10 ^ oecr.NDECROTCANT)
        linetva = cant * pret * ptva / (10 ^ oecr.ROTUNJIRE * 10 ^ oecr.NDECROTCANT * 100)

        If oecr.NDECROT05 = 1 Then
            linetot = Math.Ceiling(10 ^ oecr.ROTUNJIRE * linetot) / 10 ^ oecr.ROTUNJIRE
            linetva = Math.Ceiling(10 ^ oecr.ROTUNJIRE * linetva) / 10 ^ oecr.ROTUNJIRE
        Else
            linetot = Math.Floor(10 ^ oecr.ROTUNJIRE * linetot) / 10 ^ oecr.ROTUNJIRE
            linetva = Math.Floor(10 ^ oecr.ROTUNJIRE * linetva) / 10 ^ oecr.ROTUNJIRE
        End If
        TOTSALE += linetot
        TOTTVA += linetva
    Catch ex As Exception
        MsgBox("Eroare la simulare calcule comanda vanzare:" & ex.Message)
        Return (-1)

    End Try
    Return (0)
End Function

Public Function Initsale() As Integer
    Try
        TOTSALE = 0
        TOTTVA = 0
        oecr.CSALECOMMANDS = "KARAT" & vbNewLine
    Catch ex As Exception
        MsgBox(ex.Message)
        Return -1
    End Try
    Return 0
End Function
Public Function Endsale(ByVal TIPPLATA As Integer) As Integer
    Try
        Dim s As String
        s = ""
        Select Case TIPPLATA
            Case 0
                s = "T0000010000CASH  "
            Case 1
                s = "T0000010001CEC   "
            Case 2
                s = "T0000010002CREDIT"
            Case 3
                s = "T0000010003CARD  "
        End Select
        oecr.CSALECOMMANDS += s & vbNewLine
        oecr.CSALECOMMANDS += "END KARAT" & vbNewLine
    Catch ex As Exception
        MsgBox("Eroare preparare inchidere:" & ex.Message)
        Return -1
    End Try
    Return 0
End Function

Public Function IMPRIMABON() As Integer
    Try
        If oecr.IMPRIMABON() <> 0 Then
            MsgBox(oecr.CERRORMESSAGE)
            Return -1
        End If
        Return 0
    Catch ex As Exception
        MsgBox("Eroare la imprimare bon:" & ex.Message)
        Return -1
    End Try

End Function
Public Function Configure(ByVal cfile As String) As Integer
    Try
        If oecr.CONFIGURE(cfile) <> 0 Then
            MsgBox("Configurare Fprwin nereusita ! Verificati continut fisier fprwin.txt !")
            Return (-1)
        End If
        Return 0
    Catch ex As Exception
        MsgBox(ex.Message)
        Return -1
    End Try
End Function
Public Function Imprimabonfiscal_local(ByVal npcod As Integer) As Integer
    Dim ds As New DataSet
    Dim xmlSR As System.IO.StringReader = Nothing
    Dim xmlR As System.Xml.XmlReader = Nothing
    Dim denumire As String
    Dim cant As Double
    Dim pret As Double
    Dim ptval As Integer
    Dim tempstr As String
    Dim tipplata As Integer

    Try
        tempstr = soapdata.IMPRIMABF_TOATE_NP_COD(npcod, True)
        If tempstr = "" Then Return (-1)
        xmlSR = New System.IO.StringReader(tempstr)
        xmlR = New System.Xml.XmlTextReader(xmlSR)
        ds = New DataSet
        ds.ReadXml(xmlR)
        Try
            BfFprwin.Initsale()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                pret = Convert.ToDouble(ds.Tables(0).Rows(i)("pret_a"))
                denumire = ds.Tables(0).Rows(i)("descriere")
                cant = Convert.ToDouble(ds.Tables(0).Rows(i)("cantitate"))
                tempstr = ds.Tables(0).Rows(i)("ptva").ToString
                tempstr = tempstr.Substring(0, tempstr.IndexOf("."))
                ptval = Convert.ToInt32(tempstr)
                If BfFprwin.Saleline(denumire, pret, cant, ptval) >= 0 Then
                Else
                    Return -1
                End If
            Next

            ' end bf vinzare fiscala
            tipplata = 0
            tipplata = soapdata.GETNPTYPE(npcod)
            If BfFprwin.Endsale(tipplata) <> 0 Then
                Return (-1)
            End If

            If BfFprwin.IMPRIMABON() = 0 Then

                If Not soapdata.FIX_NP_TOT(npcod, oecr.ROTUNJIRE, oecr.ROTUNJIRE, oecr.NDECROTCANT, oecr.NDECROT05, oecr.ROTUNJIRE, oecr.ROTUNJIRE, oecr.SCUTNIVEL) Then
                    MsgBox("Eroare la corectarea pretului de vanzare la nota de plata creata." & vbNewLine & _
                           "Totalul notei de plata la pret vanzare plus TVA poate fi diferit de totalul la pret amanunt.")
                End If

                soapdata.END_OF_SALE_LOCAL(Convert.ToInt32(ds.Tables(0).Rows(0)("np_cod").ToString))
            Else
                Return (-1)
            End If
        Catch ex As Exception
            MsgBox("Imprimarea bonului local cu fprwin a esuat " & ex.Message, MsgBoxStyle.Critical)
            Return (-1)
        End Try

        Return 0
    Catch exc As Exception
        MsgBox(exc.Message)
        Return (-1)
    End Try

End Function
End Class
