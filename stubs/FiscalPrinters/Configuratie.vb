' Stand-in for a fiscal printer driver: no device can be had. The settings of a driver, read from
' its KEY=VALUE configuration file, and the receipts file that stands in for the printer.

Namespace FiscalPrinters

    Friend Class Configuratie
        Public ROTUNJIRE As Integer = 2
        Public NDECROTCANT As Integer = 3
        Public NDECROT05 As Integer = 0
        Public SCUTNIVEL As Integer = 0
        ' VAT percent by level: TVA1=19 makes 19 % level 1.
        Public Niveluri As New Dictionary(Of Integer, Double)
        Public FisierBonuri As String = Nothing

        ''' <summary>Read from a file: only a configuration file names the receipts file.</summary>
        Public ReadOnly Property Configurata As Boolean
            Get
                Return FisierBonuri IsNot Nothing
            End Get
        End Property

        ''' <summary>Reads the file; Nothing with the reason in eroare when it can't.</summary>
        Public Shared Function Citeste(ByVal cfile As String, ByRef eroare As String) As Configuratie
            Dim c As New Configuratie
            Try
                For Each linie As String In IO.File.ReadAllLines(cfile)
                    Dim p As Integer = linie.IndexOf("="c)
                    If linie.Trim() = "" OrElse linie.TrimStart().StartsWith("#") Then Continue For
                    If p < 0 Then Throw New FormatException("linie fara '=': " & linie)
                    Dim cheie As String = linie.Substring(0, p).Trim().ToUpperInvariant()
                    Dim valoare As String = linie.Substring(p + 1).Trim()
                    Select Case cheie
                        Case "ROTUNJIRE" : c.ROTUNJIRE = Integer.Parse(valoare)
                        Case "NDECROTCANT" : c.NDECROTCANT = Integer.Parse(valoare)
                        Case "NDECROT05" : c.NDECROT05 = Integer.Parse(valoare)
                        Case "SCUTNIVEL" : c.SCUTNIVEL = Integer.Parse(valoare)
                        Case "BONURI"
                            c.FisierBonuri = IO.Path.Combine(IO.Path.GetDirectoryName(IO.Path.GetFullPath(cfile)), valoare)
                        Case Else
                            If cheie.StartsWith("TVA") Then
                                c.Niveluri(Integer.Parse(cheie.Substring(3))) = Double.Parse(valoare, Globalization.CultureInfo.InvariantCulture)
                            Else
                                Throw New FormatException("cheie necunoscuta: " & cheie)
                            End If
                    End Select
                Next
                If c.FisierBonuri Is Nothing Then Throw New FormatException("lipseste BONURI")
                Return c
            Catch ex As Exception
                eroare = cfile & ": " & ex.Message
                Return Nothing
            End Try
        End Function

        Public Function NivelTva(ByVal ptva As Double) As Integer
            For Each nivel As KeyValuePair(Of Integer, Double) In Niveluri
                If nivel.Value = ptva Then Return nivel.Key
            Next
            Return -1
        End Function

        ''' <summary>Appends one receipt to the receipts file; the error text, or Nothing.</summary>
        Public Function Imprima(ByVal ParamArray parti() As String) As String
            Try
                IO.File.AppendAllText(FisierBonuri, String.Join("", parti) & "=== SFARSIT BON ===" & Environment.NewLine)
                Return Nothing
            Catch ex As Exception
                Return "Bonul nu s-a putut scrie in " & FisierBonuri & ": " & ex.Message
            End Try
        End Function
    End Class

End Namespace
