' Acts as a client proxy for a remote SOAP service, giving each remote operation three parts that
' work together. A blocking method passes the operation name and an argument array to Invoke, then
' casts the first reply element to the return type. Two Async overloads start the same call in the
' background: the shorter one forwards a Nothing userState, and the longer one builds the
' completion delegate on first use, caches it, and hands it to InvokeAsync. A private handler then
' unpacks the InvokeCompletedEventArgs and raises the matching Completed event, or does nothing if
' no handler is attached. The name string passed to Invoke or InvokeAsync must match the
' attributed method's name, and the array order must match its parameter list, because the base
' class maps them by position.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace brivinia
    
    Partial Public Class briviniarestaurant
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the STERGETIPUHR background call. InvokeAsync hands over its
        ''' InvokeCompletedEventArgs typed as Object, so the argument is cast before its Results,
        ''' Error, Cancelled and UserState are read.
        ''' </summary>
        Private Sub OnSTERGETIPUHROperationCompleted(ByVal arg As Object)
            ' STERGETIPUHRCompletedEvent is the hidden delegate field Visual Basic creates for the
            ' STERGETIPUHRCompleted event. It is Nothing while no handler is attached, and in that
            ' case the outcome of the call, including any error, is dropped without notice.
            If (Not (Me.STERGETIPUHRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array goes into the event-args object unpacked, so the typed
                ' result is read there. Error and Cancelled are passed through unchanged so a
                ' handler can tell a failed or cancelled call from a completed one.
                RaiseEvent STERGETIPUHRCompleted(Me, New STERGETIPUHRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICATIPUHR", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICATIPUHR(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Invoke serializes the array in order and blocks until the reply arrives, so CPARAM
            ' must stay first and NUID second. A SOAP fault or a transport failure comes out of
            ' this line as an exception, not as a False result.
            Dim results() As Object = Me.Invoke("MODIFICATIPUHR", New Object() {CPARAM, NUID})
            ' The reply carries a single element named Result, so index 0 holds the return value.
            ' If that element comes back as Nothing, CType turns it into False, which callers
            ' cannot tell apart from a real False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MODIFICATIPUHRAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            ' Passes Nothing as userState. The event's UserState is then Nothing, so callers that
            ' start several MODIFICATIPUHR calls at once should use the overload below to match
            ' each completion to its request.
            Me.MODIFICATIPUHRAsync(CPARAM, NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MODIFICATIPUHRAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            ' The callback delegate is created only on the first asynchronous MODIFICATIPUHR call.
            ' It is then cached in this field, so every later call reuses the same instance.
            If (Me.MODIFICATIPUHROperationCompleted Is Nothing) Then
                Me.MODIFICATIPUHROperationCompleted = AddressOf Me.OnMODIFICATIPUHROperationCompleted
            End If
            ' Returns at once without waiting for the reply. userState is carried unchanged to the
            ' completion handler, which runs when the call succeeds, fails or is cancelled.
            Me.InvokeAsync("MODIFICATIPUHR", New Object() {CPARAM, NUID}, Me.MODIFICATIPUHROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for MODIFICATIPUHR. It works like the STERGETIPUHR handler: the
        ''' Object argument is the InvokeCompletedEventArgs produced by InvokeAsync.
        ''' </summary>
        Private Sub OnMODIFICATIPUHROperationCompleted(ByVal arg As Object)
            ' Without a subscriber to MODIFICATIPUHRCompleted, nothing happens here. Any exception
            ' the call produced is therefore lost, not rethrown.
            If (Not (Me.MODIFICATIPUHRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MODIFICATIPUHRCompleted(Me, New MODIFICATIPUHRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGATIPUHR", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGATIPUHR(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' ADAUGATIPUHR sends only CPARAM and, unlike the update and delete calls, returns an
            ' Integer rather than a Boolean.
            Dim results() As Object = Me.Invoke("ADAUGATIPUHR", New Object() {CPARAM})
            ' A reply element of Nothing becomes 0 through CType. A caller that treats 0 as a
            ' failure value therefore gets 0 both from an explicit zero and from a missing result.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ADAUGATIPUHRAsync(ByVal CPARAM As String)
            ' Convenience overload that forwards with no userState, so the completion event
            ' reports UserState as Nothing.
            Me.ADAUGATIPUHRAsync(CPARAM, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ADAUGATIPUHRAsync(ByVal CPARAM As String, ByVal userState As Object)
            ' Delegate created lazily on the first ADAUGATIPUHRAsync call and kept for every later
            ' call.
            If (Me.ADAUGATIPUHROperationCompleted Is Nothing) Then
                Me.ADAUGATIPUHROperationCompleted = AddressOf Me.OnADAUGATIPUHROperationCompleted
            End If
            ' The one-element array {CPARAM} must line up with ADAUGATIPUHR's single parameter,
            ' because InvokeAsync serializes the request through that method's attributes.
            Me.InvokeAsync("ADAUGATIPUHR", New Object() {CPARAM}, Me.ADAUGATIPUHROperationCompleted, userState)
        End Sub
        
        Private Sub OnADAUGATIPUHROperationCompleted(ByVal arg As Object)
            ' Skips building the event-args object entirely when no ADAUGATIPUHRCompleted handler
            ' is attached.
            If (Not (Me.ADAUGATIPUHRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ADAUGATIPUHRCompleted(Me, New ADAUGATIPUHRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.UhotresP_PutImage", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function UhotresP_PutImage(ByVal luhrp_cod As Integer, ByVal lcimg As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Both arguments go in a fixed order: the Integer luhrp_cod first, then the String
            ' lcimg. Since lcimg travels as a string element, whatever the caller sends must
            ' already be text.
            Dim results() As Object = Me.Invoke("UhotresP_PutImage", New Object() {luhrp_cod, lcimg})
            ' As with the other Boolean operations, a reply of Nothing casts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UhotresP_PutImageAsync(ByVal luhrp_cod As Integer, ByVal lcimg As String)
            ' Forwards with a Nothing userState to the three-argument overload.
            Me.UhotresP_PutImageAsync(luhrp_cod, lcimg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UhotresP_PutImageAsync(ByVal luhrp_cod As Integer, ByVal lcimg As String, ByVal userState As Object)
            ' Lazy, one-time creation of the UhotresP_PutImage completion delegate, shared by all
            ' later asynchronous calls on this proxy instance.
            If (Me.UhotresP_PutImageOperationCompleted Is Nothing) Then
                Me.UhotresP_PutImageOperationCompleted = AddressOf Me.OnUhotresP_PutImageOperationCompleted
            End If
            Me.InvokeAsync("UhotresP_PutImage", New Object() {luhrp_cod, lcimg}, Me.UhotresP_PutImageOperationCompleted, userState)
        End Sub
        
        Private Sub OnUhotresP_PutImageOperationCompleted(ByVal arg As Object)
            ' Completion of UhotresP_PutImage reaches callers only through
            ' UhotresP_PutImageCompleted; with no subscriber, the reply is discarded.
            If (Not (Me.UhotresP_PutImageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UhotresP_PutImageCompleted(Me, New UhotresP_PutImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEUHOTRESP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGEUHOTRESP(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' STERGEUHOTRESP takes only the Integer NUID. The one-element array boxes it so that
            ' Invoke can serialize it.
            Dim results() As Object = Me.Invoke("STERGEUHOTRESP", New Object() {NUID})
            ' CType unboxes the Boolean reply; Nothing becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub STERGEUHOTRESPAsync(ByVal NUID As Integer)
            ' Single-argument form that supplies Nothing as userState.
            Me.STERGEUHOTRESPAsync(NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub STERGEUHOTRESPAsync(ByVal NUID As Integer, ByVal userState As Object)
            ' The completion delegate is built only when the field is still Nothing, so repeated
            ' STERGEUHOTRESPAsync calls do not allocate new delegates.
            If (Me.STERGEUHOTRESPOperationCompleted Is Nothing) Then
                Me.STERGEUHOTRESPOperationCompleted = AddressOf Me.OnSTERGEUHOTRESPOperationCompleted
            End If
            ' Starts the background request and returns; the result is delivered later through
            ' OnSTERGEUHOTRESPOperationCompleted.
            Me.InvokeAsync("STERGEUHOTRESP", New Object() {NUID}, Me.STERGEUHOTRESPOperationCompleted, userState)
        End Sub
        
        Private Sub OnSTERGEUHOTRESPOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed to STERGEUHOTRESPCompleted, the background call's result
            ' and any error are ignored.
            If (Not (Me.STERGEUHOTRESPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent STERGEUHOTRESPCompleted(Me, New STERGEUHOTRESPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAUHOTRESP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICAUHOTRESP(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Same shape as MODIFICATIPUHR: CPARAM then NUID, with a Boolean reply. Only the
            ' operation name routes the request to MODIFICAUHOTRESP.
            Dim results() As Object = Me.Invoke("MODIFICAUHOTRESP", New Object() {CPARAM, NUID})
            ' First reply element cast to Boolean, with Nothing giving False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MODIFICAUHOTRESPAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            ' Supplies a Nothing userState and defers to the full overload.
            Me.MODIFICAUHOTRESPAsync(CPARAM, NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MODIFICAUHOTRESPAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            ' One-time lazy initialization of the MODIFICAUHOTRESP callback field.
            If (Me.MODIFICAUHOTRESPOperationCompleted Is Nothing) Then
                Me.MODIFICAUHOTRESPOperationCompleted = AddressOf Me.OnMODIFICAUHOTRESPOperationCompleted
            End If
            Me.InvokeAsync("MODIFICAUHOTRESP", New Object() {CPARAM, NUID}, Me.MODIFICAUHOTRESPOperationCompleted, userState)
        End Sub
        
        Private Sub OnMODIFICAUHOTRESPOperationCompleted(ByVal arg As Object)
            ' No subscriber means no notification for this operation.
            If (Not (Me.MODIFICAUHOTRESPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MODIFICAUHOTRESPCompleted(Me, New MODIFICAUHOTRESPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAUHOTRESP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAUHOTRESP(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' One String argument in and an Integer out, like ADAUGATIPUHR but for the
            ' ADAUGAUHOTRESP operation.
            Dim results() As Object = Me.Invoke("ADAUGAUHOTRESP", New Object() {CPARAM})
            ' Nothing in the reply becomes 0 after the cast.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ADAUGAUHOTRESPAsync(ByVal CPARAM As String)
            ' Forwards with userState set to Nothing.
            Me.ADAUGAUHOTRESPAsync(CPARAM, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ADAUGAUHOTRESPAsync(ByVal CPARAM As String, ByVal userState As Object)
            ' The delegate is cached after the first asynchronous call, so the lazy check costs
            ' only a comparison afterwards.
            If (Me.ADAUGAUHOTRESPOperationCompleted Is Nothing) Then
                Me.ADAUGAUHOTRESPOperationCompleted = AddressOf Me.OnADAUGAUHOTRESPOperationCompleted
            End If
            ' Queues the ADAUGAUHOTRESP request in the background; the Integer result arrives in
            ' the completion event's Results array.
            Me.InvokeAsync("ADAUGAUHOTRESP", New Object() {CPARAM}, Me.ADAUGAUHOTRESPOperationCompleted, userState)
        End Sub
        
        Private Sub OnADAUGAUHOTRESPOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGAUHOTRESPCompletedEvent) Is Nothing) Then
                ' The InvokeCompletedEventArgs cast succeeds only because InvokeAsync always
                ' passes that type to this callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ADAUGAUHOTRESPCompleted(Me, New ADAUGAUHOTRESPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GetUhr_Cod", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GetUhr_Cod(ByVal cUhr_Id As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Looks up an Integer from the String cUhr_Id; the whole lookup happens on the remote
            ' side in a single request.
            Dim results() As Object = Me.Invoke("GetUhr_Cod", New Object() {cUhr_Id})
            ' If the reply is Nothing, the cast yields 0. Callers cannot tell a missing result
            ' from an actual code of 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUhr_CodAsync(ByVal cUhr_Id As String)
            ' Forwards with a Nothing userState.
            Me.GetUhr_CodAsync(cUhr_Id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUhr_CodAsync(ByVal cUhr_Id As String, ByVal userState As Object)
            ' Creates the GetUhr_Cod callback only once and reuses it afterwards.
            If (Me.GetUhr_CodOperationCompleted Is Nothing) Then
                Me.GetUhr_CodOperationCompleted = AddressOf Me.OnGetUhr_CodOperationCompleted
            End If
            ' Non-blocking lookup; GetUhr_CodCompleted receives the result along with the original
            ' userState.
            Me.InvokeAsync("GetUhr_Cod", New Object() {cUhr_Id}, Me.GetUhr_CodOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUhr_CodOperationCompleted(ByVal arg As Object)
            ' Without a GetUhr_CodCompleted handler, the looked-up value is discarded.
            If (Not (Me.GetUhr_CodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUhr_CodCompleted(Me, New GetUhr_CodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEUHOTRES", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGEUHOTRES(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' STERGEUHOTRES differs from STERGEUHOTRESP only in the operation name sent. The
            ' argument list is the same lone Integer NUID.
            Dim results() As Object = Me.Invoke("STERGEUHOTRES", New Object() {NUID})
            ' Nothing unboxes to False here too.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub STERGEUHOTRESAsync(ByVal NUID As Integer)
            ' userState defaults to Nothing.
            Me.STERGEUHOTRESAsync(NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub STERGEUHOTRESAsync(ByVal NUID As Integer, ByVal userState As Object)
            ' Lazy caching of the STERGEUHOTRES callback, as for the other operations.
            If (Me.STERGEUHOTRESOperationCompleted Is Nothing) Then
                Me.STERGEUHOTRESOperationCompleted = AddressOf Me.OnSTERGEUHOTRESOperationCompleted
            End If
            ' Passing the wrong operation name here would send the request under a different SOAP
            ' action.
            Me.InvokeAsync("STERGEUHOTRES", New Object() {NUID}, Me.STERGEUHOTRESOperationCompleted, userState)
        End Sub
        
        Private Sub OnSTERGEUHOTRESOperationCompleted(ByVal arg As Object)
            ' A missing handler silently drops the completion.
            If (Not (Me.STERGEUHOTRESCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent STERGEUHOTRESCompleted(Me, New STERGEUHOTRESCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAUHOTRES", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICAUHOTRES(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Sends CPARAM and NUID, in that order, to MODIFICAUHOTRES and returns its Boolean
            ' reply.
            Dim results() As Object = Me.Invoke("MODIFICAUHOTRES", New Object() {CPARAM, NUID})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MODIFICAUHOTRESAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            ' Delegates with Nothing as the correlation state.
            Me.MODIFICAUHOTRESAsync(CPARAM, NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MODIFICAUHOTRESAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            ' Delegate field filled on first use only.
            If (Me.MODIFICAUHOTRESOperationCompleted Is Nothing) Then
                Me.MODIFICAUHOTRESOperationCompleted = AddressOf Me.OnMODIFICAUHOTRESOperationCompleted
            End If
            Me.InvokeAsync("MODIFICAUHOTRES", New Object() {CPARAM, NUID}, Me.MODIFICAUHOTRESOperationCompleted, userState)
        End Sub
        
        Private Sub OnMODIFICAUHOTRESOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICAUHOTRESCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MODIFICAUHOTRESCompleted(Me, New MODIFICAUHOTRESCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAUHOTRES", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAUHOTRES(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Blocking call that returns an Integer produced by ADAUGAUHOTRES for the given
            ' CPARAM.
            Dim results() As Object = Me.Invoke("ADAUGAUHOTRES", New Object() {CPARAM})
            ' A Nothing reply becomes 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ADAUGAUHOTRESAsync(ByVal CPARAM As String)
            ' Forwards with no userState.
            Me.ADAUGAUHOTRESAsync(CPARAM, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ADAUGAUHOTRESAsync(ByVal CPARAM As String, ByVal userState As Object)
            ' First asynchronous call creates the callback; later calls find it already set.
            If (Me.ADAUGAUHOTRESOperationCompleted Is Nothing) Then
                Me.ADAUGAUHOTRESOperationCompleted = AddressOf Me.OnADAUGAUHOTRESOperationCompleted
            End If
            ' Starts ADAUGAUHOTRES in the background and returns at once.
            Me.InvokeAsync("ADAUGAUHOTRES", New Object() {CPARAM}, Me.ADAUGAUHOTRESOperationCompleted, userState)
        End Sub
        
        Private Sub OnADAUGAUHOTRESOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGAUHOTRESCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ADAUGAUHOTRESCompleted(Me, New ADAUGAUHOTRESCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.WAKEUP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function WAKEUP() As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' New Object(-1) {} declares an array with upper bound -1, so it has zero elements.
            ' WAKEUP takes no parameters, and the request is sent with an empty body element
            ' rather than with Nothing.
            Dim results() As Object = Me.Invoke("WAKEUP", New Object(-1) {})
            ' The Boolean reply is the only data WAKEUP returns; Nothing casts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub WAKEUPAsync()
            ' WAKEUPAsync with no arguments simply supplies a Nothing userState.
            Me.WAKEUPAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WAKEUPAsync(ByVal userState As Object)
            ' Lazy one-time creation of the WAKEUP callback delegate.
            If (Me.WAKEUPOperationCompleted Is Nothing) Then
                Me.WAKEUPOperationCompleted = AddressOf Me.OnWAKEUPOperationCompleted
            End If
            ' Uses the same empty array as the synchronous call, since WAKEUP has no parameters to
            ' serialize.
            Me.InvokeAsync("WAKEUP", New Object(-1) {}, Me.WAKEUPOperationCompleted, userState)
        End Sub
        
        Private Sub OnWAKEUPOperationCompleted(ByVal arg As Object)
            ' No subscriber to WAKEUPCompleted means the reply is never seen.
            If (Not (Me.WAKEUPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent WAKEUPCompleted(Me, New WAKEUPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETSEQ_CURVAL", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETSEQ_CURVAL(ByVal Calias As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Sends the String Calias and returns the Integer that the remote GETSEQ_CURVAL
            ' operation reports for it.
            Dim results() As Object = Me.Invoke("GETSEQ_CURVAL", New Object() {Calias})
            ' If the reply is Nothing, the cast gives 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETSEQ_CURVALAsync(ByVal Calias As String)
            ' Forwards with Nothing as userState.
            Me.GETSEQ_CURVALAsync(Calias, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETSEQ_CURVALAsync(ByVal Calias As String, ByVal userState As Object)
            ' Builds the GETSEQ_CURVAL callback only on its first asynchronous use.
            If (Me.GETSEQ_CURVALOperationCompleted Is Nothing) Then
                Me.GETSEQ_CURVALOperationCompleted = AddressOf Me.OnGETSEQ_CURVALOperationCompleted
            End If
            ' The single-element array {Calias} matches the one String parameter of the
            ' synchronous method.
            Me.InvokeAsync("GETSEQ_CURVAL", New Object() {Calias}, Me.GETSEQ_CURVALOperationCompleted, userState)
        End Sub
        
        Private Sub OnGETSEQ_CURVALOperationCompleted(ByVal arg As Object)
            ' The result is delivered only if GETSEQ_CURVALCompleted has a handler.
            If (Not (Me.GETSEQ_CURVALCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GETSEQ_CURVALCompleted(Me, New GETSEQ_CURVALCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETRECEPT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETRECEPT(ByVal LMSTO_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' GETRECEPT is the only operation here that returns a String. It takes the Integer
            ' LMSTO_COD.
            Dim results() As Object = Me.Invoke("GETRECEPT", New Object() {LMSTO_COD})
            ' Casting Nothing to String leaves it Nothing. Unlike the Boolean and Integer
            ' operations, there is no default value, so callers should check for Nothing before
            ' using the result.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETRECEPTAsync(ByVal LMSTO_COD As Integer)
            ' Forwards with a Nothing userState.
            Me.GETRECEPTAsync(LMSTO_COD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETRECEPTAsync(ByVal LMSTO_COD As Integer, ByVal userState As Object)
            ' One-time lazy setup of the GETRECEPT callback field.
            If (Me.GETRECEPTOperationCompleted Is Nothing) Then
                Me.GETRECEPTOperationCompleted = AddressOf Me.OnGETRECEPTOperationCompleted
            End If
            ' Returns at once; the String result arrives later inside GETRECEPTCompletedEventArgs.
            Me.InvokeAsync("GETRECEPT", New Object() {LMSTO_COD}, Me.GETRECEPTOperationCompleted, userState)
        End Sub
        
        Private Sub OnGETRECEPTOperationCompleted(ByVal arg As Object)
            ' Completion is reported only when a GETRECEPTCompleted handler exists.
            If (Not (Me.GETRECEPTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GETRECEPTCompleted(Me, New GETRECEPTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.PROCESAT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function PROCESAT(ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal lch_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' All three parameters are Integers, so swapping LZONA_COD and LMASA_COD in the array
            ' still compiles. However, it would send each value under the other parameter's
            ' element, because the array maps to the parameters by position.
            Dim results() As Object = Me.Invoke("PROCESAT", New Object() {LZONA_COD, LMASA_COD, lch_cod})
            ' Nothing in the reply becomes False after the cast.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PROCESATAsync(ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal lch_cod As Integer)
            ' Forwards all three codes unchanged, plus a Nothing userState.
            Me.PROCESATAsync(LZONA_COD, LMASA_COD, lch_cod, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PROCESATAsync(ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal lch_cod As Integer, ByVal userState As Object)
            ' The PROCESAT callback is created on the first asynchronous call and cached.
            If (Me.PROCESATOperationCompleted Is Nothing) Then
                Me.PROCESATOperationCompleted = AddressOf Me.OnPROCESATOperationCompleted
            End If
            Me.InvokeAsync("PROCESAT", New Object() {LZONA_COD, LMASA_COD, lch_cod}, Me.PROCESATOperationCompleted, userState)
        End Sub
        
        Private Sub OnPROCESATOperationCompleted(ByVal arg As Object)
            ' If no PROCESATCompleted handler is attached, the outcome and any error are dropped.
            If (Not (Me.PROCESATCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged, so a
                ' handler can check Error before reading the Boolean result.
                RaiseEvent PROCESATCompleted(Me, New PROCESATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
