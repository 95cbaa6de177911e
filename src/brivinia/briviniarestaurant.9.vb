' Client proxy methods that call remote SOAP operations over HTTP, each offered as a blocking call
' and as an event-based asynchronous call. A blocking method passes the operation name and an
' ordered argument array to the inherited Invoke, then converts the first returned value. An
' asynchronous starter creates a per-operation completion callback on first use and hands it to
' InvokeAsync with the caller's state object. Later that callback raises the matching Completed
' event carrying the results, error, cancel flag and state. The STERGE, MODIFICA and ADAUGA calls
' share three signatures: integer to Boolean, string plus integer to Boolean, and string to
' Integer.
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
        ''' Starts ADAUGAVOUCHER without blocking. The userState object comes back in the event
        ''' args, and it is the key that CancelAsync uses to cancel this call, so concurrent calls
        ''' need distinct state objects.
        ''' </summary>
        Public Overloads Sub ADAUGAVOUCHERAsync(ByVal CPARAM As String, ByVal userState As Object)
            ' The callback is built on the first asynchronous ADAUGAVOUCHER call and reused
            ' afterwards, so each client instance holds one delegate per operation.
            If (Me.ADAUGAVOUCHEROperationCompleted Is Nothing) Then
                Me.ADAUGAVOUCHEROperationCompleted = AddressOf Me.OnADAUGAVOUCHEROperationCompleted
            End If
            ' The string is the only element of the argument array. InvokeAsync returns at once,
            ' and the reply is handled later by the stored callback.
            Me.InvokeAsync("ADAUGAVOUCHER", New Object() {CPARAM}, Me.ADAUGAVOUCHEROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the library's completion object for ADAUGAVOUCHER into the typed event. The
        ''' CType cast throws if arg is not an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnADAUGAVOUCHEROperationCompleted(ByVal arg As Object)
            ' ADAUGAVOUCHERCompletedEvent is the hidden delegate field that Visual Basic generates
            ' for the event. With no subscriber, the outcome, including any error, is dropped
            ' without notice.
            If (Not (Me.ADAUGAVOUCHERCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged, so a failed or cancelled
                ' call still raises the event instead of throwing. Handlers must look at Error and
                ' Cancelled to tell these cases from a finished call.
                RaiseEvent ADAUGAVOUCHERCompleted(Me, New ADAUGAVOUCHERCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RPC-style SOAP binding. The first string is sent as the SOAPAction value, both message
        ''' bodies use the given namespace, and the return value is read from an element named
        ''' Result, as the attribute on the return type states.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.CamereP_PutImage", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function CamereP_PutImage(ByVal lcamp_cod As Integer, ByVal lcimg As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Invoke finds this method's SOAP metadata through the name string, so the string must
            ' equal the method name. The array must follow the parameter order: integer first,
            ' then string. The call blocks until the reply arrives and throws on an error response
            ' or a transport failure.
            Dim results() As Object = Me.Invoke("CamereP_PutImage", New Object() {lcamp_cod, lcimg})
            ' The return value sits at index 0 of the reply array. Because failures surface as
            ' exceptions, a False here is a value the server returned, not a failed call.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts CamereP_PutImage with no state object, so the completion event reports Nothing as
        ''' UserState and the call cannot be told apart from other stateless calls.
        ''' </summary>
        Public Overloads Sub CamereP_PutImageAsync(ByVal lcamp_cod As Integer, ByVal lcimg As String)
            Me.CamereP_PutImageAsync(lcamp_cod, lcimg, Nothing)
        End Sub
        
        ''' <summary>
        ''' Makes sure the callback exists, then passes the operation name, the ordered arguments,
        ''' the callback and the state to InvokeAsync.
        ''' </summary>
        Public Overloads Sub CamereP_PutImageAsync(ByVal lcamp_cod As Integer, ByVal lcimg As String, ByVal userState As Object)
            If (Me.CamereP_PutImageOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so the completion raises its event on the same
                ' client that started the call.
                Me.CamereP_PutImageOperationCompleted = AddressOf Me.OnCamereP_PutImageOperationCompleted
            End If
            ' InvokeAsync reads the serialization metadata of the attributed blocking method with
            ' this name. Renaming CamereP_PutImage, or reordering its parameters differently from
            ' this array, affects both forms.
            Me.InvokeAsync("CamereP_PutImage", New Object() {lcamp_cod, lcimg}, Me.CamereP_PutImageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once the request ends, whether it succeeded, failed or was cancelled. It only
        ''' forwards the outcome and never inspects the result.
        ''' </summary>
        Private Sub OnCamereP_PutImageOperationCompleted(ByVal arg As Object)
            ' Checking the event's backing field first avoids building event args when no handler
            ' is attached.
            If (Not (Me.CamereP_PutImageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw reply array and is passed whole, so index 0 holds the same
                ' Boolean the blocking form would return.
                RaiseEvent CamereP_PutImageCompleted(Me, New CamereP_PutImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same binding and namespaces as the other operations; only the last segment of
        ''' the action differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGECAMEREP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGECAMEREP(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' NUID is boxed into the single-element Object array that Invoke requires.
            Dim results() As Object = Me.Invoke("STERGECAMEREP", New Object() {NUID})
            ' As with the other NUID-only calls, the reply's first value is converted to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Omitting the state object means this call cannot be targeted by CancelAsync with its own
        ''' key.
        ''' </summary>
        Public Overloads Sub STERGECAMEREPAsync(ByVal NUID As Integer)
            Me.STERGECAMEREPAsync(NUID, Nothing)
        End Sub
        
        Public Overloads Sub STERGECAMEREPAsync(ByVal NUID As Integer, ByVal userState As Object)
            ' Lazy setup keeps the callback field Nothing until STERGECAMEREP is first called
            ' asynchronously.
            If (Me.STERGECAMEREPOperationCompleted Is Nothing) Then
                Me.STERGECAMEREPOperationCompleted = AddressOf Me.OnSTERGECAMEREPOperationCompleted
            End If
            ' Uses the same name string and one-element array as the blocking STERGECAMEREP, so
            ' both forms send an identical request body.
            Me.InvokeAsync("STERGECAMEREP", New Object() {NUID}, Me.STERGECAMEREPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the generic completion into STERGECAMEREPCompleted.
        ''' </summary>
        Private Sub OnSTERGECAMEREPOperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGECAMEREPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with Me as sender, so a handler shared between several
                ' client instances can tell which one finished.
                RaiseEvent STERGECAMEREPCompleted(Me, New STERGECAMEREPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a string and an integer and gets back a Boolean read from the Result element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICACAMEREP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICACAMEREP(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' CPARAM comes first and NUID second, matching the declared parameters. Because the
            ' array is typed Object, swapping them would compile and only go wrong at run time.
            Dim results() As Object = Me.Invoke("MODIFICACAMEREP", New Object() {CPARAM, NUID})
            ' A reply value that cannot be converted makes CType throw rather than return a
            ' default.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with Nothing as state.
        ''' </summary>
        Public Overloads Sub MODIFICACAMEREPAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            Me.MODIFICACAMEREPAsync(CPARAM, NUID, Nothing)
        End Sub
        
        Public Overloads Sub MODIFICACAMEREPAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            ' The callback is shared by every asynchronous MODIFICACAMEREP call on this instance;
            ' the userState is what tells the calls apart in the event.
            If (Me.MODIFICACAMEREPOperationCompleted Is Nothing) Then
                Me.MODIFICACAMEREPOperationCompleted = AddressOf Me.OnMODIFICACAMEREPOperationCompleted
            End If
            Me.InvokeAsync("MODIFICACAMEREP", New Object() {CPARAM, NUID}, Me.MODIFICACAMEREPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after MODIFICACAMEREP finishes and raises its typed event only when a handler
        ''' exists.
        ''' </summary>
        Private Sub OnMODIFICACAMEREPOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICACAMEREPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object receives the whole results array along with the error, cancel
                ' flag and caller state.
                RaiseEvent MODIFICACAMEREPCompleted(Me, New MODIFICACAMEREPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the Boolean-returning calls, this one returns Integer from the Result element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGACAMEREP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGACAMEREP(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' The string alone is sent. Invoke blocks the calling thread until the reply or an
            ' exception.
            Dim results() As Object = Me.Invoke("ADAUGACAMEREP", New Object() {CPARAM})
            ' The first reply value is converted to Integer. For example, a boxed 42 in results(0)
            ' comes back as 42.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Starts ADAUGACAMEREP with no caller state attached.
        ''' </summary>
        Public Overloads Sub ADAUGACAMEREPAsync(ByVal CPARAM As String)
            Me.ADAUGACAMEREPAsync(CPARAM, Nothing)
        End Sub
        
        Public Overloads Sub ADAUGACAMEREPAsync(ByVal CPARAM As String, ByVal userState As Object)
            ' The same lazy, one-time callback setup is used for every operation in this class.
            If (Me.ADAUGACAMEREPOperationCompleted Is Nothing) Then
                Me.ADAUGACAMEREPOperationCompleted = AddressOf Me.OnADAUGACAMEREPOperationCompleted
            End If
            ' InvokeAsync returns before the server answers, so any value CPARAM was built from
            ' can change afterwards without affecting what has already been handed to the call.
            Me.InvokeAsync("ADAUGACAMEREP", New Object() {CPARAM}, Me.ADAUGACAMEREPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the protocol machinery with an InvokeCompletedEventArgs boxed as Object.
        ''' </summary>
        Private Sub OnADAUGACAMEREPOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGACAMEREPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the Integer result from index 0 of the forwarded results array.
                RaiseEvent ADAUGACAMEREPCompleted(Me, New ADAUGACAMEREPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Integer-in, Boolean-out operation sharing the binding namespaces of the others.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGETABELP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGETABELP(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' A one-element array carries NUID, and the call blocks until the reply arrives.
            Dim results() As Object = Me.Invoke("STERGETABELP", New Object() {NUID})
            ' The Boolean comes from the first element of the reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Parameterless-state shortcut to the overload below.
        ''' </summary>
        Public Overloads Sub STERGETABELPAsync(ByVal NUID As Integer)
            Me.STERGETABELPAsync(NUID, Nothing)
        End Sub
        
        Public Overloads Sub STERGETABELPAsync(ByVal NUID As Integer, ByVal userState As Object)
            ' The field holds the delegate between calls, so later calls skip the AddressOf step.
            If (Me.STERGETABELPOperationCompleted Is Nothing) Then
                Me.STERGETABELPOperationCompleted = AddressOf Me.OnSTERGETABELPOperationCompleted
            End If
            ' The operation name must match the blocking STERGETABELP for InvokeAsync to find its
            ' metadata.
            Me.InvokeAsync("STERGETABELP", New Object() {NUID}, Me.STERGETABELPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards STERGETABELP completion to subscribers, if any.
        ''' </summary>
        Private Sub OnSTERGETABELPOperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGETABELPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cancel flag is passed on, so a call cancelled through CancelAsync still
                ' reaches handlers with Cancelled set.
                RaiseEvent STERGETABELPCompleted(Me, New STERGETABELPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes CPARAM and NUID in that order and returns Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICATABELP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICATABELP(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            Dim results() As Object = Me.Invoke("MODIFICATABELP", New Object() {CPARAM, NUID})
            ' The reply's first value is converted to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' No-state overload that delegates with Nothing.
        ''' </summary>
        Public Overloads Sub MODIFICATABELPAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            Me.MODIFICATABELPAsync(CPARAM, NUID, Nothing)
        End Sub
        
        Public Overloads Sub MODIFICATABELPAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            ' First asynchronous use creates the delegate; afterwards the stored one is reused.
            If (Me.MODIFICATABELPOperationCompleted Is Nothing) Then
                Me.MODIFICATABELPOperationCompleted = AddressOf Me.OnMODIFICATABELPOperationCompleted
            End If
            ' CPARAM, then NUID, as in the blocking call.
            Me.InvokeAsync("MODIFICATABELP", New Object() {CPARAM, NUID}, Me.MODIFICATABELPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion object into MODIFICATABELPCompleted.
        ''' </summary>
        Private Sub OnMODIFICATABELPOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICATABELPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded rather than thrown, so exceptions from the asynchronous path
                ' appear only through the event args.
                RaiseEvent MODIFICATABELPCompleted(Me, New MODIFICATABELPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String-in, Integer-out operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGATABELP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGATABELP(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Sends CPARAM as the only argument and waits for the reply.
            Dim results() As Object = Me.Invoke("ADAUGATABELP", New Object() {CPARAM})
            ' An Integer is taken from the first reply element.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Shortcut overload with no caller state.
        ''' </summary>
        Public Overloads Sub ADAUGATABELPAsync(ByVal CPARAM As String)
            Me.ADAUGATABELPAsync(CPARAM, Nothing)
        End Sub
        
        Public Overloads Sub ADAUGATABELPAsync(ByVal CPARAM As String, ByVal userState As Object)
            ' Lazily stores the completion delegate for this operation.
            If (Me.ADAUGATABELPOperationCompleted Is Nothing) Then
                Me.ADAUGATABELPOperationCompleted = AddressOf Me.OnADAUGATABELPOperationCompleted
            End If
            ' The request body matches the blocking ADAUGATABELP because the name and argument
            ' array are the same.
            Me.InvokeAsync("ADAUGATABELP", New Object() {CPARAM}, Me.ADAUGATABELPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ADAUGATABELP.
        ''' </summary>
        Private Sub OnADAUGATABELPOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGATABELPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the raw results array and read the Integer at index 0.
                RaiseEvent ADAUGATABELPCompleted(Me, New ADAUGATABELPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Integer-in, Boolean-out call with the shared namespaces.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEMSTOCPRET", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGEMSTOCPRET(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' NUID is boxed into a one-element array.
            Dim results() As Object = Me.Invoke("STERGEMSTOCPRET", New Object() {NUID})
            ' The Boolean result sits at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Delegates with Nothing as state.
        ''' </summary>
        Public Overloads Sub STERGEMSTOCPRETAsync(ByVal NUID As Integer)
            Me.STERGEMSTOCPRETAsync(NUID, Nothing)
        End Sub
        
        Public Overloads Sub STERGEMSTOCPRETAsync(ByVal NUID As Integer, ByVal userState As Object)
            ' The delegate is created once and kept in the field.
            If (Me.STERGEMSTOCPRETOperationCompleted Is Nothing) Then
                Me.STERGEMSTOCPRETOperationCompleted = AddressOf Me.OnSTERGEMSTOCPRETOperationCompleted
            End If
            ' The same name and argument as the blocking form.
            Me.InvokeAsync("STERGEMSTOCPRET", New Object() {NUID}, Me.STERGEMSTOCPRETOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises STERGEMSTOCPRETCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnSTERGEMSTOCPRETOperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGEMSTOCPRETCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion values are forwarded unchanged.
                RaiseEvent STERGEMSTOCPRETCompleted(Me, New STERGEMSTOCPRETCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a string and an integer and returns Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAMSTOCPRET", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICAMSTOCPRET(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' CPARAM first, NUID second; the Object array gives no compile-time check of the
            ' order.
            Dim results() As Object = Me.Invoke("MODIFICAMSTOCPRET", New Object() {CPARAM, NUID})
            ' The first reply value is converted to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shortcut overload with no state.
        ''' </summary>
        Public Overloads Sub MODIFICAMSTOCPRETAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            Me.MODIFICAMSTOCPRETAsync(CPARAM, NUID, Nothing)
        End Sub
        
        Public Overloads Sub MODIFICAMSTOCPRETAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            ' One delegate per instance serves all asynchronous MODIFICAMSTOCPRET calls.
            If (Me.MODIFICAMSTOCPRETOperationCompleted Is Nothing) Then
                Me.MODIFICAMSTOCPRETOperationCompleted = AddressOf Me.OnMODIFICAMSTOCPRETOperationCompleted
            End If
            Me.InvokeAsync("MODIFICAMSTOCPRET", New Object() {CPARAM, NUID}, Me.MODIFICAMSTOCPRETOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards MODIFICAMSTOCPRET completion.
        ''' </summary>
        Private Sub OnMODIFICAMSTOCPRETOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICAMSTOCPRETCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is Me, which identifies the client that ran the call.
                RaiseEvent MODIFICAMSTOCPRETCompleted(Me, New MODIFICAMSTOCPRETCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String-in, Integer-out call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAMSTOCPRET", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAMSTOCPRET(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' A single string argument, sent as a blocking call.
            Dim results() As Object = Me.Invoke("ADAUGAMSTOCPRET", New Object() {CPARAM})
            ' The Integer is taken from results(0).
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' No-state shortcut.
        ''' </summary>
        Public Overloads Sub ADAUGAMSTOCPRETAsync(ByVal CPARAM As String)
            Me.ADAUGAMSTOCPRETAsync(CPARAM, Nothing)
        End Sub
        
        Public Overloads Sub ADAUGAMSTOCPRETAsync(ByVal CPARAM As String, ByVal userState As Object)
            ' Lazy delegate creation for this operation.
            If (Me.ADAUGAMSTOCPRETOperationCompleted Is Nothing) Then
                Me.ADAUGAMSTOCPRETOperationCompleted = AddressOf Me.OnADAUGAMSTOCPRETOperationCompleted
            End If
            ' The name string ties this call to the metadata of the blocking ADAUGAMSTOCPRET.
            Me.InvokeAsync("ADAUGAMSTOCPRET", New Object() {CPARAM}, Me.ADAUGAMSTOCPRETOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ADAUGAMSTOCPRET.
        ''' </summary>
        Private Sub OnADAUGAMSTOCPRETOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGAMSTOCPRETCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result is available at index 0 of the forwarded array.
                RaiseEvent ADAUGAMSTOCPRETCompleted(Me, New ADAUGAMSTOCPRETCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Integer-in, Boolean-out operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGECATUHR", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGECATUHR(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' NUID is sent alone.
            Dim results() As Object = Me.Invoke("STERGECATUHR", New Object() {NUID})
            ' The reply's first value is converted to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Delegates with Nothing as state.
        ''' </summary>
        Public Overloads Sub STERGECATUHRAsync(ByVal NUID As Integer)
            Me.STERGECATUHRAsync(NUID, Nothing)
        End Sub
        
        Public Overloads Sub STERGECATUHRAsync(ByVal NUID As Integer, ByVal userState As Object)
            ' The callback is stored once and reused.
            If (Me.STERGECATUHROperationCompleted Is Nothing) Then
                Me.STERGECATUHROperationCompleted = AddressOf Me.OnSTERGECATUHROperationCompleted
            End If
            ' Same request body as the blocking STERGECATUHR.
            Me.InvokeAsync("STERGECATUHR", New Object() {NUID}, Me.STERGECATUHROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises STERGECATUHRCompleted if it has subscribers.
        ''' </summary>
        Private Sub OnSTERGECATUHROperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGECATUHRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed straight through.
                RaiseEvent STERGECATUHRCompleted(Me, New STERGECATUHRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a string and an integer and returns Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICACATUHR", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICACATUHR(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' CPARAM first, then NUID, matching the signature.
            Dim results() As Object = Me.Invoke("MODIFICACATUHR", New Object() {CPARAM, NUID})
            ' The Boolean comes from results(0).
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shortcut overload without state.
        ''' </summary>
        Public Overloads Sub MODIFICACATUHRAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            Me.MODIFICACATUHRAsync(CPARAM, NUID, Nothing)
        End Sub
        
        Public Overloads Sub MODIFICACATUHRAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            ' Lazily creates the completion delegate.
            If (Me.MODIFICACATUHROperationCompleted Is Nothing) Then
                Me.MODIFICACATUHROperationCompleted = AddressOf Me.OnMODIFICACATUHROperationCompleted
            End If
            Me.InvokeAsync("MODIFICACATUHR", New Object() {CPARAM, NUID}, Me.MODIFICACATUHROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards MODIFICACATUHR completion to handlers.
        ''' </summary>
        Private Sub OnMODIFICACATUHROperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICACATUHRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry the whole results array.
                RaiseEvent MODIFICACATUHRCompleted(Me, New MODIFICACATUHRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String-in, Integer-out operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGACATUHR", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGACATUHR(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Sends CPARAM and blocks until the reply.
            Dim results() As Object = Me.Invoke("ADAUGACATUHR", New Object() {CPARAM})
            ' Converts the first reply value to Integer.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' No-state shortcut overload.
        ''' </summary>
        Public Overloads Sub ADAUGACATUHRAsync(ByVal CPARAM As String)
            Me.ADAUGACATUHRAsync(CPARAM, Nothing)
        End Sub
        
        Public Overloads Sub ADAUGACATUHRAsync(ByVal CPARAM As String, ByVal userState As Object)
            ' One delegate per instance for this operation.
            If (Me.ADAUGACATUHROperationCompleted Is Nothing) Then
                Me.ADAUGACATUHROperationCompleted = AddressOf Me.OnADAUGACATUHROperationCompleted
            End If
            ' Same name and argument array as the blocking form.
            Me.InvokeAsync("ADAUGACATUHR", New Object() {CPARAM}, Me.ADAUGACATUHROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ADAUGACATUHR.
        ''' </summary>
        Private Sub OnADAUGACATUHROperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGACATUHRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the Integer from index 0 of the results.
                RaiseEvent ADAUGACATUHRCompleted(Me, New ADAUGACATUHRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Integer-in, Boolean-out call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGETIPUHR", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGETIPUHR(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' NUID goes in a one-element array.
            Dim results() As Object = Me.Invoke("STERGETIPUHR", New Object() {NUID})
            ' The Boolean result is at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts STERGETIPUHR with Nothing as state.
        ''' </summary>
        Public Overloads Sub STERGETIPUHRAsync(ByVal NUID As Integer)
            Me.STERGETIPUHRAsync(NUID, Nothing)
        End Sub
        
        Public Overloads Sub STERGETIPUHRAsync(ByVal NUID As Integer, ByVal userState As Object)
            ' Stores OnSTERGETIPUHROperationCompleted in the field on first use.
            If (Me.STERGETIPUHROperationCompleted Is Nothing) Then
                Me.STERGETIPUHROperationCompleted = AddressOf Me.OnSTERGETIPUHROperationCompleted
            End If
            ' Uses the same name and argument as the blocking STERGETIPUHR, with completion routed
            ' through the stored callback.
            Me.InvokeAsync("STERGETIPUHR", New Object() {NUID}, Me.STERGETIPUHROperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
