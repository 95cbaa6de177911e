' Stand-in for the restaurant server behind the brivinia web service (the real server can't be had).
' Start: mono RestaurantServer.exe <port> <database file>
' It listens on http://127.0.0.1:<port>/ (any path), creates the SQLite database from
' RestaurantServer.sql when the file doesn't exist, and answers SOAP 1.1 RPC/encoded calls as
' /work/shared/server-ops.md describes: the first element of soap:Body names the operation, its
' child elements are the parameters by name; the answer is <tns:OPResponse><Result xsi:type=...>,
' and an unknown operation or any failure is an HTTP 500 soap:Fault (faultcode soap:Server).
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Threading
Imports System.Xml
Imports Mono.Data.Sqlite

Module Program
    Const SoapEnv As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Const SoapEnc As String = "http://schemas.xmlsoap.org/soap/encoding/"
    Const Xsi As String = "http://www.w3.org/2001/XMLSchema-instance"
    Const Xsd As String = "http://www.w3.org/2001/XMLSchema"
    Const MessageNs As String = "http://tempuri.org/briviniarestaurant/message/"

    Private ops As Operations
    ' One SQLite connection: the calls are served one at a time.
    Private ReadOnly gate As New Object

    Function Main(args() As String) As Integer
        Dim port As Integer
        If args.Length <> 2 OrElse Not Integer.TryParse(args(0), port) OrElse port < 1 OrElse port > 65535 Then
            Console.Error.WriteLine("usage: mono RestaurantServer.exe <port> <database file>")
            Return 2
        End If
        Dim dbFile = Path.GetFullPath(args(1))
        Dim db As SqliteConnection
        Try
            db = OpenDatabase(dbFile)
        Catch ex As Exception
            Console.Error.WriteLine("database " & dbFile & ": " & ex.Message)
            Return 1
        End Try
        ops = New Operations(db)

        Dim prefix = "http://127.0.0.1:" & port & "/"
        Dim listener As New HttpListener
        listener.Prefixes.Add(prefix)
        Try
            listener.Start()
        Catch ex As Exception
            Console.Error.WriteLine("cannot listen on " & prefix & ": " & ex.Message)
            Return 1
        End Try
        Console.WriteLine("listening on " & prefix)
        Console.Out.Flush()
        Do
            Dim ctx = listener.GetContext()
            ThreadPool.QueueUserWorkItem(Sub(state) Serve(ctx))
        Loop
    End Function

    ''' <summary>Opens the database; a missing file is created from the shipped script.</summary>
    Private Function OpenDatabase(dbFile As String) As SqliteConnection
        Dim isNew = Not File.Exists(dbFile)
        Dim script As String = Nothing
        If isNew Then script = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RestaurantServer.sql"))
        Dim csb As New SqliteConnectionStringBuilder With {.DataSource = dbFile}
        Dim db As New SqliteConnection(csb.ConnectionString)
        db.Open()
        Try
            Using cmd = db.CreateCommand()
                cmd.CommandText = "PRAGMA foreign_keys = ON"
                cmd.ExecuteNonQuery()
                If isNew Then
                    Using tx = db.BeginTransaction()
                        cmd.Transaction = tx
                        cmd.CommandText = script
                        cmd.ExecuteNonQuery()
                        tx.Commit()
                    End Using
                End If
            End Using
        Catch
            db.Close()
            If isNew Then File.Delete(dbFile)
            Throw
        End Try
        Return db
    End Function

    Private Sub Serve(ctx As HttpListenerContext)
        Dim status = 200
        Dim body As Byte()
        Dim opName = "?"
        Try
            If ctx.Request.HttpMethod <> "POST" Then Throw New InvalidOperationException("only SOAP POST requests are served")
            Dim doc As New XmlDocument With {.PreserveWhitespace = True, .XmlResolver = Nothing}
            Dim settings As New XmlReaderSettings With {.DtdProcessing = DtdProcessing.Prohibit, .XmlResolver = Nothing}
            Using rd = XmlReader.Create(ctx.Request.InputStream, settings)
                doc.Load(rd)
            End Using
            Dim op = OperationElement(doc)
            opName = op.LocalName
            Dim method = GetType(Operations).GetMethod(opName, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            If method Is Nothing Then Throw New MissingMethodException("operatie necunoscuta: " & opName)
            Dim params = method.GetParameters()
            Dim values(params.Length - 1) As Object
            For i = 0 To params.Length - 1
                values(i) = ParameterValue(op, params(i))
            Next
            Dim result As Object
            SyncLock gate
                result = ops.Run(method, values)
            End SyncLock
            body = Envelope(Sub(w) WriteResult(w, opName, method.ReturnType, result))
        Catch ex As Exception
            Dim inner = ex
            While TypeOf inner Is TargetInvocationException AndAlso inner.InnerException IsNot Nothing
                inner = inner.InnerException
            End While
            Console.Error.WriteLine("fault " & opName & ": " & inner.Message)
            status = 500
            body = Envelope(Sub(w) WriteFault(w, inner.Message))
        End Try
        Try
            ctx.Response.StatusCode = status
            ctx.Response.ContentType = "text/xml; charset=utf-8"
            ctx.Response.ContentLength64 = body.Length
            ctx.Response.OutputStream.Write(body, 0, body.Length)
            ctx.Response.OutputStream.Close()
        Catch ex As Exception
            Console.Error.WriteLine("answer " & opName & " not sent: " & ex.Message)
        End Try
    End Sub

    Private Function OperationElement(doc As XmlDocument) As XmlElement
        Dim env = doc.DocumentElement
        If env Is Nothing OrElse env.LocalName <> "Envelope" OrElse env.NamespaceURI <> SoapEnv Then Throw New FormatException("not a SOAP 1.1 envelope")
        For Each node As XmlNode In env.ChildNodes
            If TypeOf node Is XmlElement AndAlso node.LocalName = "Body" AndAlso node.NamespaceURI = SoapEnv Then
                For Each child As XmlNode In node.ChildNodes
                    If TypeOf child Is XmlElement Then Return DirectCast(child, XmlElement)
                Next
            End If
        Next
        Throw New FormatException("soap:Body holds no operation")
    End Function

    ''' <summary>The text of the parameter's element converted to the parameter's type; a missing or
    ''' nil string is "". An href="#id" (multi-reference encoding) is followed to its element.</summary>
    Private Function ParameterValue(op As XmlElement, p As ParameterInfo) As Object
        Dim el As XmlElement = Nothing
        For Each node As XmlNode In op.ChildNodes
            If TypeOf node Is XmlElement AndAlso String.Equals(node.LocalName, p.Name, StringComparison.OrdinalIgnoreCase) Then el = DirectCast(node, XmlElement) : Exit For
        Next
        If el IsNot Nothing AndAlso el.GetAttribute("href").StartsWith("#") Then
            Dim id = el.GetAttribute("href").Substring(1)
            el = Nothing
            For Each cand As XmlElement In op.OwnerDocument.GetElementsByTagName("*")
                If cand.GetAttribute("id") = id Then el = cand : Exit For
            Next
        End If
        Dim isNil = el IsNot Nothing AndAlso (el.GetAttribute("nil", Xsi) = "true" OrElse el.GetAttribute("nil", Xsi) = "1")
        If el Is Nothing OrElse isNil Then
            If p.ParameterType Is GetType(String) Then Return ""
            Throw New ArgumentException("lipseste parametrul " & p.Name)
        End If
        Dim text = el.InnerText
        Try
            Select Case Type.GetTypeCode(p.ParameterType)
                Case TypeCode.String : Return text
                Case TypeCode.Int32 : Return XmlConvert.ToInt32(text.Trim())
                Case TypeCode.Double : Return XmlConvert.ToDouble(text.Trim())
                Case TypeCode.Boolean : Return XmlConvert.ToBoolean(text.Trim())
                Case TypeCode.DateTime : Return XmlConvert.ToDateTime(text.Trim(), XmlDateTimeSerializationMode.Local)
            End Select
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
            Throw New ArgumentException("parametrul " & p.Name & ": valoare invalida '" & text & "'")
        End Try
        Throw New NotSupportedException("parameter type " & p.ParameterType.Name)
    End Function

    Private Function Envelope(writeBody As Action(Of XmlWriter)) As Byte()
        Dim ms As New MemoryStream
        Using w = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            w.WriteStartDocument()
            w.WriteStartElement("soap", "Envelope", SoapEnv)
            w.WriteAttributeString("xmlns", "soapenc", Nothing, SoapEnc)
            w.WriteAttributeString("xmlns", "xsi", Nothing, Xsi)
            w.WriteAttributeString("xmlns", "xsd", Nothing, Xsd)
            w.WriteStartElement("soap", "Body", SoapEnv)
            writeBody(w)
            w.WriteEndElement()
            w.WriteEndElement()
            w.WriteEndDocument()
        End Using
        Return ms.ToArray()
    End Function

    Private Sub WriteResult(w As XmlWriter, opName As String, returnType As Type, value As Object)
        Dim xsdType As String, text As String
        Select Case Type.GetTypeCode(returnType)
            Case TypeCode.Int32 : xsdType = "int" : text = XmlConvert.ToString(CInt(value))
            Case TypeCode.Boolean : xsdType = "boolean" : text = XmlConvert.ToString(CBool(value))
            Case TypeCode.Double : xsdType = "double" : text = XmlConvert.ToString(CDbl(value))
            Case Else : xsdType = "string" : text = If(value Is Nothing, "", value.ToString())
        End Select
        w.WriteAttributeString("soap", "encodingStyle", SoapEnv, SoapEnc)
        w.WriteStartElement("tns", opName & "Response", MessageNs)
        w.WriteStartElement("Result")
        w.WriteAttributeString("xsi", "type", Xsi, "xsd:" & xsdType)
        w.WriteString(text)
        w.WriteEndElement()
        w.WriteEndElement()
    End Sub

    Private Sub WriteFault(w As XmlWriter, message As String)
        w.WriteStartElement("soap", "Fault", SoapEnv)
        w.WriteElementString("faultcode", "soap:Server")
        w.WriteElementString("faultstring", message)
        ' Without a detail element .NET and Mono clients raise SoapHeaderException (a fault about a header).
        w.WriteElementString("detail", "")
        w.WriteEndElement()
    End Sub
End Module
