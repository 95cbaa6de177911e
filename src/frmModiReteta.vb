' Lets the user edit the consumed quantity (cantitc) of each recipe item for every order line of
' one stock entry, then writes the edits back to the shared table and to the server. On load, the
' recipe items are fetched as XML through soapdata into DS_am_prod, and the order lines for
' nMstoCod are listed from StartModule.DSMasa. A working copy, DS_aacomenzi, is then built from
' rows already in dsMasaAaComenzi or from recipe defaults, and one row of controls is generated
' per recipe item. The load order matters: FillDS_aacomenzi walks the list items, so FillListView
' must run first, and ActualizeazaCantitc writes into CantArray, so GenModiRetInterface must run
' before it. Selecting an order line copies its cantitc values into the boxes, and each box edit
' is stored back into DS_aacomenzi for the selected line.
Imports System.Web.Services.Protocols

Public Class frmModiReteta
    ''' <summary>
    ''' Working copy with the same schema as DS_am_prod, holding per-line rows keyed by acome_cod
    ''' and apro_cod; edits stay here until save copies them into dsMasaAaComenzi.
    ''' </summary>
    Dim DS_aacomenzi As DataSet
    ''' <summary>
    ''' Recipe items from the server; row index i is also the index of the i-th control row, of both
    ''' arrays below and of the plus/minus button Tag.
    ''' </summary>
    Dim DS_am_prod As DataSet
    Dim nMstoCod As Integer = 0

    ''' <summary>
    ''' Read-only step boxes, one per recipe row, indexed like DS_am_prod rows.
    ''' </summary>
    Dim CantImpArray As New Collections.ArrayList
    ''' <summary>
    ''' Editable cantitc boxes, one per recipe row; ActualizeazaCantitc fills them by position.
    ''' </summary>
    Dim CantArray As New Collections.ArrayList

