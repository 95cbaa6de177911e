' Exposes the operations of one SOAP web service as methods of a client proxy built on
' SoapHttpClientProtocol, each marked for RPC-style messages in the same message namespace. Every
' operation has a blocking function that hands its arguments to Invoke and converts the first
' returned object to a String, Boolean or Integer. Every operation also has two async overloads:
' the short one forwards Nothing as userState, and the long one lazily stores a completion
' delegate in a per-operation field and then calls InvokeAsync. That delegate points to a private
' handler that copies the completion data into an operation-specific event args object and raises
' the matching event if anyone has subscribed.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace brivinia
    
    Partial Public Class briviniarestaurant
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The first argument becomes the SOAPAction header sent with the request. RequestNamespace
        ''' and ResponseNamespace set the namespace of the RPC wrapper elements. These strings must
        ''' match what the service expects or the call fails at the service, so change them only
        ''' together with the service definition.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETLOCPRODASXML", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETLOCPRODASXML() As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Invoke finds this method's SOAP metadata by the name passed in, so the string must
            ' stay equal to the function name; renaming one without the other makes the lookup
            ' fail at run time. New Object(-1) {} is a zero-length array because the operation
            ' takes no arguments. The thread blocks until the response arrives or the proxy's
            ' Timeout elapses, and a SOAP fault comes back as a SoapException.
            Dim results() As Object = Me.Invoke("GETLOCPRODASXML", New Object(-1) {})
            ' results(0) is the deserialized element named Result by the return attribute. CType
            ' makes the conversion explicit even under Option Strict Off. A Nothing element
            ' becomes a Nothing string, so callers should test for it before parsing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload makes the completed event report Nothing as its UserState, so concurrent
        ''' calls made this way cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub GETLOCPRODASXMLAsync()
            Me.GETLOCPRODASXMLAsync(Nothing)
        End Sub
        
        Public Overloads Sub GETLOCPRODASXMLAsync(ByVal userState As Object)
            ' The delegate field starts as Nothing and is filled on the first async call, then
            ' reused by every later call on this proxy instance. If two threads race here, both
            ' assign a delegate to the same handler, so the outcome is equivalent.
            If (Me.GETLOCPRODASXMLOperationCompleted Is Nothing) Then
                Me.GETLOCPRODASXMLOperationCompleted = AddressOf Me.OnGETLOCPRODASXMLOperationCompleted
            End If
            ' InvokeAsync returns immediately. The completion callback is posted through the
            ' synchronization context current at this call, so a call started on a UI thread
            ' reports back on that thread. The same userState can be passed to CancelAsync to
            ' abort this request.
            Me.InvokeAsync("GETLOCPRODASXML", New Object(-1) {}, Me.GETLOCPRODASXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGETLOCPRODASXMLOperationCompleted(ByVal arg As Object)
            ' The test reads the implicit backing field that VB creates for the
            ' GETLOCPRODASXMLCompleted event. It is Nothing when no handler is attached, and in
            ' that case the outcome, including any error, is discarded without notice.
            If (Not (Me.GETLOCPRODASXMLCompletedEvent) Is Nothing) Then
                ' The framework hands the callback an InvokeCompletedEventArgs typed as Object,
                ' and the cast recovers Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same object array that the blocking path reads, passed on
                ' unconverted. A subscriber learns of failure or cancellation only through the
                ' Error and Cancelled values forwarded with it.
                RaiseEvent GETLOCPRODASXMLCompleted(Me, New GETLOCPRODASXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The RPC setup matches the other operations, and only the action name differs. It must
        ''' match the service's STERGELOCPROD operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGELOCPROD", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGELOCPROD(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' NUID is boxed into a one-element array, so STERGELOCPROD(7) sends a single integer
            ' parameter with value 7, matched by position to NUID.
            Dim results() As Object = Me.Invoke("STERGELOCPROD", New Object() {NUID})
            ' This unboxes the Boolean reply. A Nothing element converts to False, so a missing
            ' Result looks the same as a False answer.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' NUID is passed on unchanged, with Nothing as userState.
        ''' </summary>
        Public Overloads Sub STERGELOCPRODAsync(ByVal NUID As Integer)
            Me.STERGELOCPRODAsync(NUID, Nothing)
        End Sub
        
        Public Overloads Sub STERGELOCPRODAsync(ByVal NUID As Integer, ByVal userState As Object)
            If (Me.STERGELOCPRODOperationCompleted Is Nothing) Then
                Me.STERGELOCPRODOperationCompleted = AddressOf Me.OnSTERGELOCPRODOperationCompleted
            End If
            ' The argument array is built fresh for each call from a ByVal Integer, so later
            ' changes to the caller's variable cannot affect a request that is already queued.
            Me.InvokeAsync("STERGELOCPROD", New Object() {NUID}, Me.STERGELOCPRODOperationCompleted, userState)
        End Sub
        
        Private Sub OnSTERGELOCPRODOperationCompleted(ByVal arg As Object)
            ' With no subscriber to STERGELOCPRODCompleted, the callback ends without raising
            ' anything.
            If (Not (Me.STERGELOCPRODCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the context captured by InvokeAsync, with this proxy as
                ' sender.
                RaiseEvent STERGELOCPRODCompleted(Me, New STERGELOCPRODCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICALOCPROD", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICALOCPROD(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Order matters here: CPARAM goes first and NUID second, matching the parameter list
            ' that Invoke reads from this method. For example, MODIFICALOCPROD("a", 3) sends {"a",
            ' 3}.
            Dim results() As Object = Me.Invoke("MODIFICALOCPROD", New Object() {CPARAM, NUID})
            ' Any exception from Invoke propagates before this line runs, so reaching the
            ' conversion means a reply was received.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub MODIFICALOCPRODAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            Me.MODIFICALOCPRODAsync(CPARAM, NUID, Nothing)
        End Sub
        
        Public Overloads Sub MODIFICALOCPRODAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            If (Me.MODIFICALOCPRODOperationCompleted Is Nothing) Then
                Me.MODIFICALOCPRODOperationCompleted = AddressOf Me.OnMODIFICALOCPRODOperationCompleted
            End If
            ' Both arguments are captured in the array at call time. The delegate cached in
            ' MODIFICALOCPRODOperationCompleted is shared by all concurrent calls of this
            ' operation, which are told apart only by their userState.
            Me.InvokeAsync("MODIFICALOCPROD", New Object() {CPARAM, NUID}, Me.MODIFICALOCPRODOperationCompleted, userState)
        End Sub
        
        Private Sub OnMODIFICALOCPRODOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICALOCPRODCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is forwarded, so the Boolean conversion done on the
                ' blocking path is not applied here.
                RaiseEvent MODIFICALOCPRODCompleted(Me, New MODIFICALOCPRODCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGALOCPROD", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGALOCPROD(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' This operation returns an Integer rather than a flag. CType unboxes a boxed Integer,
            ' so a Result of 15 is returned as 15, and a Nothing element would convert to 0.
            Dim results() As Object = Me.Invoke("ADAUGALOCPROD", New Object() {CPARAM})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub ADAUGALOCPRODAsync(ByVal CPARAM As String)
            Me.ADAUGALOCPRODAsync(CPARAM, Nothing)
        End Sub
        
        Public Overloads Sub ADAUGALOCPRODAsync(ByVal CPARAM As String, ByVal userState As Object)
            If (Me.ADAUGALOCPRODOperationCompleted Is Nothing) Then
                Me.ADAUGALOCPRODOperationCompleted = AddressOf Me.OnADAUGALOCPRODOperationCompleted
            End If
            ' The single CPARAM string is the whole payload of this call.
            Me.InvokeAsync("ADAUGALOCPROD", New Object() {CPARAM}, Me.ADAUGALOCPRODOperationCompleted, userState)
        End Sub
        
        Private Sub OnADAUGALOCPRODOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGALOCPRODCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ADAUGALOCPRODCompletedEventArgs receives the Results array as is, so the Integer
                ' conversion done on the blocking path is not applied here.
                RaiseEvent ADAUGALOCPRODCompleted(Me, New ADAUGALOCPRODCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MSTOCATVALIDARE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MSTOCATVALIDARE(ByVal NUID As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            Dim results() As Object = Me.Invoke("MSTOCATVALIDARE", New Object() {NUID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub MSTOCATVALIDAREAsync(ByVal NUID As String)
            ' This overload gives up per-call state, so the handler receives Nothing as UserState.
            Me.MSTOCATVALIDAREAsync(NUID, Nothing)
        End Sub
        
        Public Overloads Sub MSTOCATVALIDAREAsync(ByVal NUID As String, ByVal userState As Object)
            If (Me.MSTOCATVALIDAREOperationCompleted Is Nothing) Then
                Me.MSTOCATVALIDAREOperationCompleted = AddressOf Me.OnMSTOCATVALIDAREOperationCompleted
            End If
            ' userState may be any object. Pass a distinct one for each concurrent call if the
            ' handler must match replies to requests.
            Me.InvokeAsync("MSTOCATVALIDARE", New Object() {NUID}, Me.MSTOCATVALIDAREOperationCompleted, userState)
        End Sub
        
        Private Sub OnMSTOCATVALIDAREOperationCompleted(ByVal arg As Object)
            If (Not (Me.MSTOCATVALIDARECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args take the raw results, so the Boolean reply must be read from them
                ' rather than from a converted value.
                RaiseEvent MSTOCATVALIDARECompleted(Me, New MSTOCATVALIDARECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GetMstocatAsXML", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GetMstocatAsXML(ByVal CTREE_ID As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' CTREE_ID is sent as the only parameter, and the reply is another string taken from
            ' results(0).
            Dim results() As Object = Me.Invoke("GetMstocatAsXML", New Object() {CTREE_ID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetMstocatAsXMLAsync(ByVal CTREE_ID As String)
            Me.GetMstocatAsXMLAsync(CTREE_ID, Nothing)
        End Sub
        
        Public Overloads Sub GetMstocatAsXMLAsync(ByVal CTREE_ID As String, ByVal userState As Object)
            If (Me.GetMstocatAsXMLOperationCompleted Is Nothing) Then
                Me.GetMstocatAsXMLOperationCompleted = AddressOf Me.OnGetMstocatAsXMLOperationCompleted
            End If
            ' The string argument is copied into the request array before InvokeAsync returns.
            Me.InvokeAsync("GetMstocatAsXML", New Object() {CTREE_ID}, Me.GetMstocatAsXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMstocatAsXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMstocatAsXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMstocatAsXMLCompleted(Me, New GetMstocatAsXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.getMstocatinXML_cod", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function getMstocatinXML_cod(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' The integer NUID is boxed and sent, and the String result comes back in results(0).
            Dim results() As Object = Me.Invoke("getMstocatinXML_cod", New Object() {NUID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getMstocatinXML_codAsync(ByVal NUID As Integer)
            Me.getMstocatinXML_codAsync(NUID, Nothing)
        End Sub
        
        Public Overloads Sub getMstocatinXML_codAsync(ByVal NUID As Integer, ByVal userState As Object)
            If (Me.getMstocatinXML_codOperationCompleted Is Nothing) Then
                Me.getMstocatinXML_codOperationCompleted = AddressOf Me.OngetMstocatinXML_codOperationCompleted
            End If
            ' The name passed here must equal the one used on the blocking path so both resolve to
            ' the same SOAP metadata.
            Me.InvokeAsync("getMstocatinXML_cod", New Object() {NUID}, Me.getMstocatinXML_codOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMstocatinXML_codOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMstocatinXML_codCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMstocatinXML_codCompleted(Me, New getMstocatinXML_codCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETHMSTOCATASXML", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETHMSTOCATASXML() As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' This is another parameterless call, with a zero-length argument array and a String
            ' reply.
            Dim results() As Object = Me.Invoke("GETHMSTOCATASXML", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GETHMSTOCATASXMLAsync()
            Me.GETHMSTOCATASXMLAsync(Nothing)
        End Sub
        
        Public Overloads Sub GETHMSTOCATASXMLAsync(ByVal userState As Object)
            If (Me.GETHMSTOCATASXMLOperationCompleted Is Nothing) Then
                Me.GETHMSTOCATASXMLOperationCompleted = AddressOf Me.OnGETHMSTOCATASXMLOperationCompleted
            End If
            ' New Object(-1) {} is used here as well, because the operation sends no parameters.
            Me.InvokeAsync("GETHMSTOCATASXML", New Object(-1) {}, Me.GETHMSTOCATASXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGETHMSTOCATASXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETHMSTOCATASXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw completion data is forwarded unchanged to GETHMSTOCATASXMLCompleted
                ' subscribers.
                RaiseEvent GETHMSTOCATASXMLCompleted(Me, New GETHMSTOCATASXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEMSTOCAT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGEMSTOCAT(ByVal nCod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' nCod is the sole parameter, so STERGEMSTOCAT(4) sends {4} and returns the service's
            ' Boolean.
            Dim results() As Object = Me.Invoke("STERGEMSTOCAT", New Object() {nCod})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub STERGEMSTOCATAsync(ByVal nCod As Integer)
            Me.STERGEMSTOCATAsync(nCod, Nothing)
        End Sub
        
        Public Overloads Sub STERGEMSTOCATAsync(ByVal nCod As Integer, ByVal userState As Object)
            If (Me.STERGEMSTOCATOperationCompleted Is Nothing) Then
                Me.STERGEMSTOCATOperationCompleted = AddressOf Me.OnSTERGEMSTOCATOperationCompleted
            End If
            ' The shared completion delegate is reused for every STERGEMSTOCAT call on this proxy.
            Me.InvokeAsync("STERGEMSTOCAT", New Object() {nCod}, Me.STERGEMSTOCATOperationCompleted, userState)
        End Sub
        
        Private Sub OnSTERGEMSTOCATOperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGEMSTOCATCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent STERGEMSTOCATCompleted(Me, New STERGEMSTOCATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAMSTOCATARTICOL", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICAMSTOCATARTICOL(ByVal nCod As Integer, ByVal NNEWMSTO_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' nCod goes first and NNEWMSTO_COD second. Both are Integers, so swapping them
            ' compiles without warning but sends the values to the wrong parameters.
            Dim results() As Object = Me.Invoke("MODIFICAMSTOCATARTICOL", New Object() {nCod, NNEWMSTO_COD})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub MODIFICAMSTOCATARTICOLAsync(ByVal nCod As Integer, ByVal NNEWMSTO_COD As Integer)
            Me.MODIFICAMSTOCATARTICOLAsync(nCod, NNEWMSTO_COD, Nothing)
        End Sub
        
        Public Overloads Sub MODIFICAMSTOCATARTICOLAsync(ByVal nCod As Integer, ByVal NNEWMSTO_COD As Integer, ByVal userState As Object)
            If (Me.MODIFICAMSTOCATARTICOLOperationCompleted Is Nothing) Then
                Me.MODIFICAMSTOCATARTICOLOperationCompleted = AddressOf Me.OnMODIFICAMSTOCATARTICOLOperationCompleted
            End If
            ' The two integers are boxed in the same order as on the blocking path.
            Me.InvokeAsync("MODIFICAMSTOCATARTICOL", New Object() {nCod, NNEWMSTO_COD}, Me.MODIFICAMSTOCATARTICOLOperationCompleted, userState)
        End Sub
        
        Private Sub OnMODIFICAMSTOCATARTICOLOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICAMSTOCATARTICOLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MODIFICAMSTOCATARTICOLCompleted(Me, New MODIFICAMSTOCATARTICOLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAMSTOCATCATEGORIE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICAMSTOCATCATEGORIE(ByVal nCod As Integer, ByVal NNEWCATART_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' For example, MODIFICAMSTOCATCATEGORIE(5, 9) sends nCod 5 and NNEWCATART_COD 9, in
            ' that order.
            Dim results() As Object = Me.Invoke("MODIFICAMSTOCATCATEGORIE", New Object() {nCod, NNEWCATART_COD})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub MODIFICAMSTOCATCATEGORIEAsync(ByVal nCod As Integer, ByVal NNEWCATART_COD As Integer)
            Me.MODIFICAMSTOCATCATEGORIEAsync(nCod, NNEWCATART_COD, Nothing)
        End Sub
        
        Public Overloads Sub MODIFICAMSTOCATCATEGORIEAsync(ByVal nCod As Integer, ByVal NNEWCATART_COD As Integer, ByVal userState As Object)
            If (Me.MODIFICAMSTOCATCATEGORIEOperationCompleted Is Nothing) Then
                Me.MODIFICAMSTOCATCATEGORIEOperationCompleted = AddressOf Me.OnMODIFICAMSTOCATCATEGORIEOperationCompleted
            End If
            ' The argument order in this array must match the blocking call above.
            Me.InvokeAsync("MODIFICAMSTOCATCATEGORIE", New Object() {nCod, NNEWCATART_COD}, Me.MODIFICAMSTOCATCATEGORIEOperationCompleted, userState)
        End Sub
        
        Private Sub OnMODIFICAMSTOCATCATEGORIEOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICAMSTOCATCATEGORIECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MODIFICAMSTOCATCATEGORIECompleted(Me, New MODIFICAMSTOCATCATEGORIECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAMSTOCAT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICAMSTOCAT(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' This has the same argument shape as MODIFICALOCPROD: a String followed by an
            ' Integer, in that order.
            Dim results() As Object = Me.Invoke("MODIFICAMSTOCAT", New Object() {CPARAM, NUID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub MODIFICAMSTOCATAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            Me.MODIFICAMSTOCATAsync(CPARAM, NUID, Nothing)
        End Sub
        
        Public Overloads Sub MODIFICAMSTOCATAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            If (Me.MODIFICAMSTOCATOperationCompleted Is Nothing) Then
                Me.MODIFICAMSTOCATOperationCompleted = AddressOf Me.OnMODIFICAMSTOCATOperationCompleted
            End If
            ' userState rides along untouched and reappears in MODIFICAMSTOCATCompletedEventArgs.
            Me.InvokeAsync("MODIFICAMSTOCAT", New Object() {CPARAM, NUID}, Me.MODIFICAMSTOCATOperationCompleted, userState)
        End Sub
        
        Private Sub OnMODIFICAMSTOCATOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICAMSTOCATCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MODIFICAMSTOCATCompleted(Me, New MODIFICAMSTOCATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAMSTOCATARTICOL", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAMSTOCATARTICOL(ByVal nParentCod As Integer, ByVal nMsto_cod As Integer, ByVal nhmst_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' The three Integers are sent in declaration order. ADAUGAMSTOCATARTICOL(10, 20, 30)
            ' sends nParentCod 10, nMsto_cod 20 and nhmst_cod 30, and the Integer reply is unboxed
            ' from results(0).
            Dim results() As Object = Me.Invoke("ADAUGAMSTOCATARTICOL", New Object() {nParentCod, nMsto_cod, nhmst_cod})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub ADAUGAMSTOCATARTICOLAsync(ByVal nParentCod As Integer, ByVal nMsto_cod As Integer, ByVal nhmst_cod As Integer)
            Me.ADAUGAMSTOCATARTICOLAsync(nParentCod, nMsto_cod, nhmst_cod, Nothing)
        End Sub
        
        Public Overloads Sub ADAUGAMSTOCATARTICOLAsync(ByVal nParentCod As Integer, ByVal nMsto_cod As Integer, ByVal nhmst_cod As Integer, ByVal userState As Object)
            If (Me.ADAUGAMSTOCATARTICOLOperationCompleted Is Nothing) Then
                Me.ADAUGAMSTOCATARTICOLOperationCompleted = AddressOf Me.OnADAUGAMSTOCATARTICOLOperationCompleted
            End If
            ' All three integers are captured in the array at call time, matching the blocking
            ' call's order.
            Me.InvokeAsync("ADAUGAMSTOCATARTICOL", New Object() {nParentCod, nMsto_cod, nhmst_cod}, Me.ADAUGAMSTOCATARTICOLOperationCompleted, userState)
        End Sub
        
        Private Sub OnADAUGAMSTOCATARTICOLOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGAMSTOCATARTICOLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args get the raw Results, so any Integer conversion is left to the
                ' consumer of the event.
                RaiseEvent ADAUGAMSTOCATARTICOLCompleted(Me, New ADAUGAMSTOCATARTICOLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAMSTOCATCATEGORIE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAMSTOCATCATEGORIE(ByVal nParentCod As Integer, ByVal nCart_cod As Integer, ByVal nhmst_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' This mirrors ADAUGAMSTOCATARTICOL except that the middle value is nCart_cod. The
            ' three Integers are still sent in declaration order.
            Dim results() As Object = Me.Invoke("ADAUGAMSTOCATCATEGORIE", New Object() {nParentCod, nCart_cod, nhmst_cod})
            ' A Nothing first element converts to 0 here, the same as a reply of 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub ADAUGAMSTOCATCATEGORIEAsync(ByVal nParentCod As Integer, ByVal nCart_cod As Integer, ByVal nhmst_cod As Integer)
            ' nParentCod, nCart_cod and nhmst_cod are forwarded unchanged, with Nothing as
            ' userState.
            Me.ADAUGAMSTOCATCATEGORIEAsync(nParentCod, nCart_cod, nhmst_cod, Nothing)
        End Sub
        
        Public Overloads Sub ADAUGAMSTOCATCATEGORIEAsync(ByVal nParentCod As Integer, ByVal nCart_cod As Integer, ByVal nhmst_cod As Integer, ByVal userState As Object)
            ' As with the other operations, the delegate is cached on first use, here pointing at
            ' OnADAUGAMSTOCATCATEGORIEOperationCompleted.
            If (Me.ADAUGAMSTOCATCATEGORIEOperationCompleted Is Nothing) Then
                Me.ADAUGAMSTOCATCATEGORIEOperationCompleted = AddressOf Me.OnADAUGAMSTOCATCATEGORIEOperationCompleted
            End If
            ' This starts the request and returns immediately. The outcome reaches callers only
            ' through the completion delegate stored just above.
            Me.InvokeAsync("ADAUGAMSTOCATCATEGORIE", New Object() {nParentCod, nCart_cod, nhmst_cod}, Me.ADAUGAMSTOCATCATEGORIEOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
