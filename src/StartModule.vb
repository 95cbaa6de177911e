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

    Public Sub Main()
        Dim oConfig As New ConfigSettings
        oConfig.ReloadSettings()
    End Sub

End Module
