' Keeps the Comenzi form's order list for the selected zone, table and waiter. List loads three
' datasets from the soapdata web service (DSMasaGrupata for the grouped display, DSMasa for the
' individual lines, dsMasaAaComenzi for rows keyed by acome_cod) and draws actComanda from the
' grouped one. stergepoz edits those cached tables, asks the server to delete lines, and then
' redraws through List. procesare sends the lines that have a negative acome_cod. The other
' methods read the cached tables, so they depend on List("refresh") having filled them first; the
' Calculator flag and the Ping timer are shared between these methods.
Option Strict Off
Option Explicit On
Partial Public Class Comenzi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With "refresh" it reloads all three datasets from the server before drawing; with any other
    ''' value it redraws actComanda from the cached DSMasa and DSMasaGrupata as they stand, which is
    ''' how stergepoz and BSelect show their local edits.
    ''' </summary>
    Private Sub List(ByVal actiune As String)
        Dim myColumnHeader5, myColumnHeader0, myColumnHeader2, myColumnHeader3, myColumnHeader4 As ColumnHeader
        Dim t As Integer
        Dim MasaDataSet As New DataSet
        Dim MasaGrupataDataSet As New DataSet


        ' Ping stays stopped until the end of this method, including while any error dialog is
        ' open, and is restarted at the end.
        Ping.Stop()

        actComanda.Visible = False
        ' Paired with EndUpdate near the end, so the list repaints once after all rows have been
        ' added.
        actComanda.BeginUpdate()

        deleteBtn.Visible = True
        sendBtn.Visible = True

        If actiune = "refresh" Then
            deleteBtn.Visible = True
            sendBtn.Visible = True

            ' Stays False while the fetches run; procesare sends nothing while Calculator is
            ' False, and it is set back to True after the fetch block even if every attempt
            ' failed.
            Calculator = False

            ' Each fetch gets up to two attempts: Exit For ends the loop on success, and a caught
            ' exception shows a message and lets the loop try once more.
            For _errorcounter = 0 To 1
                Try
                    ComStream = New System.IO.StringReader(soapdata.GETCOMANDAMASAGRUPATA(SelectedZona, SelectedMasa, SelectedChelner))
                    ComReader = New Xml.XmlTextReader(ComStream)
                    MasaGrupataDataSet.ReadXml(ComReader)
                    ' The shared field is replaced only after ReadXml succeeds, so if both
                    ' attempts fail the previous DSMasaGrupata remains and is drawn again.
                    DSMasaGrupata = MasaGrupataDataSet
                    Exit For
                Catch ex As Web.Services.Protocols.SoapException
                    MsgError("Actualizare lista comenzi grupat (" + ex.Message + ")", "Eroare Restaurant server")
                Catch ex As System.Net.WebException
                    MsgError("Actualizare lista comenzi grupat (" + ex.Message + ")", "Eroare Comunicare in retea")
                Catch ex As Exception
                    MsgError("Actualizare lista comenzi grupat(" + ex.Message + ")", "Eroare necunoscuta")
                End Try
            Next

            For _errorcounter = 0 To 1
                Try
                    ComStream = New System.IO.StringReader(soapdata.GETCOMANDAMASA(SelectedZona, SelectedMasa, SelectedChelner))
                    ComReader = New Xml.XmlTextReader(ComStream)
                    MasaDataSet.ReadXml(ComReader)
                    DSMasa = MasaDataSet
                    Exit For
                Catch ex As Web.Services.Protocols.SoapException
                    MsgError("Actualizare lista comenzi (" + ex.Message + ")", "Eroare Restaurant server")
                Catch ex As System.Net.WebException
                    MsgError("Actualizare lista comenzi (" + ex.Message + ")", "Eroare Comunicare in retea")
                Catch ex As Exception
                    MsgError("Actualizare lista comenzi (" + ex.Message + ")", "Eroare necunoscuta")
                End Try
            Next

            ' GETMASA_AACOMENZI

            For _errorcounter = 0 To 1
                Try
                    ComStream = New System.IO.StringReader(soapdata.GETMASA_AACOMENZI(SelectedZona, SelectedMasa, SelectedChelner))
                    ComReader = New Xml.XmlTextReader(ComStream)
                    ' Unlike the other two fetches, which read into new DataSets, this one reloads
                    ' the shared dsMasaAaComenzi, so Reset drops its old tables and schema first
                    ' to prevent ReadXml from merging into stale rows.
                    dsMasaAaComenzi.Reset()
                    dsMasaAaComenzi.ReadXml(ComReader)
                    Exit For
                Catch ex As Web.Services.Protocols.SoapException
                    MsgError("Actualizare lista aacomenzi (" + ex.Message + ")", "Eroare Restaurant server")
                Catch ex As System.Net.WebException
                    MsgError("Actualizare lista aacomenzi (" + ex.Message + ")", "Eroare Comunicare in retea")
                Catch ex As Exception
                    MsgError("Actualizare lista aacomenzi (" + ex.Message + ")", "Eroare necunoscuta")
                End Try
            Next

        End If

        Calculator = True

        actComanda.Clear()

        ' All five columns are rebuilt on every call because Clear removed both the items and the
        ' columns.
        myColumnHeader5 = New ColumnHeader()
        myColumnHeader0 = New ColumnHeader()
        myColumnHeader2 = New ColumnHeader()
        myColumnHeader3 = New ColumnHeader()
        myColumnHeader4 = New ColumnHeader()
        myColumnHeader5.Text = "P."
        myColumnHeader5.TextAlign = HorizontalAlignment.Left
        myColumnHeader5.Width = 20
        myColumnHeader0.Text = "Produs"
        myColumnHeader0.TextAlign = HorizontalAlignment.Left
        myColumnHeader0.Width = 145
        myColumnHeader2.Text = "Ct."
        myColumnHeader2.TextAlign = HorizontalAlignment.Left
        myColumnHeader2.Width = 70
        myColumnHeader3.Text = "Pret"
        myColumnHeader3.TextAlign = HorizontalAlignment.Left
        myColumnHeader3.Width = 70
        ' This zero-width column carries msto_cod, and that value is also placed in each item's
        ' Tag.
        myColumnHeader4.Text = ""
        myColumnHeader4.Width = 0
        actComanda.Columns.Add(myColumnHeader5)
        actComanda.Columns.Add(myColumnHeader0)
        actComanda.Columns.Add(myColumnHeader2)
        actComanda.Columns.Add(myColumnHeader3)
        actComanda.Columns.Add(myColumnHeader4)
        actComanda.HeaderStyle = ColumnHeaderStyle.None

        'cleanup the combine prod

        If Convert.ToInt32(DSMasa.Tables(0).Rows(0).Item("nr_client")) = 0 And DSMasaGrupata.Tables(0).Rows.Count > 1 Then
            ' When the first row has nr_client 0 and the grouped table also has other rows, that
            ' first row is removed from both tables. When it is the only grouped row, it is kept
            ' and the list is hidden further down.
            DSMasa.Tables(0).Rows(0).Delete()
            DSMasa.Tables(0).AcceptChanges()
        End If
        If Convert.ToInt32(DSMasaGrupata.Tables(0).Rows(0).Item("nr_client")) = 0 And DSMasaGrupata.Tables(0).Rows.Count > 1 Then
            DSMasaGrupata.Tables(0).Rows(0).Delete()
            DSMasaGrupata.Tables(0).AcceptChanges()
        End If

        Dim RcNr, RcDescr, RcCant, RcPret, RcMstoCod As String

        Dim noditems As Integer = 0
        ' Row 0 of both tables is read above and below this point, so each table needs at least
        ' one row here.
        noditems = DSMasaGrupata.Tables(0).Rows.Count

        For t = 0 To noditems - 1
            Try
                RcNr = DSMasaGrupata.Tables(0).Rows(t)("nr_client")
                RcDescr = DSMasaGrupata.Tables(0).Rows(t)("descriere")
                RcCant = DSMasaGrupata.Tables(0).Rows(t)("cantitate")
                RcPret = DSMasaGrupata.Tables(0).Rows(t)("pret_v")
                RcMstoCod = DSMasaGrupata.Tables(0).Rows(t)("msto_cod")
                ' Each item's Text is nr_client, which deleteBtn_Click reads back as the client
                ' number.
                itemcol = New ListViewItem(RcNr)
                itemcol.SubItems.Add(RcDescr)
                itemcol.SubItems.Add(RcCant)
                itemcol.SubItems.Add(RcPret)
                itemcol.SubItems.Add(RcMstoCod)
                ' deleteBtn_Click converts this Tag to an integer to find the product to delete.
                itemcol.Tag = RcMstoCod
                actComanda.Items.Add(itemcol)
                actComanda.BackColor = Color.Gold
                actComanda.Refresh()
            Catch e As Exception
                MsgError("Erroare 41: Eroare la actualizare lista comenzi (" + e.Message + ")", "Eroare program")
            End Try
        Next t

        ' If the only grouped row has nr_client 0, the table is shown as empty: the list and both
        ' buttons are hidden.
        If DSMasaGrupata.Tables(0).Rows(0)("nr_client") = 0 And DSMasaGrupata.Tables(0).Rows.Count = 1 Then
            actComanda.Visible = False
            deleteBtn.Visible = False
            sendBtn.Visible = False

            actComanda.Refresh()
        Else
            actComanda.Visible = True
            deleteBtn.Visible = True
            sendBtn.Visible = True
            actComanda.Refresh()
        End If

        ' TotalM is the sum of pret_v over the grouped rows left after the cleanup. For example,
        ' rows priced 12 and 8.5 give 20.5.
        TotalM = CDbl(DSMasaGrupata.Tables(0).Compute("sum(pret_v)", ""))
        CalcPers(SelectedPersoana)

        actComanda.EndUpdate()
        actComanda.Refresh()
        Ping.Start()
        PinBox.Focus()

    End Sub

    ''' <summary>
    ''' True when DSMasa has no rows; otherwise the result depends only on the first row, because
    ''' both branches inside the loop exit on i = 0.
    ''' </summary>
    Private Function procesat() As Boolean
        Dim i As Integer
        With DSMasa

            If DSMasa.Tables(0).Rows.Count = 0 Then
                procesat = True
                Exit Function
            End If
            For i = 0 To .Tables(0).Rows.Count - 1
                ' A negative acome_cod marks a line that procesare sends and that stergepoz
                ' removes without calling the server.
                If .Tables(0).Rows(i).Item("acome_cod") < 0 Then
                    procesat = True
                    Exit Function
                Else
                    procesat = False
                    Exit Function
                End If
            Next i

        End With
    End Function

    ''' <summary>
    ''' Reloads the list only when this form has not already been focused for the current order and
    ''' the selected table, zone or waiter differs from the stored _SelectedMasa, _SelectedZona and
    ''' _SelectedChelner. If all three match, nothing happens, not even the PinBox focus.
    ''' </summary>
    Private Sub Comenzi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

        If Not ComandaFocused Then
            If SelectedMasa = _SelectedMasa And SelectedZona = _SelectedZona And SelectedChelner = _SelectedChelner Then
            Else
                Try
                    List("refresh")
                    ' Set only after a reload succeeds, so the next focus event just moves focus
                    ' to PinBox.
                    ComandaFocused = True
                    PinBox.Focus()
                Catch ex As Exception
                    MsgError("Erroare :42 Eroare focusare pe comanda (" + ex.Message + ")", "Eroare Restaurant server")
                End Try
            End If
        Else
            PinBox.Focus()
        End If
    End Sub


    Private Sub deleteBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteBtn.Click
        Dim snr_client As String
        Dim smsto_cod As Integer
        Dim input As Integer

        Dim index As ListView.SelectedIndexCollection

        ' Set before the confirmation box is shown, so any GotFocus raised while deleting only
        ' moves focus to PinBox instead of reloading the list.
        ComandaFocused = True

        index = actComanda.SelectedIndices

        ' Nothing is selected, so there is nothing to delete and no prompt is shown.
        If index.Count = 0 Then
            Exit Sub
        End If

        input = MsgBox(" Stergeti pozitia din comanda ? ", vbQuestion + vbYesNo, " Confirmare stergere ")
        If input = vbYes Then

            index = actComanda.SelectedIndices
            ' Only the first selected item is deleted, even when several are selected.
            snr_client = actComanda.Items.Item((index(0))).Text
            smsto_cod = Convert.ToInt32(actComanda.Items.Item((index(0))).Tag.ToString())

            stergepoz(snr_client, smsto_cod)

        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Deletes every DSMasa line for one client and product. Lines with a negative acome_cod are
    ''' dropped locally; the others are sent to the server in one call and dropped locally once it
    ''' returns True. Matching dsMasaAaComenzi rows are removed with each line, and the list is
    ''' redrawn at the end.
    ''' </summary>
    Private Sub stergepoz(ByVal snr_client As String, ByVal smsto_cod As Integer)
        Dim acodes As String

        Dim t As Integer
        Dim y As Integer
        Dim acode As Integer
        Dim Cp As Integer

        Dim outtrans As Boolean

        Dim dMasaAaComenzi_row As System.Data.DataRow

        Debug = "SysDebug 1.0"

        outtrans = False
        t = 0

        While t < DSMasa.Tables(0).Rows.Count
            ' Looks for at least one matching line with a positive acome_cod. Only such lines need
            ' the GoSuperChelner check below; if that check fails, nothing is deleted.
            If Convert.ToInt32(DSMasa.Tables(0).Rows(t)("nr_client").ToString) = Convert.ToInt32(snr_client) And Convert.ToInt32(DSMasa.Tables(0).Rows(t)("msto_cod")) = smsto_cod And Convert.ToInt32(DSMasa.Tables(0).Rows(t)("acome_cod")) > 0 Then
                outtrans = True
                Exit While
            End If
            t = t + 1
        End While

        If outtrans Then
            If Not GoSuperChelner() Then Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        Cursor.Show()

        Debug = "Counting DSMASA - 1"

        Cp = DSMasa.Tables(0).Rows.Count

        Debug = "Getting acome_cod list from DSMASA si FLAG PROCESARE"

        t = 0
        ' After a row is deleted, AcceptChanges removes it and shifts the later rows up, so t is
        ' advanced only when the current row is kept.
        While t < DSMasa.Tables(0).Rows.Count
            If Convert.ToInt32(DSMasa.Tables(0).Rows(t)("nr_client").ToString) = Convert.ToInt32(snr_client) And Convert.ToInt32(DSMasa.Tables(0).Rows(t)("msto_cod")) = smsto_cod And Convert.ToInt32(DSMasa.Tables(0).Rows(t)("acome_cod")) < 0 Then
                acode = DSMasa.Tables(0).Rows(t)("acome_cod")

                DSMasa.Tables(0).Rows(t).Delete()
                DSMasa.Tables(0).AcceptChanges()

                ' Delete also the same rows from masa_aacomenzi
                For Each dMasaAaComenzi_row In dsMasaAaComenzi.Tables(0).Select("acome_cod=" & acode)
                    ' Rows are removed through the array returned by Select, which leaves the
                    ' enumeration unaffected by the deletes; the single AcceptChanges afterwards
                    ' removes them from the table.
                    dMasaAaComenzi_row.Delete()
                Next
                dsMasaAaComenzi.Tables(0).AcceptChanges()
            Else
                t = t + 1
            End If
        End While


        Cp = DSMasa.Tables(0).Rows.Count

        acodes = ""
        ' Collects the acome_cod of every matching line still present, that is, the ones not
        ' deleted locally. For example, codes 15 and 22 give "15, 22, ".
        For y = 0 To Cp - 1
            If Convert.ToInt32(DSMasa.Tables(0).Rows(y)("nr_client").ToString) = Convert.ToInt32(snr_client) And Convert.ToInt32(DSMasa.Tables(0).Rows(y)("msto_cod")) = smsto_cod Then
                acodes = acodes + DSMasa.Tables(0).Rows(y)("acome_cod").ToString + ", "
            End If
        Next

        If acodes <> "" Then

            ' Drops the trailing ", ", so "15, 22, " becomes "15, 22", the list sent to
            ' STERGEACOMENZI.
            acodes = acodes.Substring(0, Len(acodes) - 2)

            Debug = "Counting DSMASA - 2"

            Cp = DSMasa.Tables(0).Rows.Count
            y = 0

            Debug = "deleting from DSMASA "

            Cp = DSMasaGrupata.Tables(0).Rows.Count
            y = 0

            For _errorcounter = 0 To 1
                Try
                    ' Local rows are removed only when the server returns True. On False, Exit For
                    ' still ends the loop without a retry, and acodes stays non-empty.
                    If soapdata.STERGEACOMENZI(acodes) Then
                        t = 0
                        While t < DSMasa.Tables(0).Rows.Count
                            If Convert.ToInt32(DSMasa.Tables(0).Rows(t)("nr_client").ToString) = Convert.ToInt32(snr_client) And Convert.ToInt32(DSMasa.Tables(0).Rows(t)("msto_cod")) = smsto_cod Then
                                acode = DSMasa.Tables(0).Rows(t)("acome_cod")

                                DSMasa.Tables(0).Rows(t).Delete()
                                DSMasa.Tables(0).AcceptChanges()


                                ' Delete also the same rows from masa_aacomenzi

                                For Each dMasaAaComenzi_row In dsMasaAaComenzi.Tables(0).Select("acome_cod=" & acode)
                                    dMasaAaComenzi_row.Delete()
                                Next
                                dsMasaAaComenzi.Tables(0).AcceptChanges()
                            Else
                                t = t + 1
                            End If
                        End While
                        acodes = ""
                    End If
                    Exit For
                Catch ex As Web.Services.Protocols.SoapException
                    ' After any of these exceptions the loop makes one more attempt; acodes is
                    ' left unchanged, so if both attempts fail the grouped row stays listed.
                    _errorcounter1 = 1
                    MsgError("  Eroare stergere  ! (" + ex.Message + ")", "Eroare comunicare cu Restaurant server ! ")
                Catch ex As System.Net.WebException
                    _errorcounter1 = 1
                    MsgError("  Eroare stergere  ! (" + ex.Message + ")", "Eroare comunicare pe retea ! ")
                Catch ex As Exception
                    _errorcounter1 = 1
                    MsgError(" Eroare stergere ! (" + ex.Message + ")", "Eroare necunoscuta ! ")
                End Try
            Next

        End If

        ' Grouped rows for this client and product are removed once none of its lines is left:
        ' acodes is emptied when the server has deleted the sent ones, so a line it keeps stays listed.
        If acodes = "" Then
            t = 0
            While t < DSMasaGrupata.Tables(0).Rows.Count
                If Convert.ToInt32(DSMasaGrupata.Tables(0).Rows(t)("nr_client").ToString) = Convert.ToInt32(snr_client) And Convert.ToInt32(DSMasaGrupata.Tables(0).Rows(t)("msto_cod")) = smsto_cod Then
                    DSMasaGrupata.Tables(0).Rows(t).Delete()
                    DSMasaGrupata.Tables(0).AcceptChanges()
                Else
                    t = t + 1
                End If
            End While
        End If

        ' If no lines are left, the table is reloaded from the server; otherwise the edited cache
        ' is redrawn without a server call.
        If DSMasa.Tables(0).Rows.Count = 0 Then
            List("refresh")
        Else
            List("norefresh")
        End If

        Ping.Start()
    End Sub

    ''' <summary>
    ''' Sends every DSMasa line with a negative acome_cod to the server in a single call. The call
    ''' carries a comma-separated text of the line fields and an XML copy, with schema, of the
    ''' matching dsMasaAaComenzi rows.
    ''' </summary>
    Private Sub procesare()
        Dim i As Integer
        Dim MenuCmdString As String
        Dim Cp As Integer
        Dim flagvirgula As Boolean


        Dim fltrdt As DataTable
        Dim memoryStream As System.IO.MemoryStream
        Dim xmlWriter As Xml.XmlTextWriter

        Dim dMasaAaComenzi_row As System.Data.DataRow

        Dim ResultT As String

        Ping.Stop()

        Cursor.Current = Cursors.WaitCursor
        Cursor.Show()

        ' The form stays disabled during the blocking call and is re-enabled in both branches
        ' below.
        Me.Enabled = False

        ' Calculator is False only between the start and end of a refresh in List, and then
        ' nothing is sent.
        If Calculator Then

            Cp = DSMasa.Tables(0).Rows.Count
            MenuCmdString = ""
            For i = 0 To Cp - 1
                ' The flag is reset for every row, so every row gets the trimmed message text and
                ' the Else branch is never taken.
                flagvirgula = False
                ' Each sent line contributes ten comma-terminated fields. For example, acome_cod
                ' -3, zone 1, table 5, waiter 2, client 1, product 40, quantity 2, price 10 and an
                ' empty message give "-1,-3,1,5,2,1,40,2,10,,".
                If DSMasa.Tables(0).Rows(i)("acome_cod") < 0 Then
                    MenuCmdString = MenuCmdString + "-1" & ","
                    MenuCmdString = MenuCmdString + DSMasa.Tables(0).Rows(i)("acome_cod").ToString & ","
                    MenuCmdString = MenuCmdString + SelectedZona.ToString & ","
                    MenuCmdString = MenuCmdString + SelectedMasa.ToString & ","
                    MenuCmdString = MenuCmdString + SelectedChelner.ToString & ","
                    MenuCmdString = MenuCmdString + DSMasa.Tables(0).Rows(i)("nr_client").ToString & ","

                    MenuCmdString = MenuCmdString + DSMasa.Tables(0).Rows(i)("msto_cod").ToString & ","
                    MenuCmdString = MenuCmdString + DSMasa.Tables(0).Rows(i)("cantitate").ToString & ","
                    MenuCmdString = MenuCmdString + DSMasa.Tables(0).Rows(i)("pret_v").ToString & ","

                    If Not flagvirgula Then
                        MenuCmdString = MenuCmdString + Msgfrm.TXTMSG.Text.Trim + ","
                        flagvirgula = True
                    Else
                        MenuCmdString = MenuCmdString + ","
                    End If
                Else
                    MenuCmdString = MenuCmdString
                End If
            Next i

            If Len(MenuCmdString) <> 0 Then

                Dim TransString As String
                TransString = ""

                MenuCmdString.Substring(0, Len(MenuCmdString) - 1)
                ' Clone copies only the table structure, so fltrdt ends up holding just the
                ' dsMasaAaComenzi rows with a negative acome_cod.
                fltrdt = dsMasaAaComenzi.Tables(0).Clone()
                For Each dMasaAaComenzi_row In dsMasaAaComenzi.Tables(0).Select("acome_cod<0")
                    fltrdt.ImportRow(dMasaAaComenzi_row)
                Next

                memoryStream = New System.IO.MemoryStream
                xmlWriter = New Xml.XmlTextWriter(memoryStream, System.Text.Encoding.ASCII)
                ' WriteSchema puts the table schema in front of the rows, and the ASCII bytes are
                ' then turned into the string sent as the second argument.
                fltrdt.WriteXml(xmlWriter, XmlWriteMode.WriteSchema)
                TransString = System.Text.Encoding.ASCII.GetString(memoryStream.ToArray)

                For _errorcounter = 0 To 1
                    Try
                        ResultT = soapdata.TRIMITECOMENZINEPROCESATE(MenuCmdString, TransString)
                        Exit For
                    Catch ex As Web.Services.Protocols.SoapException
                        MsgError("Eroare la procesare comenzi (" + ex.Message + ")", "Eroare Restaurant server")
                    Catch ex As System.Net.WebException
                        ' When Trimis_executat accepts the network exception, the loop ends
                        ' without an error message or a second attempt.
                        If Trimis_executat(ex) Then Exit For
                        MsgError("Eroare la procesare comenzi (" + ex.Message + ")", "Eroare Comunicare in retea")
                    Catch ex As Exception
                        MsgError("Eroare la procesare comenzi (" + ex.Message + ")", "Eroare necunoscuta")
                    End Try
                Next

            End If

            ' Ping, the cursor and the form are restored after the send attempts, whatever their
            ' outcome.
            Ping.Start()
            Cursor.Current = Cursors.Default
            Cursor.Hide()

            Me.Enabled = True

        Else

            Ping.Start()
            Cursor.Current = Cursors.Default
            Cursor.Hide()

            Me.Enabled = True

        End If


    End Sub

    ''' <summary>
    ''' Handles a press on one of the twelve Sbuttons. A button with empty text only sends focus
    ''' back to PinBox.
    ''' </summary>
    Private Sub BSelect(ByVal nr As Integer)
        If Sbuttons(nr).Text = "" Then
            PinBox.Focus()
            Exit Sub
        Else
            PinBox.Focus()
        End If

        ' Recolors every button: black when it has no text, yellow when nod is 1, light gray
        ' otherwise. The pressed button is then marked sky blue.
        For i = 0 To 11
            If Sbuttons(i).Text = "" Then
                Sbuttons(i).BackColor = Color.Black
            Else
                Sbuttons(i).BackColor = Color.Yellow
                If nod(i) <> 1 Then Sbuttons(i).BackColor = Color.LightGray
            End If
        Next i

        Sbuttons(nr).BackColor = Color.LightSkyBlue

        ' When nod is 1, the pressed button opens a further set of buttons through BuildPButtons,
        ' with pofset taking the previous ppofset and ppofset reset to 0. Otherwise its msto_cod
        ' becomes the selected product.
        If nod(nr) = 1 Then

            pofset = ppofset

            ppofset = 0

            BuildPButtons(Sbuttonstag(nr))

        Else

            SelectedProdus = SbuttonsTagMsto_Cod(nr)

            ' Passes the selected waiter, table, zone, person and product to PutInList, with 0 as
            ' the last argument.
            PutInList(SelectedChelner, SelectedMasa, SelectedZona, SelectedPersoana, SelectedProdus, 0)

            Try
                ' Redraws from the cached tables without a server call; any exception from the
                ' redraw is ignored.
                List("norefresh")
            Catch ex As Exception
            End Try

        End If
    End Sub
End Class
