Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace brivinia
    
    Partial Public Class briviniarestaurant
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Returns at once; the outcome arrives only through MODIFICAZONACompleted, and an
        ''' exception from the service shows up there as Error rather than being thrown here.
        ''' </summary>
        Public Overloads Sub MODIFICAZONAAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            ' The delegate is built once per instance and then reused, so repeated calls do not
            ' allocate a new one; every pending call to this operation shares this one callback.
            If (Me.MODIFICAZONAOperationCompleted Is Nothing) Then
                Me.MODIFICAZONAOperationCompleted = AddressOf Me.OnMODIFICAZONAOperationCompleted
            End If
            ' userState comes back in the completed event and is the only way to tell overlapping
            ' calls apart; a non-null value must be unique among calls still pending on this
            ' instance, or InvokeAsync throws.
            Me.InvokeAsync("MODIFICAZONA", New Object() {CPARAM, NUID}, Me.MODIFICAZONAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync posts this callback through the synchronization context captured when the
        ''' call started, so a call begun on a Windows Forms UI thread completes on that thread and
        ''' handlers there may touch controls.
        ''' </summary>
        Private Sub OnMODIFICAZONAOperationCompleted(ByVal arg As Object)
            ' MODIFICAZONACompletedEvent is the hidden field behind the MODIFICAZONACompleted
            ' event; when nobody has subscribed, the result, any error and the cancel flag are
            ' dropped without a trace.
            If (Not (Me.MODIFICAZONACompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands this callback an InvokeCompletedEventArgs, so the cast
                ' holds; Results is the same array the synchronous Invoke would return.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error and Cancelled before reading the result, since a
                ' failed or cancelled call still raises this event.
                RaiseEvent MODIFICAZONACompleted(Me, New MODIFICAZONACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action is sent as the SOAPAction header, and the two namespaces wrap the RPC request
        ''' and response; all three must match what the service expects or every call to this
        ''' operation fails.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAZONA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAZONA(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Invoke finds the operation by this name among the proxy methods that carry
            ' SoapRpcMethodAttribute, so the string must match the function name exactly; renaming
            ' one without the other fails only at run time.
            Dim results() As Object = Me.Invoke("ADAUGAZONA", New Object() {CPARAM})
            ' A SOAP fault makes Invoke throw before this line, so results(0) is only reached on a
            ' normal reply; the first element is the return value and CType unboxes it.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' This overload only supplies Nothing for userState and hands over to the two-argument
        ''' form, so both overloads reach the same InvokeAsync call and the same ADAUGAZONACompleted
        ''' event.
        ''' </summary>
        Public Overloads Sub ADAUGAZONAAsync(ByVal CPARAM As String)
            ' Passing Nothing as userState means overlapping ADAUGAZONA calls started this way
            ' cannot be matched to their replies.
            Me.ADAUGAZONAAsync(CPARAM, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts ADAUGAZONA without waiting; the Integer reply reaches callers only through
        ''' ADAUGAZONACompleted, never as a return value of this Sub.
        ''' </summary>
        Public Overloads Sub ADAUGAZONAAsync(ByVal CPARAM As String, ByVal userState As Object)
            ' The callback field is filled lazily on first use and nothing here resets it, so
            ' every later call skips the assignment and passes the stored delegate.
            If (Me.ADAUGAZONAOperationCompleted Is Nothing) Then
                Me.ADAUGAZONAOperationCompleted = AddressOf Me.OnADAUGAZONAOperationCompleted
            End If
            ' InvokeAsync looks up the operation by the synchronous function's name, not this
            ' Sub's name, and reuses that function's SoapRpcMethodAttribute, so the async path
            ' depends on ADAUGAZONA keeping both its name and its attribute.
            Me.InvokeAsync("ADAUGAZONA", New Object() {CPARAM}, Me.ADAUGAZONAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once for each finished ADAUGAZONA request, whether it returned, failed or was
        ''' cancelled; arg is the outcome object that InvokeAsync assembled for that one request.
        ''' </summary>
        Private Sub OnADAUGAZONAOperationCompleted(ByVal arg As Object)
            ' RaiseEvent by itself already does nothing when no handler is attached; testing the
            ' backing field first also spares building the event-args object in that case.
            If (Not (Me.ADAUGAZONACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is handed on whole and no element of it is read here, so this
                ' line works the same whether the call produced a value or ended with an error.
                RaiseEvent ADAUGAZONACompleted(Me, New ADAUGAZONACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless operation whose reply is a single String; the proxy passes that String
        ''' through without parsing or checking its content.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETCATARTASXML", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETCATARTASXML() As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' An operation without parameters still needs an argument array, so an empty one with
            ' upper bound -1 is passed rather than Nothing.
            Dim results() As Object = Me.Invoke("GETCATARTASXML", New Object(-1) {})
            ' CType on a Nothing result yields Nothing, not an empty string, so callers parsing
            ' the XML must handle both.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing, since that state object is the only
        ''' input this operation has.
        ''' </summary>
        Public Overloads Sub GETCATARTASXMLAsync()
            Me.GETCATARTASXMLAsync(Nothing)
        End Sub
        
        Public Overloads Sub GETCATARTASXMLAsync(ByVal userState As Object)
            If (Me.GETCATARTASXMLOperationCompleted Is Nothing) Then
                Me.GETCATARTASXMLOperationCompleted = AddressOf Me.OnGETCATARTASXMLOperationCompleted
            End If
            ' Returns before the reply exists, so a caller that needs the String must wait for
            ' GETCATARTASXMLCompleted instead of reading anything from this call.
            Me.InvokeAsync("GETCATARTASXML", New Object(-1) {}, Me.GETCATARTASXMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' If the call was started on a thread with no SynchronizationContext, such as a console or
        ''' thread-pool thread, this handler runs on a thread-pool thread rather than the starting
        ''' one.
        ''' </summary>
        Private Sub OnGETCATARTASXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETCATARTASXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run one after another on the same thread with this one args object; an
                ' exception thrown by a handler stops the handlers attached after it.
                RaiseEvent GETCATARTASXMLCompleted(Me, New GETCATARTASXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NUID is boxed into the argument array and sent as an encoded SOAP integer; as a value
        ''' type it can never be sent as Nothing, and 0 is sent like any other number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGECATART", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGECATART(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Invoke blocks the calling thread until the reply arrives or the proxy's Timeout
            ' elapses, so calling this from a UI thread freezes the interface for that long.
            Dim results() As Object = Me.Invoke("STERGECATART", New Object() {NUID})
            ' The Boolean comes straight from the reply; a SOAP fault arrives as an exception from
            ' Invoke rather than as False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with Nothing as userState; the Boolean reply is then
        ''' visible only through STERGECATARTCompleted.
        ''' </summary>
        Public Overloads Sub STERGECATARTAsync(ByVal NUID As Integer)
            Me.STERGECATARTAsync(NUID, Nothing)
        End Sub
        
        Public Overloads Sub STERGECATARTAsync(ByVal NUID As Integer, ByVal userState As Object)
            If (Me.STERGECATARTOperationCompleted Is Nothing) Then
                Me.STERGECATARTOperationCompleted = AddressOf Me.OnSTERGECATARTOperationCompleted
            End If
            ' NUID is boxed at this moment, so changing the caller's variable after this line does
            ' not change what is sent.
            Me.InvokeAsync("STERGECATART", New Object() {NUID}, Me.STERGECATARTOperationCompleted, userState)
        End Sub
        
        Private Sub OnSTERGECATARTOperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGECATARTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState here is the same object that was passed to STERGECATARTAsync, so a
                ' handler can compare it by reference to learn which request this completion
                ' belongs to.
                RaiseEvent STERGECATARTCompleted(Me, New STERGECATARTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as MODIFICAZONA: a String and an Integer go out, and a Boolean comes back
        ''' from the Result element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICACATART", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICACATART(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Arguments go by position, so the array must follow the declared order, CPARAM then
            ' NUID; a change to the signature must be made here too.
            Dim results() As Object = Me.Invoke("MODIFICACATART", New Object() {CPARAM, NUID})
            ' Had the reply carried Nothing as its result, CType would turn it into False, so a
            ' missing value would look the same as a real False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub MODIFICACATARTAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            ' Supplies Nothing as userState and otherwise passes CPARAM and NUID through unchanged
            ' and in the same order.
            Me.MODIFICACATARTAsync(CPARAM, NUID, Nothing)
        End Sub
        
        Public Overloads Sub MODIFICACATARTAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            If (Me.MODIFICACATARTOperationCompleted Is Nothing) Then
                Me.MODIFICACATARTOperationCompleted = AddressOf Me.OnMODIFICACATARTOperationCompleted
            End If
            ' Same positional order as the synchronous MODIFICACATART; both arrays must change
            ' together with the signature.
            Me.InvokeAsync("MODIFICACATART", New Object() {CPARAM, NUID}, Me.MODIFICACATARTOperationCompleted, userState)
        End Sub
        
        Private Sub OnMODIFICACATARTOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICACATARTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender passed to every MODIFICACATARTCompleted handler is this proxy, so one
                ' handler attached to several proxies can tell them apart by sender.
                RaiseEvent MODIFICACATARTCompleted(Me, New MODIFICACATARTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGACATART", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGACATART(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' CPARAM goes to the serializer as given; nothing here rejects Nothing or an empty
            ' String, so what the service does with them decides the outcome.
            Dim results() As Object = Me.Invoke("ADAUGACATART", New Object() {CPARAM})
            ' The Integer is passed on unchanged from the Result element; no range or meaning is
            ' checked here.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub ADAUGACATARTAsync(ByVal CPARAM As String)
            ' Passes Nothing as userState, so completion handlers see Nothing in UserState for any
            ' call started this way.
            Me.ADAUGACATARTAsync(CPARAM, Nothing)
        End Sub
        
        Public Overloads Sub ADAUGACATARTAsync(ByVal CPARAM As String, ByVal userState As Object)
            If (Me.ADAUGACATARTOperationCompleted Is Nothing) Then
                Me.ADAUGACATARTOperationCompleted = AddressOf Me.OnADAUGACATARTOperationCompleted
            End If
            ' Each call sends its own request, so two calls with different userState values run
            ' independently and may complete in either order.
            Me.InvokeAsync("ADAUGACATART", New Object() {CPARAM}, Me.ADAUGACATARTOperationCompleted, userState)
        End Sub
        
        Private Sub OnADAUGACATARTOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGACATARTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the request failed and Cancelled when it was stopped through
                ' CancelAsync; both are copied across as they are, without being turned into an
                ' exception here.
                RaiseEvent ADAUGACATARTCompleted(Me, New ADAUGACATARTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two Integer codes go out and one String comes back; an empty or Nothing reply is
        ''' returned to the caller unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETMASAVALOAREASXML", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETMASAVALOAREASXML(ByVal lnCh_cod As Integer, ByVal lnZona_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' lnCh_cod goes first and lnZona_cod second; both are Integers, so swapping them would
            ' not fail but would send the two values exchanged.
            Dim results() As Object = Me.Invoke("GETMASAVALOAREASXML", New Object() {lnCh_cod, lnZona_cod})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing for userState; both codes keep their order on the way to the
        ''' three-argument overload.
        ''' </summary>
        Public Overloads Sub GETMASAVALOAREASXMLAsync(ByVal lnCh_cod As Integer, ByVal lnZona_cod As Integer)
            Me.GETMASAVALOAREASXMLAsync(lnCh_cod, lnZona_cod, Nothing)
        End Sub
        
        Public Overloads Sub GETMASAVALOAREASXMLAsync(ByVal lnCh_cod As Integer, ByVal lnZona_cod As Integer, ByVal userState As Object)
            If (Me.GETMASAVALOAREASXMLOperationCompleted Is Nothing) Then
                Me.GETMASAVALOAREASXMLOperationCompleted = AddressOf Me.OnGETMASAVALOAREASXMLOperationCompleted
            End If
            ' Must keep the same argument order as GETMASAVALOAREASXML, since nothing here checks
            ' which value is which.
            Me.InvokeAsync("GETMASAVALOAREASXML", New Object() {lnCh_cod, lnZona_cod}, Me.GETMASAVALOAREASXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGETMASAVALOAREASXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETMASAVALOAREASXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply String stays inside Results; this handler passes it on without reading
                ' or checking it.
                RaiseEvent GETMASAVALOAREASXMLCompleted(Me, New GETMASAVALOAREASXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments, like GETCATARTASXML, and returns the service's String unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETMASAASXML", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETMASAASXML() As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' A transport failure, such as a refused connection, comes out of Invoke as a
            ' WebException rather than as a SOAP fault, so callers may need to handle both.
            Dim results() As Object = Me.Invoke("GETMASAASXML", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload with no arguments at all; it starts the same request as calling
        ''' GETMASAASXMLAsync with Nothing.
        ''' </summary>
        Public Overloads Sub GETMASAASXMLAsync()
            Me.GETMASAASXMLAsync(Nothing)
        End Sub
        
        Public Overloads Sub GETMASAASXMLAsync(ByVal userState As Object)
            If (Me.GETMASAASXMLOperationCompleted Is Nothing) Then
                Me.GETMASAASXMLOperationCompleted = AddressOf Me.OnGETMASAASXMLOperationCompleted
            End If
            ' Only the operation name, the empty argument array, the stored callback and the
            ' userState are passed; the endpoint comes from the proxy's Url property at the time
            ' of the call.
            Me.InvokeAsync("GETMASAASXML", New Object(-1) {}, Me.GETMASAASXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGETMASAASXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETMASAASXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion of GETMASAASXML always goes through this one handler and this one
                ' event, whichever overload started the call.
                RaiseEvent GETMASAASXMLCompleted(Me, New GETMASAASXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NUID is the only argument; the Boolean result has no meaning added by the proxy, it is
        ''' the service's Result value as received.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEMASA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGEMASA(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Invoke posts to the address in the proxy's Url property as it stands at this call,
            ' so a change to Url affects only later calls.
            Dim results() As Object = Me.Invoke("STERGEMASA", New Object() {NUID})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts STERGEMASA with no userState; the outcome arrives only through
        ''' STERGEMASACompleted.
        ''' </summary>
        Public Overloads Sub STERGEMASAAsync(ByVal NUID As Integer)
            Me.STERGEMASAAsync(NUID, Nothing)
        End Sub
        
        Public Overloads Sub STERGEMASAAsync(ByVal NUID As Integer, ByVal userState As Object)
            If (Me.STERGEMASAOperationCompleted Is Nothing) Then
                Me.STERGEMASAOperationCompleted = AddressOf Me.OnSTERGEMASAOperationCompleted
            End If
            ' One boxed NUID forms the whole argument array, matching the single parameter of
            ' STERGEMASA.
            Me.InvokeAsync("STERGEMASA", New Object() {NUID}, Me.STERGEMASAOperationCompleted, userState)
        End Sub
        
        Private Sub OnSTERGEMASAOperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGEMASACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' For calls started through the STERGEMASAAsync overloads, this is the only point
                ' where the outcome reaches caller code.
                RaiseEvent STERGEMASACompleted(Me, New STERGEMASACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A String and an Integer go out in that order and the service's Boolean comes back; the
        ''' shape matches MODIFICACATART.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAMASA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICAMASA(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Blocks like the other synchronous functions here; neither argument is checked before
            ' it is sent.
            Dim results() As Object = Me.Invoke("MODIFICAMASA", New Object() {CPARAM, NUID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub MODIFICAMASAAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            ' Passes Nothing as userState, keeping CPARAM before NUID as the three-argument
            ' overload expects.
            Me.MODIFICAMASAAsync(CPARAM, NUID, Nothing)
        End Sub
        
        Public Overloads Sub MODIFICAMASAAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            If (Me.MODIFICAMASAOperationCompleted Is Nothing) Then
                Me.MODIFICAMASAOperationCompleted = AddressOf Me.OnMODIFICAMASAOperationCompleted
            End If
            ' Strings are immutable, so the CPARAM reference placed in this array sends the text
            ' as it was when this line ran, even if the caller later assigns its variable.
            Me.InvokeAsync("MODIFICAMASA", New Object() {CPARAM, NUID}, Me.MODIFICAMASAOperationCompleted, userState)
        End Sub
        
        Private Sub OnMODIFICAMASAOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICAMASACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender passed is this proxy, so a handler shared by several proxies can tell
                ' them apart by sender.
                RaiseEvent MODIFICAMASACompleted(Me, New MODIFICAMASACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the Integer from Result; had Result been Nothing, CType would produce 0, so a 0
        ''' from here does not by itself show that the service sent 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAMASA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAMASA(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            Dim results() As Object = Me.Invoke("ADAUGAMASA", New Object() {CPARAM})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub ADAUGAMASAAsync(ByVal CPARAM As String)
            Me.ADAUGAMASAAsync(CPARAM, Nothing)
        End Sub
        
        Public Overloads Sub ADAUGAMASAAsync(ByVal CPARAM As String, ByVal userState As Object)
            If (Me.ADAUGAMASAOperationCompleted Is Nothing) Then
                Me.ADAUGAMASAOperationCompleted = AddressOf Me.OnADAUGAMASAOperationCompleted
            End If
            ' The callback stored on the first call is reused for every later ADAUGAMASA call, so
            ' all completions funnel into OnADAUGAMASAOperationCompleted.
            Me.InvokeAsync("ADAUGAMASA", New Object() {CPARAM}, Me.ADAUGAMASAOperationCompleted, userState)
        End Sub
        
        Private Sub OnADAUGAMASAOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGAMASACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the Integer reply for a successful call; it is forwarded without
                ' unboxing here, so no conversion error can arise on this line.
                RaiseEvent ADAUGAMASACompleted(Me, New ADAUGAMASACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No arguments; the reply is one String returned unchanged, the same shape as
        ''' GETCATARTASXML and GETMASAASXML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETLOCPRODMSTOCASXML", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETLOCPRODMSTOCASXML() As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' A SOAP fault from the service makes Invoke throw a SoapException, which carries the
            ' fault code and detail, instead of returning results.
            Dim results() As Object = Me.Invoke("GETLOCPRODMSTOCASXML", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the request with Nothing as userState through the overload below.
        ''' </summary>
        Public Overloads Sub GETLOCPRODMSTOCASXMLAsync()
            Me.GETLOCPRODMSTOCASXMLAsync(Nothing)
        End Sub
        
        Public Overloads Sub GETLOCPRODMSTOCASXMLAsync(ByVal userState As Object)
            If (Me.GETLOCPRODMSTOCASXMLOperationCompleted Is Nothing) Then
                Me.GETLOCPRODMSTOCASXMLOperationCompleted = AddressOf Me.OnGETLOCPRODMSTOCASXMLOperationCompleted
            End If
            ' Calling this again while an earlier call is pending starts a second, independent
            ' request; the earlier one is neither replaced nor cancelled.
            Me.InvokeAsync("GETLOCPRODMSTOCASXML", New Object(-1) {}, Me.GETLOCPRODMSTOCASXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGETLOCPRODMSTOCASXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETLOCPRODMSTOCASXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' For a failed call, Error holds the same kind of exception the synchronous
                ' GETLOCPRODMSTOCASXML would have thrown, for example a SoapException for a fault.
                RaiseEvent GETLOCPRODMSTOCASXMLCompleted(Me, New GETLOCPRODMSTOCASXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NUID in, Boolean out, with the same single-Integer shape as STERGECATART and STERGEMASA.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGELOCPRODMSTOC", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGELOCPRODMSTOC(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            Dim results() As Object = Me.Invoke("STERGELOCPRODMSTOC", New Object() {NUID})
            ' CType goes through VB conversion, so a reply holding the String "True" would also
            ' convert to True, while a value that cannot convert raises InvalidCastException.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub STERGELOCPRODMSTOCAsync(ByVal NUID As Integer)
            ' Forwards NUID with Nothing as userState.
            Me.STERGELOCPRODMSTOCAsync(NUID, Nothing)
        End Sub
        
        Public Overloads Sub STERGELOCPRODMSTOCAsync(ByVal NUID As Integer, ByVal userState As Object)
            If (Me.STERGELOCPRODMSTOCOperationCompleted Is Nothing) Then
                Me.STERGELOCPRODMSTOCOperationCompleted = AddressOf Me.OnSTERGELOCPRODMSTOCOperationCompleted
            End If
            ' Returns at once; the outcome of STERGELOCPRODMSTOC is delivered later through
            ' STERGELOCPRODMSTOCCompleted.
            Me.InvokeAsync("STERGELOCPRODMSTOC", New Object() {NUID}, Me.STERGELOCPRODMSTOCOperationCompleted, userState)
        End Sub
        
        Private Sub OnSTERGELOCPRODMSTOCOperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGELOCPRODMSTOCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run on the thread of the context captured at the start, so long work in
                ' a handler on a UI thread holds up that thread.
                RaiseEvent STERGELOCPRODMSTOCCompleted(Me, New STERGELOCPRODMSTOCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A String and an Integer go out and a Boolean comes back, as in MODIFICAMASA.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICALOCPRODMSTOC", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICALOCPRODMSTOC(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            Dim results() As Object = Me.Invoke("MODIFICALOCPRODMSTOC", New Object() {CPARAM, NUID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub MODIFICALOCPRODMSTOCAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            ' Passes Nothing as userState and keeps the argument order unchanged.
            Me.MODIFICALOCPRODMSTOCAsync(CPARAM, NUID, Nothing)
        End Sub
        
        Public Overloads Sub MODIFICALOCPRODMSTOCAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            If (Me.MODIFICALOCPRODMSTOCOperationCompleted Is Nothing) Then
                Me.MODIFICALOCPRODMSTOCOperationCompleted = AddressOf Me.OnMODIFICALOCPRODMSTOCOperationCompleted
            End If
            ' The arguments are boxed and stored when this line runs, and the caller does not wait
            ' for the reply.
            Me.InvokeAsync("MODIFICALOCPRODMSTOC", New Object() {CPARAM, NUID}, Me.MODIFICALOCPRODMSTOCOperationCompleted, userState)
        End Sub
        
        Private Sub OnMODIFICALOCPRODMSTOCOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICALOCPRODMSTOCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply stays inside Results; reading it is left to whoever handles
                ' MODIFICALOCPRODMSTOCCompleted.
                RaiseEvent MODIFICALOCPRODMSTOCCompleted(Me, New MODIFICALOCPRODMSTOCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One String in, one Integer out, like ADAUGAZONA, ADAUGACATART and ADAUGAMASA.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGALOCPRODMSTOC", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGALOCPRODMSTOC(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            Dim results() As Object = Me.Invoke("ADAUGALOCPRODMSTOC", New Object() {CPARAM})
            ' A result that arrives as another numeric type is converted by CType, and a value too
            ' large for Integer raises OverflowException.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub ADAUGALOCPRODMSTOCAsync(ByVal CPARAM As String)
            ' Forwards CPARAM with Nothing as userState.
            Me.ADAUGALOCPRODMSTOCAsync(CPARAM, Nothing)
        End Sub
        
        Public Overloads Sub ADAUGALOCPRODMSTOCAsync(ByVal CPARAM As String, ByVal userState As Object)
            If (Me.ADAUGALOCPRODMSTOCOperationCompleted Is Nothing) Then
                Me.ADAUGALOCPRODMSTOCOperationCompleted = AddressOf Me.OnADAUGALOCPRODMSTOCOperationCompleted
            End If
            ' Starts the request and returns at once; the Integer reply is delivered only through
            ' ADAUGALOCPRODMSTOCCompleted.
            Me.InvokeAsync("ADAUGALOCPRODMSTOC", New Object() {CPARAM}, Me.ADAUGALOCPRODMSTOCOperationCompleted, userState)
        End Sub
        
        Private Sub OnADAUGALOCPRODMSTOCOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGALOCPRODMSTOCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like the other handlers, it passes Results, Error, Cancelled and UserState on
                ' untouched, so ADAUGALOCPRODMSTOCCompleted handlers see everything InvokeAsync
                ' produced.
                RaiseEvent ADAUGALOCPRODMSTOCCompleted(Me, New ADAUGALOCPRODMSTOCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
    End Class
    
End Namespace
