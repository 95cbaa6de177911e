Imports imprimare

''' <summary>
''' A test of the program against a fresh server stand-in: the program started as its Sub Main
''' starts it (settings, waiters, menu tree, forms), with the shared state of a new start.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Friend ReadOnly server As New Server

    Protected Sub New()
        lbSuperChelner = False
        Pintest = ""
        _Pintest = ""
        TempPersoana = ""
        TempSelectedZona = 0
        i_Voucher_cod = -1
        Assert.True(Porneste())
    End Sub

    ''' <summary>Lines sent to the server as the order screen sends them: "guest,msto_cod,quantity,price" each.</summary>
    Friend Sub SendLines(ByVal chelner As Integer, ByVal zona As Integer, ByVal masa As Integer, ByVal ParamArray lines() As String)
        Dim cparam As String = ""
        For i As Integer = 0 To lines.Length - 1
            cparam &= String.Format("-1,{0},{1},{2},{3},{4},", -(i + 1), zona, masa, chelner, lines(i)) & ","
        Next
        Dim empty As New DataTable("aacomenzi")
        empty.Columns.Add("acome_cod", GetType(Integer))
        Dim writer As New StringWriter
        empty.WriteXml(writer, XmlWriteMode.WriteSchema)
        soapdata.TRIMITECOMENZINEPROCESATE(cparam, writer.ToString())
    End Sub

    ''' <summary>The print dialog, shown as the order screen shows it, with these buttons tapped.</summary>
    Friend Function InDialog(ByVal ParamArray taps() As Func(Of FrmImprimare, Button)) As List(Of String)
        Dim ui As New Ui
        ui.On(Of FrmImprimare)(Sub(f)
                                   For Each tap As Func(Of FrmImprimare, Button) In taps
                                       tap(f).PerformClick()
                                   Next
                                   f.btnInchide.PerformClick()
                               End Sub)
        Return ui.Run(Sub()
                          PrintFRM.Set_VC_Buttons()
                          PrintFRM.ShowDialog()
                      End Sub)
    End Function

    ''' <summary>Taps the keypad keys of a form (the login's, the order screen's), one per character.</summary>
    Friend Shared Sub Keys(ByVal f As Form, ByVal typed As String)
        For Each c As Char In typed
            f.Controls.OfType(Of Button)().First(Function(b) b.Text = c.ToString).PerformClick()
        Next
    End Sub

    ''' <summary>The INPUT dialog answered with a code: a supervisor's, a voucher card's.</summary>
    Friend Shared Function Code(ByVal typed As String) As Action(Of INPUT)
        Return Sub(i)
                   i.CodClient.Text = typed
                   i.OK.PerformClick()
               End Sub
    End Function

    Friend Shared Function Table(ByVal xml As String) As DataTable
        Return CitesteXml(xml).Tables(0)
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Application.DoEvents()
        server.Dispose()
    End Sub

End Class
