''' <summary>
''' Shows two lists of orders for one zone and one chosen selector button, each fetched from the
''' soapdata service as XML and drawn into twelve button/label slots that give the record's Nr_evid
''' and the time elapsed since its timestamp. Load resolves nUhrCod and ZonaCod, binds the designer
''' controls into the arrays, fills the selector buttons from DSchelneri and clicks b1, which makes
''' the first GenInterface call. Activated starts Timer1, and each tick rebuilds both lists.
''' Clicking a filled list button sends MARC_PLECAT or MARC_SOSIT for the row kept in its Tag and
''' then rebuilds. The two order DataSets are shared state that each rebuild replaces and that the
''' two mark-all buttons read.
''' </summary>
Public Class Npstatus
    ''' <summary>
    ''' DS_Noteneplecat and DS_Notenesosit are replaced on every GenInterface call. New gives them
    ''' empty sets so the first Clear and the Tables.Count checks never meet Nothing.
    ''' </summary>
    Dim DS_configrest, DS_Noteneplecat, DS_Notenesosit As DataSet
    ''' <summary>
    ''' SelectedChelner is taken from a selector button's Tag, which CONFIGCHELNERI fills from
    ''' CH_COD. ZonaCod and SelectedChelner are the two arguments of both order queries.
    ''' </summary>
    Dim nUhrCod, ZonaCod, SelectedChelner As Int16
    ''' <summary>
    ''' An upper bound of 12 gives thirteen slots. Load binds only indexes 0 to 11, and only those
    ''' are used.
    ''' </summary>
    Dim Nsbuttons(12) As Button
    Dim Npbuttons(12) As Button
    Dim Nplabels(12) As Label
    Dim Nslabels(12) As Label
    ' True while a tick's refresh runs, so a tick during its error box starts no second one.
    Dim lbRefresh As Boolean


    ''' <summary>
    ''' Builds an empty DataSet named Tmp first, so any failure still returns that set, possibly
    ''' with no tables, rather than Nothing. An empty reply string skips ReadXml and leaves the set
    ''' with no tables, which GenInterface treats as an empty list.
    ''' </summary>
    Private Function FillDS_Noteneplecate() As DataSet
        Dim xmlSQL As String
        Dim DS As DataSet = Nothing
        xmlSQL = ""
        Try

            DS = New DataSet("Tmp")
            xmlSQL = soapdata.GETNP_NEPLECAT(ZonaCod, SelectedChelner)
            If xmlSQL <> "" Then
                Dim stringReader As New System.IO.StringReader(xmlSQL)
                Dim xmlReader As Xml.XmlTextReader = New Xml.XmlTextReader(stringReader)
                ' With no resolver the reader does not fetch external resources referenced by the
                ' reply.
                xmlReader.XmlResolver = Nothing
                DS.ReadXml(xmlReader)
            End If
        Catch except As Web.Services.Protocols.SoapException
            MsgBox("Eroare la descarcare note nelivrate (" & except.Message & ")", MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, "Eroare Restaurant server")
        Catch exceptcom As Net.WebException
            MsgBox("Eroare la descarcare note nelivrate (" & exceptcom.Message & ")", MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, " Eroare comunicare prin retea")
        Catch except2 As Exception
            MsgBox("Eroare la descarcare note nelivrate" & except2.Message, MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, " Eroare necunoscuta")
        End Try
        Return DS
    End Function
    ''' <summary>
    ''' Same steps as FillDS_Noteneplecate, but for GETNP_NESOSIT, with the same empty-reply and
    ''' error behaviour and its own message text.
    ''' </summary>
    Private Function FillDS_Notenesosite() As DataSet
        Dim xmlSQL As String
        Dim DS As DataSet = Nothing
        xmlSQL = ""
        Try

            DS = New DataSet("Tmp")
            xmlSQL = soapdata.GETNP_NESOSIT(ZonaCod, SelectedChelner)
            If xmlSQL <> "" Then
                Dim stringReader As New System.IO.StringReader(xmlSQL)
                Dim xmlReader As Xml.XmlTextReader = New Xml.XmlTextReader(stringReader)
                xmlReader.XmlResolver = Nothing
                DS.ReadXml(xmlReader)
            End If
        Catch except As Web.Services.Protocols.SoapException
            MsgBox("Eroare la descarcare comenzi nelivrate (" & except.Message & ")", MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, "Eroare Restaurant server")
        Catch exceptcom As Net.WebException
            MsgBox("Eroare la descarcare comenzi nelivrate (" & exceptcom.Message & ")", MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, " Eroare comunicare prin retea")
        Catch except2 As Exception
            MsgBox("Eroare la descarcare comenzi nelivrate" & except2.Message, MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, " Eroare necunoscuta")
        End Try
        Return DS
    End Function

    ''' <summary>
    ''' Reads the configuration for the given code without checking for an empty reply first. Any
    ''' exception shows a modal box and returns the set created before the call.
    ''' </summary>
    Private Function FillDS_Configrest(ByVal uhrcod As Integer) As DataSet
        Dim DS As DataSet = Nothing
        Try
            DS = New DataSet("Tmp")
            Dim stringReaderchelneri As New System.IO.StringReader(soapdata.GETRESTAURANTCONFIG(uhrcod))
            Dim xmlReaderchelneri As Xml.XmlTextReader = New Xml.XmlTextReader(stringReaderchelneri)
            xmlReaderchelneri.XmlResolver = Nothing
            DS.ReadXml(xmlReaderchelneri)
        Catch except As Web.Services.Protocols.SoapException
            MsgBox("Eroare la descarcare comenzi nelivrate (" & except.Message & ")", MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, "Eroare Restaurant server")
        Catch exceptcom As Net.WebException
            MsgBox("Eroare la descarcare comenzi nelivrate (" & exceptcom.Message & ")", MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, " Eroare comunicare prin retea")
        Catch except2 As Exception
            MsgBox("Eroare la descarcare comenzi nelivrate" & except2.Message, MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkOnly, " Eroare necunoscuta")
        End Try
        Return DS
    End Function

    ''' <summary>
    ''' Refetches both lists for the current ZonaCod and SelectedChelner and redraws all twelve
    ''' slots of each column. It must run after Load has bound the arrays. Only the first twelve
    ''' rows are drawn, but the mark-all buttons act on every fetched row.
    ''' </summary>
    Public Sub GenInterface()
        Dim mDiferenta, var_h, var_m, var_s As Long
        Dim MnrEvid As String = ""
        Dim total As String = ""

        'load data tables with data 
        DS_Noteneplecat.Clear()
        ' The field is replaced by a new set, so the mark-all buttons afterwards work on exactly
        ' what this fetch returned.
        DS_Noteneplecat = FillDS_Noteneplecate()
        DS_Notenesosit.Clear()
        DS_Notenesosit = FillDS_Notenesosite()

        ' No tables means an empty reply or a failed fetch; then every slot is blanked.
        If DS_Noteneplecat.Tables.Count <> 0 Then
            'gen plecate
            maxsor = Math.Min(12, DS_Noteneplecat.Tables(0).Rows.Count)
            ' Slot i shows row i in the order the service returned them.
            For i = 0 To maxsor - 1
                ' Seconds from the row's dt to now; the week arguments have no effect on a seconds
                ' interval. Example: 3725 s gives DivRem(3725, 3600) = 1 with remainder 125, then
                ' DivRem(125, 60) = 2 with remainder 5, so the text is "1h:2m:5s". A dt in the
                ' future gives negative parts.
                mDiferenta = DateDiff(DateInterval.Second, DS_Noteneplecat.Tables(0).Rows(i)("dt"), System.DateTime.Now, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                var_h = System.Math.DivRem(mDiferenta, 3600, var_m)
                var_m = System.Math.DivRem(var_m, 60, var_s)
                total = CStr(var_h).Trim & "h:" & CStr(var_m).Trim & "m:" & CStr(var_s).Trim & "s"
                'acum am salvat diferenta in sir de caractere
                Nplabels(i).BackColor = Color.Yellow
                Nplabels(i).Text = total
                MnrEvid = CStr(DS_Noteneplecat.Tables(0).Rows(i)("Nr_evid"))
                Npbuttons(i).Text = MnrEvid
                ' The whole DataRow is kept so Npbtnclick can read np_cod from it.
                Npbuttons(i).Tag = DS_Noteneplecat.Tables(0).Rows(i)
                Npbuttons(i).BackColor = Color.LightGray

            Next
            'set inactives
            For i = maxsor To 11
                ' An empty Text marks the slot inactive; Npbtnclick and Nsbtnclick return at once
                ' on an empty Text.
                Npbuttons(i).Text = ""
                Npbuttons(i).Tag = Nothing
                Npbuttons(i).BackColor = Color.Black
                Nplabels(i).Text = ""
                Nplabels(i).BackColor = Color.Black
            Next
        Else
            'set inactives
            For i = 0 To 11
                Npbuttons(i).Text = ""
                Npbuttons(i).Tag = Nothing
                Npbuttons(i).BackColor = Color.Black
                Nplabels(i).Text = ""
                Nplabels(i).BackColor = Color.Black
            Next
        End If

        ' Same drawing as the first column, but into Nsbuttons and Nslabels.
        If DS_Notenesosit.Tables.Count <> 0 Then
            'gen plecate
            maxsor = Math.Min(12, DS_Notenesosit.Tables(0).Rows.Count)
            For i = 0 To maxsor - 1
                ' Elapsed time here starts from dt_p, not dt.
                mDiferenta = DateDiff(DateInterval.Second, DS_Notenesosit.Tables(0).Rows(i)("dt_p"), System.DateTime.Now, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                var_h = System.Math.DivRem(mDiferenta, 3600, var_m)
                var_m = System.Math.DivRem(var_m, 60, var_s)
                total = CStr(var_h).Trim & "h:" & CStr(var_m).Trim & "m:" & CStr(var_s).Trim & "s"
                'acum am salvat diferenta in sir de caractere
                Nslabels(i).BackColor = Color.Yellow
                Nslabels(i).Text = total
                Nsbuttons(i).Text = CStr(DS_Notenesosit.Tables(0).Rows(i)("Nr_evid"))
                Nsbuttons(i).Tag = DS_Notenesosit.Tables(0).Rows(i)
                Nsbuttons(i).BackColor = Color.LightGray

            Next
            'set inactives
            For i = maxsor To 11
                Nsbuttons(i).Text = ""
                Nsbuttons(i).Tag = Nothing
                Nsbuttons(i).BackColor = Color.Black
                Nslabels(i).Text = ""
                Nslabels(i).BackColor = Color.Black
            Next
        Else
            'set inactives
            For i = 0 To 11
                Nsbuttons(i).Text = ""
                Nsbuttons(i).Tag = Nothing
                Nsbuttons(i).BackColor = Color.Black
                Nslabels(i).Text = ""
                Nslabels(i).BackColor = Color.Black
            Next
        End If
    End Sub

    ''' <summary>
    ''' Walks every DSchelneri row and fills selector buttons in order with rows whose UHR_COD
    ''' equals nUhrCod. Text gets CH_ID and Tag gets CH_COD. Example: rows with UHR_COD 5, 3, 5 and
    ''' nUhrCod 5 fill b1 and b2 from the first and third rows. Matches after the twelfth are
    ''' skipped, and unfilled buttons keep their existing Text. It must run after Cbuttons is bound.
    ''' </summary>
    Private Sub CONFIGCHELNERI()
        'SET CHELNERI BUTTOANE
        Dim j As Int16 = 0
        maxsor = DSchelneri.Tables(0).Rows.Count
        For i = 0 To maxsor - 1
            If j < 12 Then
                If DSchelneri.Tables(0).Rows(i)("UHR_COD") = nUhrCod Then
                    Cbuttons(j).Text = DSchelneri.Tables(0).Rows(i)("CH_ID")
                    Cbuttons(j).Tag = DSchelneri.Tables(0).Rows(i)("CH_COD")
                    j = j + 1
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Nothing assigned to an Int16 makes SelectedChelner 0. The login fields on LoginFRM are
    ''' cleared as well. The timer is stopped before Close so no tick rebuilds a closed form.
    ''' </summary>
    Public Sub CloseForm()
        'reset values
        SelectedChelner = Nothing
        lbSuperChelner = False
        Pintest = ""
        LoginFRM.Pinbox.Text = ""
        LoginFRM.PIN.Text = ""
        'close timer
        Timer1.Stop()
        Me.Close()
    End Sub


    ''' <summary>
    ''' Ignores empty buttons. It repaints all twelve selectors: black when empty, gray when filled,
    ''' and sky blue when the Tag equals the clicked one's, so buttons with a duplicate CH_COD are
    ''' all highlighted. It then stores the Tag as the selection and refetches both lists for it.
    ''' </summary>
    Private Sub chbtnclick(ByRef btnsend As Button)
        If btnsend.Text = "" Then
            Return
        End If
        'SET COLORS AND SELECTED VALUE

        For i = 0 To 11
            If Cbuttons(i).Text = "" Then
                Cbuttons(i).BackColor = Color.Black
            Else
                Cbuttons(i).BackColor = Color.LightGray
            End If
            If Cbuttons(i).Tag = btnsend.Tag Then
                Cbuttons(i).BackColor = Color.LightSkyBlue
            End If
        Next
        SelectedChelner = btnsend.Tag
        btnsend.BackColor = Color.LightSkyBlue

        'newinterface
        GenInterface()
    End Sub
    ''' <summary>
    ''' Tag is read before the empty check; a blank slot has Tag Nothing but returns before dr is
    ''' used. The service call is not wrapped in a Try here. The rebuild afterwards redraws the list
    ''' from the service's current answer.
    ''' </summary>
    Private Sub Npbtnclick(ByRef btnsend As Button)
        Dim dr As DataRow
        dr = btnsend.Tag
        If btnsend.Text = "" Then
            Return
        End If
        'marcare plecat
        soapdata.MARC_PLECAT(dr("np_cod"))
        'newinterface
        GenInterface()
    End Sub
    ''' <summary>
    ''' Same as Npbtnclick, but sends MARC_SOSIT for the row's np_cod.
    ''' </summary>
    Private Sub Nsbtnclick(ByRef btnsend As Button)
        Dim dr As DataRow
        dr = btnsend.Tag
        If btnsend.Text = "" Then
            Return
        End If
        'marcare sosit
        soapdata.MARC_SOSIT(dr("np_cod"))
        'newinterface
        GenInterface()

    End Sub
    ''' <summary>
    ''' Starting an already running timer only leaves it running, so reactivating the form starts no
    ''' second timer.
    ''' </summary>
    Private Sub Npstatus_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'start interface update
        Timer1.Start()
    End Sub

    Private Sub Npstatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'get uhr id from settings
        ' When the server can't be reached nUhrCod stays 0, and the configuration request below
        ' shows the error.
        Try
            nUhrCod = soapdata.GetUhr_Cod(My.Settings.CodUhr)
        Catch except As Exception
        End Try
        ' An unresolved code of 0 is still sent.
        DS_configrest = FillDS_Configrest(nUhrCod)
        ' A reply needs at least one table with one row; a failed request gives no table and
        ' leaves ZonaCod 0. ZonaCod is sent with every order query.
        If DS_configrest.Tables.Count <> 0 Then ZonaCod = DS_configrest.Tables(0).Rows(0)("wzona_cod")

        'set buttons array
        'set contor array
        Cbuttons(0) = b1
        Cbuttons(1) = b2
        Cbuttons(2) = b3
        Cbuttons(3) = b4
        Cbuttons(4) = b5
        Cbuttons(5) = b6
        Cbuttons(6) = b7
        Cbuttons(7) = b8
        Cbuttons(8) = b9
        Cbuttons(9) = b10
        Cbuttons(10) = b11
        Cbuttons(11) = b12
        'set butoane nesosite
        Nsbuttons(0) = BNS1
        Nsbuttons(1) = BNS2
        Nsbuttons(2) = BNS3
        Nsbuttons(3) = BNS4
        Nsbuttons(4) = BNS5
        Nsbuttons(5) = BNS6
        Nsbuttons(6) = BNS7
        Nsbuttons(7) = BNS8
        Nsbuttons(8) = BNS9
        Nsbuttons(9) = BNS10
        Nsbuttons(10) = BNS11
        Nsbuttons(11) = BNS12
        'set butoane plecate
        Npbuttons(0) = sb1
        Npbuttons(1) = sb2
        Npbuttons(2) = sb3
        Npbuttons(3) = sb4
        Npbuttons(4) = sb5
        Npbuttons(5) = sb6
        Npbuttons(6) = sb7
        Npbuttons(7) = sb8
        Npbuttons(8) = sb9
        Npbuttons(9) = sb10
        Npbuttons(10) = sb11
        Npbuttons(11) = sb12
        'set labels neplecate
        Nplabels(0) = lbnp1
        Nplabels(1) = lbnp2
        Nplabels(2) = lbnp3
        Nplabels(3) = lbnp4
        Nplabels(4) = lbnp5
        Nplabels(5) = lbnp6
        Nplabels(6) = lbnp7
        Nplabels(7) = lbnp8
        Nplabels(8) = lbnp9
        Nplabels(9) = lbnp10
        Nplabels(10) = lbnp11
        Nplabels(11) = lbnp12
        'set labels nesosite
        Nslabels(0) = lbns1
        Nslabels(1) = lbns2
        Nslabels(2) = lbns3
        Nslabels(3) = lbns4
        Nslabels(4) = lbns5
        Nslabels(5) = lbns6
        Nslabels(6) = lbns7
        Nslabels(7) = lbns8
        Nslabels(8) = lbns9
        Nslabels(9) = lbns10
        Nslabels(10) = lbns11
        Nslabels(11) = lbns12
        ' Needs Cbuttons bound above and DSchelneri already loaded.
        CONFIGCHELNERI()
        ' Selects b1 and makes the first GenInterface call, which needs every array bound above.
        ' If b1 stayed empty, nothing is fetched until the first timer tick, which queries with
        ' SelectedChelner 0.
        chbtnclick(b1)
    End Sub


    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        DS_configrest = New DataSet
        DS_Noteneplecat = New DataSet
        DS_Notenesosit = New DataSet
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The flag is set before GenInterface and cleared after it. A tick that arrives while the
        ' refresh is still running, for instance during a modal error box, returns here.
        If lbRefresh Then Exit Sub
        lbRefresh = True
        GenInterface()
        lbRefresh = False
    End Sub

    ''' <summary>
    ''' Every selector handler passes sender to chbtnclick, which relies on the sender being one of
    ''' the selector Buttons.
    ''' </summary>
    Private Sub b2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2.Click
        chbtnclick(sender)
    End Sub

    Private Sub b3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b3.Click
        chbtnclick(sender)
    End Sub

    Private Sub b4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b4.Click
        chbtnclick(sender)
    End Sub

    Private Sub b5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b5.Click
        chbtnclick(sender)
    End Sub

    Private Sub b6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b6.Click
        chbtnclick(sender)
    End Sub

    Private Sub b7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b7.Click
        chbtnclick(sender)
    End Sub

    Private Sub b8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b8.Click
        chbtnclick(sender)
    End Sub

    Private Sub b9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b9.Click
        chbtnclick(sender)
    End Sub

    Private Sub b10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b10.Click
        chbtnclick(sender)
    End Sub

    Private Sub b11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b11.Click
        chbtnclick(sender)
    End Sub

    Private Sub b12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b12.Click
        chbtnclick(sender)
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        CloseForm()
    End Sub

    ''' <summary>
    ''' Each of the twelve sb handlers forwards to Npbtnclick with its own button.
    ''' </summary>
    Private Sub sb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb1.Click
        Npbtnclick(sender)
    End Sub

    Private Sub sb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb2.Click
        Npbtnclick(sender)
    End Sub

    Private Sub sb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb3.Click
        Npbtnclick(sender)
    End Sub

    Private Sub sb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb4.Click
        Npbtnclick(sender)
    End Sub

    Private Sub sb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb5.Click
        Npbtnclick(sender)
    End Sub

    Private Sub sb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb6.Click
        Npbtnclick(sender)
    End Sub

    Private Sub sb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb7.Click
        Npbtnclick(sender)
    End Sub

    Private Sub sb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb8.Click
        Npbtnclick(sender)
    End Sub

    Private Sub sb9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb9.Click
        Npbtnclick(sender)
    End Sub

    Private Sub sb10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb10.Click
        Npbtnclick(sender)
    End Sub

    Private Sub sb11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb11.Click
        Npbtnclick(sender)
    End Sub

    Private Sub sb12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sb12.Click
        Npbtnclick(sender)
    End Sub

    ''' <summary>
    ''' Each of the twelve BNS handlers forwards to Nsbtnclick with its own button.
    ''' </summary>
    Private Sub BNS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNS1.Click
        Nsbtnclick(sender)
    End Sub

    Private Sub BNS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNS2.Click
        Nsbtnclick(sender)
    End Sub

    Private Sub BNS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNS3.Click
        Nsbtnclick(sender)
    End Sub

    Private Sub BNS4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNS4.Click
        Nsbtnclick(sender)
    End Sub

    Private Sub BNS5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNS5.Click
        Nsbtnclick(sender)
    End Sub

    Private Sub BNS6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNS6.Click
        Nsbtnclick(sender)
    End Sub

    Private Sub BNS7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNS7.Click
        Nsbtnclick(sender)
    End Sub

    Private Sub BNS8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNS8.Click
        Nsbtnclick(sender)
    End Sub

    Private Sub BNS9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNS9.Click
        Nsbtnclick(sender)
    End Sub

    Private Sub BNS10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNS10.Click
        Nsbtnclick(sender)
    End Sub

    Private Sub BNS11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNS11.Click
        Nsbtnclick(sender)
    End Sub

    Private Sub BNS12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNS12.Click
        Nsbtnclick(sender)
    End Sub

    Private Sub lbns12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbns12.Click

    End Sub

    ''' <summary>
    ''' Marks every row of the set from the last rebuild, including rows beyond the twelve shown.
    ''' Example: 15 rows lead to 15 MARC_PLECAT calls, then one rebuild. Rows added on the server
    ''' since the last rebuild are not included.
    ''' </summary>
    Private Sub Btnpltot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnpltot.Click
        If DS_Noteneplecat.Tables.Count = 0 Then
            Exit Sub
        End If
        maxsor = DS_Noteneplecat.Tables(0).Rows.Count
        For i = 0 To maxsor - 1
            soapdata.MARC_PLECAT(DS_Noteneplecat.Tables(0).Rows(i)("np_cod"))
        Next
        GenInterface()
    End Sub

    ''' <summary>
    ''' Same as Btnpltot for the second list: one MARC_SOSIT per fetched row, then one rebuild.
    ''' </summary>
    Private Sub btnsostot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsostot.Click
        If DS_Notenesosit.Tables.Count = 0 Then
            Exit Sub
        End If
        maxsor = DS_Notenesosit.Tables(0).Rows.Count
        For i = 0 To maxsor - 1
            soapdata.MARC_SOSIT(DS_Notenesosit.Tables(0).Rows(i)("np_cod"))
        Next
        GenInterface()
    End Sub

    ''' <summary>
    ''' Load also calls chbtnclick with b1 directly to make the initial selection.
    ''' </summary>
    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        chbtnclick(sender)
    End Sub
End Class
