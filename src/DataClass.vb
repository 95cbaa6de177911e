Imports System.IO
Imports System.Text

Public Class DataClass
    Inherits System.ComponentModel.Component

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

#Region "CSV import"

    ''' <summary>
    ''' Reads a delimited file into a new table, with the first line as column names and each later
    ''' line as one row. The separator is taken literally with no quoting. A line with fewer fields
    ''' than columns throws, extra fields are dropped, and an empty file gives a table with no
    ''' columns.
    ''' </summary>
    Public Function CSV_TO_TABLE(ByVal filename As String, ByVal sepChar As String) As DataTable

        Dim sr As StreamReader = Nothing

        Dim dt As DataTable = New DataTable

        Dim firstLine As Boolean = False

        Try

            sr = New StreamReader(filename)

            While sr.Peek() >= 0

                Dim fields As String() = System.Text.RegularExpressions.Regex.Split(sr.ReadLine(), System.Text.RegularExpressions.Regex.Escape(sepChar))

                If Not firstLine Then

                    For Each field As String In fields

                        dt.Columns.Add(field)

                    Next

                    firstLine = True

                Else

                    Dim row As DataRow = dt.NewRow()

                    For i As Integer = 0 To dt.Columns.Count - 1

                        row(i) = fields(i)

                    Next

                    dt.Rows.Add(row)

                End If

            End While

            Return dt

        Finally

            If sr IsNot Nothing Then

                sr.Close()

            End If
            sr = Nothing

        End Try

    End Function

#End Region

