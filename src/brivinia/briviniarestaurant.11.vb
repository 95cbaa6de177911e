' Exposes a SOAP web service as typed client methods: each remote operation has a blocking call
' that sends its arguments through the base protocol's Invoke and converts the first returned
' element, and most also have an event-based asynchronous pair. The short asynchronous overload
' forwards Nothing as userState. The full overload lazily caches a completion delegate in a field
' and hands it to InvokeAsync. That delegate's handler wraps the base InvokeCompletedEventArgs in
' an operation-specific argument object and raises the matching Completed event, so callers must
' subscribe before starting a call to see its outcome.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace brivinia
    
    Partial Public Class briviniarestaurant
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETCOMANDAMASAGRUPATA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETCOMANDAMASAGRUPATA(ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal lch_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Invoke finds this method through the name string to read its SOAP attributes, so the
            ' string must match the method name exactly. The argument array must follow the
            ' declared parameter order. The call blocks until the reply arrives and throws on a
            ' SOAP fault or transport failure instead of returning.
            Dim results() As Object = Me.Invoke("GETCOMANDAMASAGRUPATA", New Object() {LZONA_COD, LMASA_COD, lch_cod})
            ' results(0) is the single return part, named Result by the return attribute; a
            ' missing value converts to Nothing here, so callers should expect a Nothing string as
            ' well as an empty one.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETCOMANDAMASAGRUPATAAsync(ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal lch_cod As Integer)
            ' Passing Nothing as userState means completions of overlapping calls started through
            ' this overload cannot be told apart in the Completed handler.
            Me.GETCOMANDAMASAGRUPATAAsync(LZONA_COD, LMASA_COD, lch_cod, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETCOMANDAMASAGRUPATAAsync(ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal lch_cod As Integer, ByVal userState As Object)
            ' The delegate is built only on first use and kept in the field, so later asynchronous
            ' calls of this operation reuse the same callback instance.
            If (Me.GETCOMANDAMASAGRUPATAOperationCompleted Is Nothing) Then
                Me.GETCOMANDAMASAGRUPATAOperationCompleted = AddressOf Me.OnGETCOMANDAMASAGRUPATAOperationCompleted
            End If
            ' InvokeAsync returns at once; the reply, error or cancellation reaches the cached
            ' callback later, on the synchronization context current when this call was made, such
            ' as a form's UI thread.
            Me.InvokeAsync("GETCOMANDAMASAGRUPATA", New Object() {LZONA_COD, LMASA_COD, lch_cod}, Me.GETCOMANDAMASAGRUPATAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for this operation; arg arrives as the base class's
        ''' InvokeCompletedEventArgs, which the cast below relies on.
        ''' </summary>
        Private Sub OnGETCOMANDAMASAGRUPATAOperationCompleted(ByVal arg As Object)
            ' GETCOMANDAMASAGRUPATACompletedEvent is the hidden backing field Visual Basic creates
            ' for the event; it is Nothing when no handler is attached, and the check then avoids
            ' building arguments no one reads, so an unobserved result is simply dropped.
            If (Not (Me.GETCOMANDAMASAGRUPATACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged, so a failed or
                ' cancelled call still raises the event and handlers must check Error and
                ' Cancelled before using the result.
                RaiseEvent GETCOMANDAMASAGRUPATACompleted(Me, New GETCOMANDAMASAGRUPATACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.TRIMITECOMANDA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function TRIMITECOMANDA(ByVal nCh_cod As Integer, ByVal NZONA_COD As Integer, ByVal NMASA_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Values go out as nCh_cod, NZONA_COD, NMASA_COD, a different order from
            ' GETCOMANDAMASAGRUPATA's LZONA_COD, LMASA_COD, lch_cod; all three are Integer, so
            ' swapped values at a call site compile and are sent without complaint.
            Dim results() As Object = Me.Invoke("TRIMITECOMANDA", New Object() {nCh_cod, NZONA_COD, NMASA_COD})
            ' Under Visual Basic conversion rules CType of Nothing to Boolean yields False, so an
            ' empty result reads the same as an explicit False from the service.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TRIMITECOMANDAAsync(ByVal nCh_cod As Integer, ByVal NZONA_COD As Integer, ByVal NMASA_COD As Integer)
            ' Forwards with userState Nothing; the call is still tracked, but the handler cannot
            ' tell which of several pending TRIMITECOMANDA calls finished.
            Me.TRIMITECOMANDAAsync(nCh_cod, NZONA_COD, NMASA_COD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TRIMITECOMANDAAsync(ByVal nCh_cod As Integer, ByVal NZONA_COD As Integer, ByVal NMASA_COD As Integer, ByVal userState As Object)
            ' Lazy assignment as in the other operations; the field keeps one delegate for every
            ' asynchronous TRIMITECOMANDA call on this instance.
            If (Me.TRIMITECOMANDAOperationCompleted Is Nothing) Then
                Me.TRIMITECOMANDAOperationCompleted = AddressOf Me.OnTRIMITECOMANDAOperationCompleted
            End If
            ' The object array repeats the synchronous order nCh_cod, NZONA_COD, NMASA_COD;
            ' keeping both arrays identical matters because the message is built positionally.
            Me.InvokeAsync("TRIMITECOMANDA", New Object() {nCh_cod, NZONA_COD, NMASA_COD}, Me.TRIMITECOMANDAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous TRIMITECOMANDA call, whether it succeeded, failed or
        ''' was cancelled.
        ''' </summary>
        Private Sub OnTRIMITECOMANDAOperationCompleted(ByVal arg As Object)
            ' Skips raising when TRIMITECOMANDACompleted has no subscribers, so the outcome,
            ' including any error, is then discarded.
            If (Not (Me.TRIMITECOMANDACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result stays inside Results; the event argument object carries it
                ' together with the error and cancellation flags.
                RaiseEvent TRIMITECOMANDACompleted(Me, New TRIMITECOMANDACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.TRIMITECOMANDAPC", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function TRIMITECOMANDAPC(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' One Integer goes out; the returned array still holds only the Result part at index
            ' 0.
            Dim results() As Object = Me.Invoke("TRIMITECOMANDAPC", New Object() {NUID})
            ' Same Boolean conversion as TRIMITECOMANDA: an absent result becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TRIMITECOMANDAPCAsync(ByVal NUID As Integer)
            ' Convenience overload that starts the call with no state object attached.
            Me.TRIMITECOMANDAPCAsync(NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TRIMITECOMANDAPCAsync(ByVal NUID As Integer, ByVal userState As Object)
            ' The cached delegate is shared by all TRIMITECOMANDAPCAsync calls, so it must stay
            ' bound to OnTRIMITECOMANDAPCOperationCompleted and not to a per-call handler.
            If (Me.TRIMITECOMANDAPCOperationCompleted Is Nothing) Then
                Me.TRIMITECOMANDAPCOperationCompleted = AddressOf Me.OnTRIMITECOMANDAPCOperationCompleted
            End If
            ' userState travels with the request and returns in the event arguments, and can also
            ' be passed to the base class's CancelAsync to cancel this particular call.
            Me.InvokeAsync("TRIMITECOMANDAPC", New Object() {NUID}, Me.TRIMITECOMANDAPCOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for TRIMITECOMANDAPC, mirroring the other operations step for step.
        ''' </summary>
        Private Sub OnTRIMITECOMANDAPCOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event arguments are built and the result is lost.
            If (Not (Me.TRIMITECOMANDAPCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base arguments so handlers see an argument type specific to
                ' TRIMITECOMANDAPC.
                RaiseEvent TRIMITECOMANDAPCCompleted(Me, New TRIMITECOMANDAPCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.TRIMITECOMENZINEPROCES" & _
            "ATE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function TRIMITECOMENZINEPROCESATE(ByVal CPARAM As String, ByVal CAACOMENZIXML As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Both values are strings sent as ordinary text content, so any markup in
            ' CAACOMENZIXML is escaped inside the SOAP body rather than embedded as elements;
            ' Nothing values are passed through to the serializer as given.
            Dim results() As Object = Me.Invoke("TRIMITECOMENZINEPROCESATE", New Object() {CPARAM, CAACOMENZIXML})
            ' The reply is taken as a String; a missing Result part yields Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TRIMITECOMENZINEPROCESATEAsync(ByVal CPARAM As String, ByVal CAACOMENZIXML As String)
            ' Starts TRIMITECOMENZINEPROCESATE without a state object; the same two strings are
            ' forwarded unchanged.
            Me.TRIMITECOMENZINEPROCESATEAsync(CPARAM, CAACOMENZIXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TRIMITECOMENZINEPROCESATEAsync(ByVal CPARAM As String, ByVal CAACOMENZIXML As String, ByVal userState As Object)
            ' Created once and reused, like every other completion delegate in this class.
            If (Me.TRIMITECOMENZINEPROCESATEOperationCompleted Is Nothing) Then
                Me.TRIMITECOMENZINEPROCESATEOperationCompleted = AddressOf Me.OnTRIMITECOMENZINEPROCESATEOperationCompleted
            End If
            ' Argument order CPARAM then CAACOMENZIXML must match the synchronous call, since both
            ' are String and a swap would not be caught at compile time.
            Me.InvokeAsync("TRIMITECOMENZINEPROCESATE", New Object() {CPARAM, CAACOMENZIXML}, Me.TRIMITECOMENZINEPROCESATEOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished TRIMITECOMENZINEPROCESATE call from the base class.
        ''' </summary>
        Private Sub OnTRIMITECOMENZINEPROCESATEOperationCompleted(ByVal arg As Object)
            ' Event backing field check; Nothing means no handler and no event.
            If (Not (Me.TRIMITECOMENZINEPROCESATECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded rather than thrown, so a fault in the asynchronous path never
                ' reaches the caller as an exception.
                RaiseEvent TRIMITECOMENZINEPROCESATECompleted(Me, New TRIMITECOMENZINEPROCESATECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.CLEARMONITOR", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function CLEARMONITOR() As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' New Object(-1) {} declares an array whose upper bound is -1, that is zero elements,
            ' matching an operation that takes no parameters.
            Dim results() As Object = Me.Invoke("CLEARMONITOR", New Object(-1) {})
            ' Boolean result; Nothing converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CLEARMONITORAsync()
            ' Parameterless start of CLEARMONITOR with no state attached.
            Me.CLEARMONITORAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CLEARMONITORAsync(ByVal userState As Object)
            ' Lazy, once-only creation of the CLEARMONITOR completion delegate.
            If (Me.CLEARMONITOROperationCompleted Is Nothing) Then
                Me.CLEARMONITOROperationCompleted = AddressOf Me.OnCLEARMONITOROperationCompleted
            End If
            ' The same zero-length argument array as the blocking call; adding elements here
            ' without changing the remote operation would change the request message.
            Me.InvokeAsync("CLEARMONITOR", New Object(-1) {}, Me.CLEARMONITOROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of CLEARMONITORAsync.
        ''' </summary>
        Private Sub OnCLEARMONITOROperationCompleted(ByVal arg As Object)
            ' Raised only when CLEARMONITORCompleted has subscribers.
            If (Not (Me.CLEARMONITORCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancellation flag and state through to the handlers.
                RaiseEvent CLEARMONITORCompleted(Me, New CLEARMONITORCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.getMonitorasXml", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function getMonitorasXml() As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' No arguments go out; the whole reply comes back as one String in results(0).
            Dim results() As Object = Me.Invoke("getMonitorasXml", New Object(-1) {})
            ' A missing Result part gives Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMonitorasXmlAsync()
            ' Starts getMonitorasXml with no state object.
            Me.getMonitorasXmlAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMonitorasXmlAsync(ByVal userState As Object)
            ' The delegate field is filled on first use only.
            If (Me.getMonitorasXmlOperationCompleted Is Nothing) Then
                Me.getMonitorasXmlOperationCompleted = AddressOf Me.OngetMonitorasXmlOperationCompleted
            End If
            ' Sends the zero-element argument array asynchronously; the string comes back later
            ' through getMonitorasXmlCompleted.
            Me.InvokeAsync("getMonitorasXml", New Object(-1) {}, Me.getMonitorasXmlOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getMonitorasXml.
        ''' </summary>
        Private Sub OngetMonitorasXmlOperationCompleted(ByVal arg As Object)
            ' Without subscribers the returned string is dropped.
            If (Not (Me.getMonitorasXmlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds getMonitorasXmlCompletedEventArgs from the base arguments and raises the
                ' event.
                RaiseEvent getMonitorasXmlCompleted(Me, New getMonitorasXmlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETMONITORDECOMANDA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETMONITORDECOMANDA(ByVal NLP_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' NLP_COD is the only argument and is sent as an Integer.
            Dim results() As Object = Me.Invoke("GETMONITORDECOMANDA", New Object() {NLP_COD})
            ' The result is cast to String; Nothing passes through unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETMONITORDECOMANDAAsync(ByVal NLP_COD As Integer)
            ' Forwards to the full overload with userState Nothing.
            Me.GETMONITORDECOMANDAAsync(NLP_COD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETMONITORDECOMANDAAsync(ByVal NLP_COD As Integer, ByVal userState As Object)
            ' Created once per instance and then reused.
            If (Me.GETMONITORDECOMANDAOperationCompleted Is Nothing) Then
                Me.GETMONITORDECOMANDAOperationCompleted = AddressOf Me.OnGETMONITORDECOMANDAOperationCompleted
            End If
            ' Same single-element array as the blocking call.
            Me.InvokeAsync("GETMONITORDECOMANDA", New Object() {NLP_COD}, Me.GETMONITORDECOMANDAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GETMONITORDECOMANDA.
        ''' </summary>
        Private Sub OnGETMONITORDECOMANDAOperationCompleted(ByVal arg As Object)
            ' Checks the backing field of GETMONITORDECOMANDACompleted before doing any work.
            If (Not (Me.GETMONITORDECOMANDACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the base results unchanged inside
                ' GETMONITORDECOMANDACompletedEventArgs.
                RaiseEvent GETMONITORDECOMANDACompleted(Me, New GETMONITORDECOMANDACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETCOMANDAMASA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETCOMANDAMASA(ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal lch_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Same parameter order as GETCOMANDAMASAGRUPATA: LZONA_COD, LMASA_COD, lch_cod.
            Dim results() As Object = Me.Invoke("GETCOMANDAMASA", New Object() {LZONA_COD, LMASA_COD, lch_cod})
            ' String result; Nothing when the reply has no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETCOMANDAMASAAsync(ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal lch_cod As Integer)
            ' Starts GETCOMANDAMASA without a state object.
            Me.GETCOMANDAMASAAsync(LZONA_COD, LMASA_COD, lch_cod, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETCOMANDAMASAAsync(ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal lch_cod As Integer, ByVal userState As Object)
            ' Lazy delegate creation, shared by all GETCOMANDAMASAAsync calls.
            If (Me.GETCOMANDAMASAOperationCompleted Is Nothing) Then
                Me.GETCOMANDAMASAOperationCompleted = AddressOf Me.OnGETCOMANDAMASAOperationCompleted
            End If
            ' The argument order must stay identical to the synchronous GETCOMANDAMASA array.
            Me.InvokeAsync("GETCOMANDAMASA", New Object() {LZONA_COD, LMASA_COD, lch_cod}, Me.GETCOMANDAMASAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GETCOMANDAMASA.
        ''' </summary>
        Private Sub OnGETCOMANDAMASAOperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing is subscribed.
            If (Not (Me.GETCOMANDAMASACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base arguments in GETCOMANDAMASACompletedEventArgs.
                RaiseEvent GETCOMANDAMASACompleted(Me, New GETCOMANDAMASACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.PUTCOMANDA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function PUTCOMANDA(ByVal lch_cod As Integer, ByVal LMASA_COD As Integer, ByVal LZONA_COD As Integer, ByVal LNR_PERS As Integer, ByVal LMSTOCAT_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' The five Integers go out as lch_cod, LMASA_COD, LZONA_COD, LNR_PERS, LMSTOCAT_COD,
            ' which begins differently from GETCOMANDAMASA; for example PUTCOMANDA(7, 3, 2, 4, 1)
            ' sends lch_cod 7, LMASA_COD 3 and LZONA_COD 2.
            Dim results() As Object = Me.Invoke("PUTCOMANDA", New Object() {lch_cod, LMASA_COD, LZONA_COD, LNR_PERS, LMSTOCAT_COD})
            ' Integer result; under Visual Basic conversion a Nothing value becomes 0, so 0 cannot
            ' be told apart from an empty reply.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PUTCOMANDAAsync(ByVal lch_cod As Integer, ByVal LMASA_COD As Integer, ByVal LZONA_COD As Integer, ByVal LNR_PERS As Integer, ByVal LMSTOCAT_COD As Integer)
            ' Forwards the five values and Nothing as userState.
            Me.PUTCOMANDAAsync(lch_cod, LMASA_COD, LZONA_COD, LNR_PERS, LMSTOCAT_COD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PUTCOMANDAAsync(ByVal lch_cod As Integer, ByVal LMASA_COD As Integer, ByVal LZONA_COD As Integer, ByVal LNR_PERS As Integer, ByVal LMSTOCAT_COD As Integer, ByVal userState As Object)
            ' Delegate cached on first asynchronous PUTCOMANDA call.
            If (Me.PUTCOMANDAOperationCompleted Is Nothing) Then
                Me.PUTCOMANDAOperationCompleted = AddressOf Me.OnPUTCOMANDAOperationCompleted
            End If
            ' Must list the five values in the same order as the blocking call.
            Me.InvokeAsync("PUTCOMANDA", New Object() {lch_cod, LMASA_COD, LZONA_COD, LNR_PERS, LMSTOCAT_COD}, Me.PUTCOMANDAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for PUTCOMANDA.
        ''' </summary>
        Private Sub OnPUTCOMANDAOperationCompleted(ByVal arg As Object)
            ' No subscribers means the returned Integer is discarded.
            If (Not (Me.PUTCOMANDACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation and state in PUTCOMANDACompletedEventArgs.
                RaiseEvent PUTCOMANDACompleted(Me, New PUTCOMANDACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETRESTAURANTCONFIG", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETRESTAURANTCONFIG(ByVal NUHR_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Sends NUHR_COD as the single argument.
            Dim results() As Object = Me.Invoke("GETRESTAURANTCONFIG", New Object() {NUHR_COD})
            ' String result, Nothing if absent.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETRESTAURANTCONFIGAsync(ByVal NUHR_COD As Integer)
            ' Starts GETRESTAURANTCONFIG with no state.
            Me.GETRESTAURANTCONFIGAsync(NUHR_COD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETRESTAURANTCONFIGAsync(ByVal NUHR_COD As Integer, ByVal userState As Object)
            ' Created once, reused afterwards.
            If (Me.GETRESTAURANTCONFIGOperationCompleted Is Nothing) Then
                Me.GETRESTAURANTCONFIGOperationCompleted = AddressOf Me.OnGETRESTAURANTCONFIGOperationCompleted
            End If
            ' Single-element array as in the synchronous form.
            Me.InvokeAsync("GETRESTAURANTCONFIG", New Object() {NUHR_COD}, Me.GETRESTAURANTCONFIGOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GETRESTAURANTCONFIG.
        ''' </summary>
        Private Sub OnGETRESTAURANTCONFIGOperationCompleted(ByVal arg As Object)
            ' Checks for attached handlers first.
            If (Not (Me.GETRESTAURANTCONFIGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GETRESTAURANTCONFIGCompleted with the forwarded base arguments.
                RaiseEvent GETRESTAURANTCONFIGCompleted(Me, New GETRESTAURANTCONFIGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.SETRESTAURANTCONFIG", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function SETRESTAURANTCONFIG(ByVal CPARAM As String, ByVal NUHR_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Order is the String CPARAM first, then the Integer NUHR_COD; with Option Strict Off,
            ' swapped values at a call site may still compile through implicit conversion.
            Dim results() As Object = Me.Invoke("SETRESTAURANTCONFIG", New Object() {CPARAM, NUHR_COD})
            ' Boolean result; Nothing becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SETRESTAURANTCONFIGAsync(ByVal CPARAM As String, ByVal NUHR_COD As Integer)
            ' Forwards both values with userState Nothing.
            Me.SETRESTAURANTCONFIGAsync(CPARAM, NUHR_COD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SETRESTAURANTCONFIGAsync(ByVal CPARAM As String, ByVal NUHR_COD As Integer, ByVal userState As Object)
            ' Lazy delegate creation for SETRESTAURANTCONFIG.
            If (Me.SETRESTAURANTCONFIGOperationCompleted Is Nothing) Then
                Me.SETRESTAURANTCONFIGOperationCompleted = AddressOf Me.OnSETRESTAURANTCONFIGOperationCompleted
            End If
            ' Argument array order matches the blocking call.
            Me.InvokeAsync("SETRESTAURANTCONFIG", New Object() {CPARAM, NUHR_COD}, Me.SETRESTAURANTCONFIGOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SETRESTAURANTCONFIG.
        ''' </summary>
        Private Sub OnSETRESTAURANTCONFIGOperationCompleted(ByVal arg As Object)
            ' No subscribers, no event.
            If (Not (Me.SETRESTAURANTCONFIGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results and status through unchanged.
                RaiseEvent SETRESTAURANTCONFIGCompleted(Me, New SETRESTAURANTCONFIGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GetNr_evidVinzd", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GetNr_evidVinzd(ByVal NGESTCOD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Sends NGESTCOD and reads back one String.
            Dim results() As Object = Me.Invoke("GetNr_evidVinzd", New Object() {NGESTCOD})
            ' Nothing passes through when the reply has no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetNr_evidVinzdAsync(ByVal NGESTCOD As Integer)
            ' Starts GetNr_evidVinzd with no state object.
            Me.GetNr_evidVinzdAsync(NGESTCOD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetNr_evidVinzdAsync(ByVal NGESTCOD As Integer, ByVal userState As Object)
            ' Delegate created once per instance.
            If (Me.GetNr_evidVinzdOperationCompleted Is Nothing) Then
                Me.GetNr_evidVinzdOperationCompleted = AddressOf Me.OnGetNr_evidVinzdOperationCompleted
            End If
            ' Same single Integer argument as the synchronous form.
            Me.InvokeAsync("GetNr_evidVinzd", New Object() {NGESTCOD}, Me.GetNr_evidVinzdOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetNr_evidVinzd.
        ''' </summary>
        Private Sub OnGetNr_evidVinzdOperationCompleted(ByVal arg As Object)
            ' Checks for handlers on GetNr_evidVinzdCompleted.
            If (Not (Me.GetNr_evidVinzdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps and raises with the base results, error, cancellation flag and state.
                RaiseEvent GetNr_evidVinzdCompleted(Me, New GetNr_evidVinzdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.VINZDINCASARE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function VINZDINCASARE(ByVal nVinz_Cod As Integer, ByVal nCh_seria As String, ByVal nCh_numar As Integer, ByVal nNr_chit As Integer, ByVal cSumalit As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' The second and fifth values, nCh_seria and cSumalit, are Strings despite their
            ' prefixes, and the rest are Integer. With Option Strict Off, an Integer passed for
            ' nCh_seria compiles and is sent as its text.
            Dim results() As Object = Me.Invoke("VINZDINCASARE", New Object() {nVinz_Cod, nCh_seria, nCh_numar, nNr_chit, cSumalit})
            ' Boolean result; a missing value reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VINZDINCASAREAsync(ByVal nVinz_Cod As Integer, ByVal nCh_seria As String, ByVal nCh_numar As Integer, ByVal nNr_chit As Integer, ByVal cSumalit As String)
            ' Forwards all five values with userState Nothing.
            Me.VINZDINCASAREAsync(nVinz_Cod, nCh_seria, nCh_numar, nNr_chit, cSumalit, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VINZDINCASAREAsync(ByVal nVinz_Cod As Integer, ByVal nCh_seria As String, ByVal nCh_numar As Integer, ByVal nNr_chit As Integer, ByVal cSumalit As String, ByVal userState As Object)
            ' Lazy delegate creation for VINZDINCASARE.
            If (Me.VINZDINCASAREOperationCompleted Is Nothing) Then
                Me.VINZDINCASAREOperationCompleted = AddressOf Me.OnVINZDINCASAREOperationCompleted
            End If
            ' The five-element array must keep the mixed String and Integer order of the blocking
            ' call.
            Me.InvokeAsync("VINZDINCASARE", New Object() {nVinz_Cod, nCh_seria, nCh_numar, nNr_chit, cSumalit}, Me.VINZDINCASAREOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for VINZDINCASARE.
        ''' </summary>
        Private Sub OnVINZDINCASAREOperationCompleted(ByVal arg As Object)
            ' Skips when no handler is attached.
            If (Not (Me.VINZDINCASARECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises VINZDINCASARECompleted with the forwarded base arguments.
                RaiseEvent VINZDINCASARECompleted(Me, New VINZDINCASARECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEIVDIV", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGEIVDIV(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Blocking call with one Integer argument, the same shape as TRIMITECOMANDAPC; it
            ' throws on a fault like the other synchronous methods.
            Dim results() As Object = Me.Invoke("STERGEIVDIV", New Object() {NUID})
            ' Boolean result; Nothing converts to False.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
