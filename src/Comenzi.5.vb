Imports System.Web.Services.Protocols

Partial Public Class Comenzi
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Walks one level up the category tree. It finds the DSmstocat row whose cod equals the
    ''' current pnparent and replaces pnparent with that row's parent_cod. If no row matches,
    ''' pnparent keeps its value.
    ''' </summary>
    Private Sub backBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backBtn.Click
        maxsor = DSmstocat.Tables(0).Rows.Count

        For keres = 0 To maxsor - 1
            If DSmstocat.Tables(0).Rows(keres).Item("cod") = pnparent Then pnparent = CInt(DSmstocat.Tables(0).Rows(keres).Item("parent_cod")) : Exit For

        Next

        ' A parent below 1 means the top was reached, so the buttons are rebuilt from the first
        ' row's cod. Otherwise pofset is copied into ppofset and reset to 0 before the parent
        ' level is built.
        If pnparent < 1 Then
            BuildPButtons(CInt(DSmstocat.Tables(0).Rows(0).Item("cod")))
        Else
            ppofset = pofset
            pofset = 0
            BuildPButtons(pnparent)
        End If

    End Sub

    Private Sub _procesat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _procesat.Click

        ' Only the first selected line is used, and its Tag must hold an integer id for
        ' frmModiReteta. With nothing selected the click does nothing.
        Dim mycoll As System.Windows.Forms.ListView.SelectedIndexCollection = actComanda.SelectedIndices
        Dim itm As Integer

        If mycoll.Count = 0 Then
            Exit Sub
        End If
        itm = Convert.ToInt32(actComanda.Items(mycoll.Item(0)).Tag.ToString)
        Dim ModFrm As New frmModiReteta(itm)
        ModFrm.ShowDialog()
        ' The dialog is disposed as soon as ShowDialog returns, because closing a modal form does
        ' not dispose it.
        ModFrm.Dispose()
        ModFrm = Nothing

    End Sub
    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click

        ' procesare runs before the print dialog opens. i_Voucher_cod is set to -1 before
        ' Set_VC_Buttons runs, and the list is refreshed once the dialog closes.
        procesare()
        i_Voucher_cod = -1
        PrintFRM.Set_VC_Buttons()
        PrintFRM.ShowDialog()

        List("refresh")

    End Sub

    Private Sub Crefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Crefresh.Click

        ' The Ping keep-alive timer stays stopped for the whole refresh and is restarted at the
        ' end.
        Ping.Stop()

        Dim fDs As New DataSet
        procesare()
        refreshprogress.Visible = True
        refreshprogress.Value = 10
        refreshprogress.Refresh()



        List("refresh")

        refreshprogress.Value = 60
        refreshprogress.Refresh()

        ' At most two download attempts are made (_errorcounter 0 and 1), and each failure shows
        ' its own message. DSmstocat is replaced only after fDs has loaded, so if both attempts
        ' fail BuildButtons still uses the previous product data.
        _errorcounter = 0
        While (_errorcounter <= 1)
            Try
                Sstream = New System.IO.StringReader(soapdata.GetMstocatAsXML(My.Settings.tree_id))
                Sreader = New System.Xml.XmlTextReader(Sstream)
                fDs.ReadXml(Sreader)
                DSmstocat.Clear()
                DSmstocat = fDs ' Sincro din xml
                Exit While
            Catch SOAPe As SoapException
                _errorcounter1 = 1
                MsgError("Eroare la Descarcare produse (" & SOAPe.Message & ")", "Eroare Restaurant server")
            Catch WebE As System.Net.WebException
                _errorcounter1 = 1
                MsgError("Eroare la Descarcare produse (" & WebE.Message & ")", "Eroare comunicare prin retea")
            Catch ex As Exception
                _errorcounter1 = 1
                MsgError("Eroare la Descarcare produse" & ex.Message, "Eroare necunoscuta")
            End Try
            _errorcounter = _errorcounter + 1
        End While

        refreshprogress.Value = 80
        refreshprogress.Refresh()

        ' Rows(0) must exist, because the button tree starts from the first row's cod.
        BuildButtons(CInt(DSmstocat.Tables(0).Rows(0).Item("cod")))

        refreshprogress.Value = 100
        refreshprogress.Refresh()
        refreshprogress.Visible = False


        Ping.Start()

    End Sub


    Private Sub Comenzi_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each time the form gains focus, it registers OrderStatusFrm.ParentFRM as the active
        ' form, restarts Ping and moves the cursor to PinBox.
        StartModule.ActiveForm = OrderStatusFrm.ParentFRM
        Ping.Start()
        PinBox.Focus()

    End Sub
    Public Sub CalcPers(ByVal Nr As Integer)
        Ping.Stop()
        Dim tmpValoare As Double

        ' Sums pret_v over the DSMasaGrupata rows whose nr_client equals Nr, e.g. prices 10 and
        ' 15.5 give 25.5. With no matching rows Compute yields DBNull, CDbl throws and tmpValoare
        ' stays 0.
        Try
            tmpValoare = CDbl(DSMasaGrupata.Tables(0).Compute("sum(pret_v)", "nr_client = " & Nr.ToString))
        Catch ex As Exception
            SelPersTotal.Text = " "
        End Try
        SelPersTotal.Text = "Pers : " & SelectedPersoana.ToString & " : " & tmpValoare.ToString
        ' The zone total is fetched from the server. Any failure only shows a message, so the
        ' table label is still updated and Ping restarted.
        Try
            nZONA.Text = SelectedZonaName & " : " & soapdata.getvaloareZona(SelectedChelner, SelectedZona).ToString
        Catch sop As SoapException
            MsgError("Actualizare total zona (" & sop.Message & ")", "Eroare Restaurant server")
        Catch we As System.Net.WebException
            MsgError("Actualizare total zona (" & we.Message & ")", "Eroare Comunicare in retea")
        Catch ee As Exception
            MsgError("Actualizare total zona (" & ee.Message & ")", "Eroare necunoscuta")
        End Try

        nMASA.Text = SelectedMasaName & " : " & TotalM.ToString
        Ping.Start()
    End Sub
    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click

        CloseForm()

    End Sub
    Public Sub CloseForm()

        ' procesare runs while the selection is still set. The table, name, zone and waiter are
        ' copied into the underscore fields before SelectedChelner is cleared, and the LoginFRM
        ' PIN fields are emptied.
        procesare()

        lbSuperChelner = False

        TempSelectedZona = 0

        TempselectedButton = 0
        _SelectedMasa = SelectedMasa
        _SelectedMasaName = SelectedMasaName
        _SelectedZona = SelectedZona
        _SelectedChelner = SelectedChelner
        SelectedChelner = 0
        ComandaFocused = False
        Pintest = ""
        LoginFRM.PIN.Text = ""
        LoginFRM.Pinbox.Text = ""
        SelectFRM.Close()
        Me.Close()

    End Sub
    Private Sub PinBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PinBox.KeyPress
        ' Enter submits the PIN, and procesare runs before changeUser switches the user. On
        ' success the form closes; otherwise focus returns for another try. The box is cleared in
        ' both cases.
        If e.KeyChar = ChrW(Keys.Enter) Then
            procesare()
            If LoginOut.changeUser(PinBox.Text) Then
                Me.Close()
            Else
                PinBox.Focus()
                MsgBox("Utilizator inexistent !!! ", MsgBoxStyle.Exclamation, " Login ... ")
            End If
            PinBox.Text = ""
        End If


    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        ' Switches to quantity entry: Panel4 and Panel5 are locked, OK is enabled and TempPersoana
        ' starts empty.
        Panel4.Enabled = False
        Panel5.Enabled = False
        OK.Enabled = True
        OKCantitate = True
        TempPersoana = ""

    End Sub

    Private Sub _PONT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _PONT.Click
        ' Allows at most one decimal point in the typed value.
        If TempPersoana.Contains(".") Then Exit Sub
        TempPersoana = TempPersoana & "."
        txtCantitate.Text = TempPersoana
    End Sub

    Private Sub _C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _C.Click
        TempPersoana = ""
        txtCantitate.Text = TempPersoana
    End Sub

    Private Sub Ping_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ping.Tick

        ' PingIcon shows only while the keep-alive call runs. Errors are swallowed so a failed
        ' ping never interrupts the user.
        PingIcon.Visible = True
        Try
            soapdata.WAKEUP()
        Catch ex As Exception

        End Try
        PingIcon.Visible = False

    End Sub

    ''' <summary>
    ''' Turns the whole keypad (digits, C and point) on or off together.
    ''' </summary>
    Private Sub Set_calc_calcbtns(ByVal b_enabled As Boolean)
        _1.Enabled = b_enabled
        _2.Enabled = b_enabled
        _3.Enabled = b_enabled
        _4.Enabled = b_enabled
        _5.Enabled = b_enabled
        _6.Enabled = b_enabled
        _7.Enabled = b_enabled
        _8.Enabled = b_enabled
        _9.Enabled = b_enabled
        _0.Enabled = b_enabled
        _C.Enabled = b_enabled
        _PONT.Enabled = b_enabled
    End Sub

    Private Sub minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minus.Click
        ' Toggles a leading minus: empty gives "-", "3" gives "-3" and "-3" gives "3".
        If TempPersoana = "" Then
            TempPersoana = "-"
        Else
            If Not TempPersoana.StartsWith("-") Then
                TempPersoana = "-" & TempPersoana
            Else
                TempPersoana = TempPersoana.Substring(1)
            End If
        End If
        txtCantitate.Text = TempPersoana
    End Sub

    Private Sub InactiveTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' E.g. with InactiveTimeOut 120 and the last activity 130 seconds ago, CloseForm runs.
        If (DateTime.Now() - oActivity.LastActivity).TotalSeconds >= My.Settings.InactiveTimeOut Then
            Me.CloseForm()
        End If
    End Sub

#Region " Methods for Orderstatus "
    Public Sub ReposOrederStatusFrm()
        ' OrderStatusFrm is placed at x = Me.Width, top 0, with the same height. Its Panel1 is 20
        ' pixels shorter than that form.
        If My.Settings.bShowOrderstatus Then
            Me.OrderStatusFrm.Location = New Point(Me.Width, 0)
            Me.OrderStatusFrm.Height = Me.Height
            Me.OrderStatusFrm.Panel1.Height = Me.OrderStatusFrm.Height - 20
        End If
    End Sub
#End Region

End Class
