Imports System.Web.Services.Protocols

''' <summary>
''' The zones and the tables of the zone shown; a table opens the order screen for it.
''' </summary>
Public Class SelectMasa

    ''' <summary>
    ''' Refilled from the server each time the form is shown, not kept between showings.
    ''' </summary>
    Private DSZone, DSMese As DataSet

    Private Sub SelectMasa_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged also fires when the form hides; only showing reloads.
        If Not Me.Visible Then Exit Sub
        Try
            DSZone = CitesteXml(soapdata.GETZONAASXML())
            DSMese = CitesteXml(soapdata.GETMASAASXML())
        Catch ex As SoapException
            MsgError("Eroare la descarcare zone si mese (" & ex.Message & ")", "Eroare Restaurant server")
            ' On either failure the panels keep the buttons of the previous showing.
            Exit Sub
        Catch ex As System.Net.WebException
            MsgError("Eroare la descarcare zone si mese (" & ex.Message & ")", "Eroare comunicare prin retea")
            Exit Sub
        End Try
        pnlZone.Controls.Clear()
        For Each rw As DataRow In DSZone.Tables(0).Rows
            pnlZone.Controls.Add(Buton(rw("zona_name").ToString, rw, AddressOf Zona_Click))
            ' The first zone becomes the default only while none is chosen; TempSelectedZona is
            ' shared and survives hiding, so the last zone picked is shown again next time.
            If TempSelectedZona = 0 Then TempSelectedZona = CInt(rw("zona_cod"))
        Next
        AfiseazaMese()
    End Sub

    Private Function Buton(ByVal text As String, ByVal rw As DataRow, ByVal handler As EventHandler) As Button
        Dim btn As New Button
        btn.Size = New Size(120, 60)
        btn.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        btn.BackColor = Color.LightGray
        btn.Text = text
        ' The row rides in Tag; the click handlers read zona_cod or masa_cod back from it.
        btn.Tag = rw
        AddHandler btn.Click, handler
        Return btn
    End Function

    Private Sub AfiseazaMese()
        For Each btn As Button In pnlZone.Controls
            ' Highlights the chosen zone and takes its caption as SelectedZonaName, which the
            ' print dialog puts in its heading.
            If CInt(CType(btn.Tag, DataRow)("zona_cod")) = TempSelectedZona Then
                btn.BackColor = Color.LightSkyBlue
                SelectedZonaName = btn.Text
            Else
                btn.BackColor = Color.LightGray
            End If
        Next
        pnlMese.Controls.Clear()
        ' The filter text becomes, for example, "zona_cod=3", picking only that zone's tables.
        For Each rw As DataRow In DSMese.Tables(0).Select("zona_cod=" & TempSelectedZona)
            pnlMese.Controls.Add(Buton(rw("masa_name").ToString, rw, AddressOf Masa_Click))
        Next
    End Sub

    Private Sub Zona_Click(ByVal sender As Object, ByVal e As EventArgs)
        TempSelectedZona = CInt(CType(sender.Tag, DataRow)("zona_cod"))
        AfiseazaMese()
    End Sub

    Private Sub Masa_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim rw As DataRow = sender.Tag
        TempselectedButton = CInt(rw("masa_cod"))
        ' The temporary zone and table become the selected ones only once a table is picked, just
        ' before the order screen opens.
        SelectedZona = TempSelectedZona
        SelectedMasa = TempselectedButton
        SelectedMasaName = rw("masa_name").ToString
        ' A fresh order screen each time, disposed once its modal showing ends.
        ComenziFRM = New Comenzi
        ComenziFRM.ReposOrederStatusFrm()
        ComenziFRM.ShowDialog()
        ComenziFRM.Dispose()
        ' Logging out of the order screen (CloseForm) also closes the tables; Mono ignores that
        ' Close while the order screen is modal over this form, so it is repeated here.
        If SelectedChelner = 0 Then Me.Close()
    End Sub

    Private Sub btnInapoi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInapoi.Click
        ' Clears the keypad PIN so it is not kept for the next login.
        Pintest = ""
        Me.Close()
    End Sub

End Class
