''' <summary>The bills screen: the bills of the unit's zone printed and not sent, sent and not arrived.</summary>
Public Class NpstatusTests
    Inherits ProgramTest

    ''' <summary>A bill of the table made through the print dialog, for Ion in the Salon.</summary>
    Private Sub BillOfTable(ByVal masa As Integer)
        ' One line: guest 1, product 1006, quantity 2, price 3.5, sent by waiter 1 for zone 1.
        SendLines(1, 1, masa, "1,1006,2,3.5")
        SelectedChelner = 1
        SelectedZona = 1
        SelectedMasa = masa
        ' Tapping btnNota in the print dialog makes the bill without showing any message.
        Assert.Empty(InDialog(Function(f) f.btnNota))
    End Sub

    Private Shared Function Open() As Npstatus
        Dim f As New Npstatus
        f.Show()
        ' DoEvents lets the form's loading run before the test reads its slots.
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub OpensFromTheLoginWithTheUnitsWaitersAndClosesBackToIt()
        Dim waiters As String() = Nothing
        Dim ui As New Ui
        ui.On(Of Npstatus)(Sub(f)
                               ' Cbuttons is read while the screen is open, before closing it
                               ' clears anything.
                               waiters = Cbuttons.Select(Function(b) b.Text).ToArray()
                               Assert.Equal(Color.LightSkyBlue, f.b1.BackColor)
                               ' PictureBox7 closes the screen and brings back the login.
                               Ui.Tap(f.PictureBox7)
                           End Sub)
        LoginFRM.Show()

        Assert.Empty(ui.Run(Sub()
                                Keys(LoginFRM, "2222")
                                LoginFRM.btnNote.PerformClick()
                            End Sub))

        ' Twelve waiter slots: the unit's three waiters, then empty slots.
        Assert.Equal(New String() {"Ion", "Maria", "Sef", "", "", "", "", "", "", "", "", ""}, waiters)
        Assert.True(LoginFRM.Visible)
        Assert.Equal("", LoginFRM.PIN.Text)
        ' Closing the screen cleared the PIN, so a second tap on btnNote finds no user.
        Assert.Contains("Utilizator inexistent", Assert.Single(New Ui().Run(Sub() LoginFRM.btnNote.PerformClick())))
    End Sub

    <Fact>
    Public Sub PrintedBillIsSentThenArrives()
        BillOfTable(11)
        Dim f As Npstatus = Open()
        Assert.Equal("1001", f.sb1.Text)
        ' The slot label shows the bill's time waiting, as hours, minutes and seconds.
        Assert.Matches("^0h:0m:\d+s$", f.lbnp1.Text)
        Assert.Equal("", f.sb2.Text)
        Assert.Equal("", f.BNS1.Text)

        ' Tapping a printed bill moves it to the first free sent slot and starts a new waiting
        ' time there.
        f.sb1.PerformClick()
        Assert.Equal("", f.sb1.Text)
        Assert.Equal("1001", f.BNS1.Text)
        Assert.Matches("^0h:0m:\d+s$", f.lbns1.Text)

        ' Tapping a sent bill marks it as arrived. The slot empties and its label turns black.
        f.BNS1.PerformClick()
        Assert.Equal("", f.BNS1.Text)
        Assert.Equal(Color.Black, f.lbns1.BackColor)
    End Sub

    <Fact>
    Public Sub AllLeaveAndAllArrive()
        BillOfTable(11)
        BillOfTable(12)
        Dim f As Npstatus = Open()
        Assert.Equal(New String() {"1001", "1002"}, {f.sb1.Text, f.sb2.Text})

        f.Btnpltot.PerformClick()
        Assert.Equal(New String() {"", "1001", "1002"}, {f.sb1.Text, f.BNS1.Text, f.BNS2.Text})

        f.btnsostot.PerformClick()
        Assert.Equal(New String() {"", ""}, {f.BNS1.Text, f.BNS2.Text})
        ' After "all arrive" the server has no bill left that is not arrived.
        Assert.Equal(0, Table(soapdata.GETNP_NESOSIT(1, 1)).Rows.Count)
    End Sub

    <Fact>
    Public Sub ConfigurationThatCantBeReadIsShownAndTheScreenOpensBlank()
        BillOfTable(11)
        ' With the unit's zone column renamed, the zone can't be read, and the screen still opens,
        ' with empty slots.
        server.Sql("ALTER TABLE unitati RENAME COLUMN wzona_cod TO wzona")
        Dim f As Npstatus = Nothing

        Assert.Contains(New Ui().Run(Sub() f = Open()), Function(m) m.Contains("Eroare la descarcare comenzi nelivrate ("))
        Assert.True(f.Visible)
        Assert.Equal("", f.sb1.Text)

        ' With the service URL changed, opening the screen still shows the download error and the
        ' form.
        soapdata.Url = "http://127.0.0.1:9/briviniarestaurant"
        Assert.Contains(New Ui().Run(Sub() f = Open()), Function(m) m.Contains("Eroare la descarcare comenzi nelivrate ("))
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub ServerErrorIsShownAndTheSlotsLeftBlank()
        BillOfTable(11)
        Dim f As Npstatus = Open()
        Assert.Equal("1001", f.sb1.Text)
        soapdata.Url = "http://127.0.0.1:9/briviniarestaurant"

        Dim messages As List(Of String) = New Ui().Run(Sub() f.GenInterface())

        ' Two messages are shown, and the first is about the bills that could not be downloaded.
        Assert.Equal(2, messages.Count)
        Assert.Contains("Eroare la descarcare note nelivrate", messages(0))
        Assert.Equal("", f.sb1.Text)
        ' A slot left blank gets a black time label.
        Assert.Equal(Color.Black, f.lbnp1.BackColor)
    End Sub

End Class
