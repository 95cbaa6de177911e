''' <summary>The order screen of a table: the menu, the lines of each guest, sending, deleting and
''' changing them, the recipe, the totals, the undelivered lines and the keep-alive.</summary>
Public Class ComenziTests
    Inherits ProgramTest

    ''' <summary>Opens the order screen of a table of the Salon for a waiter, as the tables do.</summary>
    Private Function Open(Optional ByVal chelner As Integer = 1, Optional ByVal masa As Integer = 11) As Comenzi
        ' Shared selection is set before the form is created, as the tables do; zone 1 carries the
        ' caption "Salon", which the zone total in GuestTableAndZoneTotals repeats.
        SelectedChelner = chelner
        SelectedZona = 1
        SelectedZonaName = "Salon"
        SelectedMasa = masa
        ' The caption is the table code less ten, so table 11 becomes "Masa 1", the prefix the
        ' table totals below are checked against.
        SelectedMasaName = "Masa " & (masa - 10)
        ComenziFRM = New Comenzi
        ComenziFRM.ReposOrederStatusFrm()
        ComenziFRM.Show()
        ' DoEvents handles the messages that Show queues, among them the Shown event, before the
        ' test reads the controls.
        Application.DoEvents()
        Return ComenziFRM
    End Function

    Private Shared Function Captions(ByVal buttons() As Button) As String()
        Return buttons.Select(Function(b) b.Text).ToArray()
    End Function

    ''' <summary>The lines listed: guest, product, quantity, value, with a decimal point whatever the culture.</summary>
    Private Shared Function Listed(ByVal f As Comenzi) As String()
        ' Only the first four subitems count, and every comma becomes a point after joining, so
        ' "7,5" under a comma-decimal culture compares as "7.5"; a comma inside a product name
        ' would be changed too.
        Return f.actComanda.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join("|", i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Take(4).Select(Function(s) s.Text)).Replace(",", ".")).ToArray()
    End Function

    Private Shared Sub SelectLine(ByVal f As Comenzi, ByVal index As Integer)
        ' Clearing first leaves exactly one line selected; setting Selected alone would add to a
        ' line already selected.
        f.actComanda.SelectedIndices.Clear()
        f.actComanda.Items(index).Selected = True
    End Sub

    ''' <summary>The server's lines of the table: guest, product, quantity, price, message.</summary>
    Private Shared Function OnServer(Optional ByVal masa As Integer = 11) As String()
        ' Only rows whose np_cod is NULL are taken, ordered by acome_cod; the invariant culture
        ' keeps prices as 2.5, and a NULL message becomes an empty last field, which is why
        ' expected rows end in "|".
        Return Table(soapdata.EXECSQL("SELECT nr_client, msto_cod, cantitate, pret_v, mesaj FROM acomenzi WHERE np_cod IS NULL AND masa_cod = " & masa & " ORDER BY acome_cod")).Rows.Cast(Of DataRow)().
            Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)))).ToArray()
    End Function

    Private Shared Sub Send(ByVal f As Comenzi, Optional ByVal message As String = "")
        Dim ui As New Ui
        ' The text typed here goes with the order; SentOrderComesBackFromTheServerWithItsMessage
        ' finds it on both lines sent.
        ui.On(Of FrmProcesMsg)(Sub(m)
                                   m.TXTMSG.Text = message
                                   m.OK.PerformClick()
                               End Sub)
        Assert.Empty(ui.Run(Sub() Ui.Tap(f.sendBtn)))
    End Sub

    <Fact>
    Public Sub MenuPagesLevelsAndBack()
        Dim f As Comenzi = Open()
        Assert.Equal("MANCARE", Sbuttons(0).Text)
        Assert.Equal("paine de casa", Sbuttons(4).Text)

        ' One tap right moves the row on by four items: the caption at index 4 comes to index 0,
        ' and one tap left brings it back.
        Ui.Tap(f.CRight)
        Assert.Equal("paine de casa", Sbuttons(0).Text)
        Ui.Tap(f.CLeft)
        Assert.Equal("MANCARE", Sbuttons(0).Text)

        f.b1.PerformClick()
        Assert.Equal(New String() {"CIORBE", "FELURI PRINCIPALE", "mici"}, Captions(Pbuttons).Take(3).ToArray())
        f.sb1.PerformClick()
        ' The CIORBE group holds two products, so the third button is blank.
        Assert.Equal(New String() {"ciorba de burta", "ciorba de perisoare", ""}, Captions(Pbuttons).Take(3).ToArray())
        Ui.Tap(f.backBtn)
        Assert.Equal("CIORBE", Pbuttons(0).Text)

        f.b2.PerformClick()
        Assert.Equal("apa plata 0.5l", Pbuttons(0).Text)
        Ui.Tap(f.PCRight)
        Assert.Equal("sprite 0.33l", Pbuttons(0).Text)
        Ui.Tap(f.PCLeft)
        Assert.Equal("apa plata 0.5l", Pbuttons(0).Text)
    End Sub

    <Fact>
    Public Sub CaptionsTakeOneOrTwoLinesAndTheLastPageIsBlankedOut()
        Dim f As Comenzi = Open()
        Assert.Equal(12.0F, Sbuttons(0).Font.Size)
        ' Captions are cut after their 20th character regardless of words: "SPECIALITATILE CASEI"
        ' is exactly 20, so the space before LA starts the second line, and a two-line caption
        ' drops from size 12 to 8.
        Assert.Equal("SPECIALITATILE CASEI" & vbCrLf & " LA GRATAR", Sbuttons(3).Text)
        Assert.Equal(8.0F, Sbuttons(3).Font.Size)

        Ui.Tap(f.CRight)
        ' On the last page items reach index 9; the two buttons after them are blanked, painted
        ' black and given tag 0.
        Assert.Equal("TARIE", Sbuttons(9).Text)
        Assert.Equal(New String() {"", ""}, Captions(Sbuttons).Skip(10).ToArray())
        Assert.Equal(Color.Black, Sbuttons(11).BackColor)
        Assert.Equal(0, Sbuttonstag(11))

        Ui.Tap(f.CLeft)
        f.b4.PerformClick()
        Assert.Equal("platou traditional r" & vbCrLf & "omanesc cu mititei .", Pbuttons(0).Text)
        Assert.Equal(Color.Silver, Pbuttons(0).BackColor)
    End Sub

    <Fact>
    Public Sub ProductsGoToTheGuestChosenWithTheQuantityTyped()
        Dim f As Comenzi = Open()
        ' With 2 typed first, the line takes quantity 2, valued 2 × 2.5 = 5, which is also the
        ' table total.
        Keys(f, "2")
        f.b5.PerformClick()
        Assert.Equal(New String() {"1|Paine de casa|2|5"}, Listed(f))
        Assert.Equal("Masa 1 : 5", f.nMASA.Text)

        ' The same product for the same guest with no quantity typed adds 1 to the existing line:
        ' 2 + 1 = 3, valued 7.5.
        f.b5.PerformClick()
        Ui.Tap(f.SelectPers)
        Keys(f, "3")
        f.OK.PerformClick()
        Assert.Equal("3", f.nPERS.Text)
        f.b5.PerformClick()

        ' Guest 3 gets a line of its own, and the table total becomes 7.5 + 2.5 = 10.
        Assert.Equal(New String() {"1|Paine de casa|3|7.5", "3|Paine de casa|1|2.5"}, Listed(f))
        Assert.Equal("Masa 1 : " & (10.0).ToString(), f.nMASA.Text)
    End Sub

    <Fact>
    Public Sub SentOrderComesBackFromTheServerWithItsMessage()
        Dim f As Comenzi = Open()
        Keys(f, "2")
        f.b5.PerformClick()
        Ui.Tap(f.SelectPers)
        Keys(f, "2")
        f.OK.PerformClick()
        f.b1.PerformClick()
        f.sb3.PerformClick()

        Send(f, "fara sare")

        ' The server keeps product codes and the unit price, not the line value: guest 1's two
        ' breads are stored as 2 at 2.5 while the list shows 5.
        Assert.Equal(New String() {"1|1301|2|2.5|fara sare", "2|1006|1|3.5|fara sare"}, OnServer())
        ' Rows past the first carry positive acome_cod after the send; lines held only here carry
        ' negative ones, as CutTakesUnsentLinesFirstThenSentOnesAndAddsBackTheRest checks.
        Assert.All(DSMasa.Tables(0).Rows.Cast(Of DataRow)().Skip(1), Sub(r) Assert.True(CInt(r("acome_cod")) > 0))
        Assert.Equal(New String() {"1|Paine de casa|2|5", "2|Mici|1|3.5"}, Listed(f))
    End Sub

    <Fact>
    Public Sub UnsentLineIsDeletedHereAndASentOneOnTheServerWithTheSupervisor()
        ' Each SendLines row reads guest, product, quantity, unit price, the same fields OnServer
        ' returns.
        SendLines(1, 1, 11, "1,1006,2,3.5")
        Dim f As Comenzi = Open()
        f.b5.PerformClick()
        Assert.Equal(New String() {"1|Mici|2|7", "1|Paine de casa|1|2.5"}, Listed(f))

        SelectLine(f, 1)
        ' A line not yet sent needs only the Yes to the confirmation and never reaches the server.
        Assert.Equal(New String() {" Stergeti pozitia din comanda ? "}, New Ui().Reply("Yes").Run(Sub() Ui.Tap(f.deleteBtn)))
        Assert.Equal(New String() {"1|Mici|2|7"}, Listed(f))

        SelectLine(f, 0)
        ' A sent line also asks for a supervisor code: 1111 is refused in the second message and
        ' the server row stays; 9999 below deletes it, and with no line left the list is hidden.
        Dim refused As List(Of String) = New Ui().Reply("Yes").On(Code("1111")).Run(Sub() Ui.Tap(f.deleteBtn))
        Assert.Contains("Cod supervizor incorect", refused(1))
        Assert.Equal(New String() {"1|1006|2|3.5|"}, OnServer())

        SelectLine(f, 0)
        Call New Ui().Reply("Yes").On(Code("9999")).Run(Sub() Ui.Tap(f.deleteBtn))
        Assert.Empty(OnServer())
        Assert.False(f.actComanda.Visible)
    End Sub

    <Fact>
    Public Sub QuantityTypedWithTheMinusKeyAndASentLineCutWithTheSupervisor()
        SendLines(1, 1, 11, "1,1006,3,3.5")
        Dim f As Comenzi = Open()
        SelectLine(f, 0)
        Ui.Tap(f.PictureBox7)
        ' Minus before any digit gives "-1"; a second minus turns the sign back.
        f.minus.PerformClick()
        Keys(f, "1")
        Assert.Equal("-1", f.txtCantitate.Text)
        f.minus.PerformClick()
        Assert.Equal("1", f.txtCantitate.Text)

        ' Changing a sent line's quantity with the supervisor code deletes the server row and
        ' keeps quantity 1 only here, so OnServer is empty until the next send puts it back.
        Assert.Empty(New Ui().On(Code("9999")).Run(Sub() f.OK.PerformClick()))
        Assert.Equal(New String() {"1|Mici|1|3.5"}, Listed(f))
        Assert.Empty(OnServer())

        Send(f)
        Assert.Equal(New String() {"1|1006|1|3.5|"}, OnServer())

        ' 0 typed removes the line, here the table's last one.
        SelectLine(f, 0)
        Ui.Tap(f.PictureBox7)
        Keys(f, "0")
        Assert.Empty(New Ui().Run(Sub() f.OK.PerformClick()))
        Assert.Empty(OnServer())
        Assert.False(f.actComanda.Visible)
    End Sub

    <Fact>
    Public Sub RefreshSendsWhatIsPendingAndShowsWhatOthersSent()
        Dim f As Comenzi = Open()
        f.b5.PerformClick()
        SendLines(1, 1, 11, "2,1101,1,6")

        Ui.Tap(f.Crefresh)

        Assert.Equal(New String() {"1|Paine de casa|1|2.5", "2|Apa plata 0.5l|1|6"}, Listed(f))
        ' The line from SendLines reached the server before the refresh sent the pending bread, so
        ' it comes first by acome_cod.
        Assert.Equal(New String() {"2|1101|1|6|", "1|1301|1|2.5|"}, OnServer())
        Assert.Equal("MANCARE", Sbuttons(0).Text)

        ' With the server gone the menu held is kept, and the screen is left as before the tap.
        soapdata.Url = "http://127.0.0.1:9/briviniarestaurant"
        Assert.Contains(New Ui().Run(Sub() Ui.Tap(f.Crefresh)), Function(m) m.Contains("Eroare la Descarcare produse"))
        Assert.Equal("MANCARE", Sbuttons(0).Text)
        Assert.False(f.refreshprogress.Visible)
        Assert.True(f.Ping.Enabled)
    End Sub

    Private Shared Sub MoreOfTheFirstArticle(ByVal r As frmModiReteta)
        ' First takes the first "+" in the panel's control collection, so the article grown is the
        ' row the form added first.
        r.Panel1.Controls.OfType(Of Button)().First(Function(b) b.Text = "+").PerformClick()
        r.btnSave.PerformClick()
    End Sub

    Private Shared Function RecipeOnServer() As String()
        Return Table(soapdata.GETMASA_AACOMENZI(1, 11, 1)).Rows.Cast(Of DataRow)().
            Select(Function(r) r("apro_cod").ToString & "=" & CDbl(r("cantitc")).ToString(Globalization.CultureInfo.InvariantCulture)).ToArray()
    End Function

    <Fact>
    Public Sub RecipeOfASentLineIsStoredOnTheServer()
        SendLines(1, 1, 11, "1,1003,1,22")
        Dim f As Comenzi = Open()
        SelectLine(f, 0)

        ' For a sent line the saved recipe is stored on the server at once.
        Assert.Empty(New Ui().On(Of frmModiReteta)(AddressOf MoreOfTheFirstArticle).Run(Sub() Ui.Tap(f._procesat)))

        Assert.Equal(New String() {"1=0.3", "2=0.12", "3=0.02", "4=0.1"}, RecipeOnServer())
    End Sub

    <Fact>
    Public Sub RecipeOfAnUnsentLineGoesWithTheOrder()
        Dim f As Comenzi = Open()
        f.b1.PerformClick()
        f.sb2.PerformClick()
        f.sb1.PerformClick()
        SelectLine(f, 0)

        Assert.Empty(New Ui().On(Of frmModiReteta)(AddressOf MoreOfTheFirstArticle).Run(Sub() Ui.Tap(f._procesat)))
        ' For a line not yet sent nothing is stored on saving; the recipe reaches the server with
        ' the order, with the same four quantities.
        Assert.Empty(RecipeOnServer())
        Send(f)

        Assert.Equal(New String() {"1|1003|1|22|"}, OnServer())
        Assert.Equal(New String() {"1=0.3", "2=0.12", "3=0.02", "4=0.1"}, RecipeOnServer())
    End Sub

    <Fact>
    Public Sub GuestTableAndZoneTotals()
        SendLines(1, 1, 11, "1,1006,2,3.5", "2,1301,1,2.5")
        SendLines(1, 1, 12, "1,1101,1,6")
        SendLines(2, 1, 11, "1,1101,1,6")
        Dim f As Comenzi = Open()

        ' Totals use the current culture's number format, hence ToString. The table-11 row with 2
        ' as SendLines' first argument counts in neither total: table 2 × 3.5 + 2.5 = 9.5, zone
        ' 9.5 + 6 from table 12 = 15.5.
        Assert.Equal("Masa 1 : " & (9.5).ToString(), f.nMASA.Text)
        Assert.Equal("Salon : " & (15.5).ToString(), f.nZONA.Text)
        ' The guest total covers the selected guest only: guest 1 has 2 × 3.5 = 7, guest 2 below
        ' has 2.5.
        Assert.Equal("Pers : 1 : 7", f.SelPersTotal.Text)
        Ui.Tap(f.SelectPers)
        Keys(f, "2")
        f.OK.PerformClick()
        Assert.Equal("Pers : 2 : " & (2.5).ToString(), f.SelPersTotal.Text)
    End Sub

    <Fact>
    Public Sub UndeliveredLineIsMarkedDeliveredWithATap()
        SendLines(2, 2, 21, "1,1006,2,3.5")
        Open()
        ' Opening the order screen also opens the undelivered-lines panel; its one button's
        ' caption holds product, quantity, and zone table with waiter on three lines.
        Dim panel As Orderstatus = Application.OpenForms.OfType(Of Orderstatus)().Single()
        Dim line As Button = panel.Panel1.Controls.OfType(Of Button)().Single()
        Assert.Equal("Mici" & vbCrLf & "2" & vbCrLf & "Terasa 1/Maria Iones", line.Text)

        ' A tap paints the button FloralWhite and marks the line delivered on the server, which
        ' then lists none.
        line.PerformClick()

        Assert.Equal(Color.FloralWhite, line.BackColor)
        Assert.Equal(0, Table(soapdata.GETCOMENZINELIVRATE(1)).Rows.Count)

        ' Rebuilding the panel drops the delivered line and disposes its old button.
        panel.GenInterface()
        Assert.True(line.IsDisposed)
    End Sub

    <Fact>
    Public Sub PinInPinBoxChangesTheWaiterAndAnUnknownOneIsRefused()
        Dim f As Comenzi = Open()
        f.PinBox.Text = "5555"
        ' A carriage return submits the PIN; 5555 matches no user, so one message comes and the
        ' screen stays open.
        Dim messages As List(Of String) = New Ui().Run(Sub() Ui.Call_(f, "PinBox_KeyPress", f.PinBox, New KeyPressEventArgs(ControlChars.Cr)))
        Assert.Contains("Utilizator inexistent", Assert.Single(messages))
        Assert.True(f.Visible)

        f.PinBox.Text = "2222"
        ' A known PIN switches the waiter to 2 and hides the screen.
        Ui.Call_(f, "PinBox_KeyPress", f.PinBox, New KeyPressEventArgs(ControlChars.Cr))
        Assert.Equal(2, SelectedChelner)
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub KeepAliveWakesTheServerAndIgnoresItsAbsence()
        Dim f As Comenzi = Open()
        Assert.Equal(15000, f.Ping.Interval)
        Assert.Empty(New Ui().Run(Sub() Ui.Call_(f, "Ping_Tick", f.Ping, EventArgs.Empty)))
        ' A tick raises no message whether the server answers or not; after the failed one the
        ' ping icon is hidden.
        soapdata.Url = "http://127.0.0.1:9/briviniarestaurant"
        Assert.Empty(New Ui().Run(Sub() Ui.Call_(f, "Ping_Tick", f.Ping, EventArgs.Empty)))
        Assert.False(f.PingIcon.Visible)
    End Sub

    <Fact>
    Public Sub CutTakesUnsentLinesFirstThenSentOnesAndAddsBackTheRest()
        SendLines(1, 1, 11, "1,1006,3,3.5")
        Dim f As Comenzi = Open()
        f.b1.PerformClick()
        f.sb3.PerformClick()

        ' Cutting 2 from the guest's 4 Mici takes the unsent 1 first, then 1 of the sent 3: that
        ' server row goes and its remaining 2 comes back as an unsent line with a negative
        ' acome_cod.
        f.PutInListmodcant(1, 1, 11, 1, 1006, -2)

        Dim rest As DataRow = DSMasa.Tables(0).Rows.Cast(Of DataRow)().Single(Function(r) CInt(r("msto_cod")) = 1006)
        Assert.Equal(2.0, CDbl(rest("cantitate")))
        Assert.True(CInt(rest("acome_cod")) < 0)
        Assert.Empty(OnServer())
        Assert.Equal(New String() {"1|Mici|2|7"}, Listed(f))
    End Sub

    <Fact>
    Public Sub SentLineThatTheServerKeepsStaysInTheOrder()
        SendLines(1, 1, 11, "1,1006,3,3.5", "1,1301,1,2.5")
        Dim f As Comenzi = Open()
        ' After NEWNP for table 11 the delete is confirmed with Yes and no supervisor code is
        ' supplied; the server keeps the line, so it stays in DSMasa with its positive code and is
        ' listed again at 3 × 3.5 = 10.5.
        soapdata.NEWNP(11, 1, 1)
        lbSuperChelner = True
        SelectLine(f, 0)

        Call New Ui().Reply("Yes").Run(Sub() Ui.Tap(f.deleteBtn))

        Assert.Contains(DSMasa.Tables(0).Rows.Cast(Of DataRow)(), Function(r) CInt(r("msto_cod")) = 1006 AndAlso CInt(r("acome_cod")) > 0)
        Assert.Equal(New String() {"1|Mici|3|10.5", "1|Paine de casa|1|2.5"}, Listed(f))
    End Sub

    <Fact>
    Public Sub RequestThatReachedTheServerIsNotSentAgain()
        ' Failures that can come after the request went out count as executed, so the call is not
        ' repeated; failures before any connection do not.
        Assert.True(Trimis_executat(New Net.WebException("x", Net.WebExceptionStatus.ReceiveFailure)))
        Assert.True(Trimis_executat(New Net.WebException("x", Net.WebExceptionStatus.Timeout)))
        Assert.False(Trimis_executat(New Net.WebException("x", Net.WebExceptionStatus.ConnectFailure)))
        Assert.False(Trimis_executat(New Net.WebException("x", Net.WebExceptionStatus.NameResolutionFailure)))
    End Sub

    <Fact>
    Public Sub ServerErrorIsReportedAndTheOrderReloaded()
        Dim f As Comenzi = Open()
        ' The product goes from the server after the menu was loaded, so the screen can still
        ' order it but the server rejects the send.
        server.Sql("DELETE FROM produse WHERE msto_cod = 1407")
        f.b12.PerformClick()
        f.sb1.PerformClick()
        Dim ui As New Ui
        ui.On(Of FrmProcesMsg)(Sub(m) m.OK.PerformClick())

        Dim messages As List(Of String) = ui.Run(Sub() Ui.Tap(f.sendBtn))

        Assert.Equal(2, messages.Count)
        Assert.All(messages, Sub(m) Assert.Contains("Eroare la procesare comenzi (", m))
        Assert.Contains("1407", messages(0))
        ' The order is reloaded from the server, where nothing was stored, so the list is hidden.
        Assert.False(f.actComanda.Visible)
    End Sub

End Class
