''' <summary>The rules the fiscal receipt rests on: rounding, discounts, payment modes, VAT levels.</summary>
Public Class FiscalRulesTests
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "zalvofen-bon-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>A driver configuration with VAT levels 19 (1) and 9 (2), receipts to bonuri.txt.</summary>
    Private Function Config(ByVal ndecrot05 As Integer) As String
        Dim file As String = Path.Combine(folder, "config" & ndecrot05 & ".txt")
        ' Settings are written as KEY=value lines ended by LF. BONURI names the receipts file, and
        ' Printed later reads it from this same folder.
        IO.File.WriteAllText(file, "ROTUNJIRE=2" & vbLf & "NDECROTCANT=3" & vbLf & "NDECROT05=" & ndecrot05 & vbLf &
                                   "SCUTNIVEL=4" & vbLf & "TVA1=19" & vbLf & "TVA2=9" & vbLf & "BONURI=bonuri.txt" & vbLf)
        Return file
    End Function

    Private Function Bf(ByVal ndecrot05 As Integer) As Bfonline
        Dim b As New Bfonline
        ' Configure returns 0 when it has read the file. The receipt must then be started, with
        ' initBon here and with Initsale for fprwin.
        Assert.Equal(0, b.Configure(Config(ndecrot05)))
        b.initBon()
        Return b
    End Function

    Private Function El(ByVal ndecrot05 As Integer) As Elcomm
        Dim e As New Elcomm
        Assert.Equal(0, e.Configure(Config(ndecrot05)))
        e.initBon()
        Return e
    End Function

    Private Function Fp(ByVal ndecrot05 As Integer) As fprwin
        Dim f As New fprwin
        Assert.Equal(0, f.Configure(Config(ndecrot05)))
        f.Initsale()
        Return f
    End Function

    Private Function Printed(ByVal f As fprwin) As String
        ' IMPRIMABON returns 0 after it writes the receipt to the BONURI file.
        Assert.Equal(0, f.IMPRIMABON())
        Return IO.File.ReadAllText(Path.Combine(folder, "bonuri.txt"))
    End Function

    <Fact>
    Public Sub LineTotalRoundingFollowsNDECROT05()
        ' 0.5 x 2.01 = 1.005: half rounded away below 2, cut under .59 of a unit from 2 on.
        Dim b0 As Bfonline = Bf(0), b2 As Bfonline = Bf(2)
        b0.Saleline("Apa", 2.01, 0.5, 9, "L", 0, "", "BAR")
        b2.Saleline("Apa", 2.01, 0.5, 9, "L", 0, "", "BAR")
        ' With NDECROT05 = 0, the value 1.005 rounds up to 1.01. With 2, it is cut to 1.00.
        Assert.Equal(1.01, b0.totalPeLinie)
        Assert.Equal(1.0, b2.totalPeLinie)

        Dim e0 As Elcomm = El(0), e2 As Elcomm = El(2)
        e0.Saleline("Apa", 2.01, 0.5, 9, "L", 0)
        e2.Saleline("Apa", 2.01, 0.5, 9, "L", 0)
        Assert.Equal(1.01, e0.totalPeLinie)
        Assert.Equal(1.0, e2.totalPeLinie)

        ' From 2 on: 1.005 x 1.11 = 1.11555 is cut, 1.006 x 1.11 = 1.11666 rounded.
        b2.Saleline("Apa", 1.11, 1.005, 9, "L", 0, "", "BAR")
        e2.Saleline("Apa", 1.11, 1.005, 9, "L", 0)
        Assert.Equal(New Double() {1.11, 1.11}, {b2.totalPeLinie, e2.totalPeLinie})
        b2.Saleline("Apa", 1.11, 1.006, 9, "L", 0, "", "BAR")
        e2.Saleline("Apa", 1.11, 1.006, 9, "L", 0)
        Assert.Equal(New Double() {1.12, 1.12}, {b2.totalPeLinie, e2.totalPeLinie})

        ' fprwin rounds up with NDECROT05 = 1 and down otherwise.
        Dim f1 As fprwin = Fp(1), f0 As fprwin = Fp(0)
        f1.Saleline("Apa", 2.01, 0.5, 9)
        f0.Saleline("Apa", 2.01, 0.5, 9)
        Assert.Equal(1.01, f1.LTOTAL)
        Assert.Equal(1.0, f0.LTOTAL)

        ' 100.000 x 300.00 in the register's minor units is past the Integer range.
        Assert.Empty(New Ui().Run(Sub() Assert.Equal(0, f0.Saleline("Vin", 300, 100, 9))))
        ' The total comes back in normal units: 100 × 300 = 30000.
        Assert.Equal(30000.0, f0.LTOTAL)
    End Sub

    <Fact>
    Public Sub ZeroOrNegativeLineBecomesADiscount()
        Dim b As Bfonline = Bf(0)
        b.Saleline("Ciorba", 14.5, 2, 9, "BUC", 0, "", "BUC")
        ' A line at price 0 adds no SALE command and nothing to the total. The expected text still
        ' has an empty line in its place.
        b.Saleline("Gratuit", 0, 1, 9, "BUC", 1, "", "BUC")
        b.Saleline("Reducere", 5, -1, 19, "BUC", 2, "", "BUC")
        Assert.Equal("" & vbCrLf & "<<SALE>><<Ciorba>><<BUC>><<9>><<14.50>><<2.000>><<>><<BUC>>" & vbCrLf & vbCrLf & "<<DISCOUNTV>><<5.00>><<19>>" & vbCrLf,
                     vbCrLf & b.oecr.CSALECOMMANDS)
        ' 14.50 × 2 = 29.00, minus the 5.00 discount, gives 24.00.
        Assert.Equal(24.0, b.totalInclusivTVA)
        ' -0.333 x 3 = -0.999, a discount of 1.00.
        b = Bf(0)
        b.Saleline("Reducere", 3, -0.333, 19, "BUC", 0, "", "BUC")
        Assert.Contains("<<DISCOUNTV>><<1.00>><<19>>", b.oecr.CSALECOMMANDS)

        Dim e As Elcomm = El(0)
        e.Saleline("Ciorba", 14.5, 2, 9, "BUC", 0)
        e.Saleline("Reducere", 5, -1, 19, "BUC", 1)
        Assert.Equal(0, e.Endsale(0))
        ' Elcomm writes the discount as "-V" after the subtotal "ST", then pays the 24.00 total in
        ' cash.
        Assert.Equal("SI;Ciorba            ;14.50;2;1;*;2.000;BUC" & vbCrLf & "ST" & vbCrLf & "-V;5.00" & vbCrLf & "PV;24.00;cash" & vbCrLf & "!fiscalinfo" & vbCrLf, e.oecr.CSALECOMMANDS)

        Dim f As fprwin = Fp(0)
        f.Saleline("Ciorba", 14.5, 2, 9)
        f.Saleline("Reducere", 5, -1, 19)
        Assert.Equal(24.0, f.TOTAL)
        ' CR is removed before comparing, so the check holds with either line ending.
        Assert.Contains("KARAT" & vbLf & "*Ciorba                  000014502000002000200" & vbLf & "-0000050021" & vbLf, Printed(f).Replace(vbCr, ""))
    End Sub

    <Fact>
    Public Sub NegativeQuantityAtANegativePriceIsASale()
        Dim b As Bfonline = Bf(0)
        ' A negative price times a negative quantity gives a positive line. It is printed as a
        ' sale of 5.00 × 2, which adds 10.00 to the total.
        b.Saleline("Retur", -5, -2, 19, "BUC", 0, "", "BAR")
        Assert.Contains("<<SALE>><<Retur>><<BUC>><<19>><<5.00>><<2.000>><<>><<BAR>>", b.oecr.CSALECOMMANDS)
        Assert.Equal(10.0, b.totalInclusivTVA)

        Dim e As Elcomm = El(0)
        e.Saleline("Retur", -5, -2, 19, "BUC", 0)
        Assert.Equal("SI;Retur             ;5.00;1;1;*;2.000;BUC" & vbCrLf, e.oecr.CSALECOMMANDS)
        Assert.Equal(10.0, e.totalInclusivTVA)
    End Sub

    <Fact>
    Public Sub EndsaleNamesThePaymentAndRefusesANegativeTotal()
        ' Payment mode keys 0 to 2 are mapped to the name each driver prints. fprwin also accepts
        ' a fourth mode, 3.
        For Each mode As KeyValuePair(Of Integer, String) In New Dictionary(Of Integer, String) From {{0, "NUMERAR"}, {1, "VOUCHER"}, {2, "CREDIT"}}
            Dim b As Bfonline = Bf(0)
            b.Saleline("Ceai", 6, 1, 9, "BUC", 0, "", "BAR")
            Assert.Equal(0, b.Endsale(mode.Key))
            Assert.EndsWith("<<MODPLATA>><<" & mode.Value & ">><<6.00>>" & vbCrLf, b.oecr.CSALECOMMANDS)
        Next
        For Each mode As KeyValuePair(Of Integer, String) In New Dictionary(Of Integer, String) From {{0, "PV;6.00;cash"}, {1, "PV;6.00;check"}, {2, "PV;6.00;card"}}
            Dim e As Elcomm = El(0)
            e.Saleline("Ceai", 6, 1, 9, "BUC", 0)
            Assert.Equal(0, e.Endsale(mode.Key))
            Assert.Contains(mode.Value & vbCrLf, e.oecr.CSALECOMMANDS)
        Next
        For Each mode As KeyValuePair(Of Integer, String) In New Dictionary(Of Integer, String) From {{0, "T0000010000CASH  "}, {1, "T0000010001CEC   "}, {2, "T0000010002CREDIT"}, {3, "T0000010003CARD  "}}
            Dim f As fprwin = Fp(0)
            ' No line is sold here, so only the payment line and the closing markers are checked.
            Assert.Equal(0, f.Endsale(mode.Key))
            Assert.EndsWith(mode.Value & vbLf & "END KARAT" & vbLf & "=== SFARSIT BON ===" & vbLf, Printed(f).Replace(vbCr, ""))
        Next

        ' 0.01 + 4.89 + 0.1 adds up to just under 5 in binary.
        Dim b1 As Bfonline = Bf(0), e1 As Elcomm = El(0)
        For Each pret As Double In {0.01, 4.89, 0.1}
            b1.Saleline("Apa", pret, 1, 9, "BUC", 0, "", "BAR")
            e1.Saleline("Apa", pret, 1, 9, "BUC", 0)
        Next
        ' The sum falls just short of 5 in binary, yet the payment shows 5.00. The total is
        ' rounded to two decimals before it is compared with zero and printed.
        Assert.Equal(0, b1.Endsale(0))
        Assert.Equal(0, e1.Endsale(0))
        Assert.EndsWith("<<MODPLATA>><<NUMERAR>><<5.00>>" & vbCrLf, b1.oecr.CSALECOMMANDS)
        Assert.Contains("PV;5.00;cash" & vbCrLf, e1.oecr.CSALECOMMANDS)

        Dim bn As Bfonline = Bf(0), en As Elcomm = El(0)
        Dim refused As List(Of String) = New Ui().Run(
            Sub()
                bn.Saleline("Reducere", 5, -1, 19, "BUC", 0, "", "BAR")
                ' The only line is a discount, so the total is -5.00. Endsale refuses it, returns
                ' -1 and shows one message.
                Assert.Equal(-1, bn.Endsale(0))
                en.Saleline("Reducere", 5, -1, 19, "BUC", 0)
                Assert.Equal(-1, en.Endsale(0))
            End Sub)
        ' One refusal message from Bfonline and one from Elcomm.
        Assert.Equal(2, refused.Count)
        Assert.All(refused, Sub(m) Assert.Contains("mai mare decat 0", m))
    End Sub

    <Fact>
    Public Sub VatPercentWithoutALevelStopsTheLine()
        Dim e As Elcomm = El(0)
        Dim f As fprwin = Fp(0)
        Dim messages As List(Of String) = New Ui().Run(
            Sub()
                ' The configuration sets only the VAT levels 19 and 9, so a 24 % line is refused
                ' with -1.
                Assert.Equal(-1, e.Saleline("Vin", 15, 1, 24, "BUC", 0))
                Assert.Equal(-1, f.Saleline("Vin", 15, 1, 24))
            End Sub)
        Assert.Contains("NU EXISTA NIVELUL", messages(0))
        Assert.Contains("PROCENT TVA 24 NESETAT", messages(1))
        ' The refused line leaves no command behind, and the fprwin receipt has only its opening
        ' and closing markers.
        Assert.Equal("", e.oecr.CSALECOMMANDS)
        Assert.Equal("KARAT" & vbLf & "=== SFARSIT BON ===" & vbLf, Printed(f).Replace(vbCr, ""))
    End Sub

End Class
