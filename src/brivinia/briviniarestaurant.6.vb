' Client-side proxy methods that call SOAP RPC operations of a remote web service over HTTP,
' exposing each operation in three ways. A blocking function packs its parameters into an object
' array in declaration order and passes that array, with the operation name, to the inherited
' Invoke, then casts the first returned element to the declared type. A short Async overload
' forwards a Nothing user state to a full overload, which creates a completion delegate the first
' time it runs, stores it in a per-operation field, and hands the same array to InvokeAsync. When
' a call finishes, the matching On...OperationCompleted handler turns the InvokeCompletedEventArgs
' into the operation's typed event args and raises its Completed event, but only when a handler is
' subscribed. The delegate fields and events are members of this partial class shared by the Async
' methods and handlers, so their names must stay in step with the operation names.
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
        ''' Receives the outcome of a finished TESTWEB request as a plain Object and turns it into
        ''' the TESTWEBCompleted event.
        ''' </summary>
        Private Sub OnTESTWEBOperationCompleted(ByVal arg As Object)
            ' TESTWEBCompletedEvent is the hidden backing delegate that Visual Basic creates for
            ' the TESTWEBCompleted event, and it is Nothing while no handler is attached, so the
            ' cast and the new event-args object are skipped when nobody listens.
            If (Not (Me.TESTWEBCompletedEvent) Is Nothing) Then
                ' The parameter is typed Object to fit the callback delegate signature, and the
                ' cast holds because InvokeAsync hands its callback an InvokeCompletedEventArgs;
                ' any other type would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied through unchanged, so a
                ' subscriber sees a failure or cancellation next to whatever Results holds, and
                ' passing Me as sender lets one handler serve several proxy instances.
                RaiseEvent TESTWEBCompleted(Me, New TESTWEBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GET_WRCLIEDATAFROMCOM"& _ 
            "ANDA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GET_WRCLIEDATAFROMCOMANDA(ByVal NACOMECOD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Invoke finds the proxy method by this name string, so it must match the function
            ' name exactly; it reads the SoapRpcMethod attribute for the SOAP action and wrapper
            ' namespaces, sends the array elements as positional RPC parameters, and blocks until
            ' the reply arrives or throws on a SOAP fault or transport error.
            Dim results() As Object = Me.Invoke("GET_WRCLIEDATAFROMCOMANDA", New Object() {NACOMECOD})
            ' The return value is the first element of the results array, read from the response
            ' part named Result, and a Nothing there passes through CType as a Nothing string
            ' rather than an empty one.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_WRCLIEDATAFROMCOMANDAAsync(ByVal NACOMECOD As Integer)
            ' Starts the call with no user state, so the completion event carries UserState
            ' Nothing and overlapping calls cannot be told apart by their state.
            Me.GET_WRCLIEDATAFROMCOMANDAAsync(NACOMECOD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_WRCLIEDATAFROMCOMANDAAsync(ByVal NACOMECOD As Integer, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and kept in the
            ' field, so later calls reuse the same instance instead of allocating a new one each
            ' time.
            If (Me.GET_WRCLIEDATAFROMCOMANDAOperationCompleted Is Nothing) Then
                Me.GET_WRCLIEDATAFROMCOMANDAOperationCompleted = AddressOf Me.OnGET_WRCLIEDATAFROMCOMANDAOperationCompleted
            End If
            ' InvokeAsync returns at once, and the callback later runs on the synchronization
            ' context captured at this call, such as a UI thread; userState comes back in the
            ' completion args and is the key that CancelAsync uses to abort this request.
            Me.InvokeAsync("GET_WRCLIEDATAFROMCOMANDA", New Object() {NACOMECOD}, Me.GET_WRCLIEDATAFROMCOMANDAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the TESTWEB handler: it raises
        ''' GET_WRCLIEDATAFROMCOMANDACompleted with the finished call's results, error, cancellation
        ''' flag and user state.
        ''' </summary>
        Private Sub OnGET_WRCLIEDATAFROMCOMANDAOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the completed result is dropped, and nothing here stores it for
            ' later retrieval.
            If (Not (Me.GET_WRCLIEDATAFROMCOMANDACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is passed whole, and the string result sits at index 0, the
                ' same slot the synchronous function reads.
                RaiseEvent GET_WRCLIEDATAFROMCOMANDACompleted(Me, New GET_WRCLIEDATAFROMCOMANDACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.PUT_WCOMANDA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function PUT_WCOMANDA(ByVal CCOMANDA As String, ByVal CCONTINUT As String, ByVal NUHR_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Order matters for RPC encoding: CCOMANDA, CCONTINUT and NUHR_COD are matched by
            ' position to the method's parameters, so reordering this array without reordering the
            ' signature would send values under the wrong parameter names.
            Dim results() As Object = Me.Invoke("PUT_WCOMANDA", New Object() {CCOMANDA, CCONTINUT, NUHR_COD})
            ' CType unboxes the Integer in results(0); if the reply held no value, converting
            ' Nothing gives 0, so a zero result on its own cannot be told apart from an empty
            ' reply.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PUT_WCOMANDAAsync(ByVal CCOMANDA As String, ByVal CCONTINUT As String, ByVal NUHR_COD As Integer)
            ' Forwards Nothing as userState to the four-argument overload, which does the actual
            ' work.
            Me.PUT_WCOMANDAAsync(CCOMANDA, CCONTINUT, NUHR_COD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PUT_WCOMANDAAsync(ByVal CCOMANDA As String, ByVal CCONTINUT As String, ByVal NUHR_COD As Integer, ByVal userState As Object)
            ' The field is tested rather than assigned every time, so the delegate is built only
            ' once per proxy instance.
            If (Me.PUT_WCOMANDAOperationCompleted Is Nothing) Then
                Me.PUT_WCOMANDAOperationCompleted = AddressOf Me.OnPUT_WCOMANDAOperationCompleted
            End If
            ' Builds the same positional array as PUT_WCOMANDA, so the asynchronous and blocking
            ' paths encode identical requests.
            Me.InvokeAsync("PUT_WCOMANDA", New Object() {CCOMANDA, CCONTINUT, NUHR_COD}, Me.PUT_WCOMANDAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a PUT_WCOMANDA request started above finishes; its arg is the
        ''' InvokeCompletedEventArgs produced by InvokeAsync.
        ''' </summary>
        Private Sub OnPUT_WCOMANDAOperationCompleted(ByVal arg As Object)
            If (Not (Me.PUT_WCOMANDACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The integer result is not unpacked here but travels inside Results to the typed
                ' event args, and on failure Error is set instead.
                RaiseEvent PUT_WCOMANDACompleted(Me, New PUT_WCOMANDACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.PUT_WCLIENT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function PUT_WCLIENT(ByVal NWEBID As Integer, ByVal CNUME As String, ByVal CPRENUME As String, ByVal NUHR_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' For example, PUT_WCLIENT(12, "X", "Y", 3) sends the array {12, "X", "Y", 3}, with
            ' NWEBID first and NUHR_COD last, matching this function's parameter order.
            Dim results() As Object = Me.Invoke("PUT_WCLIENT", New Object() {NWEBID, CNUME, CPRENUME, NUHR_COD})
            ' A SOAP fault never reaches this line because Invoke throws first, so only a
            ' successful response is converted.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PUT_WCLIENTAsync(ByVal NWEBID As Integer, ByVal CNUME As String, ByVal CPRENUME As String, ByVal NUHR_COD As Integer)
            ' This convenience overload is equivalent to passing Nothing as the last argument of
            ' the full overload.
            Me.PUT_WCLIENTAsync(NWEBID, CNUME, CPRENUME, NUHR_COD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PUT_WCLIENTAsync(ByVal NWEBID As Integer, ByVal CNUME As String, ByVal CPRENUME As String, ByVal NUHR_COD As Integer, ByVal userState As Object)
            ' As in the other Async methods, the field is tested for Nothing, so one handler
            ' delegate is created lazily and shared by every PUT_WCLIENT call on this instance.
            If (Me.PUT_WCLIENTOperationCompleted Is Nothing) Then
                Me.PUT_WCLIENTOperationCompleted = AddressOf Me.OnPUT_WCLIENTOperationCompleted
            End If
            ' Concurrent PUT_WCLIENT calls all share the one delegate, so the handler tells them
            ' apart only through the userState each call passed in.
            Me.InvokeAsync("PUT_WCLIENT", New Object() {NWEBID, CNUME, CPRENUME, NUHR_COD}, Me.PUT_WCLIENTOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped callback to the PUT_WCLIENTCompleted event, in the same way as the
        ''' other completion handlers.
        ''' </summary>
        Private Sub OnPUT_WCLIENTOperationCompleted(ByVal arg As Object)
            If (Not (Me.PUT_WCLIENTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PUT_WCLIENTCompleted(Me, New PUT_WCLIENTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GET_WCLIENT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GET_WCLIENT(ByVal NWEBID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' The single integer NWEBID is serialized as the only RPC parameter, and the reply is
            ' one string.
            Dim results() As Object = Me.Invoke("GET_WCLIENT", New Object() {NWEBID})
            ' The string is returned as received, without any parsing or validation of its
            ' contents.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_WCLIENTAsync(ByVal NWEBID As Integer)
            ' Passes a Nothing user state on to the two-argument overload.
            Me.GET_WCLIENTAsync(NWEBID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_WCLIENTAsync(ByVal NWEBID As Integer, ByVal userState As Object)
            ' The delegate is created lazily so that repeated GET_WCLIENT calls reuse it.
            If (Me.GET_WCLIENTOperationCompleted Is Nothing) Then
                Me.GET_WCLIENTOperationCompleted = AddressOf Me.OnGET_WCLIENTOperationCompleted
            End If
            ' The operation name here must equal the one used by GET_WCLIENT, because both the
            ' sync and async paths resolve the same method metadata by that string.
            Me.InvokeAsync("GET_WCLIENT", New Object() {NWEBID}, Me.GET_WCLIENTOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GET_WCLIENTCompleted with the reply string inside Results, or with Error set if
        ''' the request failed.
        ''' </summary>
        Private Sub OnGET_WCLIENTOperationCompleted(ByVal arg As Object)
            If (Not (Me.GET_WCLIENTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GET_WCLIENTCompleted(Me, New GET_WCLIENTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MARC_SOSIT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MARC_SOSIT(ByVal NPCOD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' NPCOD is the sole parameter, and the integer reply comes back in results(0).
            Dim results() As Object = Me.Invoke("MARC_SOSIT", New Object() {NPCOD})
            ' As with the other Integer operations, an empty reply converts to 0 here.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MARC_SOSITAsync(ByVal NPCOD As Integer)
            ' Delegates to the full overload with a Nothing user state.
            Me.MARC_SOSITAsync(NPCOD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MARC_SOSITAsync(ByVal NPCOD As Integer, ByVal userState As Object)
            If (Me.MARC_SOSITOperationCompleted Is Nothing) Then
                Me.MARC_SOSITOperationCompleted = AddressOf Me.OnMARC_SOSITOperationCompleted
            End If
            ' The array holds just NPCOD, so this request differs from the MARC_PLECAT one only in
            ' its operation name and SOAP action.
            Me.InvokeAsync("MARC_SOSIT", New Object() {NPCOD}, Me.MARC_SOSITOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises MARC_SOSITCompleted only when a handler is attached, and otherwise discards the
        ''' outcome.
        ''' </summary>
        Private Sub OnMARC_SOSITOperationCompleted(ByVal arg As Object)
            If (Not (Me.MARC_SOSITCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MARC_SOSITCompleted(Me, New MARC_SOSITCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MARC_PLECAT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MARC_PLECAT(ByVal NPCOD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Same shape as MARC_SOSIT, with a single integer in and an integer out; only the name
            ' string routes the call to a different operation.
            Dim results() As Object = Me.Invoke("MARC_PLECAT", New Object() {NPCOD})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MARC_PLECATAsync(ByVal NPCOD As Integer)
            ' Forwards to the overload that accepts a user state.
            Me.MARC_PLECATAsync(NPCOD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MARC_PLECATAsync(ByVal NPCOD As Integer, ByVal userState As Object)
            ' The delegate field is specific to MARC_PLECAT, so its callback never fires the
            ' MARC_SOSIT event.
            If (Me.MARC_PLECATOperationCompleted Is Nothing) Then
                Me.MARC_PLECATOperationCompleted = AddressOf Me.OnMARC_PLECATOperationCompleted
            End If
            Me.InvokeAsync("MARC_PLECAT", New Object() {NPCOD}, Me.MARC_PLECATOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the finished MARC_PLECAT call into its typed Completed event.
        ''' </summary>
        Private Sub OnMARC_PLECATOperationCompleted(ByVal arg As Object)
            If (Not (Me.MARC_PLECATCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MARC_PLECATCompleted(Me, New MARC_PLECATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETNP_NESOSIT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETNP_NESOSIT(ByVal LZONA_COD As Integer, ByVal lch_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Two integers go out by position, LZONA_COD and then lch_cod, and swapping them at a
            ' call site would not be caught because both have the same type.
            Dim results() As Object = Me.Invoke("GETNP_NESOSIT", New Object() {LZONA_COD, lch_cod})
            ' The reply is returned as a string exactly as the service sent it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETNP_NESOSITAsync(ByVal LZONA_COD As Integer, ByVal lch_cod As Integer)
            ' Starts the request without a user state.
            Me.GETNP_NESOSITAsync(LZONA_COD, lch_cod, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETNP_NESOSITAsync(ByVal LZONA_COD As Integer, ByVal lch_cod As Integer, ByVal userState As Object)
            If (Me.GETNP_NESOSITOperationCompleted Is Nothing) Then
                Me.GETNP_NESOSITOperationCompleted = AddressOf Me.OnGETNP_NESOSITOperationCompleted
            End If
            ' Sends the same two-element array as the blocking version, in the same order.
            Me.InvokeAsync("GETNP_NESOSIT", New Object() {LZONA_COD, lch_cod}, Me.GETNP_NESOSITOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GETNP_NESOSITCompleted with the string result carried in Results.
        ''' </summary>
        Private Sub OnGETNP_NESOSITOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETNP_NESOSITCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GETNP_NESOSITCompleted(Me, New GETNP_NESOSITCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETNP_NEPLECAT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETNP_NEPLECAT(ByVal LZONA_COD As Integer, ByVal lch_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Same signature and call shape as GETNP_NESOSIT; only the operation name and SOAP
            ' action differ, so the name string alone selects the remote operation.
            Dim results() As Object = Me.Invoke("GETNP_NEPLECAT", New Object() {LZONA_COD, lch_cod})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETNP_NEPLECATAsync(ByVal LZONA_COD As Integer, ByVal lch_cod As Integer)
            ' Forwards with userState Nothing.
            Me.GETNP_NEPLECATAsync(LZONA_COD, lch_cod, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETNP_NEPLECATAsync(ByVal LZONA_COD As Integer, ByVal lch_cod As Integer, ByVal userState As Object)
            If (Me.GETNP_NEPLECATOperationCompleted Is Nothing) Then
                Me.GETNP_NEPLECATOperationCompleted = AddressOf Me.OnGETNP_NEPLECATOperationCompleted
            End If
            ' Uses the GETNP_NEPLECAT delegate, so its completion reaches only the
            ' GETNP_NEPLECATCompleted event.
            Me.InvokeAsync("GETNP_NEPLECAT", New Object() {LZONA_COD, lch_cod}, Me.GETNP_NEPLECATOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the finished GETNP_NEPLECAT call to its typed event.
        ''' </summary>
        Private Sub OnGETNP_NEPLECATOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETNP_NEPLECATCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GETNP_NEPLECATCompleted(Me, New GETNP_NEPLECATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.SETLIVRATFLAG", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function SETLIVRATFLAG(ByVal LNACOMECOD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' LNACOMECOD is the single integer parameter, and the integer reply is read back from
            ' index 0.
            Dim results() As Object = Me.Invoke("SETLIVRATFLAG", New Object() {LNACOMECOD})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SETLIVRATFLAGAsync(ByVal LNACOMECOD As Integer)
            ' Convenience overload with no user state.
            Me.SETLIVRATFLAGAsync(LNACOMECOD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SETLIVRATFLAGAsync(ByVal LNACOMECOD As Integer, ByVal userState As Object)
            If (Me.SETLIVRATFLAGOperationCompleted Is Nothing) Then
                Me.SETLIVRATFLAGOperationCompleted = AddressOf Me.OnSETLIVRATFLAGOperationCompleted
            End If
            ' Sends the same one-element array as SETLIVRATFLAG.
            Me.InvokeAsync("SETLIVRATFLAG", New Object() {LNACOMECOD}, Me.SETLIVRATFLAGOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SETLIVRATFLAGCompleted when subscribed, and does nothing otherwise.
        ''' </summary>
        Private Sub OnSETLIVRATFLAGOperationCompleted(ByVal arg As Object)
            If (Not (Me.SETLIVRATFLAGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SETLIVRATFLAGCompleted(Me, New SETLIVRATFLAGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETCOMENZINELIVRATE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETCOMENZINELIVRATE(ByVal LNUHRCOD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' LNUHRCOD is sent as the sole integer, and the result is a string.
            Dim results() As Object = Me.Invoke("GETCOMENZINELIVRATE", New Object() {LNUHRCOD})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETCOMENZINELIVRATEAsync(ByVal LNUHRCOD As Integer)
            ' Forwards a Nothing user state.
            Me.GETCOMENZINELIVRATEAsync(LNUHRCOD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETCOMENZINELIVRATEAsync(ByVal LNUHRCOD As Integer, ByVal userState As Object)
            If (Me.GETCOMENZINELIVRATEOperationCompleted Is Nothing) Then
                Me.GETCOMENZINELIVRATEOperationCompleted = AddressOf Me.OnGETCOMENZINELIVRATEOperationCompleted
            End If
            ' Hands the one-element array and the cached delegate to InvokeAsync.
            Me.InvokeAsync("GETCOMENZINELIVRATE", New Object() {LNUHRCOD}, Me.GETCOMENZINELIVRATEOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Repackages the finished GETCOMENZINELIVRATE call as its typed event.
        ''' </summary>
        Private Sub OnGETCOMENZINELIVRATEOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETCOMENZINELIVRATECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GETCOMENZINELIVRATECompleted(Me, New GETCOMENZINELIVRATECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFY_MASA_AACOMENZI", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFY_MASA_AACOMENZI(ByVal LCAACOMENZIMASAXML As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' The single String parameter is sent as an ordinary RPC string value, so any markup
            ' it holds is escaped by the serializer rather than embedded as XML elements.
            Dim results() As Object = Me.Invoke("MODIFY_MASA_AACOMENZI", New Object() {LCAACOMENZIMASAXML})
            ' CType on a Nothing result gives False, so an empty reply reads the same as a False
            ' answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MODIFY_MASA_AACOMENZIAsync(ByVal LCAACOMENZIMASAXML As String)
            ' Passes Nothing as the user state to the full overload.
            Me.MODIFY_MASA_AACOMENZIAsync(LCAACOMENZIMASAXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MODIFY_MASA_AACOMENZIAsync(ByVal LCAACOMENZIMASAXML As String, ByVal userState As Object)
            If (Me.MODIFY_MASA_AACOMENZIOperationCompleted Is Nothing) Then
                Me.MODIFY_MASA_AACOMENZIOperationCompleted = AddressOf Me.OnMODIFY_MASA_AACOMENZIOperationCompleted
            End If
            ' Sends the string inside a one-element array, just as the blocking call does.
            Me.InvokeAsync("MODIFY_MASA_AACOMENZI", New Object() {LCAACOMENZIMASAXML}, Me.MODIFY_MASA_AACOMENZIOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises MODIFY_MASA_AACOMENZICompleted with the Boolean result inside Results.
        ''' </summary>
        Private Sub OnMODIFY_MASA_AACOMENZIOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFY_MASA_AACOMENZICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MODIFY_MASA_AACOMENZICompleted(Me, New MODIFY_MASA_AACOMENZICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETMASA_AACOMENZI", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETMASA_AACOMENZI(ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal lch_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Three integer keys go out in this order: LZONA_COD, LMASA_COD, then lch_cod.
            Dim results() As Object = Me.Invoke("GETMASA_AACOMENZI", New Object() {LZONA_COD, LMASA_COD, lch_cod})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETMASA_AACOMENZIAsync(ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal lch_cod As Integer)
            ' Forwards all three keys plus a Nothing user state.
            Me.GETMASA_AACOMENZIAsync(LZONA_COD, LMASA_COD, lch_cod, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETMASA_AACOMENZIAsync(ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal lch_cod As Integer, ByVal userState As Object)
            If (Me.GETMASA_AACOMENZIOperationCompleted Is Nothing) Then
                Me.GETMASA_AACOMENZIOperationCompleted = AddressOf Me.OnGETMASA_AACOMENZIOperationCompleted
            End If
            ' The array order here must match the blocking version and the parameter list, or the
            ' values would land in the wrong RPC parameters.
            Me.InvokeAsync("GETMASA_AACOMENZI", New Object() {LZONA_COD, LMASA_COD, lch_cod}, Me.GETMASA_AACOMENZIOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GETMASA_AACOMENZICompleted with the string reply or the error.
        ''' </summary>
        Private Sub OnGETMASA_AACOMENZIOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETMASA_AACOMENZICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GETMASA_AACOMENZICompleted(Me, New GETMASA_AACOMENZICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETAM_PRODASXML", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETAM_PRODASXML(ByVal CMSTOCOD As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Unlike the other lookups, the key here is a String, placed in the array as it is
            ' given.
            Dim results() As Object = Me.Invoke("GETAM_PRODASXML", New Object() {CMSTOCOD})
            ' Returns the reply string without interpreting it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETAM_PRODASXMLAsync(ByVal CMSTOCOD As String)
            ' Starts the request with no user state.
            Me.GETAM_PRODASXMLAsync(CMSTOCOD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETAM_PRODASXMLAsync(ByVal CMSTOCOD As String, ByVal userState As Object)
            If (Me.GETAM_PRODASXMLOperationCompleted Is Nothing) Then
                Me.GETAM_PRODASXMLOperationCompleted = AddressOf Me.OnGETAM_PRODASXMLOperationCompleted
            End If
            ' Cached delegate, one-element array and userState go to InvokeAsync, matching the
            ' pattern of every other Async method in the class.
            Me.InvokeAsync("GETAM_PRODASXML", New Object() {CMSTOCOD}, Me.GETAM_PRODASXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGETAM_PRODASXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETAM_PRODASXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like the other completion handlers, this one is private and is reached through
                ' the delegate stored by GETAM_PRODASXMLAsync.
                RaiseEvent GETAM_PRODASXMLCompleted(Me, New GETAM_PRODASXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
