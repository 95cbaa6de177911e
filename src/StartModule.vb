''' <summary>
''' State shared by the screens, the one service client and the program's start.
''' </summary>
Module StartModule

    Public soapdata As New brivinia.briviniarestaurant
    Public ActiveForm As String = ""

    Public DSmstocat As New DataSet
    Public DSMasa As New DataSet
    Public DSMasaGrupata As New DataSet
    Public dsMasaAaComenzi As New DataSet
    Public DSchelneri As New DataSet

    Public Sbuttons(11) As Button
    Public Pbuttons(11) As Button
    Public Cbuttons(11) As Button
    Public Sbuttonstag(11) As Integer
    Public SbuttonsTag_pret(11) As Double
    Public SbuttonsTagMsto_Cod(11) As Integer
    Public SbuttonsName(11) As String
    Public nod(11) As Integer
    Public pbuttonstag(11) As Integer
    Public pbuttonsTag_pret(11) As Double
    Public pbuttonsTagMsto_Cod(11) As Integer
    Public pbuttonsName(11) As String
    Public pnod(11) As Integer

    Public maxsor, k, pk, ofset, pofset, ppofset, nparent, pnparent, tobbsor As Integer
    Public btnCaption, sor1, sor2 As String

    Public SelectedZona, SelectedMasa, SelectedChelner, SelectedPersoana, SelectedProdus As Integer
    Public TempSelectedZona, TempselectedButton As Integer
    Public _SelectedZona, _SelectedMasa, _SelectedChelner As Integer
    Public SelectedMasaName, SelectedZonaName, _SelectedMasaName As String
    Public TempPersoana As String = ""

    Public OKPersoana, OKCantitate, Calculator, ComandaFocused, lbSuperChelner As Boolean
    Public TotalM As Double
    Public seqAcome_cod, _errorcounter, _errorcounter1 As Integer
    Public i_Voucher_cod As Integer = -1
    Public Pintest As String = ""
    Public _Pintest As String = ""
    Public Debug As String

    Public ComStream, Sstream As IO.StringReader
    Public ComReader, Sreader As Xml.XmlTextReader

    Public LoginFRM As Login
    Public SelectFRM As SelectMasa
    Public ComenziFRM As Comenzi
    Public PrintFRM As imprimare.FrmImprimare
    Public BfFprwin As fprwin
    Public oActivity As New Activity

    Public Sub MsgError(ByVal message As String, ByVal title As String)
        MsgBox(message, MsgBoxStyle.Critical, title)
    End Sub

    ''' <summary>
    ''' True when the request had reached the server and only its answer was lost, so the server
    ''' has done it ('1=executat') and it must not be sent again.
    ''' </summary>
    Public Function Trimis_executat(ByVal ex As Net.WebException) As Boolean
        Select Case ex.Status
            Case Net.WebExceptionStatus.ReceiveFailure, Net.WebExceptionStatus.ConnectionClosed, Net.WebExceptionStatus.Timeout
                Return True
        End Select
        Return False
    End Function

    ''' <summary>
    ''' A supervisor approves changes to lines already sent by typing a supervisor's code. The
    ''' approval lasts, in lbSuperChelner, until the order screen's CloseForm clears it.
    ''' </summary>
    Public Function GoSuperChelner() As Boolean
        If lbSuperChelner Then Return True
        Dim fInput As New INPUT
        fInput.lblMessage.Text = "Cod supervizor"
        fInput.ShowDialog()
        Dim rw As DataRow = LoginOut.ChelnerCuPin(_Pintest)
        If rw IsNot Nothing AndAlso CBool(rw("CH_SUPER")) Then lbSuperChelner = True
        If Not lbSuperChelner Then MsgBox("Cod supervizor incorect !", MsgBoxStyle.Exclamation, "Supervizor")
        Return lbSuperChelner
    End Function

    Public Function CitesteXml(ByVal xml As String) As DataSet
        Dim ds As New DataSet
        Dim reader As New Xml.XmlTextReader(New IO.StringReader(xml))
        reader.XmlResolver = Nothing
        ds.ReadXml(reader)
        Return ds
    End Function

    Public Sub Main()
        If Porneste() Then Application.Run(LoginFRM)
    End Sub

    ''' <summary>
    ''' Settings, the waiters and the menu tree from the server, and the forms; False when the
    ''' server can't be read.
    ''' </summary>
    Public Function Porneste() As Boolean
        Dim oConfig As New ConfigSettings
        oConfig.ReloadSettings()
        Application.EnableVisualStyles()
        Application.AddMessageFilter(oActivity)
        Try
            DSchelneri = CitesteXml(soapdata.GETCHELNERASXML())
            DSmstocat = CitesteXml(soapdata.GetMstocatAsXML(My.Settings.tree_id))
        Catch ex As Web.Services.Protocols.SoapException
            MsgError("Eroare la descarcare chelneri si produse (" & ex.Message & ")", "Eroare Restaurant server")
            Return False
        Catch ex As Net.WebException
            MsgError("Eroare la descarcare chelneri si produse (" & ex.Message & ")", "Eroare comunicare prin retea")
            Return False
        End Try
        LoginFRM = New Login
        SelectFRM = New SelectMasa
        PrintFRM = New imprimare.FrmImprimare
        Return True
    End Function

End Module
