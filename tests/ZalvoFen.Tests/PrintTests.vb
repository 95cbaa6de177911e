Imports imprimare

''' <summary>The print dialog of the order screen: the bill, the voucher, the fiscal receipt.</summary>
Public Class PrintTests
    Inherits ProgramTest

    Private Sub Table11Of(ByVal chelner As Integer)
        SelectedChelner = chelner
        SelectedZona = 1
        SelectedMasa = 11
    End Sub

    <Fact>
    Public Sub BillOfTheTableTakesItsLines()
        ' Two lines for table 11, both sent by waiter 1.
        SendLines(1, 1, 11, "1,1103,2,8", "2,1001,1,14.5")
        Table11Of(1)

        Assert.Empty(InDialog(Function(f) f.btnNota))

        Dim bills As DataTable = Table(soapdata.GETNP_NEPLECAT(1, 1))
        Assert.Equal(1, bills.Rows.Count)
        Assert.Equal(0, soapdata.GETNPTYPE(CInt(bills.Rows(0)("np_cod"))))
        Assert.Equal(1, Table(soapdata.GETCOMANDAMASA(1, 11, 1)).Rows.Count)
    End Sub

    <Fact>
    Public Sub TableWithNothingToBillGetsAMessage()
        ' The lines belong to waiter 2. Waiter 1 asks for the bill, so nothing is found and no
        ' bill is made.
        SendLines(2, 1, 11, "1,1103,2,8")
        Table11Of(1)

        Dim messages As List(Of String) = InDialog(Function(f) f.btnNota)

        Assert.Contains("Nu exista comenzi", Assert.Single(messages))
        Assert.Equal(0, Table(soapdata.GETNP_NEPLECAT(1, 1)).Rows.Count)
    End Sub

    Private Function ReadVoucher(ByVal card As String) As List(Of String)
        Dim ui As New Ui
        ui.On(Of FrmImprimare)(Sub(f)
                                   f.btnVoucher.PerformClick()
                                   f.btnInchide.PerformClick()
                               End Sub)
        ' The INPUT dialog that opens for the voucher is answered with the card code.
        ui.On(Code(card))
        Return ui.Run(Sub()
                          PrintFRM.Set_VC_Buttons()
                          PrintFRM.ShowDialog()
                      End Sub)
    End Function

    <Fact>
    Public Sub VoucherCardIsRead()
        Assert.Empty(ReadVoucher("V100"))
        ' A known card sets i_Voucher_cod and puts its number on the button.
        Assert.Equal(71, i_Voucher_cod)
        Assert.Equal("Voucher 71", PrintFRM.btnVoucher.Text)

        Assert.Contains("Voucher inexistent", Assert.Single(ReadVoucher("X999")))
        ' An unknown card shows one message, resets the code to -1 and the button text to plain
        ' "Voucher".
        Assert.Equal(-1, i_Voucher_cod)
        Assert.Equal("Voucher", PrintFRM.btnVoucher.Text)
    End Sub

    <Theory>
    <InlineData("BFONLINE", "bonuri_bfonline.txt", "<<SALE>><<Coca-Cola 0.33l>><<BUC>><<19>><<8.00>><<2.000>><<>><<BAR>>", "<<MODPLATA>><<NUMERAR>><<30.50>>", "<<MODPLATA>><<VOUCHER>><<6.00>>")>
    <InlineData("ELCOMM", "bonuri_elcomm.txt", "SI;Coca-Cola 0.33l   ;8.00;1;1;*;2.000;BUC", "PV;30.50;cash", "PV;6.00;check")>
    <InlineData("FPRWIN", "bonuri_fprwin.txt", "*Coca-Cola 0.33l         000008002000002000100", "T0000010000CASH", "T0000010001CEC")>
    Public Sub FiscalReceiptIsPrinted(ByVal printer As String, ByVal receipts As String, ByVal saleLine As String, ByVal cash As String, ByVal voucher As String)
        ' The receipts file sits in the program's configured path, and its name depends on the
        ' printer.
        Dim file As String = New ConfigSettings().getPath() & receipts
        If IO.File.Exists(file) Then IO.File.Delete(file)
        ' This setting decides which driver prints the fiscal receipt.
        Global.ZalvoFen.My.MySettings.Default.ImprimantaFiscala = printer
        SendLines(1, 1, 11, "1,1103,2,8", "2,1001,1,14.5")
        SendLines(1, 1, 12, "1,1101,1,6")
        Table11Of(1)

        ' Table 11 is billed and then gets its receipt, paid in cash: 8 × 2 + 14.5 × 1 = 30.50.
        Assert.Empty(InDialog(Function(f) f.btnNota, Function(f) f.btnBon))
        SelectedMasa = 12
        ' The voucher is read before table 12 is billed, so its 6.00 receipt is paid by voucher.
        ReadVoucher("V100")
        Assert.Empty(InDialog(Function(f) f.btnNota, Function(f) f.btnBon))

        Dim printed As String = IO.File.ReadAllText(file)
        Assert.Contains(saleLine, printed)
        Assert.Contains(cash, printed)
        Assert.Contains(voucher, printed)
        ' The receipts are added to the file in the order they were printed.
        Assert.True(printed.IndexOf(cash) < printed.IndexOf(voucher))
    End Sub

    <Theory>
    <InlineData("ELCOMM", "bonuri_elcomm.txt")>
    <InlineData("FPRWIN", "bonuri_fprwin.txt")>
    Public Sub ReceiptThePrinterFailsToPrintIsReported(ByVal printer As String, ByVal receipts As String)
        ' A folder in the place of the receipts file: the printer stand-in can't write the receipt.
        Dim blocked As String = New ConfigSettings().getPath() & receipts
        If IO.File.Exists(blocked) Then IO.File.Delete(blocked)
        ' A folder with the receipts file's name means the receipt can't be written there.
        Directory.CreateDirectory(blocked)
        Try
            Global.ZalvoFen.My.MySettings.Default.ImprimantaFiscala = printer
            SendLines(1, 1, 11, "1,1103,2,8")
            Table11Of(1)

            Assert.Contains(InDialog(Function(f) f.btnNota, Function(f) f.btnBon), Function(m) m.Contains("nu a fost imprimat"))

            ' The bill stays marked as not printed, with bf_imprimat = 0.
            Assert.Equal(0L, Table(soapdata.EXECSQL("SELECT bf_imprimat FROM _15notadeplata")).Rows(0)(0))
        Finally
            ' Only the empty folder made above is removed, and this runs even when an assertion
            ' fails.
            Directory.Delete(blocked)
        End Try
    End Sub

    <Fact>
    Public Sub BillLineWithoutAPointInItsVatIsNotPrinted()
        ' A VAT value with no decimal point, "19", is set on the product the bill will hold.
        server.Sql("UPDATE produse SET ptva = '19' WHERE msto_cod = 1103")
        SendLines(1, 1, 11, "1,1103,2,8")
        Dim np As Integer = soapdata.NEWNP(11, 1, 1)
        Dim cale As String = New ConfigSettings().getPath()
        Dim bf As New Bfonline, el As New Elcomm
        ' BfFprwin is shared program state, so the fprwin driver is set there and not in a local.
        BfFprwin = New fprwin
        Assert.Equal(0, bf.Configure(cale & "BFonline.txt"))
        Assert.Equal(0, el.Configure(cale & "elcomm.txt"))
        Assert.Equal(0, BfFprwin.Configure(cale & "fprwin.txt"))

        Dim messages As List(Of String) = New Ui().Run(
            Sub()
                Assert.Equal(-1, bf.Imprimabonfiscal_local(np))
                Assert.Equal(-1, el.Imprimabonfiscal_local(np))
                Assert.Equal(-1, BfFprwin.Imprimabonfiscal_local(np))
            End Sub)

        ' Each of the three drivers returns -1 and shows one "a esuat" message, and the bill stays
        ' marked as not printed.
        Assert.Equal(3, messages.Count)
        Assert.All(messages, Sub(m) Assert.Contains("a esuat", m))
        Assert.Equal(0L, Table(soapdata.EXECSQL("SELECT bf_imprimat FROM _15notadeplata WHERE np_cod = " & np)).Rows(0)(0))
    End Sub

End Class
