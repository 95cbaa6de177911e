Imports System.Text
Imports ZalvoFen

Public Class DataClassTests
    Implements IDisposable

    ''' <summary>
    ''' A new folder for each test instance, so tests that run side by side never share CSV files.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "zalvofen-csv-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub TableWrittenToCsvIsReadBack()
        Dim table As New DataTable
        table.Columns.Add("cod")
        table.Columns.Add("descriere")
        table.Rows.Add("1", "Ciorba")
        table.Rows.Add("2", "Friptura de porc")
        Dim file As String = Path.Combine(folder, "t.csv")
        Using dc As New DataClass

            dc.TABLE_TO_CSV(table, file, ";")
            Dim back As DataTable = dc.CSV_TO_TABLE(file, ";")

            ' The first CSV line becomes the column names, in file order.
            Assert.Equal(New String() {"cod", "descriere"}, (From c As DataColumn In back.Columns Select c.ColumnName).ToArray())
            Assert.Equal(2, back.Rows.Count)
            Assert.Equal("Friptura de porc", back.Rows(1)("descriere"))
            ' CSVtoSTR returns only the data rows, each ending with a newline; the header line is
            ' not part of its result.
            Assert.Equal("1;Ciorba" & Environment.NewLine & "2;Friptura de porc" & Environment.NewLine, dc.CSVtoSTR(file))
        End Using
    End Sub

    ' The packed stream: a table count, then per table its name ended by "@", the field count,
    ' the record count and where its field list starts; integers are 4 bytes, big-endian, with
    ' the sign bit flipped.
    Private Shared Function Int32Bytes(ByVal value As Integer) As Byte()
        ' Going through Long keeps the addition from overflowing Integer. For example, 1 becomes
        ' 2147483649, which gives the bytes 128, 0, 0, 1, and -1 becomes 2147483647, which gives
        ' 127, 255, 255, 255.
        Dim stored As UInteger = CUInt(CLng(value) + 2147483648L)
        Return New Byte() {CByte(stored >> 24), CByte((stored >> 16) And 255), CByte((stored >> 8) And 255), CByte(stored And 255)}
    End Function

    Private Shared Function Packed(ByVal tableName As String) As String
        Dim fields As New List(Of Byte)
        ' The field type codes come first, each ended by NUL, in the same order as the names that
        ' follow.
        fields.AddRange(Encoding.ASCII.GetBytes("I" & vbNullChar & "C" & vbNullChar & "N20" & vbNullChar & "L" & vbNullChar & "D" & vbNullChar))
        fields.AddRange(Encoding.ASCII.GetBytes("cod" & vbNullChar & "nume" & vbNullChar & "pret" & vbNullChar & "activ" & vbNullChar & "data" & vbNullChar))
        ' Two records with the values cod, nume, pret, activ and data. The assertions expect 1250
        ' to read back as 12.5, "1" and "0" as T and F, and 31 and 0 as 1 Feb 2005 and 1 Jan 2005.
        For Each rec As Object() In {New Object() {7, "Ciorba", 1250, "1", 31}, New Object() {12, "Apa", 500, "0", 0}}
            fields.AddRange(Int32Bytes(CInt(rec(0))))
            ' Text is written with a leading space and a closing NUL, and the expected row holds
            ' only the bare name.
            fields.AddRange(Encoding.ASCII.GetBytes(" " & CStr(rec(1)) & vbNullChar))
            fields.AddRange(Int32Bytes(CInt(rec(2))))
            ' The logical value is a single ASCII character with no length and no terminator.
            fields.AddRange(Encoding.ASCII.GetBytes(CStr(rec(3))))
            fields.AddRange(Int32Bytes(CInt(rec(4))))
        Next
        Dim header As New List(Of Byte)
        header.AddRange(Int32Bytes(1))
        header.AddRange(Encoding.ASCII.GetBytes(tableName & "@"))
        header.AddRange(Int32Bytes(5))
        header.AddRange(Int32Bytes(2))
        ' The offset counts the header so far plus the 4 bytes of this integer. For "produse" that
        ' is 4 + 8 + 4 + 4 = 20, so the field list starts at byte 24.
        header.AddRange(Int32Bytes(header.Count + 4))
        header.AddRange(fields)
        ' Each byte is one character of the terminal's ANSI code page, as Asc reads it back.
        Return Encoding.GetEncoding(Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage).GetString(header.ToArray())
    End Function

    <Fact>
    Public Sub PackedStreamBecomesCsvFile()
        Dim dc As New DataClass
        ' BuildCSV writes the file as the table name plus ".csv" inside the given folder, which is
        ' why the folder path must end with a separator.
        dc.BuildCSV(Packed("produse"), folder & Path.DirectorySeparatorChar)

        Dim back As DataTable = dc.CSV_TO_TABLE(Path.Combine(folder, "produse.csv"), ";")
        Assert.Equal(New String() {"cod", "nume", "pret", "activ", "data"}, (From c As DataColumn In back.Columns Select c.ColumnName).ToArray())
        Assert.Equal(New Object() {"7", "Ciorba", (12.5).ToString(), "T", New Date(2005, 2, 1).ToShortDateString()}, back.Rows(0).ItemArray)
        Assert.Equal(New Object() {"12", "Apa", (5.0).ToString(), "F", New Date(2005, 1, 1).ToShortDateString()}, back.Rows(1).ItemArray)
    End Sub

    <Fact>
    Public Sub TableNameLeavingTheFolderIsRefused()
        Dim dc As New DataClass
        ' A name with "../" would point outside the folder. BuildCSV must throw
        ' InvalidDataException, and the next line checks that no file was written in the parent
        ' folder.
        Assert.Throws(Of InvalidDataException)(Sub() dc.BuildCSV(Packed("../afara"), folder & Path.DirectorySeparatorChar))
        Assert.False(File.Exists(Path.Combine(Path.GetDirectoryName(folder), "afara.csv")))
    End Sub

End Class
