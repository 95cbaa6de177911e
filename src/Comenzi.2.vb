' Drives an order-entry form with two grids of twelve buttons, b1–b12 and sb1–sb12, both filled
' from the catalog table DSmstocat.Tables(0). A build picks the rows whose parent_cod equals a
' given level and shows a twelve-row window of them, starting at an offset. BuildButtons fills the
' first grid using ofset and BuildPButtons fills the second using ppofset. Each build stores
' per-slot code, price, msto_cod, name and a child flag in shared arrays indexed by slot. Load
' must bind the controls into the Sbuttons and Pbuttons arrays before any build runs. Clicking
' PictureBox1 runs procesare, copies the table, zone and waiter selections into the underscored
' variables, clears the PIN state and closes the form.
Imports System.Data.OleDb
Imports imprimare
Partial Public Class Comenzi
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' procesare runs before any selection is copied. SelectedZona is first replaced by
    ''' TempSelectedZona, so _SelectedZona receives the temporary zone rather than the previous one.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        procesare()
        SelectedZona = TempSelectedZona
        _SelectedMasa = SelectedMasa
        _SelectedMasaName = SelectedMasaName
        _SelectedZona = SelectedZona
        _SelectedChelner = SelectedChelner

        ComandaFocused = False
        ' Both the PIN buffer and the login form's PIN box are emptied before closing, so the next
        ' login starts with no digits entered.
        Pintest = ""
        LoginFRM.PIN.Text = ""
        Me.Close()
    End Sub
    ''' <summary>
    ''' ShowDialog is modal, so this handler does not return until SelectFRM closes.
    ''' </summary>
    Private Sub SelectMASA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SelectFRM.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows up to twelve catalog rows whose parent_cod equals currentlevel on b1–b12, starting at
    ''' the row index held in ofset. Items that have children are drawn in uppercase on yellow; leaf
    ''' items are drawn in lowercase on silver.
    ''' </summary>
    Private Sub BuildButtons(ByVal currentlevel As Integer)
        b1.Visible = False : b2.Visible = False : b3.Visible = False : b4.Visible = False
        b5.Visible = False : b6.Visible = False : b7.Visible = False : b8.Visible = False
        b9.Visible = False : b10.Visible = False : b11.Visible = False : b12.Visible = False
        Me.Text = SelectedMasaName

        Dim dt As DataTable
        dt = DSmstocat.Tables(0)
        Dim dv As New DataView(dt)
        maxsor = dv.Table.Rows.Count
        ' Clone copies only the schema, so dtRowsSelection starts empty but accepts the six copied
        ' columns by name.
        Dim dtRowsSelection As DataTable = dv.Table.Clone
        Dim newRow As DataRow
        Dim i As Integer
        Dim nr As String
        Dim parent As Integer
        For i = 0 To maxsor - 1
            parent = (dv.Table.Rows(i)("parent_cod"))
            nr = (dv.Table.Rows(i)("value"))
            If parent = currentlevel Then
                newRow = dtRowsSelection.NewRow()
                newRow("cod") = dv.Table.Rows(i)("cod")
                newRow("parent_cod") = dv.Table.Rows(i)("parent_cod")
                newRow("value") = dv.Table.Rows(i)("value")
                newRow("child") = dv.Table.Rows(i)("child")
                newRow("pret_a") = dv.Table.Rows(i)("pret_a")
                newRow("msto_cod") = dv.Table.Rows(i)("msto_cod")
                dtRowsSelection.Rows.Add(newRow)
            End If
        Next
        ' maxsor now holds the filtered count, not the full table size. Rows(0) is read
        ' unconditionally, so currentlevel must have at least one matching row or this line
        ' throws.
        maxsor = dtRowsSelection.Rows.Count
        nparent = dtRowsSelection.Rows(0)("parent_cod")
        ' The window covers rows ofset to ofset+11, cut back to the last row. For example, with 15
        ' matches and ofset 12, k becomes 23 and is then clamped to 14, so only three rows are
        ' shown.
        k = 11 + ofset
        If k > maxsor - 1 Then
            k = maxsor - 1
        End If
        'incarca denumirile produselor
        For Si = 0 To 11
            Sbuttons(Si).Text = Nothing
        Next
        For Si = 0 + ofset To k
            Sbuttons(Si - ofset).Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold)
            btnCaption = Trim(dtRowsSelection.Rows(Si)("value"))
            Sbuttonstag(Si - ofset) = dtRowsSelection.Rows(Si)("cod")
            SbuttonsTag_pret(Si - ofset) = dtRowsSelection.Rows(Si)("pret_a")
            SbuttonsTagMsto_Cod(Si - ofset) = dtRowsSelection.Rows(Si)("msto_cod")
            SbuttonsName(Si - ofset) = dtRowsSelection.Rows(Si)("value")
            ' A nonzero child value marks a row that has sub-items. The two branches differ only
            ' in text case, the nod flag and the background colour.
            If dtRowsSelection.Rows(Si)("child") <> 0 Then
                ' The font size follows the caption length: 12pt for 9 characters or fewer, 10pt
                ' for 10 to 20, and 8pt with a two-line split for anything longer.
                If Len(btnCaption) <= 9 Then
                    Sbuttons(Si - ofset).Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
                    tobbsor = 0
                ElseIf Len(btnCaption) > 9 And Len(btnCaption) <= 20 Then
                    Sbuttons(Si - ofset).Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold)
                    tobbsor = 0
                Else
                    Sbuttons(Si - ofset).Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                    btnCaption = btnCaption.Substring(0, Len(btnCaption))
                    ' For a 45-character caption, sor1 holds characters 0–19 and sor2 the
                    ' remaining 25. Because sor2 is 20 or longer, it is cut to 19 characters plus
                    ' "." and ends up 20 long. A 30-character caption leaves a 10-character sor2
                    ' unchanged.
                    sor1 = btnCaption.Substring(0, 20)
                    sor2 = btnCaption.Substring(20, Len(btnCaption) - 20)
                    If Len(sor2) >= 20 Then
                        sor2 = sor2.Substring(0, 19) & "."
                    End If

                    tobbsor = 1
                End If
                If tobbsor = 0 Then
                    Sbuttons(Si - ofset).Text = UCase(btnCaption)
                Else
                    Sbuttons(Si - ofset).Text = UCase(sor1) & vbCrLf & UCase(sor2)
                End If
                ' nod records per slot whether the shown item has children: 1 for a branch and 0
                ' for a leaf.
                nod(Si - ofset) = 1
                Sbuttons(Si - ofset).BackColor = Color.Yellow
            Else
                If Len(btnCaption) <= 9 Then
                    Sbuttons(Si - ofset).Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
                    tobbsor = 0
                ElseIf Len(btnCaption) > 9 And Len(btnCaption) <= 20 Then
                    Sbuttons(Si - ofset).Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold)
                    tobbsor = 0
                Else
                    Sbuttons(Si - ofset).Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                    btnCaption = btnCaption.Substring(0, Len(btnCaption))
                    sor1 = btnCaption.Substring(0, 20)
                    sor2 = btnCaption.Substring(20, Len(btnCaption) - 20)
                    If Len(sor2) >= 20 Then
                        sor2 = sor2.Substring(0, 19) & "."
                    End If

                    tobbsor = 1
                End If
                If tobbsor = 0 Then
                    Sbuttons(Si - ofset).Text = LCase(btnCaption)
                Else
                    Sbuttons(Si - ofset).Text = LCase(sor1) & vbCrLf & LCase(sor2)
                End If
                nod(Si - ofset) = 0
                Sbuttons(Si - ofset).BackColor = Color.Silver
            End If
        Next
        ' Slots after the last shown row are blanked and their tag is reset to 0. With 15 matches
        ' and ofset 12, slots 3 through 11 turn black.
        If maxsor - ofset < 12 Then
            For Si = k - ofset + 1 To 11
                Sbuttons(Si).Text = ""
                Sbuttonstag(Si) = 0
                Sbuttons(Si).BackColor = Color.Black
            Next
        End If
        ' All twelve buttons are made visible again, including blanked black ones. Focus goes back
        ' to PinBox.
        b1.Visible = True : b2.Visible = True : b3.Visible = True : b4.Visible = True
        b5.Visible = True : b6.Visible = True : b7.Visible = True : b8.Visible = True
        b9.Visible = True : b10.Visible = True : b11.Visible = True : b12.Visible = True
        PinBox.Focus()
    End Sub
    ''' <summary>
    ''' Works exactly like BuildButtons, but for the sb1–sb12 grid. It uses ppofset, pk, pnparent,
    ''' pnod and the pbuttons* arrays, so the two grids keep separate windows and slot data.
    ''' </summary>
    Private Sub BuildPButtons(ByVal currentlevel As Integer)
        sb1.Visible = False : sb2.Visible = False : sb3.Visible = False : sb4.Visible = False
        sb5.Visible = False : sb6.Visible = False : sb7.Visible = False : sb8.Visible = False
        sb9.Visible = False : sb10.Visible = False : sb11.Visible = False : sb12.Visible = False
        Me.Text = SelectedMasaName
        Dim pp As Integer
        Dim dt As New DataTable
        Dim dv As New DataView
        Dim nr As String
        dt.Clear()
        dt = DSmstocat.Tables(0)

        maxsor = dt.Rows.Count

        Dim dtRowsSelection As New DataTable
        dv = Nothing
        dv = New DataView(dt)

        maxsor = dv.Table.Rows.Count

        dtRowsSelection = dv.Table.Clone
        Dim newRow As DataRow
        Dim i As Integer
        For i = 0 To maxsor - 1
            pp = (dv.Table.Rows(i)("parent_cod"))
            nr = (dv.Table.Rows(i)("value"))
            If pp = currentlevel Then
                newRow = dtRowsSelection.NewRow()
                newRow("cod") = dv.Table.Rows(i)("cod")
                newRow("parent_cod") = dv.Table.Rows(i)("parent_cod")
                newRow("value") = dv.Table.Rows(i)("value")
                newRow("child") = dv.Table.Rows(i)("child")
                newRow("pret_a") = dv.Table.Rows(i)("pret_a")
                newRow("msto_cod") = dv.Table.Rows(i)("msto_cod")
                dtRowsSelection.Rows.Add(newRow)
            End If
        Next
        maxsor = dtRowsSelection.Rows.Count

        ' As in BuildButtons, this throws when no row has parent_cod equal to currentlevel.
        pnparent = dtRowsSelection.Rows(0)("parent_cod")
        ' The window covers rows ppofset to ppofset+11, clamped to the last filtered row.
        pk = 11 + ppofset
        If pk > maxsor - 1 Then
            pk = maxsor - 1
        End If
        For Pi = 0 To 11
            Pbuttons(Pi).Text = Nothing
        Next
        For Pi = 0 + ppofset To pk
            Pbuttons(Pi - ppofset).Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold)
            btnCaption = Trim(dtRowsSelection.Rows(Pi)("value"))
            pbuttonstag(Pi - ppofset) = dtRowsSelection.Rows(Pi)("cod")
            pbuttonsTag_pret(Pi - ppofset) = dtRowsSelection.Rows(Pi)("pret_a")
            pbuttonsTagMsto_Cod(Pi - ppofset) = dtRowsSelection.Rows(Pi)("msto_cod")
            pbuttonsName(Pi - ppofset) = dtRowsSelection.Rows(Pi)("value")
            If dtRowsSelection.Rows(Pi)("child") <> 0 Then
                If Len(btnCaption) <= 9 Then
                    Pbuttons(Pi - ppofset).Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
                    tobbsor = 0
                ElseIf Len(btnCaption) > 9 And Len(btnCaption) <= 20 Then
                    Pbuttons(Pi - ppofset).Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold)
                    tobbsor = 0
                Else
                    Pbuttons(Pi - ppofset).Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                    btnCaption = btnCaption.Substring(0, Len(btnCaption))
                    sor1 = btnCaption.Substring(0, 20)
                    sor2 = btnCaption.Substring(20, Len(btnCaption) - 20)
                    If Len(sor2) >= 20 Then
                        sor2 = sor2.Substring(0, 19) & "."
                    End If
                    tobbsor = 1
                End If
                If tobbsor = 0 Then
                    Pbuttons(Pi - ppofset).Text = UCase(btnCaption)
                Else
                    Pbuttons(Pi - ppofset).Text = UCase(sor1) & vbCrLf & UCase(sor2)
                End If
                pnod(Pi - ppofset) = 1
                Pbuttons(Pi - ppofset).BackColor = Color.Yellow
            Else
                If Len(btnCaption) <= 9 Then
                    Pbuttons(Pi - ppofset).Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
                    tobbsor = 0
                ElseIf Len(btnCaption) > 9 And Len(btnCaption) <= 20 Then
                    Pbuttons(Pi - ppofset).Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold)
                    tobbsor = 0
                Else
                    Pbuttons(Pi - ppofset).Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                    btnCaption = btnCaption.Substring(0, Len(btnCaption))
                    sor1 = btnCaption.Substring(0, 20)
                    sor2 = btnCaption.Substring(20, Len(btnCaption) - 20)
                    If Len(sor2) >= 20 Then
                        sor2 = sor2.Substring(0, 19) & "."
                    End If

                    tobbsor = 1
                End If
                If tobbsor = 0 Then
                    Pbuttons(Pi - ppofset).Text = LCase(btnCaption)
                Else
                    Pbuttons(Pi - ppofset).Text = LCase(sor1) & vbCrLf & LCase(sor2)
                End If
                pnod(Pi - ppofset) = 0
                Pbuttons(Pi - ppofset).BackColor = Color.Silver
            End If
        Next
        ' Empty trailing slots are blanked, tagged 0 and coloured black, so leftover text from an
        ' earlier page does not stay on them.
        If maxsor - ppofset < 12 Then
            For Pi = pk - ppofset + 1 To 11
                Pbuttons(Pi).Text = ""
                pbuttonstag(Pi) = 0
                Pbuttons(Pi).BackColor = Color.Black
            Next
        End If
        sb1.Visible = True : sb2.Visible = True : sb3.Visible = True : sb4.Visible = True
        sb5.Visible = True : sb6.Visible = True : sb7.Visible = True : sb8.Visible = True
        sb9.Visible = True : sb10.Visible = True : sb11.Visible = True : sb12.Visible = True
        PinBox.Focus()
    End Sub

    Private Sub Comenzi_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate

    End Sub

    Private Sub Comenzi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The slot arrays must be filled before BuildButtons runs, because it writes through
        ' Sbuttons(0..11). Slot order follows the control numbers, so slot 0 is b1 and slot 11 is
        ' b12.
        Sbuttons(0) = b1
        Sbuttons(1) = b2
        Sbuttons(2) = b3
        Sbuttons(3) = b4
        Sbuttons(4) = b5
        Sbuttons(5) = b6
        Sbuttons(6) = b7
        Sbuttons(7) = b8
        Sbuttons(8) = b9
        Sbuttons(9) = b10
        Sbuttons(10) = b11
        Sbuttons(11) = b12
        Pbuttons(0) = sb1
        Pbuttons(1) = sb2
        Pbuttons(2) = sb3
        Pbuttons(3) = sb4
        Pbuttons(4) = sb5
        Pbuttons(5) = sb6
        Pbuttons(6) = sb7
        Pbuttons(7) = sb8
        Pbuttons(8) = sb9
        Pbuttons(9) = sb10
        Pbuttons(10) = sb11
        Pbuttons(11) = sb12
        ' Each new form starts at person 1. The quantity box is preset from TempPersoana.
        SelectedPersoana = 1
        txtCantitate.Text = TempPersoana
        nPERS.Text = SelectedPersoana.ToString
        ' Only the first grid is built here. Its level is the cod of the first catalog row and its
        ' window starts at row 0.
        ofset = 0
        BuildButtons(DSmstocat.Tables(0).Rows(0)("cod"))

        ComandaFocused = False
        PinBox.Focus()
        List("refresh")

        ' When the setting is on, the status form builds its interface first. Show(Me) then opens
        ' it as a form owned by this one.
        If My.Settings.bShowOrderstatus Then
            OrderStatusFrm.GenInterface()

            OrderStatusFrm.Visible = False
            OrderStatusFrm.Show(Me)
        End If
    End Sub

End Class
