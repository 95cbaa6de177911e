Imports System.Web.Services.Protocols
Imports ZalvoFen

Namespace Global.imprimare

    ''' <summary>
    ''' The print dialog of the order screen: the bill of the selected table and waiter, paid in
    ''' cash or with the voucher read, and its fiscal receipt on the printer the setting names.
    ''' </summary>
    Public Class FrmImprimare

        ' The bill made in this showing of the dialog; 0 while none.
        Private npcod As Integer = 0

        ''' <summary>
        ''' Shows which voucher, if any, applies to the bill: -1 in the shared i_Voucher_cod means
        ''' none and gives the plain "Voucher" button, while a code such as 57 gives "Voucher 57" on
        ''' light sky blue.
        ''' </summary>
        Public Sub Set_VC_Buttons()
            If i_Voucher_cod = -1 Then
                btnVoucher.Text = "Voucher"
                btnVoucher.BackColor = System.Drawing.SystemColors.Control
            Else
                btnVoucher.Text = "Voucher " & i_Voucher_cod.ToString
                btnVoucher.BackColor = System.Drawing.Color.LightSkyBlue
            End If
        End Sub

        ''' <summary>
        ''' VisibleChanged also fires on hiding, hence the Visible test; while a bill exists (npcod
        ''' not 0) the label keeps "Nota de plata n" instead of the zone and table.
        ''' </summary>
        Private Sub FrmImprimare_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
            If Me.Visible And npcod = 0 Then lblNota.Text = SelectedZonaName & " / " & SelectedMasaName
        End Sub

        Private Sub btnNota_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNota.Click
            Try
                ' NEWNP answers 0 when the table has nothing to bill; any other value is taken as
                ' the new bill's number.
                Dim nou As Integer = soapdata.NEWNP(SelectedMasa, SelectedZona, SelectedChelner)
                If nou = 0 Then
                    MsgBox("Nu exista comenzi de facturat la aceasta masa !", MsgBoxStyle.Information, "Nota de plata")
                    ' npcod keeps its old value, so a bill made earlier in this showing can still
                    ' be printed.
                    Exit Sub
                End If
                ' Set before the voucher call, so if DECONTARE_CU_VOUCHER throws after NEWNP gave,
                ' say, 125, npcod is already 125 and btnBon can still print that bill, though the
                ' label is not updated.
                npcod = nou
                If i_Voucher_cod <> -1 Then soapdata.DECONTARE_CU_VOUCHER(npcod, i_Voucher_cod)
                lblNota.Text = "Nota de plata " & npcod.ToString
            Catch ex As SoapException
                MsgError("Eroare la emitere nota de plata (" & ex.Message & ")", "Eroare Restaurant server")
            Catch ex As System.Net.WebException
                MsgError("Eroare la emitere nota de plata (" & ex.Message & ")", "Eroare comunicare prin retea")
            Catch ex As Exception
                MsgError("Eroare la emitere nota de plata (" & ex.Message & ")", "Eroare necunoscuta")
            End Try
        End Sub

        Private Sub btnVoucher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVoucher.Click
            Dim citire As New INPUT
            citire.lblMessage.Text = "Cititi cardul voucher"
            ' The card reading comes back through the shared _Pintest once the dialog closes; an
            ' empty reading skips the lookup and leaves the voucher as it was.
            citire.ShowDialog()
            If _Pintest <> "" Then
                Try
                    ' The -1 for an unknown card is stored too, so a bad card drops a voucher read
                    ' earlier.
                    i_Voucher_cod = soapdata.GetVoucher_Cod(_Pintest)
                    If i_Voucher_cod = -1 Then MsgBox("Voucher inexistent !", MsgBoxStyle.Exclamation, "Voucher")
                Catch ex As SoapException
                    MsgError("Eroare la citire voucher (" & ex.Message & ")", "Eroare Restaurant server")
                Catch ex As System.Net.WebException
                    MsgError("Eroare la citire voucher (" & ex.Message & ")", "Eroare comunicare prin retea")
                End Try
            End If
            ' Reached after the lookup and after either caught error, so the button reflects the
            ' current i_Voucher_cod.
            Set_VC_Buttons()
        End Sub

        Private Sub btnBon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBon.Click
            If npcod = 0 Then
                MsgBox("Emiteti intai nota de plata !", MsgBoxStyle.Information, "Bon fiscal")
                Exit Sub
            End If
            ' The configuration path and the printer's file name are joined with nothing added
            ' between them.
            Dim cale As String = New ConfigSettings().getPath()
            Dim rezultat As Integer = -1
            ' Trimmed and upper-cased first, so a setting of " fprwin " still selects FPRWIN.
            Select Case ZalvoFen.My.Settings.ImprimantaFiscala.Trim.ToUpper
                Case "BFONLINE"
                    Dim bf As New Bfonline
                    ' Printing happens only when Configure returns 0; otherwise rezultat stays -1
                    ' and the failure message below appears.
                    If bf.Configure(cale & "BFonline.txt") = 0 Then rezultat = bf.Imprimabonfiscal_local(npcod)
                Case "ELCOMM"
                    Dim bf As New Elcomm
                    If bf.Configure(cale & "elcomm.txt") = 0 Then rezultat = bf.Imprimabonfiscal_local(npcod)
                Case "FPRWIN"
                    ' Unlike the other two printers, this one stays in the shared BfFprwin after
                    ' the click.
                    BfFprwin = New fprwin
                    If BfFprwin.Configure(cale & "fprwin.txt") = 0 Then rezultat = BfFprwin.Imprimabonfiscal_local(npcod)
                Case Else
                    MsgBox("Imprimanta fiscala necunoscuta: " & ZalvoFen.My.Settings.ImprimantaFiscala, MsgBoxStyle.Critical, "Bon fiscal")
                    Exit Sub
            End Select
            ' Any nonzero result, including the -1 left by a failed Configure, counts as not
            ' printed.
            If rezultat <> 0 Then MsgBox("Bonul fiscal nu a fost imprimat !", MsgBoxStyle.Critical, "Bon fiscal")
        End Sub

        Private Sub btnInchide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInchide.Click
            Me.Close()
        End Sub

        Private Sub FrmImprimare_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
            ' Back to 0 so the next showing starts with no bill and shows the zone and table
            ' again.
            npcod = 0
        End Sub

    End Class

End Namespace
