''' <summary>The start: login by PIN, the tables, back to the tables and log out.</summary>
Public Class LoginTests
    Inherits ProgramTest

    <Fact>
    Public Sub PinOpensTheTablesAndAnUnknownPinIsRefused()
        Dim tables As Integer = 0
        ' LoginFRM is the form's default instance, so every test works on the same form object.
        LoginFRM.Show()
        Dim ui As New Ui
        ' Two handlers, one for each time the table screen is expected to open. Each handler
        ' counts the opening and goes back to the login with btnInapoi, so the next PIN can be
        ' typed.
        ui.On(Of SelectMasa)(Sub(f)
                                 tables += 1
                                 f.btnInapoi.PerformClick()
                             End Sub)
        ui.On(Of SelectMasa)(Sub(f)
                                 tables += 1
                                 f.btnInapoi.PerformClick()
                             End Sub)
        Dim messages As List(Of String) = ui.Run(
            Sub()
                Keys(LoginFRM, "1111")
                Assert.Equal("1111", LoginFRM.PIN.Text)
                LoginFRM.OK.PerformClick()
                Assert.Equal(1, SelectedChelner)

                ' a card reader types the PIN into Pinbox and ends it with Enter
                LoginFRM.Pinbox.Text = "2222"
                ' The private KeyPress handler is called by name with an Enter key, the way the
                ' card reader's Enter reaches it.
                Ui.Call_(LoginFRM, "Pinbox_KeyPress", LoginFRM.Pinbox, New KeyPressEventArgs(ControlChars.Cr))
                Assert.Equal(2, SelectedChelner)

                Keys(LoginFRM, "5555")
                ' An unknown PIN shows one "Utilizator inexistent" message, keeps the waiter
                ' chosen before, and clears both the PIN box and Pintest.
                LoginFRM.OK.PerformClick()
            End Sub)

        Assert.Equal(2, tables)
        Assert.Contains("Utilizator inexistent", Assert.Single(messages))
        Assert.Equal(2, SelectedChelner)
        Assert.Equal("", LoginFRM.PIN.Text)
        Assert.Equal("", Pintest)
    End Sub

    <Fact>
    Public Sub TableOpensTheOrderScreenThenBackToTablesAndLogOut()
        Dim shown As New List(Of String)
        LoginFRM.Show()
        Dim ui As New Ui
        ui.On(Of SelectMasa)(Sub(f)
                                 ' Choosing a zone fills pnlMese with that zone's tables.
                                 f.pnlZone.Controls.OfType(Of Button)().First(Function(b) b.Text = "Terasa").PerformClick()
                                 Assert.Equal(New String() {"Terasa 1", "Terasa 2", "Terasa 3"}, f.pnlMese.Controls.OfType(Of Button)().Select(Function(b) b.Text).ToArray())
                                 f.pnlMese.Controls.OfType(Of Button)().First(Function(b) b.Text = "Terasa 2").PerformClick()
                                 ' The table screen is still visible after the order screen for
                                 ' Terasa 2 was closed back to it.
                                 Assert.True(f.Visible)
                                 f.pnlMese.Controls.OfType(Of Button)().First(Function(b) b.Text = "Terasa 3").PerformClick()
                             End Sub)
        ui.On(Of Comenzi)(Sub(f)
                              shown.Add(f.Text & " " & SelectedZona & "/" & SelectedMasa & " " & SelectedZonaName)
                              ' PictureBox1 goes back to the table screen. The second order screen
                              ' uses PictureBox15 instead, which ends in a logout: the login is
                              ' visible again and no waiter is chosen.
                              Ui.Tap(f.PictureBox1)
                          End Sub)
        ui.On(Of Comenzi)(Sub(f)
                              shown.Add(f.Text & " " & SelectedZona & "/" & SelectedMasa & " " & SelectedZonaName)
                              Ui.Tap(f.PictureBox15)
                          End Sub)
        Dim messages As List(Of String) = ui.Run(
            Sub()
                LoginFRM.Pinbox.Text = "1111"
                Ui.Call_(LoginFRM, "Pinbox_KeyPress", LoginFRM.Pinbox, New KeyPressEventArgs(ControlChars.Cr))
            End Sub)

        Assert.Empty(messages)
        ' Each entry is the form caption, then zone/table, then the zone's name.
        Assert.Equal(New String() {"Terasa 2 2/22 Terasa", "Terasa 3 2/23 Terasa"}, shown.ToArray())
        Assert.False(SelectFRM.Visible)
        Assert.True(LoginFRM.Visible)
        Assert.Equal(0, SelectedChelner)
    End Sub

End Class