#Region "CSV export"

    ''' <summary>
    ''' Writes a header of column names, then one line per row, with sepChar between fields and
    ''' nothing before the first. E.g. columns a and b with ";" give "a;b". Values are not quoted.
    ''' </summary>
    Public Sub TABLE_TO_CSV(ByVal table As DataTable, ByVal filename As String, ByVal sepChar As String)


        Dim sw As StreamWriter = Nothing

        Try

            sw = New StreamWriter(filename)

            Dim sep As String = ""
            Dim builder As New StringBuilder()
            For Each col As DataColumn In table.Columns
                builder.Append(sep).Append(col.ColumnName)
                sep = sepChar
            Next
            sw.WriteLine(builder.ToString())
            For Each row As DataRow In table.Rows
                sep = ""
                builder = Nothing
                builder = New StringBuilder()
                For Each col As DataColumn In table.Columns
                    builder.Append(sep).Append(row(col.ColumnName))
                    sep = sepChar
                Next
                sw.WriteLine(builder.ToString())
            Next

        Finally

            If sw IsNot Nothing Then

                sw.Close()

            End If
            sw = Nothing

        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Reads four characters from StartPoz as a big-endian 32-bit value. Each character code
    ''' becomes two hex digits, so codes 80 00 00 05 give "80000005".
    ''' </summary>
    Public Function BinIntToStr(ByVal Stream As String, ByVal StartPoz As Integer) As String
        Dim TempHex As String

        Dim tempstr As New String(Stream.Substring(StartPoz, 4).ToCharArray)

        Dim HexStr As String = Nothing

        Dim H As Integer = 0

        Do
            TempHex = Hex(Asc(tempstr.Chars(H)))
            If Len(TempHex) = 1 Then TempHex = "0" & TempHex

            HexStr = HexStr & TempHex
            H = H + 1
        Loop While H <= 3

        Dim ii As Integer
        ii = Convert.ToInt32(HexStr, 16)

        ' The top bit is flipped by adding or subtracting 2^31: "80000005" parses to -2147483643
        ' and becomes 5, while "00000005" becomes -2147483643. For "00000000" the addition
        ' overflows and the catch returns 0.
        Try
            If ii > 0 Then
                ii = ii - (Integer.MaxValue) - 1
            Else
                ii = ii + (Integer.MaxValue) + 1
            End If
        Catch ex As Exception
            Return ii.ToString
        End Try


        Return ii.ToString
    End Function
    ''' <summary>
    ''' Unpacks a binary table dump into one .csv file per table in the folder of path. A four-byte
    ''' table count comes first. Each table then has a name ending in "@", followed by four-byte
    ''' column count, row count and the offset of its column data. Debug records the stage reached.
    ''' </summary>
    Public Sub BuildCSV(ByVal Stream As String, ByVal path As String)
        Debug = "CSV 1"

        Dim i As Integer
        Dim Path2 As String

        Dim Temp As String
        Dim TempInt, StartPtr, IntCounter, H As Integer
        Dim TempInt2 As Integer = 0

        Dim tot As Integer = CInt(Val(BinIntToStr(Stream, TempInt2)))
        TempInt2 = TempInt2 + 4

        For IntCounter = 1 To tot

            Path2 = path
            Temp = ""

            ' The name is read through "@" and appended to path, then the "@" is cut off.
            Do While Temp <> "@"
                Temp = Stream.Substring(TempInt2, 1)
                Path2 = Path2 & Temp
                TempInt2 = TempInt2 + 1
            Loop

            Path2 = Path2.Substring(0, Len(Path2) - 1)

            Dim nr As Integer = CInt(Val(BinIntToStr(Stream, TempInt2)))
            TempInt2 = TempInt2 + 4

            TempInt = CInt(Val(BinIntToStr(Stream, TempInt2)))
            TempInt2 = TempInt2 + 4

            StartPtr = CInt(Val(BinIntToStr(Stream, TempInt2)))
            TempInt2 = TempInt2 + 4

            ' Column types are read from StartPtr as one NUL-terminated entry per column. An entry
            ' starting with N is kept whole; for others, the character before the NUL is kept.
            ' Stepping StartPtr back leaves the NUL to advance H.
            H = 0
            Dim Arr(nr) As String 'Array
            Do While H < nr

                Temp = Stream.Substring(StartPtr, 1)
                StartPtr = StartPtr + 1

                If Temp <> vbNullChar Then

                    If Temp = "N" Then
                        Dim sSe As String = Temp

                        Do While Not Temp = vbNullChar
                            Temp = Stream.Substring(StartPtr, 1)
                            sSe = sSe & Temp
                            StartPtr = StartPtr + 1
                        Loop

                        StartPtr = StartPtr - 1

                        Arr(H) = sSe.Substring(0, Len(sSe) - 1)


                    Else
                        Arr(H) = Temp
                    End If
                Else
                    H = H + 1
                End If

            Loop


            Dim nii As Integer

            Dim Arr2(nr) As String 'Array

            ' Column names follow as NUL-terminated strings and become the header line, joined by
            ' ";".
            For nii = 0 To nr - 1
                Temp = "a"
                Arr2(nii) = ""
                Do While Not Temp = vbNullChar

                    Temp = Stream.Substring(StartPtr, 1)
                    StartPtr = StartPtr + 1
                    Arr2(nii) = Arr2(nii) & Temp

                Loop
                Arr2(nii) = Arr2(nii).Substring(0, Len(Arr2(nii)) - 1)
            Next nii

            ' The name is checked before anything is deleted, so a table resolving outside the
            ' folder of path stops the conversion. Deleting first makes AppendText start a fresh
            ' file.
            If Not IsInsideFolder(path, Path2 & ".csv") Then
                Throw New InvalidDataException("Nume de tabel invalid: " & Path2.Substring(Len(path)))
            End If

            File.Delete(Path2 & ".csv")
            Dim sw As StreamWriter
            sw = File.AppendText(Path2 & ".csv")
            Dim NStr As String


            NStr = ""
            For nii = 0 To nr - 1
                NStr = NStr & Arr2(nii) & ";"
            Next


            sw.WriteLine(NStr.Substring(0, NStr.Length - 1))

            Dim sTemp As String = ""
            Dim tmpStr As String = ""

            For i = 0 To TempInt - 1

                For n As Integer = 0 To nr - 1
                    Dim MyType As String = Arr(n).Substring(0, 1)

                    If MyType = "I" Then
                        Debug = "CSV I"
                        tmpStr = ""
                        tmpStr = BinIntToStr(Stream, StartPtr)
                        StartPtr = StartPtr + 4
                    ElseIf MyType = "C" Then
                        Debug = "CSV C"
                        StartPtr = StartPtr + 1
                        Temp = ""
                        tmpStr = ""
                        Do While Not Temp = vbNullChar
                            Temp = Stream.Substring(StartPtr, 1)
                            tmpStr = tmpStr & Temp
                            StartPtr = StartPtr + 1
                        Loop
                        tmpStr = tmpStr.Substring(0, Len(tmpStr) - 1)
                    ElseIf MyType = "N" Then
                        Debug = "CSV N"
                        tmpStr = ""

                        tmpStr = BinIntToStr(Stream, StartPtr)
                        StartPtr = StartPtr + 4
                        ' For N, the scale d is the second-to-last character of the type entry,
                        ' and the value is divided by e^(d·ln 10). E.g. d = 2 turns 12345 into
                        ' 123.45.
                        Dim tmprecnr As Integer = CInt(Val(Right(Arr(n), 2).Substring(0, 1)))
                        Dim cresteL As Double = CDbl(Val(tmpStr)) / Math.Exp(tmprecnr * Math.Log(10.0))
                        tmpStr = cresteL.ToString

                    ElseIf MyType = "L" Then
                        Debug = "CSV L"
                        tmpStr = ""

                        tmpStr = Stream.Substring(StartPtr, 1)
                        If tmpStr = "0" Then tmpStr = "F" Else tmpStr = "T"
                        StartPtr = StartPtr + 1
                    ElseIf MyType = "D" Then
                        Debug = "CSV D"
                        tmpStr = ""
                        tmpStr = BinIntToStr(Stream, StartPtr)

                        Dim adateCur As Date = Date.Parse("01/01/2005")
                        Dim dt As Date = adateCur.AddDays(Int((tmpStr)))
                        tmpStr = dt.ToShortDateString
                        StartPtr = StartPtr + 4
                    End If

                    ' Values are trimmed and joined with ";", and the last separator is dropped.
                    sTemp = sTemp & Trim(tmpStr) & ";"

                Next

                sw.WriteLine(sTemp.Substring(0, sTemp.Length - 1))
                sTemp = ""


            Next

            sw.Flush()

            sw.Close()
            sw.Dispose()
            Debug = "OK - Convert"

        Next IntCounter

    End Sub


    Private Shared Function IsInsideFolder(ByVal basePrefix As String, ByVal target As String) As Boolean
        ' The "_" suffix makes GetDirectoryName yield the folder whether basePrefix ends in a
        ' separator or a file prefix: C:\data\ and C:\data\t both give C:\data. The added
        ' separator keeps C:\database\x outside C:\data. Case is ignored.
        Dim baseDir As String = System.IO.Path.GetDirectoryName(System.IO.Path.GetFullPath(basePrefix & "_"))
        If baseDir Is Nothing Then Return False
        If Not baseDir.EndsWith(System.IO.Path.DirectorySeparatorChar.ToString()) Then
            baseDir = baseDir & System.IO.Path.DirectorySeparatorChar
        End If
        Dim fullTarget As String = System.IO.Path.GetFullPath(target)
        Return fullTarget.StartsWith(baseDir, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function CSVtoSTR(ByVal lcfilename As String) As String
        Dim myHeadLine As String
        Dim sr As StreamReader = Nothing
        Dim sMsg As String = ""

        Try
            sr = New StreamReader(lcfilename)

            ' Returns everything after the first line. On any error, including an empty file where
            ' ReadLine gives Nothing, a message is shown and "" is returned.
            myHeadLine = sr.ReadLine()

            Dim nr2 As Integer = myHeadLine.Length
            sMsg = sr.ReadToEnd()

            sr.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If sr IsNot Nothing Then sr.Close()
        End Try
        Return sMsg
    End Function

End Class
