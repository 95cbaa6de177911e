' Typed SOAP client calls for a remote service, written as part of a class that derives from
' SoapHttpClientProtocol, so the base class owns the URL, the HTTP transport and the XML
' serialization. Each remote operation comes as a blocking function, two asynchronous overloads,
' and a private callback that turns the base class's completion data into a typed event. The
' synchronous path packs the arguments into an object array in declared order, calls Invoke and
' unboxes the first result. The asynchronous path lazily creates one callback field per operation,
' hands it to InvokeAsync, and the callback raises the matching Completed event only when a
' handler is attached.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace brivinia
    
    Partial Public Class briviniarestaurant
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Convenience overload that starts the call with no user state, so the call cannot be told
        ''' apart from other pending calls of the same operation by its state object.
        ''' </summary>
        Public Overloads Sub STERGEIVDIVAsync(ByVal NUID As Integer)
            Me.STERGEIVDIVAsync(NUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the remote call without blocking; the result arrives later through the
        ''' STERGEIVDIVCompleted event, never as a return value.
        ''' </summary>
        Public Overloads Sub STERGEIVDIVAsync(ByVal NUID As Integer, ByVal userState As Object)
            ' The callback delegate is created once and then reused, so repeated async calls do
            ' not allocate a new delegate each time; every later call passes the same cached
            ' instance.
            If (Me.STERGEIVDIVOperationCompleted Is Nothing) Then
                Me.STERGEIVDIVOperationCompleted = AddressOf Me.OnSTERGEIVDIVOperationCompleted
            End If
            ' The operation name must match the method name the base class looks up for its SOAP
            ' metadata, and the array order must match the parameter order, here a single integer
            ' {NUID}; the userState travels with the call and comes back unchanged in the event
            ' args.
            Me.InvokeAsync("STERGEIVDIV", New Object() {NUID}, Me.STERGEIVDIVOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes an asynchronous STERGEIVDIV call; the argument is
        ''' declared as Object because it arrives through a generic callback delegate.
        ''' </summary>
        Private Sub OnSTERGEIVDIVOperationCompleted(ByVal arg As Object)
            ' STERGEIVDIVCompletedEvent is the hidden backing field Visual Basic creates for the
            ' STERGEIVDIVCompleted event; it is Nothing when no handler is attached, and in that
            ' case the result, including any error, is simply dropped.
            If (Not (Me.STERGEIVDIVCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs to this callback, so
                ' the cast is expected to succeed; it exposes the raw Results array, the Error,
                ' the Cancelled flag and the caller's UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed on unconverted; reading the typed value is left
                ' to the event args class, and subscribers should check Error and Cancelled before
                ' using it.
                RaiseEvent STERGEIVDIVCompleted(Me, New STERGEIVDIVCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RPC-style SOAP: the action URI identifies the operation, both request and response
        ''' elements live in the message namespace, and the return value is read from an element
        ''' named Result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAIVDIV", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICAIVDIV(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Invoke blocks the calling thread until the response is parsed; a SOAP fault from the
            ' server surfaces here as an exception instead of a return value. Example:
            ' MODIFICAIVDIV("abc", 7) sends the two-element array {"abc", 7}.
            Dim results() As Object = Me.Invoke("MODIFICAIVDIV", New Object() {CPARAM, NUID})
            ' The response holds the return value at index 0; CType unboxes it to Boolean, so a
            ' response whose Result element does not deserialize to Boolean makes this cast fail.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shorthand for the three-argument overload with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub MODIFICAIVDIVAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            Me.MODIFICAIVDIVAsync(CPARAM, NUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking counterpart of MODIFICAIVDIV; completion is reported through the
        ''' MODIFICAIVDIVCompleted event, and the userState identifies this particular call when the
        ''' base class's CancelAsync is used.
        ''' </summary>
        Public Overloads Sub MODIFICAIVDIVAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            If (Me.MODIFICAIVDIVOperationCompleted Is Nothing) Then
                Me.MODIFICAIVDIVOperationCompleted = AddressOf Me.OnMODIFICAIVDIVOperationCompleted
            End If
            ' Same two values in the same order as the blocking version, so both paths send
            ' identical requests.
            Me.InvokeAsync("MODIFICAIVDIV", New Object() {CPARAM, NUID}, Me.MODIFICAIVDIVOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for MODIFICAIVDIV; follows the same pattern as the other callbacks:
        ''' no subscriber means no work and no exception.
        ''' </summary>
        Private Sub OnMODIFICAIVDIVOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICAIVDIVCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with this proxy as sender, so one handler can serve several
                ' proxy instances and still know which one answered.
                RaiseEvent MODIFICAIVDIVCompleted(Me, New MODIFICAIVDIVCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Return type Integer is read from the Result element of the response; with no
        ''' user-visible overload for defaults, CPARAM is always sent, even when Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAIVDIV", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAIVDIV(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' A single-element argument array; the string is serialized as-is, so any formatting
            ' the server expects inside CPARAM must be done by the caller.
            Dim results() As Object = Me.Invoke("ADAUGAIVDIV", New Object() {CPARAM})
            ' Unboxes the first and only return value; a non-integer Result makes the cast throw
            ' on the calling thread.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Starts ADAUGAIVDIV asynchronously with no user state.
        ''' </summary>
        Public Overloads Sub ADAUGAIVDIVAsync(ByVal CPARAM As String)
            Me.ADAUGAIVDIVAsync(CPARAM, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the ADAUGAIVDIV callback field, then queues the call; the integer result
        ''' reaches callers only through ADAUGAIVDIVCompleted.
        ''' </summary>
        Public Overloads Sub ADAUGAIVDIVAsync(ByVal CPARAM As String, ByVal userState As Object)
            If (Me.ADAUGAIVDIVOperationCompleted Is Nothing) Then
                Me.ADAUGAIVDIVOperationCompleted = AddressOf Me.OnADAUGAIVDIVOperationCompleted
            End If
            Me.InvokeAsync("ADAUGAIVDIV", New Object() {CPARAM}, Me.ADAUGAIVDIVOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's completion into the typed ADAUGAIVDIVCompleted event, skipping
        ''' everything when no handler is attached.
        ''' </summary>
        Private Sub OnADAUGAIVDIVOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGAIVDIVCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ADAUGAIVDIVCompleted(Me, New ADAUGAIVDIVCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Boolean result from an integer key; the name in the SOAP action and the string passed to
        ''' Invoke below must stay in step, otherwise the base class cannot find the method's
        ''' metadata.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEVINZD", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGEVINZD(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Blocks until the server answers; the sole argument array is {NUID}.
            Dim results() As Object = Me.Invoke("STERGEVINZD", New Object() {NUID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub STERGEVINZDAsync(ByVal NUID As Integer)
            Me.STERGEVINZDAsync(NUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of STERGEVINZD; the cached STERGEVINZDOperationCompleted delegate is
        ''' shared by all pending calls of this operation and is told apart only by userState.
        ''' </summary>
        Public Overloads Sub STERGEVINZDAsync(ByVal NUID As Integer, ByVal userState As Object)
            If (Me.STERGEVINZDOperationCompleted Is Nothing) Then
                Me.STERGEVINZDOperationCompleted = AddressOf Me.OnSTERGEVINZDOperationCompleted
            End If
            Me.InvokeAsync("STERGEVINZD", New Object() {NUID}, Me.STERGEVINZDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the generic completion into STERGEVINZDCompleted, carrying Error and
        ''' Cancelled so handlers can tell failure from a false result.
        ''' </summary>
        Private Sub OnSTERGEVINZDOperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGEVINZDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent STERGEVINZDCompleted(Me, New STERGEVINZDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same two arguments in the same order as MODIFICAIVDIV but targets a separate
        ''' remote operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAVINZD", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICAVINZD(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Arguments go out positionally as {CPARAM, NUID}; swapping their order here would
            ' send the string where the server expects the integer.
            Dim results() As Object = Me.Invoke("MODIFICAVINZD", New Object() {CPARAM, NUID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub MODIFICAVINZDAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            Me.MODIFICAVINZDAsync(CPARAM, NUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues MODIFICAVINZD and returns at once; the Boolean outcome arrives in
        ''' MODIFICAVINZDCompleted.
        ''' </summary>
        Public Overloads Sub MODIFICAVINZDAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            If (Me.MODIFICAVINZDOperationCompleted Is Nothing) Then
                Me.MODIFICAVINZDOperationCompleted = AddressOf Me.OnMODIFICAVINZDOperationCompleted
            End If
            Me.InvokeAsync("MODIFICAVINZD", New Object() {CPARAM, NUID}, Me.MODIFICAVINZDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for MODIFICAVINZD; no subscriber means the outcome is discarded.
        ''' </summary>
        Private Sub OnMODIFICAVINZDOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICAVINZDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MODIFICAVINZDCompleted(Me, New MODIFICAVINZDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Integer from a single string argument, same shape as ADAUGAIVDIV.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAVINZD", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAVINZD(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Example: ADAUGAVINZD("x") sends {"x"}, and results(0) below holds the server's
            ' integer reply.
            Dim results() As Object = Me.Invoke("ADAUGAVINZD", New Object() {CPARAM})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub ADAUGAVINZDAsync(ByVal CPARAM As String)
            Me.ADAUGAVINZDAsync(CPARAM, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of ADAUGAVINZD; the delegate is bound on first use and reused
        ''' afterwards.
        ''' </summary>
        Public Overloads Sub ADAUGAVINZDAsync(ByVal CPARAM As String, ByVal userState As Object)
            If (Me.ADAUGAVINZDOperationCompleted Is Nothing) Then
                Me.ADAUGAVINZDOperationCompleted = AddressOf Me.OnADAUGAVINZDOperationCompleted
            End If
            Me.InvokeAsync("ADAUGAVINZD", New Object() {CPARAM}, Me.ADAUGAVINZDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ADAUGAVINZDCompleted with the raw results when at least one handler is listening.
        ''' </summary>
        Private Sub OnADAUGAVINZDOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGAVINZDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ADAUGAVINZDCompleted(Me, New ADAUGAVINZDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up an integer from the string CCARD_ID; what the integer means is defined by the
        ''' server, not here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETCOD_CLIE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETCOD_CLIE(ByVal CCARD_ID As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' The card string is passed unchanged, so trimming or padding must happen before this
            ' call if the server needs it.
            Dim results() As Object = Me.Invoke("GETCOD_CLIE", New Object() {CCARD_ID})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GETCOD_CLIEAsync(ByVal CCARD_ID As String)
            Me.GETCOD_CLIEAsync(CCARD_ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of GETCOD_CLIE; the answer is delivered through GETCOD_CLIECompleted.
        ''' </summary>
        Public Overloads Sub GETCOD_CLIEAsync(ByVal CCARD_ID As String, ByVal userState As Object)
            If (Me.GETCOD_CLIEOperationCompleted Is Nothing) Then
                Me.GETCOD_CLIEOperationCompleted = AddressOf Me.OnGETCOD_CLIEOperationCompleted
            End If
            Me.InvokeAsync("GETCOD_CLIE", New Object() {CCARD_ID}, Me.GETCOD_CLIEOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GETCOD_CLIE following the shared subscriber-check pattern.
        ''' </summary>
        Private Sub OnGETCOD_CLIEOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETCOD_CLIECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GETCOD_CLIECompleted(Me, New GETCOD_CLIECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Integer in, integer out; the result comes from the Result element of the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETNPTYPE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETNPTYPE(ByVal NNP_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            Dim results() As Object = Me.Invoke("GETNPTYPE", New Object() {NNP_COD})
            ' Unboxes the first returned value; a fault never reaches this line because Invoke
            ' throws first.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GETNPTYPEAsync(ByVal NNP_COD As Integer)
            Me.GETNPTYPEAsync(NNP_COD, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues GETNPTYPE with the caller's userState and the cached callback.
        ''' </summary>
        Public Overloads Sub GETNPTYPEAsync(ByVal NNP_COD As Integer, ByVal userState As Object)
            If (Me.GETNPTYPEOperationCompleted Is Nothing) Then
                Me.GETNPTYPEOperationCompleted = AddressOf Me.OnGETNPTYPEOperationCompleted
            End If
            Me.InvokeAsync("GETNPTYPE", New Object() {NNP_COD}, Me.GETNPTYPEOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the finished GETNPTYPE call into the GETNPTYPECompleted event when someone
        ''' subscribes.
        ''' </summary>
        Private Sub OnGETNPTYPEOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETNPTYPECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GETNPTYPECompleted(Me, New GETNPTYPECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same kind of result as GETNPTYPE but keyed by a string NNP_NREVID instead of an integer
        ''' code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETNPTYPE_NREVID", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETNPTYPE_NREVID(ByVal NNP_NREVID As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            Dim results() As Object = Me.Invoke("GETNPTYPE_NREVID", New Object() {NNP_NREVID})
            ' Reads the integer reply at index 0 of the response array.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GETNPTYPE_NREVIDAsync(ByVal NNP_NREVID As String)
            Me.GETNPTYPE_NREVIDAsync(NNP_NREVID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of GETNPTYPE_NREVID; the result is delivered through
        ''' GETNPTYPE_NREVIDCompleted.
        ''' </summary>
        Public Overloads Sub GETNPTYPE_NREVIDAsync(ByVal NNP_NREVID As String, ByVal userState As Object)
            If (Me.GETNPTYPE_NREVIDOperationCompleted Is Nothing) Then
                Me.GETNPTYPE_NREVIDOperationCompleted = AddressOf Me.OnGETNPTYPE_NREVIDOperationCompleted
            End If
            Me.InvokeAsync("GETNPTYPE_NREVID", New Object() {NNP_NREVID}, Me.GETNPTYPE_NREVIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GETNPTYPE_NREVID; nothing happens when the event has no
        ''' handlers.
        ''' </summary>
        Private Sub OnGETNPTYPE_NREVIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETNPTYPE_NREVIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GETNPTYPE_NREVIDCompleted(Me, New GETNPTYPE_NREVIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' All eight inputs are strings, including the date and quantity, so any number or date
        ''' formatting is the caller's job; the reply is a Double.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant._15PRETA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function _15PRETA(ByVal MSTO_COD As String, ByVal LNCLIECOD As String, ByVal LNRCLIECOD As String, ByVal S_DATE As String, ByVal CANTITATE As String, ByVal UHR_COD As String, ByVal CNPRETA As String, ByVal CNLEVEL As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Double
            ' The eight arguments go out in declared order; example: values a to h become the
            ' array {a, b, c, d, e, f, g, h}, and any reordering would shift every value into the
            ' wrong parameter.
            Dim results() As Object = Me.Invoke("_15PRETA", New Object() {MSTO_COD, LNCLIECOD, LNRCLIECOD, S_DATE, CANTITATE, UHR_COD, CNPRETA, CNLEVEL})
            ' The Double reply sits at index 0 of the results.
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Forwards all eight strings with no user state.
        ''' </summary>
        Public Overloads Sub _15PRETAAsync(ByVal MSTO_COD As String, ByVal LNCLIECOD As String, ByVal LNRCLIECOD As String, ByVal S_DATE As String, ByVal CANTITATE As String, ByVal UHR_COD As String, ByVal CNPRETA As String, ByVal CNLEVEL As String)
            Me._15PRETAAsync(MSTO_COD, LNCLIECOD, LNRCLIECOD, S_DATE, CANTITATE, UHR_COD, CNPRETA, CNLEVEL, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts _15PRETA without blocking; the Double result arrives via _15PRETACompleted.
        ''' </summary>
        Public Overloads Sub _15PRETAAsync(ByVal MSTO_COD As String, ByVal LNCLIECOD As String, ByVal LNRCLIECOD As String, ByVal S_DATE As String, ByVal CANTITATE As String, ByVal UHR_COD As String, ByVal CNPRETA As String, ByVal CNLEVEL As String, ByVal userState As Object)
            If (Me._15PRETAOperationCompleted Is Nothing) Then
                Me._15PRETAOperationCompleted = AddressOf Me.On_15PRETAOperationCompleted
            End If
            ' The argument array must mirror the synchronous version exactly so both paths send
            ' the same request.
            Me.InvokeAsync("_15PRETA", New Object() {MSTO_COD, LNCLIECOD, LNRCLIECOD, S_DATE, CANTITATE, UHR_COD, CNPRETA, CNLEVEL}, Me._15PRETAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for _15PRETA, raising the typed event only when subscribed.
        ''' </summary>
        Private Sub On_15PRETAOperationCompleted(ByVal arg As Object)
            If (Not (Me._15PRETACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent _15PRETACompleted(Me, New _15PRETACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mixes integer, string and Boolean parameters; each is serialized by its declared type,
        ''' so CHKCREDIT goes out as a SOAP Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.DECONTARE_CREDIT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function DECONTARE_CREDIT(ByVal LNP_COD As Integer, ByVal CARD_ID As String, ByVal CHKCREDIT As Boolean) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Positional array {LNP_COD, CARD_ID, CHKCREDIT}, in the same order as the parameters.
            Dim results() As Object = Me.Invoke("DECONTARE_CREDIT", New Object() {LNP_COD, CARD_ID, CHKCREDIT})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DECONTARE_CREDITAsync(ByVal LNP_COD As Integer, ByVal CARD_ID As String, ByVal CHKCREDIT As Boolean)
            Me.DECONTARE_CREDITAsync(LNP_COD, CARD_ID, CHKCREDIT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues DECONTARE_CREDIT; its Boolean outcome is reported through
        ''' DECONTARE_CREDITCompleted.
        ''' </summary>
        Public Overloads Sub DECONTARE_CREDITAsync(ByVal LNP_COD As Integer, ByVal CARD_ID As String, ByVal CHKCREDIT As Boolean, ByVal userState As Object)
            If (Me.DECONTARE_CREDITOperationCompleted Is Nothing) Then
                Me.DECONTARE_CREDITOperationCompleted = AddressOf Me.OnDECONTARE_CREDITOperationCompleted
            End If
            Me.InvokeAsync("DECONTARE_CREDIT", New Object() {LNP_COD, CARD_ID, CHKCREDIT}, Me.DECONTARE_CREDITOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for DECONTARE_CREDIT following the common pattern.
        ''' </summary>
        Private Sub OnDECONTARE_CREDITOperationCompleted(ByVal arg As Object)
            If (Not (Me.DECONTARE_CREDITCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DECONTARE_CREDITCompleted(Me, New DECONTARE_CREDITCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two integer codes in, Boolean out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.DECONTARE_CU_VOUCHER", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function DECONTARE_CU_VOUCHER(ByVal NNP_COD As Integer, ByVal NVOU_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Sends {NNP_COD, NVOU_COD}; the order matters because RPC encoding binds by position
            ' and name together.
            Dim results() As Object = Me.Invoke("DECONTARE_CU_VOUCHER", New Object() {NNP_COD, NVOU_COD})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DECONTARE_CU_VOUCHERAsync(ByVal NNP_COD As Integer, ByVal NVOU_COD As Integer)
            Me.DECONTARE_CU_VOUCHERAsync(NNP_COD, NVOU_COD, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of DECONTARE_CU_VOUCHER with the usual lazy callback binding.
        ''' </summary>
        Public Overloads Sub DECONTARE_CU_VOUCHERAsync(ByVal NNP_COD As Integer, ByVal NVOU_COD As Integer, ByVal userState As Object)
            If (Me.DECONTARE_CU_VOUCHEROperationCompleted Is Nothing) Then
                Me.DECONTARE_CU_VOUCHEROperationCompleted = AddressOf Me.OnDECONTARE_CU_VOUCHEROperationCompleted
            End If
            Me.InvokeAsync("DECONTARE_CU_VOUCHER", New Object() {NNP_COD, NVOU_COD}, Me.DECONTARE_CU_VOUCHEROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DECONTARE_CU_VOUCHERCompleted with the raw results, error, cancel flag and user
        ''' state.
        ''' </summary>
        Private Sub OnDECONTARE_CU_VOUCHEROperationCompleted(ByVal arg As Object)
            If (Not (Me.DECONTARE_CU_VOUCHERCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DECONTARE_CU_VOUCHERCompleted(Me, New DECONTARE_CU_VOUCHERCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six integer settings are sent in one call and a Boolean comes back; no range checks
        ''' happen on this side, so invalid values are caught only by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.CONFIG_ECR", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function CONFIG_ECR(ByVal NPORTSPEED As Integer, ByVal NECRTYPE As Integer, ByVal NPORTNUM As Integer, ByVal NECRNUM As Integer, ByVal NDECPRET As Integer, ByVal NDECROT As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' The array order must match the parameter list exactly: speed, type, port, number,
            ' then the two decimal counts.
            Dim results() As Object = Me.Invoke("CONFIG_ECR", New Object() {NPORTSPEED, NECRTYPE, NPORTNUM, NECRNUM, NDECPRET, NDECROT})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CONFIG_ECRAsync(ByVal NPORTSPEED As Integer, ByVal NECRTYPE As Integer, ByVal NPORTNUM As Integer, ByVal NECRNUM As Integer, ByVal NDECPRET As Integer, ByVal NDECROT As Integer)
            Me.CONFIG_ECRAsync(NPORTSPEED, NECRTYPE, NPORTNUM, NECRNUM, NDECPRET, NDECROT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of CONFIG_ECR; the outcome is delivered through CONFIG_ECRCompleted.
        ''' </summary>
        Public Overloads Sub CONFIG_ECRAsync(ByVal NPORTSPEED As Integer, ByVal NECRTYPE As Integer, ByVal NPORTNUM As Integer, ByVal NECRNUM As Integer, ByVal NDECPRET As Integer, ByVal NDECROT As Integer, ByVal userState As Object)
            If (Me.CONFIG_ECROperationCompleted Is Nothing) Then
                Me.CONFIG_ECROperationCompleted = AddressOf Me.OnCONFIG_ECROperationCompleted
            End If
            Me.InvokeAsync("CONFIG_ECR", New Object() {NPORTSPEED, NECRTYPE, NPORTNUM, NECRNUM, NDECPRET, NDECROT}, Me.CONFIG_ECROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for CONFIG_ECR; skipped silently when no handler is attached.
        ''' </summary>
        Private Sub OnCONFIG_ECROperationCompleted(ByVal arg As Object)
            If (Not (Me.CONFIG_ECRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CONFIG_ECRCompleted(Me, New CONFIG_ECRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one integer and returns a Boolean from the Result element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.END_OF_SALE_LOCAL", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function END_OF_SALE_LOCAL(ByVal LNP_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Blocks for the reply; a server fault throws here instead of returning False.
            Dim results() As Object = Me.Invoke("END_OF_SALE_LOCAL", New Object() {LNP_COD})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts END_OF_SALE_LOCAL with no user state.
        ''' </summary>
        Public Overloads Sub END_OF_SALE_LOCALAsync(ByVal LNP_COD As Integer)
            Me.END_OF_SALE_LOCALAsync(LNP_COD, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the END_OF_SALE_LOCAL callback once and then reuses it on later calls.
        ''' </summary>
        Public Overloads Sub END_OF_SALE_LOCALAsync(ByVal LNP_COD As Integer, ByVal userState As Object)
            If (Me.END_OF_SALE_LOCALOperationCompleted Is Nothing) Then
                Me.END_OF_SALE_LOCALOperationCompleted = AddressOf Me.OnEND_OF_SALE_LOCALOperationCompleted
            End If
            ' Queues the single-argument call {LNP_COD}; the base class later invokes the cached
            ' callback with the userState given here.
            Me.InvokeAsync("END_OF_SALE_LOCAL", New Object() {LNP_COD}, Me.END_OF_SALE_LOCALOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