#Region "Constructors and Destructors"

    Sub New(ByVal nMstoCod As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.nMstoCod = nMstoCod
    End Sub

#End Region

#Region "Form Events"
    ''' <summary>
    ''' Returns Nothing after showing a message on any failure; the later load steps then fail
    ''' inside their own Try blocks.
    ''' </summary>
    Private Function FillDS_am_prod() As DataSet
        Dim ds As DataSet = Nothing
        Try
            ' The XML from soapdata is read into a new DataSet; callers only use Tables(0), so the
            ' response must yield at least one table.
            Dim sr As New System.IO.StringReader(soapdata.GETAM_PRODASXML(nMstoCod.ToString))
            Dim xtr As New Xml.XmlTextReader(sr)
            ds = New DataSet("Tmp")
            ds.ReadXml(xtr)
        Catch ex As SoapException
            MsgBox("Eroare la descarcare reteta (" + ex.Message + ")", , "Eroare Restaurant server")
        Catch ex As System.Net.WebException
            MsgBox("Eroare la descarcare reteta (" + ex.Message + ")", , " Eroare comunicare prin retea")
        Catch ex As Exception
            MsgBox("Eroare la descarcare reteta" + ex.Message, , " Eroare necunoscuta")
        End Try
        Return ds
    End Function

    Private Sub FillDS_aacomenzi()
        Try
            ' Clone copies the schema only, so the table starts empty.
            DS_aacomenzi = DS_am_prod.Clone ' copiaza structura
            Dim row As DataRow
            Dim newRow As DataRow
            Dim itm As ListViewItem

            'Trece randurile existente
            For Each itm In listAcome.Items
                ' Copies the rows already stored for this order line in the shared table.
                For Each rw As DataRow In StartModule.dsMasaAaComenzi.Tables(0).Select("acome_cod=" & itm.Tag)
                    newRow = DS_aacomenzi.Tables(0).NewRow
                    newRow("msto_cod") = rw("msto_cod")
                    newRow("descriere") = rw("descriere")
                    newRow("masu_id") = rw("masu_id")
                    newRow("cantitate") = rw("cantitate")
                    newRow("cantret") = rw("cantret")
                    newRow("cantitc") = rw("cantitc")
                    newRow("apro_cod") = rw("apro_cod")
                    newRow("acome_cod") = rw("acome_cod")
                    DS_aacomenzi.Tables(0).Rows.Add(newRow)
                Next
            Next

            DS_aacomenzi.Tables(0).AcceptChanges()

            'Adauga randurile pentru articolele lipsa
            For Each itm In listAcome.Items ' Trece pe comanda
                ' Order lines with no stored rows get one row per recipe item, with the recipe
                ' defaults and this line's acome_cod.
                If Not HasAAcome(itm.Tag) Then
                    For Each row In DS_am_prod.Tables(0).Rows ' Trece pe articole
                        newRow = DS_aacomenzi.Tables(0).NewRow
                        newRow("apro_cod") = row("apro_cod")
                        newRow("descriere") = row("descriere")
                        newRow("masu_id") = row("masu_id")
                        newRow("cantret") = row("cantret")
                        newRow("cantitate") = row("cantitate")
                        newRow("cantitc") = row("cantitc")
                        newRow("msto_cod") = row("msto_cod")
                        newRow("acome_cod") = itm.Tag
                        DS_aacomenzi.Tables(0).Rows.Add(newRow)
                    Next
                End If
            Next

        Catch ex As Exception
            MsgBox("Eroare la descarcare FillDS_aacomenzi " + ex.Message, , " Eroare necunoscuta")
        End Try
    End Sub

    Private Sub frmModiReteta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DS_am_prod = FillDS_am_prod()
        FillListView()
        FillDS_aacomenzi()
        GenModiRetInterface()
        ActualizeazaCantitc()
    End Sub

    Private Sub FillListView()
        Try
            Dim col1 As New ColumnHeader
            Dim col2 As New ColumnHeader
            col1.Text = "Produs"
            col1.TextAlign = HorizontalAlignment.Left
            col1.Width = 375

            col2.Text = "Ct."
            col2.TextAlign = HorizontalAlignment.Left
            col2.Width = 70

            listAcome.Columns.Add(col1)
            listAcome.Columns.Add(col2)
            Dim i As Integer = 0
            listAcome.HeaderStyle = ColumnHeaderStyle.Nonclickable

            Dim strsql As String = "msto_cod=" + nMstoCod.ToString
            For Each row As DataRow In StartModule.DSMasa.Tables(0).Select(strsql)
                Dim strdesc As String = row("descriere")
                Dim strcantitate As String = row("cantitate")
                Dim itm As New ListViewItem(strdesc)
                itm.SubItems.Add(strcantitate)
                itm.Tag = row("acome_cod")
                listAcome.Items.Add(itm)
                i = i + 1
            Next
            listAcome.BackColor = Color.Gold
            ' Selects the last item; with no items, Items(-1) throws and the message below is
            ' shown. The selection event reaches ActualizeazaCantitc while DS_aacomenzi is still
            ' Nothing, so it returns without doing anything.
            listAcome.Items(i - 1).Selected = True
        Catch ex As Exception
            MsgBox("Eroare la generare FillListView " + ex.Message, , " Eroare necunoscuta.")
        End Try
    End Sub

    'Genereaza interoatata cu articolele retetei
    'Pentru fiecare articol:
    '- label cu denumirea produsului
    '- textbox cu posibilitatea modiificarii cantitatii 'Plus'
    '- button Plus
    '- button Minus
    Private Sub GenModiRetInterface()
        Try
            Dim cnt As Integer = DS_am_prod.Tables(0).Rows.Count

            For i As Integer = 0 To cnt - 1
                Dim lbl As New Label
                lbl.Left = 10
                lbl.Height = 25
                lbl.Width = 200

                ' Each recipe row is placed 25 pixels below the previous one, starting at 10.
                lbl.Top = 10 + i * 25
                lbl.Text = DS_am_prod.Tables(0).Rows(i)("descriere")
                lbl.Parent = Panel1

                'TextBox pentru cantitatea importata
                Dim tbCantImp As New TextBox
                tbCantImp.Left = 220
                tbCantImp.Height = 25
                tbCantImp.Width = 60
                tbCantImp.Top = 10 + i * 25
                Dim nCant As Double = DS_am_prod.Tables(0).Rows(i)("cantitate")
                Dim nCantRet As Double = DS_am_prod.Tables(0).Rows(i)("cantret")
                Dim nCantImpl As Double = 0.0
                ' Step per press = cantitate / cantret; e.g. 0.5 / 2 gives 0.25. A cantret of 0
                ' leaves the step at 0, so plus and minus change nothing.
                If nCantRet <> 0 Then
                    nCantImpl = nCant / nCantRet
                End If
                tbCantImp.Text = nCantImpl.ToString
                tbCantImp.ReadOnly = True
                CantImpArray.Add(tbCantImp)
                tbCantImp.Parent = Panel1

                'TextBox pentru cantitatea consumata
                Dim tbcantitc As New TextBox
                tbcantitc.Left = 290
                tbcantitc.Height = 25
                tbcantitc.Width = 60
                tbcantitc.Top = 10 + i * 25
                tbcantitc.Text = DS_am_prod.Tables(0).Rows(i)("cantitc")
                ' apro_cod in the Tag is how SaveCantitc finds the matching rows.
                tbcantitc.Tag = DS_am_prod.Tables(0).Rows(i)("apro_cod")
                ' The handler is attached after the initial Text is set, so that assignment does
                ' not fire it. Later writes by the buttons or by ActualizeazaCantitc do fire it.
                AddHandler tbcantitc.TextChanged, AddressOf SaveCantitc
                CantArray.Add(tbcantitc)
                tbcantitc.Parent = Panel1

                Dim btnPlus As New Button
                btnPlus.Left = 360
                btnPlus.Height = 25
                btnPlus.Width = 30
                btnPlus.Top = 10 + i * 25
                btnPlus.Text = "+"
                ' The row index lets the click handlers pick the matching boxes from both arrays.
                btnPlus.Tag = i
                AddHandler btnPlus.Click, AddressOf btnPlusClick
                btnPlus.Parent = Panel1

                Dim btnMinus As New Button
                btnMinus.Left = 400
                btnMinus.Height = 25
                btnMinus.Width = 30
                btnMinus.Top = 10 + i * 25
                btnMinus.Text = "-"
                btnMinus.Tag = i
                AddHandler btnMinus.Click, AddressOf btnMinusClick
                btnMinus.Parent = Panel1
            Next
        Catch ex As Exception
            MsgBox("Eroare la generare GenModiRetInterface " + ex.Message, , " Eroare necunoscuta.")
        End Try
    End Sub

    ''' <summary>
    ''' Adds one step to the consumed quantity; e.g. 1 + 0.25 gives 1.25. The TextChanged handler
    ''' then stores the new value.
    ''' </summary>
    Private Sub btnPlusClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim nTag As Short = sender.Tag
        Dim nTmp1 As Double
        Dim nTmp2 As Double
        Dim tbcantImp As TextBox = CType(CantImpArray(nTag), TextBox)
        Dim tbCant As TextBox = CantArray(nTag)

        nTmp1 = CDbl(tbCant.Text)
        nTmp2 = CType(tbcantImp.Text, Double)

        nTmp1 = nTmp1 + nTmp2

        ' The new value is written only if it is not negative.
        If (nTmp1 >= 0) Then
            tbCant.Text = nTmp1.ToString
        End If
    End Sub

    ''' <summary>
    ''' Subtracts one step, but never goes below zero; e.g. 0.1 - 0.25 = -0.15 is dropped and the
    ''' box keeps 0.1.
    ''' </summary>
    Private Sub btnMinusClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim nTag As Short = sender.tag
        Dim nTmp1 As Double
        Dim nTmp2 As Double
        Dim tbcantImp As TextBox = CType(CantImpArray(nTag), TextBox)
        Dim tbCant As TextBox = CantArray(nTag)

        nTmp1 = CDbl(tbCant.Text)
        nTmp2 = CType(tbcantImp.Text, Double)
        nTmp1 = nTmp1 - nTmp2
        If (nTmp1 >= 0) Then
            tbCant.Text = nTmp1.ToString
        End If
    End Sub

    ''' <summary>
    ''' Stores a box's value into every DS_aacomenzi row with that box's apro_cod for the currently
    ''' selected order line.
    ''' </summary>
    Private Sub SaveCantitc(ByVal sender As Object, ByVal e As EventArgs)
        Dim nTag As Integer = sender.Tag
        Dim nVal As Double
        Dim rows() As DataRow
        Dim row As DataRow

        Try
            ' Unparsable text is replaced with "0.0000". That assignment fires this handler again,
            ' which now parses to 0 and stores 0.
            nVal = Double.Parse(CType(sender.Text, String))
        Catch ex As Exception
            sender.Text = "0.0000"
            Exit Sub
        End Try

        Dim nAAcome As Integer = 0
        Dim sel As ListView.SelectedListViewItemCollection = listAcome.SelectedItems

        If sel.Count > 0 Then
            nAAcome = sel(0).Tag
        End If

        ' With nothing selected, the edit is not stored anywhere.
        If nAAcome = 0 Then Exit Sub
        rows = DS_aacomenzi.Tables(0).Select("apro_cod=" & nTag & "and acome_cod=" & nAAcome)
        For Each row In rows
            row("cantitc") = nVal
        Next
        ' AcceptChanges marks the rows unchanged; the save logic compares values, not row states.
        DS_aacomenzi.Tables(0).AcceptChanges()
    End Sub

    ''' <summary>
    ''' True when the working copy already holds any row for the given order line.
    ''' </summary>
    Private Function HasAAcome(ByVal nAcomeCod As Integer) As Boolean
        Dim rows() As DataRow = DS_aacomenzi.Tables(0).Select("acome_cod=" & nAcomeCod.ToString)

        Return (rows.Length > 0)
    End Function

    Private Sub listAcome_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listAcome.SelectedIndexChanged
        ActualizeazaCantitc()
    End Sub

    Private Sub ActualizeazaCantitc()
        ' Guards the call made while FillListView selects an item, before the working copy exists.
        If IsNothing(DS_aacomenzi) Then Exit Sub
        Dim nAcomeCod As Integer = 0
        Dim sel As ListView.SelectedListViewItemCollection = listAcome.SelectedItems

        If sel.Count > 0 Then
            nAcomeCod = sel(0).Tag
        End If

        If nAcomeCod = 0 Then Return
        ' The idx-th row goes into the idx-th box, so the pairing relies on the line's rows being
        ' in DS_am_prod order; rows added from the recipe loop keep that order.
        Dim rows() As DataRow = DS_aacomenzi.Tables(0).Select("acome_cod=" & nAcomeCod)
        Dim idx As Integer = 0
        For Each row As DataRow In rows
            CantArray(idx).text = row("cantitc")
            idx = idx + 1
        Next
    End Sub

#End Region

#Region "Save Data"
    ''' <summary>
    ''' A positive code always counts as changed. A zero or negative code counts only if some row
    ''' for it has cantitc &gt; 0.
    ''' </summary>
    Private Function ImplRetetaChanged(ByVal nAcomeCod As Integer) As Boolean
        If (nAcomeCod > 0) Then Return True
        'Test such Acome is rspr command
        Dim dr() As DataRow

        dr = DS_aacomenzi.Tables(0).Select("acome_cod=" & nAcomeCod & " and cantitc>0")

        If (dr.Length > 0) Then Return True
        Return False 'Nothing done
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim itm As ListViewItem
        For Each itm In listAcome.Items
            ' Stops at the first failed save and keeps the form open; lines saved before it stay
            ' saved.
            If ImplRetetaChanged(itm.Tag) Then
                If Not SaveLocalAAcomenziToGlobal(itm.Tag) Then Exit Sub
            End If
        Next
        Me.Close()
    End Sub

    ' Salveaza local si global
    Private Function SaveLocalAAcomenziToGlobal(ByVal nAcomeCod As Integer) As Boolean
        Dim docProds As String
        Dim dsTemp As DataTable
        Dim ms As IO.MemoryStream
        Dim xtw As Xml.XmlTextWriter
        Dim dr As DataRow
        Dim bHasChanges As Boolean = False

        ' bHasChanges becomes true if the shared table has no rows for this line, or if any
        ' matching apro_cod has a different cantitc. For codes of 0 or less it stays false, so
        ' rows are copied locally but nothing is sent.
        If nAcomeCod > 0 Then
            Dim rowDs() As DataRow = dsMasaAaComenzi.Tables(0).Select("acome_cod=" & nAcomeCod)

            If (rowDs.Length = 0) Then
                bHasChanges = True
            Else
                Dim findRecord As DataRow

                For Each row As DataRow In DS_aacomenzi.Tables(0).Select("acome_cod=" & nAcomeCod)
                    'trece pe fiecare inregistrare
                    For Each findRecord In dsMasaAaComenzi.Tables(0).Select("acome_cod=" & nAcomeCod & " and apro_cod=" & row("apro_cod"))
                        'comparare fiecare inregistrare
                        If findRecord("cantitc") <> row("cantitc") Then  'cantitate consumata diferita
                            bHasChanges = True
                            Exit For
                        End If
                    Next
                    ' The first difference found is enough, so the outer loop stops too.
                    If bHasChanges Then 'testez daca sa nu mai vada si alte inregistrari
                        Exit For
                    End If
                Next
            End If
        End If

        ' Sterg randurile existente in dsMasaAaComenzi
        For Each row As DataRow In dsMasaAaComenzi.Tables(0).Select("acome_cod=" & nAcomeCod)
            row.Delete()
        Next

        ' Deleted rows are removed for good here, so the rows added next fully replace this line's
        ' rows.
        dsMasaAaComenzi.Tables(0).AcceptChanges()

        ' Adaug randurile existente
        For Each row As DataRow In DS_aacomenzi.Tables(0).Select("acome_cod=" & nAcomeCod)
            dr = dsMasaAaComenzi.Tables(0).NewRow
            dr("msto_cod") = row("msto_cod")
            dr("descriere") = row("descriere")
            dr("masu_id") = row("masu_id")
            dr("cantitate") = row("cantitate")
            dr("cantret") = row("cantret")
            dr("cantitc") = row("cantitc")
            dr("apro_cod") = row("apro_cod")
            dr("acome_cod") = nAcomeCod
            dsMasaAaComenzi.Tables(0).Rows.Add(dr)
        Next
        dsMasaAaComenzi.Tables(0).AcceptChanges()

        ' Only lines whose consumed quantities differ are sent to the server.
        If bHasChanges Then
            ' Clone plus ImportRow builds a table holding only this line's rows, with the same
            ' schema.
            dsTemp = dsMasaAaComenzi.Tables(0).Clone
            For Each row As DataRow In dsMasaAaComenzi.Tables(0).Select("acome_cod=" & nAcomeCod)
                dsTemp.ImportRow(row)
            Next

            ' Serializare pentru trimitere
            ms = New IO.MemoryStream
            ' Written as ASCII with the schema included, then turned back into a string for the
            ' service call.
            xtw = New Xml.XmlTextWriter(ms, System.Text.Encoding.ASCII)
            dsTemp.WriteXml(xtw, XmlWriteMode.WriteSchema)
            docProds = System.Text.Encoding.ASCII.GetString(ms.ToArray)

            ' Actualizez serverul
            Try
                ' If this fails, the method returns False, but the shared table has already been
                ' replaced above.
                soapdata.MODIFY_MASA_AACOMENZI(docProds)
            Catch ex As SoapException
                MsgBox("Eroare la modificare reteta procesata (" + ex.Message + ")", , "Eroare Restaurant server")
                Return False
            Catch ex As System.Net.WebException
                MsgBox("Eroare la modificare reteta procesata (" + ex.Message + ")", , " Eroare comunicare prin retea")
                Return False
            Catch ex As Exception
                MsgBox("Eroare la modificare reteta procesata " + ex.Message, , " Eroare necunoscuta")
                Return False
            End Try
        End If

        Return True
    End Function
#End Region

End Class
