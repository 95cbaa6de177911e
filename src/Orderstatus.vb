' Shows undelivered orders as a column of buttons in Panel1 and lets the user mark each one
' delivered. On load, and on timer ticks while the parent screen is active, GenInterface fetches
' an XML list through StartModule.soapdata, parses it into a DataSet and rebuilds the buttons.
' Each button's Tag holds its acome_cod, which btnClick sends back to the server. The code used
' for every fetch is resolved once, in the constructor.
Option Explicit On
Public Class Orderstatus

    ''' <summary>
    ''' Replaced by a freshly parsed DataSet on every refresh.
    ''' </summary>
    Dim DS_AcomeNelivr As DataSet
    ''' <summary>
    ''' Looked up once from My.Settings.CodUhr in the constructor and passed to every fetch of the
    ''' order list.
    ''' </summary>
    Dim nUhrCod As Short
    ''' <summary>
    ''' Empty by default, so the timer only refreshes once the caller sets it to match
    ''' StartModule.ActiveForm.
    ''' </summary>
    Public ParentFRM As String = ""

    Public Sub GenInterface()

        Dim NewButton As Button
        Dim StbprodName, StrQty, nume, strmasa_nume As String

        Dim top_val As Short = 0
        ' The panel stays disabled while it is rebuilt and is re-enabled after the Try, even if an
        ' exception ends the rebuild early.
        Me.Panel1.Enabled = False
        Try
            If DS_AcomeNelivr IsNot Nothing Then DS_AcomeNelivr.Clear()
            DS_AcomeNelivr = FillDS_AcomeNelivr()
            ' Disposed, not only removed, so the old buttons' window handles are released.
            Do While Me.Panel1.Controls.Count > 0 : Me.Panel1.Controls(0).Dispose() : Loop

            Dim kitem, i_index As Integer
            ' If the fetch failed, FillDS_AcomeNelivr returns Nothing and this line throws into
            ' the Catch; the old buttons are already disposed, so the panel stays empty until a
            ' later refresh.
            kitem = DS_AcomeNelivr.Tables(0).Rows.Count
            For i_index = 0 To kitem - 1

                ' A row is shown only while 50*(i+1) fits the panel height; with a height of 230,
                ' rows 0 to 3 pass (50 to 200) and row 4 (250) ends the loop.
                top_val = CShort(top_val + 50)
                If top_val <= Me.Panel1.Height Then
                    StbprodName = CStr(DS_AcomeNelivr.Tables(0).Rows(i_index)("descriere"))
                    strmasa_nume = CStr(DS_AcomeNelivr.Tables(0).Rows(i_index)("masa_name"))
                    nume = CStr(DS_AcomeNelivr.Tables(0).Rows(i_index)("ch_name"))

                    ' Only over-long values are trimmed and cut, to 24 characters here and 11 for
                    ' the table and waiter names joined by "/"; shorter values keep their spaces.
                    If StbprodName.Trim.Length > 24 Then StbprodName = StbprodName.Trim.Substring(0, 24)
                    If strmasa_nume.Trim.Length > 11 Then strmasa_nume = strmasa_nume.Trim.Substring(0, 11)
                    If nume.Trim.Length > 11 Then nume = nume.Trim.Substring(0, 11)

                    StrQty = CInt(DS_AcomeNelivr.Tables(0).Rows(i_index)("cantitate")).ToString
                    nume = strmasa_nume & "/" & nume
                    NewButton = New System.Windows.Forms.Button
                    NewButton.Left = 5
                    NewButton.Height = 50
                    NewButton.Width = 170
                    NewButton.Top = 24 + (i_index * 50)
                    NewButton.Text = StbprodName & vbCrLf & StrQty & vbCrLf & nume
                    NewButton.Tag = CInt(DS_AcomeNelivr.Tables(0).Rows(i_index)("acome_cod"))
                    NewButton.BackColor = Color.SteelBlue
                    NewButton.FlatStyle = FlatStyle.Flat
                    AddHandler NewButton.Click, AddressOf btnClick
                    NewButton.Parent = Panel1
                Else
                    Exit For
                End If
            Next

        Catch ex As Exception
        End Try

        Me.Panel1.Enabled = True

    End Sub

    Private Sub btnClick(ByVal sender As Object, ByVal e As EventArgs)

        Dim nacome_cod As Integer = sender.tag

        'aici pune flag in baza de date ca a fost livrat
        Try
            StartModule.soapdata.SETLIVRATFLAG(nacome_cod)
        Catch SoapExc As Web.Services.Protocols.SoapException
            MsgBox("Eroare la setare flag livrat (" & SoapExc.Message & ")", _
            , "Eroare Restaurant server")
            Exit Sub
        Catch WebExc As System.Net.WebException
            MsgBox("Eroare la setare flag livrat (" & WebExc.Message & ")", _
            , " Eroare comunicare prin retea")
            Exit Sub
        Catch Exc As Exception
            MsgBox("Eroare la setare flag livrat" & Exc.Message, _
            , " Eroare necunoscuta")
            Exit Sub

        End Try

        ' Reached only when the server call succeeded; the recolored button remains until the next
        ' refresh rebuilds the list.
        sender.BackColor = Color.FloralWhite
    End Sub

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        nUhrCod = StartModule.soapdata.GetUhr_Cod(My.Settings.CodUhr)
        DS_AcomeNelivr = New DataSet
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Function FillDS_AcomeNelivr() As DataSet
        Dim ds_AcomeNelivr As DataSet = Nothing
        Try
            Dim SR As New IO.StringReader(StartModule.soapdata.GETCOMENZINELIVRATE(nUhrCod))
            Dim sg_reader As New Xml.XmlTextReader(SR)
            ' Stops the reader from resolving external resources referenced by the downloaded XML.
            sg_reader.XmlResolver = Nothing
            ds_AcomeNelivr = New DataSet("Tmp")
            ds_AcomeNelivr.ReadXml(sg_reader)
        Catch SoapExc As Web.Services.Protocols.SoapException
            MsgBox("Eroare la descarcare comenzi nelivrate (" & SoapExc.Message & ")", _
            , "Eroare Restaurant server")
        Catch WebExc As System.Net.WebException
            MsgBox("Eroare la descarcare comenzi nelivrate (" & WebExc.Message & ")", _
            , " Eroare comunicare prin retea")
        Catch Exc As Exception
            MsgBox("Eroare la descarcare comenzi nelivrate" & Exc.Message, _
            , " Eroare necunoscuta")
        End Try
        Return ds_AcomeNelivr
    End Function
    Private Sub Orderstatus_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The first build happens here, before any tick; the timer handles later refreshes.
        GenInterface()
        Timer1.Start()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick

        ' The timer keeps ticking, but it only refreshes while the parent screen is the active
        ' one. It is stopped during the refresh, so a tick during its error box starts no second one.
        Timer1.Stop()
        If ParentFRM.Trim = StartModule.ActiveForm.Trim Then GenInterface()
        Timer1.Start()

    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' Adds one extended window style bit to the base parameters before the window is
            ' created.
            cp.ExStyle = cp.ExStyle Or &H80
            Return cp
        End Get
    End Property

End Class
