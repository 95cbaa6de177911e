' Runs the order-entry screen of a form where category and product buttons, a digit keypad and an
' OK button build one table's order. A product click goes through PBSelect to PutInList. PutInList
' looks up the product's description and price in DSmstocat. It appends a row with a negative
' acome_cod to DSMasa and adds the amount to a per-person, per-product total in DSMasaGrupata.
' Keypad digits collect in TempPersoana. OK applies that number either as the selected person or,
' through modicantitate, as a new quantity. The new quantity becomes a signed delta for
' PutInListmodcant, which consumes negative-code rows first and then positive-code rows, whose
' deletion is sent to the server.
Partial Public Class Comenzi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' nr is the slot index 0–11 shared by Pbuttons, pnod, pbuttonstag and pbuttonsTagMsto_Cod. A
    ''' slot with empty text only returns focus to PinBox. When pnod is 1, the slot rebuilds the
    ''' product buttons from its tag instead of placing an order.
    ''' </summary>
    Private Sub PBSelect(ByVal nr As Integer)
        Dim i As Integer = 0
        If Pbuttons(nr).Text = "" Then
            PinBox.Focus()
        Else
            PinBox.Focus()
            If pnod(nr) = 1 Then
                ' The current product page offset moves into pofset, and ppofset is reset to 0 so
                ' the rebuilt level starts at its first page.
                pofset = ppofset
                ppofset = 0
                BuildPButtons(pbuttonstag(nr))
            Else
                ' The product code stays in SelectedProdus. PutInList then reads the quantity from
                ' txtCantitate, with blank meaning 1.
                SelectedProdus = pbuttonsTagMsto_Cod(nr)
                PutInList(SelectedChelner, SelectedMasa, SelectedZona, SelectedPersoana, SelectedProdus, 0)
                Try
                    ' Any exception from List is discarded; by this point the row has already been
                    ' added to DSMasa and DSMasaGrupata.
                    List("norefresh")
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        ' Buttons b1 to b12 map to BSelect slot indexes 0 to 11 in order.
        BSelect(0)
    End Sub
    Private Sub b2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2.Click
        BSelect(1)
    End Sub
    Private Sub b3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b3.Click
        BSelect(2)
    End Sub
    Private Sub b4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b4.Click
        BSelect(3)
    End Sub
    Private Sub b5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b5.Click
        BSelect(4)
    End Sub
    Private Sub b6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b6.Click
        BSelect(5)
    End Sub
    Private Sub b7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b7.Click
        BSelect(6)
    End Sub
    Private Sub b8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b8.Click
        BSelect(7)
    End Sub
    Private Sub b9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b9.Click
        BSelect(8)
    End Sub
    Private Sub b10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b10.Click
        BSelect(9)
    End Sub
    Private Sub b11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b11.Click
        BSelect(10)
    End Sub
    Private Sub b12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b12.Click
        BSelect(11)
    End Sub

    Private Sub sb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb1.Click
        ' Buttons sb1 to sb12 map to PBSelect slot indexes 0 to 11 in order.
        PBSelect(0)
    End Sub
    Private Sub sb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb2.Click
        PBSelect(1)
    End Sub
    Private Sub sb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb3.Click
        PBSelect(2)
    End Sub
    Private Sub sb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb4.Click
        PBSelect(3)
    End Sub
    Private Sub sb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb5.Click
        PBSelect(4)
    End Sub
    Private Sub sb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb6.Click
        PBSelect(5)
    End Sub
    Private Sub sb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb7.Click
        PBSelect(6)
    End Sub
    Private Sub sb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb8.Click
        PBSelect(7)
    End Sub
    Private Sub sb9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb9.Click
        PBSelect(8)
    End Sub
    Private Sub sb10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb10.Click
        PBSelect(9)
    End Sub
    Private Sub sb11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb11.Click
        PBSelect(10)
    End Sub
    Private Sub sb12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb12.Click
        PBSelect(11)
    End Sub

    ''' <summary>
    ''' Applies a signed quantity change for person PILpe and product PILpr. A positive change adds
    ''' to an existing negative-code row, or creates one. A negative change first consumes
    ''' negative-code rows, then positive-code rows, and re-adds any positive remainder. Example:
    ''' negative-code row of 2, positive-code row of 3, change -4. Step one: 2-4 = -2, and that row
    ''' is deleted. Step two: 3-2 = 1, that row is deleted and its code is sent for deletion. Step
    ''' three: a new negative-code row of 1 is added.
    ''' </summary>
    Sub PutInListmodcant(ByVal PILch As Integer, ByVal PILzo As Integer, ByVal PILMa As Integer, ByVal PILpe As Integer, ByVal PILpr As Integer, ByVal PILcantitate As Double)

        'seleciteaza produsul cu msto_cod = PILmc 
        Dim selvalue As String = ""
        Dim selPret As Double
        Dim gasit As Boolean = False
        Dim okcauta As Boolean = True
        ' c is reused below as the row count of DSMasa and then of DSMasaGrupata.
        Dim c As Integer = DSmstocat.Tables(0).Rows.Count

        Try
            For i As Integer = 0 To c - 1

                ' The scan stops at the first catalogue row with a matching msto_cod.
                If PILpr = Convert.ToInt32(DSmstocat.Tables(0).Rows(i)("msto_cod")) Then
                    selvalue = DSmstocat.Tables(0).Rows(i)("value").ToString
                    selPret = Convert.ToDouble(DSmstocat.Tables(0).Rows(i)("pret_a"))
                    gasit = True
                    Exit For
                End If
            Next
        Catch ex As Exception
            ' If the scan throws before a match, gasit stays False, and the "product not found"
            ' message also appears.
            _errorcounter1 = 1
            MsgError("Eroare actualizare punere in lista comenzi (" & ex.Message & ")", "Eroare cautare ... ")
        End Try
        If gasit = False Then
            MsgBox("Produs inexistent in baze de date curente, apasati butonul REFRESH si incercati din nou !!! ", MsgBoxStyle.Information, "Cautare produs ...")
            'produs inexistent in baza de date rapida
        Else

            ' Zero and negative changes both take the Else branch.
            If PILcantitate > 0 Then

                okcauta = True
                'verfic daca sunt deja date comandate
                Try
                    c = DSMasa.Tables(0).Rows.Count
                    For i As Integer = 0 To c - 1
                        ' Only the first matching negative-code row receives the change; Exit For
                        ' stops the scan there.
                        If Convert.ToInt32(DSMasa.Tables(0).Rows(i)("nr_client")) = PILpe And Convert.ToInt32(DSMasa.Tables(0).Rows(i)("msto_cod")) = PILpr And Convert.ToInt32(DSMasa.Tables(0).Rows(i)("acome_cod")) < 0 Then
                            okcauta = False
                            DSMasa.Tables(0).Rows(i)("cantitate") = Convert.ToDouble(DSMasa.Tables(0).Rows(i)("cantitate")) + PILcantitate
                            Exit For
                        End If
                    Next
                    If okcauta = True Then
                        ' seqAcome_cod is incremented before use and then negated. Negative codes
                        ' therefore run -1, -2, … from whatever value the counter held before.
                        seqAcome_cod = seqAcome_cod + 1
                        Dim NRW As DataRow
                        NRW = DSMasa.Tables(0).NewRow
                        NRW("nr_client") = PILpe
                        NRW("msto_cod") = PILpr
                        NRW("descriere") = selvalue
                        NRW("cantitate") = PILcantitate
                        NRW("pret_v") = selPret
                        NRW("procesat") = False
                        NRW("acome_cod") = 0 - seqAcome_cod
                        DSMasa.Tables(0).Rows.Add(NRW)
                    End If
                    ' AcceptChanges commits the edit. Deleted rows are then removed from Rows at
                    ' once instead of staying behind as Deleted.
                    DSMasa.Tables(0).AcceptChanges()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                Dim cnvar_stoc As Double
                cnvar_stoc = PILcantitate

                Try
                    'verfic daca sunt deja anulari de cantitate 
                    'dupa care fac corectia 

                    Dim i As Integer = 0
                    ' Delete plus AcceptChanges removes row i, so the next row shifts into
                    ' position i. The index advances only when the row does not match.
                    While i < DSMasa.Tables(0).Rows.Count
                        If Convert.ToInt32(DSMasa.Tables(0).Rows(i)("nr_client")) = PILpe And Convert.ToInt32(DSMasa.Tables(0).Rows(i)("msto_cod")) = PILpr And Convert.ToInt32(DSMasa.Tables(0).Rows(i)("acome_cod")) < 0 Then
                            'actualizare stoc fara STOC

                            cnvar_stoc = Convert.ToDouble(DSMasa.Tables(0).Rows(i)("cantitate")) + cnvar_stoc
                            DSMasa.Tables(0).Rows(i).Delete()
                            DSMasa.Tables(0).AcceptChanges()
                        Else
                            i = i + 1
                        End If
                        ' The exit test runs after every step, so rows are consumed only until the
                        ' remainder is no longer negative.
                        If cnvar_stoc >= 0 Then Exit While
                    End While

                    If cnvar_stoc < 0 Then

                        'caut posibilitate cantitate dublu pozitiva 
                        Dim cl_comandate As String = ""
                        i = 0
                        While i < DSMasa.Tables(0).Rows.Count
                            ' Positive codes are gathered into a comma-separated list for the
                            ' server call.
                            If Convert.ToInt32(DSMasa.Tables(0).Rows(i)("nr_client")) = PILpe And Convert.ToInt32(DSMasa.Tables(0).Rows(i)("msto_cod")) = PILpr And Convert.ToInt32(DSMasa.Tables(0).Rows(i)("acome_cod")) > 0 Then

                                cl_comandate = cl_comandate & DSMasa.Tables(0).Rows(i)("acome_cod").ToString & ", "
                                cnvar_stoc = Convert.ToDouble(DSMasa.Tables(0).Rows(i)("cantitate")) + cnvar_stoc
                                DSMasa.Tables(0).Rows(i).Delete()
                                DSMasa.Tables(0).AcceptChanges()
                            Else
                                i = i + 1
                            End If
                            If cnvar_stoc >= 0 Then Exit While
                        End While

                        If Not cl_comandate = "" Then
                            ' Drops the trailing ", ", for example "12, 15, " becomes "12, 15".
                            cl_comandate = cl_comandate.Substring(0, Len(cl_comandate) - 2)
                            'trimit sterge serverului

                            Try

                                ' The rows were already removed from DSMasa before this call, and
                                ' a False result only sets the error counter and shows a message.
                                If soapdata.STERGEACOMENZI(cl_comandate) Then

                                Else
                                    _errorcounter1 = 1
                                    MsgError(" Stergere cantitate veche nereusita! ", "Eroare stergere ! ")

                                End If
                            Catch ex As Web.Services.Protocols.SoapException
                                _errorcounter1 = 1
                                MsgError(" Stergere cantitate veche nereusita ! (" & ex.Message & ")", "Eroare comunicare cu Restaurant server ! ")

                            Catch ex As Net.WebException
                                ' Trimis_executat decides whether the network failure still counts
                                ' as executed. When it returns True, nothing is reported. GoTo 1
                                ' reaches the same point that the other paths fall through to.
                                If Trimis_executat(ex) Then '1=executat

                                Else
                                    _errorcounter1 = 1
                                    MsgError(" Stergere cantitate veche nereusita  ! (" & ex.Message & ")", "Eroare comunicare pe retea ! ")
                                    GoTo 1
                                End If

                            Catch ex As Exception
                                _errorcounter1 = 1
                                MsgError(" Stergere cantitate veche nereusita! (" & ex.Message & ")", "Eroare stergere ! ")
                            End Try
1:
                        End If
                    End If

                    ' A remainder of exactly 0 adds no row. A remainder that is still negative,
                    ' with no rows left to consume, is also not added.
                    If cnvar_stoc > 0 Then
                        seqAcome_cod = seqAcome_cod + 1
                        Dim NRW As DataRow
                        NRW = DSMasa.Tables(0).NewRow
                        NRW("nr_client") = PILpe
                        NRW("msto_cod") = PILpr
                        NRW("descriere") = selvalue
                        NRW("cantitate") = cnvar_stoc
                        NRW("pret_v") = selPret
                        NRW("procesat") = False
                        NRW("acome_cod") = 0 - seqAcome_cod

                        DSMasa.Tables(0).Rows.Add(NRW)
                    End If
                    DSMasa.Tables(0).AcceptChanges()
                Catch ex As Exception
                    _errorcounter1 = 1
                    MsgError(" Punere in lista nereusita ! (" & ex.Message & ")", "Eroare calcule ! ")
                End Try
            End If

            ' gasit is reused from here on to mean "no grouped row found yet", so it starts True.
            gasit = True
            '============= verfic daca sunt deja date comandate grupate

            Try
                c = DSMasaGrupata.Tables(0).Rows.Count
                For i As Integer = 0 To c - 1

                    If Convert.ToInt32(DSMasaGrupata.Tables(0).Rows(i)("nr_client")) = PILpe And Convert.ToInt32(DSMasaGrupata.Tables(0).Rows(i)("msto_cod")) = PILpr Then

                        ' The grouped quantity takes the full signed change, and pret_v holds the
                        ' line total. Example: quantity 3 at price 10 with change -1 gives
                        ' quantity 2 and pret_v 20.
                        DSMasaGrupata.Tables(0).Rows(i)("cantitate") = Convert.ToDouble(DSMasaGrupata.Tables(0).Rows(i)("cantitate")) + PILcantitate
                        DSMasaGrupata.Tables(0).Rows(i)("pret_v") = Convert.ToDouble(DSMasaGrupata.Tables(0).Rows(i)("cantitate")) * selPret
                        gasit = False
                        Exit For

                    End If

                Next
                If gasit = True Then

                    Dim NRW As DataRow
                    NRW = DSMasaGrupata.Tables(0).NewRow
                    NRW("nr_client") = PILpe
                    NRW("descriere") = selvalue
                    NRW("cantitate") = PILcantitate
                    NRW("pret_v") = selPret
                    NRW("msto_cod") = PILpr

                    DSMasaGrupata.Tables(0).Rows.Add(NRW)

                End If

                DSMasaGrupata.Tables(0).AcceptChanges()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ' An emptied DSMasa is reloaded from the server, as after a deletion.
        If DSMasa.Tables(0).Rows.Count = 0 Then List("refresh") Else List("norefresh")

    End Sub

    ''' <summary>
    ''' Adds a new negative-code row to DSMasa on every call and never merges into an existing one.
    ''' It then folds the same quantity into DSMasaGrupata. The last parameter is not read.
    ''' </summary>
    Private Sub PutInList(ByVal PILch As Integer, ByVal PILzo As Integer, ByVal PILMa As Integer, ByVal PILpe As Integer, ByVal PILpr As Integer, ByVal PILacome_cod As Integer)
        Dim selvalue As String = ""
        Dim selPret As Double
        Dim gasit As Boolean = False
        Dim okcauta As Boolean = True
        Dim c As Integer = DSmstocat.Tables(0).Rows.Count

        Try

            ' There is no Exit For here, so if several catalogue rows share msto_cod, the last one
            ' supplies the description and price.
            For i As Integer = 0 To c - 1

                If PILpr = DSmstocat.Tables(0).Rows(i)("msto_cod") Then
                    selvalue = DSmstocat.Tables(0).Rows(i)("value")
                    selPret = DSmstocat.Tables(0).Rows(i)("pret_a")
                    gasit = True

                End If
            Next
        Catch ex As Exception
            MsgError("Erroare 43: Eroare in cursul cautarii produsului (" & ex.Message & ")", "Eroare program")
        End Try
        If gasit = False Then
            MsgBox("Produs inexistent in baze de date curente, apasati butonul REFRESH si incercati din nou !!! ", MsgBoxStyle.Information, "Cautare produs ...")
            ' Returns before any row is added when the product is missing from DSmstocat.
            Exit Sub
        End If


        Try
            seqAcome_cod = seqAcome_cod + 1
            Dim NRW As DataRow
            NRW = DSMasa.Tables(0).NewRow
            NRW("nr_client") = PILpe
            NRW("msto_cod") = PILpr
            NRW("descriere") = selvalue
            ' A blank box means quantity 1. Otherwise Val parses the leading number, so "2" gives
            ' 2 and text with no leading digits gives 0.
            If txtCantitate.Text.Trim = "" Then
                NRW("cantitate") = 1
            Else
                NRW("cantitate") = Val(txtCantitate.Text)
            End If
            NRW("pret_v") = selPret
            NRW("procesat") = False
            ' -1 * seqAcome_cod gives the same negative code scheme as 0 - seqAcome_cod in
            ' PutInListmodcant.
            NRW("acome_cod") = -1 * seqAcome_cod
            DSMasa.Tables(0).Rows.Add(NRW)
            DSMasa.Tables(0).AcceptChanges()
        Catch ex As Exception
            MsgError(" Eroare depunere comanda (" & ex.Message & ")", "Eroare program")
        End Try

        Try
            c = DSMasaGrupata.Tables(0).Rows.Count
            For i As Integer = 0 To c - 1

                ' Every grouped row matching person and product is updated, because the loop does
                ' not exit on the first match.
                If DSMasaGrupata.Tables(0).Rows(i)("nr_client") = PILpe And DSMasaGrupata.Tables(0).Rows(i)("msto_cod") = PILpr Then
                    'produs exista
                    If txtCantitate.Text.Trim = "" Then
                        DSMasaGrupata.Tables(0).Rows(i)("cantitate") = DSMasaGrupata.Tables(0).Rows(i)("cantitate") + 1

                    Else
                        DSMasaGrupata.Tables(0).Rows(i)("cantitate") = DSMasaGrupata.Tables(0).Rows(i)("cantitate") + Val(txtCantitate.Text)
                    End If
                    ' pret_v is recomputed from the new total quantity, so it stays quantity times
                    ' unit price.
                    DSMasaGrupata.Tables(0).Rows(i)("pret_v") = DSMasaGrupata.Tables(0).Rows(i)("cantitate") * selPret
                    okcauta = False
                End If
            Next
            If okcauta = True Then
                'produs inexistent
                Dim NRW As DataRow
                NRW = DSMasaGrupata.Tables(0).NewRow

                NRW("nr_client") = PILpe
                NRW("descriere") = selvalue
                If txtCantitate.Text.Trim = "" Then
                    NRW("cantitate") = 1
                Else
                    NRW("cantitate") = Val(txtCantitate.Text)
                End If
                NRW("pret_v") = NRW("cantitate") * selPret
                NRW("msto_cod") = PILpr

                DSMasaGrupata.Tables(0).Rows.Add(NRW)
            End If


            DSMasaGrupata.Tables(0).AcceptChanges()
        Catch ex As Exception
            MsgError(" Eroare depunere comanda grupat (" & ex.Message & ")", "Eroare program")
        End Try
        ' Clearing the shared keypad buffer and the box makes the next product default to quantity
        ' 1.
        TempPersoana = ""
        txtCantitate.Text = TempPersoana
    End Sub

    Private Sub sendBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sendBtn.Click

        ' Calculator is set before the modal Msgfrm opens. ShowDialog blocks until that form
        ' closes, and only then does procesare run.
        Calculator = True 'flag folosit la validarea pozitionarii ecranului
        Msgfrm.ShowDialog()

        procesare()
        Msgfrm.TXTMSG.Text = ""
        ' A full refresh follows processing, and the message text is cleared first.
        List("refresh")
    End Sub


    Private Sub SelectPers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectPers.Click
        ' Disabling Panel4 and Panel5 leaves the keypad and OK as the way forward. OKPersoana
        ' marks the next OK as a person entry.
        Panel4.Enabled = False
        Panel5.Enabled = False
        OKPersoana = True
        SelectedPersoana = 1
        TempPersoana = ""
        OK.Enabled = True
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' OK re-enables both panels and then handles a pending person entry, a pending quantity
        ' entry, or neither.
        OK.Enabled = False
        Panel4.Enabled = True
        Panel5.Enabled = True
        If OKPersoana Then
            ' A leading "-" is stripped before Val. Example: "-3" gives person 3, and an empty
            ' buffer gives 0, which becomes 1.
            If TempPersoana.StartsWith("-") Then
                TempPersoana = TempPersoana.Substring(1)
            End If
            OKPersoana = False
            SelectedPersoana = Val(TempPersoana)
            If SelectedPersoana = 0 Then SelectedPersoana = 1
            nPERS.Text = (SelectedPersoana).ToString
            TempPersoana = ""
            txtCantitate.Text = TempPersoana
        End If
        If OKCantitate Then
            OKCantitate = False
            ' modicantitate only acts when txtCantitate is not blank and an actComanda line is
            ' selected.
            modicantitate(Val(TempPersoana))
            TempPersoana = ""
            txtCantitate.Text = TempPersoana
        End If


        ' CalcPers runs on every OK, whether or not either flag was set.
        CalcPers(SelectedPersoana)

        PinBox.Focus()
    End Sub
    ''' <summary>
    ''' Reads the first selected actComanda line: item text is the person, Tag is the product code
    ''' and sub-item 2 is the old quantity. It passes new minus old as the change, for example old 3
    ''' and new 1 pass -2.
    ''' </summary>
    Private Sub modicantitate(ByVal cantnou As Double)
        If Not txtCantitate.Text.Trim = "" Then
            Dim selecteditems As ListView.SelectedIndexCollection = actComanda.SelectedIndices

            If selecteditems.Count = 0 Then Exit Sub

            Dim cantveche As Double = Val(actComanda.Items(selecteditems(0)).SubItems(2).Text)
            Dim client As Integer = Val(actComanda.Items(selecteditems(0)).Text)
            Dim produs As Integer = Val(actComanda.Items(selecteditems(0)).Tag.ToString)

            Dim poz As Boolean = False
            Dim i As Integer = 0
            While i < DSMasa.Tables(0).Rows.Count
                ' A positive-code row for the same person and product makes GoSuperChelner a gate.
                ' If it returns False, nothing changes.
                If Convert.ToInt32(DSMasa.Tables(0).Rows(i)("nr_client").ToString) = Convert.ToInt32(client) And Convert.ToInt32(DSMasa.Tables(0).Rows(i)("msto_cod")) = produs And Convert.ToInt32(DSMasa.Tables(0).Rows(i)("acome_cod")) > 0 Then
                    poz = True
                    Exit While
                End If
                i = i + 1
            End While

            If poz Then
                If Not GoSuperChelner() Then Exit Sub 'se pozitioneaza comanda cu pozitie pozitiva in numele supervizorului 
            End If

            ' The call goes through the ComenziFRM reference rather than Me. The chelner, masa and
            ' zona arguments are passed along unchanged.
            ComenziFRM.PutInListmodcant(SelectedChelner, SelectedMasa, SelectedZona, client, produs, cantnou - cantveche)
            List("norefresh")
        End If
    End Sub

    Private Sub _1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _1.Click
        ' Each digit appends text to the one buffer shared by person and quantity entry, and
        ' mirrors it into txtCantitate.
        TempPersoana = TempPersoana & "1"
        txtCantitate.Text = TempPersoana
    End Sub
    Private Sub _2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _2.Click
        TempPersoana = TempPersoana & "2"
        txtCantitate.Text = TempPersoana
    End Sub
    Private Sub _3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _3.Click
        TempPersoana = TempPersoana & "3"
        txtCantitate.Text = TempPersoana
    End Sub
    Private Sub _4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _4.Click
        TempPersoana = TempPersoana & "4"
        txtCantitate.Text = TempPersoana
    End Sub
    Private Sub _5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _5.Click
        TempPersoana = TempPersoana & "5"
        txtCantitate.Text = TempPersoana
    End Sub
    Private Sub _6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _6.Click
        TempPersoana = TempPersoana & "6"
        txtCantitate.Text = TempPersoana
    End Sub
    Private Sub _7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _7.Click
        TempPersoana = TempPersoana & "7"
        txtCantitate.Text = TempPersoana
    End Sub
    Private Sub _8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _8.Click
        TempPersoana = TempPersoana & "8"
        txtCantitate.Text = TempPersoana
    End Sub
    Private Sub _9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _9.Click
        TempPersoana = TempPersoana & "9"
        txtCantitate.Text = TempPersoana
    End Sub
    Private Sub _0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _0.Click
        TempPersoana = TempPersoana & "0"
        txtCantitate.Text = TempPersoana
    End Sub

    Private Sub CLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CLeft.Click
        ' Category paging moves in steps of 4 and is floored at 0.
        ofset = ofset - 4
        If ofset < 0 Then ofset = 0
        Try
            BuildButtons(nparent)
        Catch ex As Exception
            _errorcounter1 = 1
            MsgError("Erroare 44: Construire butoane categorii nivel 1 (" & ex.Message & ")", "Eroare program")
        End Try

    End Sub

    Private Sub CRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRight.Click
        ' Paging forward needs at least 12 items from the offset. Example: maxsor 20 and ofset 8
        ' gives 12, so ofset moves to 12. Another step then sees 8 and stays put.
        If maxsor - ofset >= 12 Then
            ofset = ofset + 4
        End If
        Try
            BuildButtons(nparent)
        Catch ex As Exception
            _errorcounter1 = 1
            MsgError("Erroare 45: Construire butoane categorii nivel 1 (" & ex.Message & ")", "Eroare program")
        End Try
    End Sub

    Private Sub PCLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCLeft.Click
        ' Product paging uses ppofset in steps of 4 and rebuilds from pnparent.
        ppofset = ppofset - 4
        If ppofset < 0 Then ppofset = 0
        Try
            BuildPButtons(pnparent)
        Catch ex As Exception
            MsgError("Erroare 46: Construire butoane articole (" & ex.Message & ")", "Eroare program")

        End Try
    End Sub

    Private Sub PCRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCRight.Click
        ' Product paging forward uses the same maxsor test as category paging, against ppofset.
        If maxsor - ppofset >= 12 Then
            ppofset = ppofset + 4
        End If
        Try
            BuildPButtons(pnparent)
        Catch ex As Exception
            MsgError("Erroare 47: Construire butoane articole (" & ex.Message & ")", "Eroare program")
        End Try
    End Sub
End Class
