' Provides a SOAP client proxy, built on SoapHttpClientProtocol, whose public methods each call
' one remote RPC operation in the briviniarestaurant message namespace. Operations come in three
' shapes that share one path. A blocking function calls Invoke and casts the first result element.
' One Async overload drops userState to Nothing, and the other lazily caches a callback delegate
' and hands the call to InvokeAsync. When an async call ends, the matching private
' On...OperationCompleted handler wraps the base InvokeCompletedEventArgs in a typed args object
' and raises the public event, but only if a handler is attached. The two AsyncCompletedEventArgs
' subclasses at the end keep the raw results array and expose its first element through Result,
' which rethrows any stored failure first.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace brivinia
    
    Partial Public Class briviniarestaurant
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for ADAUGAMSTOCATCATEGORIE calls; the base class invokes it through
        ''' a cached SendOrPostCallback, which is why the parameter is a plain Object holding an
        ''' InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnADAUGAMSTOCATCATEGORIEOperationCompleted(ByVal arg As Object)
            ' The ...CompletedEvent name is the hidden delegate field Visual Basic creates behind
            ' the event; when it is Nothing no handler is attached, so the cast and the args
            ' allocation are skipped entirely.
            If (Not (Me.ADAUGAMSTOCATCATEGORIECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as they are, so a failed
                ' or cancelled call still raises the event and the subscriber must check Error or
                ' Cancelled before using the outcome.
                RaiseEvent ADAUGAMSTOCATCATEGORIECompleted(Me, New ADAUGAMSTOCATCATEGORIECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAMSTOCAT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAMSTOCAT(ByVal nParentCod As Integer, ByVal nMsto_cod As Integer, ByVal nCart_cod As Integer, ByVal nhmst_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Invoke locates this proxy method by the name string, reads its SoapRpcMethod
            ' attribute and serializes the array by position, so the string must match the
            ' function name and the array order must match the parameter list.
            Dim results() As Object = Me.Invoke("ADAUGAMSTOCAT", New Object() {nParentCod, nMsto_cod, nCart_cod, nhmst_cod})
            ' The reply's return values come back as an Object array whose first slot holds the
            ' Result element; a SOAP fault has already surfaced as an exception from Invoke before
            ' this cast runs.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ADAUGAMSTOCATAsync(ByVal nParentCod As Integer, ByVal nMsto_cod As Integer, ByVal nCart_cod As Integer, ByVal nhmst_cod As Integer)
            ' With Nothing as userState the completion event reports a UserState of Nothing, so
            ' callers that need to tell overlapping calls apart should use the other overload.
            Me.ADAUGAMSTOCATAsync(nParentCod, nMsto_cod, nCart_cod, nhmst_cod, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ADAUGAMSTOCATAsync(ByVal nParentCod As Integer, ByVal nMsto_cod As Integer, ByVal nCart_cod As Integer, ByVal nhmst_cod As Integer, ByVal userState As Object)
            ' The delegate is created on first use and cached in the field, so later calls reuse
            ' one SendOrPostCallback instead of allocating a new one each time.
            If (Me.ADAUGAMSTOCATOperationCompleted Is Nothing) Then
                Me.ADAUGAMSTOCATOperationCompleted = AddressOf Me.OnADAUGAMSTOCATOperationCompleted
            End If
            ' InvokeAsync returns at once; when the reply, fault or cancellation arrives the base
            ' class posts the cached callback, and userState travels with it so events can be
            ' matched to the calls that caused them.
            Me.InvokeAsync("ADAUGAMSTOCAT", New Object() {nParentCod, nMsto_cod, nCart_cod, nhmst_cod}, Me.ADAUGAMSTOCATOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an ADAUGAMSTOCAT call finishes and turns the generic completion data into that
        ''' event's own args type.
        ''' </summary>
        Private Sub OnADAUGAMSTOCATOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGAMSTOCATCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result is not read here; it stays inside Results until a subscriber
                ' asks the typed args for it.
                RaiseEvent ADAUGAMSTOCATCompleted(Me, New ADAUGAMSTOCATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEHMSTOCAT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGEHMSTOCAT(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' STERGEHMSTOCAT sends one Integer and expects a Boolean Result.
            Dim results() As Object = Me.Invoke("STERGEHMSTOCAT", New Object() {NUID})
            ' If the first result slot were Nothing, CType would produce False instead of
            ' throwing, so a missing value looks the same as a negative answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub STERGEHMSTOCATAsync(ByVal NUID As Integer)
            ' Forwards with a Nothing userState; the shared path below does the actual work.
            Me.STERGEHMSTOCATAsync(NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub STERGEHMSTOCATAsync(ByVal NUID As Integer, ByVal userState As Object)
            ' Same lazy caching as the other operations: each operation keeps its own delegate
            ' field, so handlers never mix between operations.
            If (Me.STERGEHMSTOCATOperationCompleted Is Nothing) Then
                Me.STERGEHMSTOCATOperationCompleted = AddressOf Me.OnSTERGEHMSTOCATOperationCompleted
            End If
            ' The single NUID is boxed into a one-element array; the callback fires later on
            ' completion, not before this call returns.
            Me.InvokeAsync("STERGEHMSTOCAT", New Object() {NUID}, Me.STERGEHMSTOCATOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for STERGEHMSTOCAT; it does nothing when no handler is subscribed to
        ''' STERGEHMSTOCATCompleted.
        ''' </summary>
        Private Sub OnSTERGEHMSTOCATOperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGEHMSTOCATCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent STERGEHMSTOCATCompleted(Me, New STERGEHMSTOCATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAHMSTOCAT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICAHMSTOCAT(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' The String CPARAM goes first and NUID second; the array is typed Object, so the
            ' compiler cannot catch a swapped order, and it must be kept in step with the
            ' parameter list by hand.
            Dim results() As Object = Me.Invoke("MODIFICAHMSTOCAT", New Object() {CPARAM, NUID})
            ' Boolean Result, unboxed from the first element of the reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MODIFICAHMSTOCATAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            Me.MODIFICAHMSTOCATAsync(CPARAM, NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MODIFICAHMSTOCATAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            ' Builds the MODIFICAHMSTOCAT callback only once per proxy instance.
            If (Me.MODIFICAHMSTOCATOperationCompleted Is Nothing) Then
                Me.MODIFICAHMSTOCATOperationCompleted = AddressOf Me.OnMODIFICAHMSTOCATOperationCompleted
            End If
            ' CPARAM and NUID must appear here in the same order as in the blocking
            ' MODIFICAHMSTOCAT call above.
            Me.InvokeAsync("MODIFICAHMSTOCAT", New Object() {CPARAM, NUID}, Me.MODIFICAHMSTOCATOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises MODIFICAHMSTOCATCompleted with the raw completion data when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnMODIFICAHMSTOCATOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICAHMSTOCATCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MODIFICAHMSTOCATCompleted(Me, New MODIFICAHMSTOCATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAHMSTOCAT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAHMSTOCAT(ByVal CPARAM As String, ByVal lhmst_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' ADAUGAHMSTOCAT sends a String and an Integer and returns an Integer Result.
            Dim results() As Object = Me.Invoke("ADAUGAHMSTOCAT", New Object() {CPARAM, lhmst_cod})
            ' A Nothing first slot would convert to 0, which a caller cannot tell apart from a
            ' real 0 result.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ADAUGAHMSTOCATAsync(ByVal CPARAM As String, ByVal lhmst_cod As Integer)
            Me.ADAUGAHMSTOCATAsync(CPARAM, lhmst_cod, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ADAUGAHMSTOCATAsync(ByVal CPARAM As String, ByVal lhmst_cod As Integer, ByVal userState As Object)
            ' Lazy creation of the ADAUGAHMSTOCAT callback, reused by every later async call on
            ' this instance.
            If (Me.ADAUGAHMSTOCATOperationCompleted Is Nothing) Then
                Me.ADAUGAHMSTOCATOperationCompleted = AddressOf Me.OnADAUGAHMSTOCATOperationCompleted
            End If
            Me.InvokeAsync("ADAUGAHMSTOCAT", New Object() {CPARAM, lhmst_cod}, Me.ADAUGAHMSTOCATOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ADAUGAHMSTOCAT, posted by the base class after the reply or
        ''' failure.
        ''' </summary>
        Private Sub OnADAUGAHMSTOCATOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGAHMSTOCATCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ADAUGAHMSTOCATCompleted(Me, New ADAUGAHMSTOCATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ResetLogin", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ResetLogin(ByVal lch_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' ResetLogin takes one Integer and answers with a Boolean Result.
            Dim results() As Object = Me.Invoke("ResetLogin", New Object() {lch_cod})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ResetLoginAsync(ByVal lch_cod As Integer)
            Me.ResetLoginAsync(lch_cod, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ResetLoginAsync(ByVal lch_cod As Integer, ByVal userState As Object)
            ' Caches the ResetLogin callback on first async use.
            If (Me.ResetLoginOperationCompleted Is Nothing) Then
                Me.ResetLoginOperationCompleted = AddressOf Me.OnResetLoginOperationCompleted
            End If
            Me.InvokeAsync("ResetLogin", New Object() {lch_cod}, Me.ResetLoginOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ResetLoginCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnResetLoginOperationCompleted(ByVal arg As Object)
            If (Not (Me.ResetLoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResetLoginCompleted(Me, New ResetLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETCHELNERASXML", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETCHELNERASXML() As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' New Object(-1) {} is a zero-length array (upper bound -1), which is how an operation
            ' with no parameters is passed to Invoke.
            Dim results() As Object = Me.Invoke("GETCHELNERASXML", New Object(-1) {})
            ' The String Result is returned as it is; if the reply slot is Nothing, CType leaves
            ' it Nothing, so callers should check before using it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETCHELNERASXMLAsync()
            Me.GETCHELNERASXMLAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETCHELNERASXMLAsync(ByVal userState As Object)
            If (Me.GETCHELNERASXMLOperationCompleted Is Nothing) Then
                Me.GETCHELNERASXMLOperationCompleted = AddressOf Me.OnGETCHELNERASXMLOperationCompleted
            End If
            ' Same empty argument array as the blocking call, so both paths send an identical
            ' request.
            Me.InvokeAsync("GETCHELNERASXML", New Object(-1) {}, Me.GETCHELNERASXMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GETCHELNERASXML; the String it carries stays in Results for the
        ''' subscriber.
        ''' </summary>
        Private Sub OnGETCHELNERASXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETCHELNERASXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GETCHELNERASXMLCompleted(Me, New GETCHELNERASXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGECHELNER", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGECHELNER(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' STERGECHELNER: one Integer in, Boolean Result out.
            Dim results() As Object = Me.Invoke("STERGECHELNER", New Object() {NUID})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub STERGECHELNERAsync(ByVal NUID As Integer)
            Me.STERGECHELNERAsync(NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub STERGECHELNERAsync(ByVal NUID As Integer, ByVal userState As Object)
            If (Me.STERGECHELNEROperationCompleted Is Nothing) Then
                Me.STERGECHELNEROperationCompleted = AddressOf Me.OnSTERGECHELNEROperationCompleted
            End If
            ' NUID is the only argument; userState is not sent to the server and is used only to
            ' tag the completion event.
            Me.InvokeAsync("STERGECHELNER", New Object() {NUID}, Me.STERGECHELNEROperationCompleted, userState)
        End Sub
        
        Private Sub OnSTERGECHELNEROperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGECHELNERCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent STERGECHELNERCompleted(Me, New STERGECHELNERCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.LOG_OUT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function LOG_OUT(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' LOG_OUT returns an Integer Result taken from the first reply slot.
            Dim results() As Object = Me.Invoke("LOG_OUT", New Object() {NUID})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LOG_OUTAsync(ByVal NUID As Integer)
            Me.LOG_OUTAsync(NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LOG_OUTAsync(ByVal NUID As Integer, ByVal userState As Object)
            If (Me.LOG_OUTOperationCompleted Is Nothing) Then
                Me.LOG_OUTOperationCompleted = AddressOf Me.OnLOG_OUTOperationCompleted
            End If
            Me.InvokeAsync("LOG_OUT", New Object() {NUID}, Me.LOG_OUTOperationCompleted, userState)
        End Sub
        
        Private Sub OnLOG_OUTOperationCompleted(ByVal arg As Object)
            If (Not (Me.LOG_OUTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LOG_OUTCompleted(Me, New LOG_OUTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.LOG_IN", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function LOG_IN(ByVal NUID As Integer, ByVal file As Boolean) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' LOG_IN sends NUID and the Boolean file flag, in that order, and returns an Integer
            ' Result.
            Dim results() As Object = Me.Invoke("LOG_IN", New Object() {NUID, file})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LOG_INAsync(ByVal NUID As Integer, ByVal file As Boolean)
            Me.LOG_INAsync(NUID, file, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LOG_INAsync(ByVal NUID As Integer, ByVal file As Boolean, ByVal userState As Object)
            If (Me.LOG_INOperationCompleted Is Nothing) Then
                Me.LOG_INOperationCompleted = AddressOf Me.OnLOG_INOperationCompleted
            End If
            ' The async path boxes the same two values in the same order as the blocking LOG_IN
            ' call.
            Me.InvokeAsync("LOG_IN", New Object() {NUID, file}, Me.LOG_INOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for LOG_IN, raising LOG_INCompleted when subscribed.
        ''' </summary>
        Private Sub OnLOG_INOperationCompleted(ByVal arg As Object)
            If (Not (Me.LOG_INCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LOG_INCompleted(Me, New LOG_INCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICACHELNER", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICACHELNER(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' MODIFICACHELNER sends CPARAM then NUID and expects a Boolean Result.
            Dim results() As Object = Me.Invoke("MODIFICACHELNER", New Object() {CPARAM, NUID})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MODIFICACHELNERAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            Me.MODIFICACHELNERAsync(CPARAM, NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MODIFICACHELNERAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            If (Me.MODIFICACHELNEROperationCompleted Is Nothing) Then
                Me.MODIFICACHELNEROperationCompleted = AddressOf Me.OnMODIFICACHELNEROperationCompleted
            End If
            ' Argument order here has to match the blocking MODIFICACHELNER call, or the two paths
            ' would send different messages.
            Me.InvokeAsync("MODIFICACHELNER", New Object() {CPARAM, NUID}, Me.MODIFICACHELNEROperationCompleted, userState)
        End Sub
        
        Private Sub OnMODIFICACHELNEROperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICACHELNERCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MODIFICACHELNERCompleted(Me, New MODIFICACHELNERCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGACHELNER", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGACHELNER(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' ADAUGACHELNER sends one String and returns an Integer Result.
            Dim results() As Object = Me.Invoke("ADAUGACHELNER", New Object() {CPARAM})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ADAUGACHELNERAsync(ByVal CPARAM As String)
            Me.ADAUGACHELNERAsync(CPARAM, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ADAUGACHELNERAsync(ByVal CPARAM As String, ByVal userState As Object)
            If (Me.ADAUGACHELNEROperationCompleted Is Nothing) Then
                Me.ADAUGACHELNEROperationCompleted = AddressOf Me.OnADAUGACHELNEROperationCompleted
            End If
            ' The single CPARAM argument is wrapped in a one-element array for InvokeAsync.
            Me.InvokeAsync("ADAUGACHELNER", New Object() {CPARAM}, Me.ADAUGACHELNEROperationCompleted, userState)
        End Sub
        
        Private Sub OnADAUGACHELNEROperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGACHELNERCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ADAUGACHELNERCompleted(Me, New ADAUGACHELNERCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.VERSIUNE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function VERSIUNE() As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' VERSIUNE takes no parameters and returns a String Result.
            Dim results() As Object = Me.Invoke("VERSIUNE", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VERSIUNEAsync()
            Me.VERSIUNEAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VERSIUNEAsync(ByVal userState As Object)
            If (Me.VERSIUNEOperationCompleted Is Nothing) Then
                Me.VERSIUNEOperationCompleted = AddressOf Me.OnVERSIUNEOperationCompleted
            End If
            ' Empty argument array, matching the blocking VERSIUNE call.
            Me.InvokeAsync("VERSIUNE", New Object(-1) {}, Me.VERSIUNEOperationCompleted, userState)
        End Sub
        
        Private Sub OnVERSIUNEOperationCompleted(ByVal arg As Object)
            If (Not (Me.VERSIUNECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VERSIUNECompleted(Me, New VERSIUNECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.CONFIGURERESTAURANT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function CONFIGURERESTAURANT(ByVal LCREGPATH As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' CONFIGURERESTAURANT sends LCREGPATH as its only argument and returns a Boolean
            ' Result.
            Dim results() As Object = Me.Invoke("CONFIGURERESTAURANT", New Object() {LCREGPATH})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CONFIGURERESTAURANTAsync(ByVal LCREGPATH As String)
            Me.CONFIGURERESTAURANTAsync(LCREGPATH, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CONFIGURERESTAURANTAsync(ByVal LCREGPATH As String, ByVal userState As Object)
            If (Me.CONFIGURERESTAURANTOperationCompleted Is Nothing) Then
                Me.CONFIGURERESTAURANTOperationCompleted = AddressOf Me.OnCONFIGURERESTAURANTOperationCompleted
            End If
            ' CONFIGURERESTAURANT async call; its completion comes back through
            ' OnCONFIGURERESTAURANTOperationCompleted.
            Me.InvokeAsync("CONFIGURERESTAURANT", New Object() {LCREGPATH}, Me.CONFIGURERESTAURANTOperationCompleted, userState)
        End Sub
        
        Private Sub OnCONFIGURERESTAURANTOperationCompleted(ByVal arg As Object)
            If (Not (Me.CONFIGURERESTAURANTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CONFIGURERESTAURANTCompleted(Me, New CONFIGURERESTAURANTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows hides the base CancelAsync but forwards to it unchanged; the call started
            ' with the same userState object is cancelled, and its completion event then arrives
            ' with Cancelled set.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing url returns False before any Uri is built.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException on a relative or malformed string, so
            ' only absolute urls get past this line; a url with no explicit port takes the
            ' scheme's default port.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' AndAlso short-circuits, so the host is compared only when the port is already 1024
            ' or more; the comparison is on the host text, so loopback IP addresses do not match.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ISMODULWEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw return values from the SOAP reply; only index 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build one; the base constructor keeps the
        ''' error, the cancel flag and userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference as passed, with no length check, so Result assumes at
            ' least one element.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' RaiseExceptionIfNecessary throws InvalidOperationException if the call was
                ' cancelled and a TargetInvocationException wrapping Error if it failed, so the
                ' cast below runs only after success.
                Me.RaiseExceptionIfNecessary
                ' Boolean taken from the first reply element; a Nothing slot would convert to
                ' False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TESTWEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values for the TESTWEB completion; as above, only the first slot is
        ''' used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as ISMODULWEBCompletedEventArgs, differing only in the type Result
        ''' returns.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading Result on a failed or cancelled call throws here rather than returning a
                ' default.
                Me.RaiseExceptionIfNecessary
                ' String taken from the first reply element; a Nothing slot stays Nothing after
                ' the cast.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
