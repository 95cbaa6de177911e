' Wraps a set of remote SOAP operations as methods on a client proxy derived from
' SoapHttpClientProtocol, where each operation appears as a blocking method, as event-based
' asynchronous overloads, or as both. A blocking method passes its arguments, in order, as an
' object array to Invoke. Invoke sends an RPC-style request and returns the decoded response
' parts, and only the first part, the "Result" element, is converted and returned. An asynchronous
' overload creates its completion delegate on first use and hands it to InvokeAsync with an
' optional userState. When the reply arrives, the matching On...Completed handler repackages the
' outcome into typed event arguments and raises that operation's Completed event. The cached
' delegate fields and the Completed events are state shared by all calls on one proxy instance, so
' an operation's name string, delegate field, handler and event must stay consistent with each
' other.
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
        Public Overloads Sub IMPRIMANTABONFISCAL_Async(ByVal NNR_EVID As Integer, ByVal LLOCAL As Boolean)
            ' Forwards with a Nothing userState, so a handler of IMPRIMANTABONFISCAL_Completed
            ' gets Nothing in UserState and cannot use it to tell overlapping calls apart.
            Me.IMPRIMANTABONFISCAL_Async(NNR_EVID, LLOCAL, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IMPRIMANTABONFISCAL_Async(ByVal NNR_EVID As Integer, ByVal LLOCAL As Boolean, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous call and cached in this
            ' field, so later calls reuse the same instance instead of creating a new delegate
            ' each time.
            If (Me.IMPRIMANTABONFISCAL_OperationCompleted Is Nothing) Then
                Me.IMPRIMANTABONFISCAL_OperationCompleted = AddressOf Me.OnIMPRIMANTABONFISCAL_OperationCompleted
            End If
            ' The name "IMPRIMANTABONFISCAL_", with its trailing underscore, is a different string
            ' from the "IMPRIMANTABONFISCAL" that the overloads further down use. The base class
            ' resolves this name to one of the proxy's web methods to get its SOAP metadata, so it
            ' must match that method's name exactly, and {NNR_EVID, LLOCAL} must follow that
            ' method's parameter order.
            Me.InvokeAsync("IMPRIMANTABONFISCAL_", New Object() {NNR_EVID, LLOCAL}, Me.IMPRIMANTABONFISCAL_OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the call started above finishes, with arg holding the raw
        ''' outcome. Under the event-based pattern the base class raises this through the
        ''' synchronization context captured when InvokeAsync was called, so a caller on a UI thread
        ''' receives it on that thread.
        ''' </summary>
        Private Sub OnIMPRIMANTABONFISCAL_OperationCompleted(ByVal arg As Object)
            ' IMPRIMANTABONFISCAL_CompletedEvent is the hidden backing field that Visual Basic
            ' creates for the event. It is Nothing while no handler is attached, and in that case
            ' the result, including any error, is dropped without notice.
            If (Not (Me.IMPRIMANTABONFISCAL_CompletedEvent) Is Nothing) Then
                ' The cast is needed because the delegate signature carries only Object; the base
                ' class supplies an InvokeCompletedEventArgs here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments
                ' unchanged. A failed call therefore reaches the subscriber through Error instead
                ' of being thrown.
                RaiseEvent IMPRIMANTABONFISCAL_Completed(Me, New IMPRIMANTABONFISCAL_CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.IMPRIMANTABONFISC"& _ 
            "AL", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function IMPRIMANTABONFISCAL(ByVal NNP_COD As Integer, ByVal LLOCAL As Boolean) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Blocks the calling thread for the whole HTTP round trip. A SOAP fault returned by
            ' the service is thrown as a SoapException, and transport failures propagate as
            ' exceptions too. Values are sent in array order: NNP_COD first, then LLOCAL.
            Dim results() As Object = Me.Invoke("IMPRIMANTABONFISCAL", New Object() {NNP_COD, LLOCAL})
            ' Element 0 of the decoded reply holds the "Result" part. CType passes a Nothing
            ' result through as Nothing because the return type is String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IMPRIMANTABONFISCALAsync(ByVal NNP_COD As Integer, ByVal LLOCAL As Boolean)
            ' Same forwarding as the other one-line overloads: userState is Nothing, so the
            ' completion event cannot tell overlapping calls apart.
            Me.IMPRIMANTABONFISCALAsync(NNP_COD, LLOCAL, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IMPRIMANTABONFISCALAsync(ByVal NNP_COD As Integer, ByVal LLOCAL As Boolean, ByVal userState As Object)
            ' Has its own cached delegate field, separate from the one IMPRIMANTABONFISCAL_Async
            ' uses, so completions of the two operations never go to each other's handler.
            If (Me.IMPRIMANTABONFISCALOperationCompleted Is Nothing) Then
                Me.IMPRIMANTABONFISCALOperationCompleted = AddressOf Me.OnIMPRIMANTABONFISCALOperationCompleted
            End If
            ' Posts to "IMPRIMANTABONFISCAL" without the underscore, which is the same operation
            ' the blocking method above calls. The reply is reported through
            ' IMPRIMANTABONFISCALCompleted, not IMPRIMANTABONFISCAL_Completed.
            Me.InvokeAsync("IMPRIMANTABONFISCAL", New Object() {NNP_COD, LLOCAL}, Me.IMPRIMANTABONFISCALOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Follows the same unpack-and-raise steps as the other completion handlers, but for the
        ''' operation without the underscore.
        ''' </summary>
        Private Sub OnIMPRIMANTABONFISCALOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the outcome of IMPRIMANTABONFISCALAsync is discarded here.
            If (Not (Me.IMPRIMANTABONFISCALCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Event arguments are built only when someone is listening, so nothing is
                ' allocated for unobserved calls.
                RaiseEvent IMPRIMANTABONFISCALCompleted(Me, New IMPRIMANTABONFISCALCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETNR_EVIDNOTADEPL"& _ 
            "ATA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETNR_EVIDNOTADEPLATA() As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' New Object(-1) {} has an upper bound of -1 and so holds zero elements, which makes
            ' the request carry no parameters.
            Dim results() As Object = Me.Invoke("GETNR_EVIDNOTADEPLATA", New Object(-1) {})
            ' The string is returned exactly as the service sent it. The proxy does not parse or
            ' validate it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETNR_EVIDNOTADEPLATAAsync()
            ' Delegates with Nothing as userState.
            Me.GETNR_EVIDNOTADEPLATAAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETNR_EVIDNOTADEPLATAAsync(ByVal userState As Object)
            ' Cached on the first call and reused by every later GETNR_EVIDNOTADEPLATAAsync call
            ' on this proxy.
            If (Me.GETNR_EVIDNOTADEPLATAOperationCompleted Is Nothing) Then
                Me.GETNR_EVIDNOTADEPLATAOperationCompleted = AddressOf Me.OnGETNR_EVIDNOTADEPLATAOperationCompleted
            End If
            ' For example, calling GETNR_EVIDNOTADEPLATAAsync("a") and then
            ' GETNR_EVIDNOTADEPLATAAsync("b") raises two GETNR_EVIDNOTADEPLATACompleted events,
            ' whose UserState values are "a" and "b" in whatever order the replies arrive. This is
            ' how a caller matches each result to its request.
            Me.InvokeAsync("GETNR_EVIDNOTADEPLATA", New Object(-1) {}, Me.GETNR_EVIDNOTADEPLATAOperationCompleted, userState)
        End Sub
        
        Private Sub OnGETNR_EVIDNOTADEPLATAOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the returned string is lost.
            If (Not (Me.GETNR_EVIDNOTADEPLATACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the raw object array; the typed arguments class gives access to
                ' the string result.
                RaiseEvent GETNR_EVIDNOTADEPLATACompleted(Me, New GETNR_EVIDNOTADEPLATACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETNPPEPERIOADA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETNPPEPERIOADA(ByVal LMASA_COD As Integer, ByVal LZONA_COD As Integer, ByVal DDATE As Date) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' LMASA_COD, LZONA_COD and DDATE are sent in that order. DDATE is serialized as an XML
            ' dateTime, whose written form depends on the value's Kind.
            Dim results() As Object = Me.Invoke("GETNPPEPERIOADA", New Object() {LMASA_COD, LZONA_COD, DDATE})
            ' Only the first returned part is read, and it is treated as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETNPPEPERIOADAAsync(ByVal LMASA_COD As Integer, ByVal LZONA_COD As Integer, ByVal DDATE As Date)
            ' Supplies Nothing for userState and otherwise passes the three values unchanged.
            Me.GETNPPEPERIOADAAsync(LMASA_COD, LZONA_COD, DDATE, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETNPPEPERIOADAAsync(ByVal LMASA_COD As Integer, ByVal LZONA_COD As Integer, ByVal DDATE As Date, ByVal userState As Object)
            ' The delegate is cached in its own field, so this operation's completions cannot
            ' reach another operation's event.
            If (Me.GETNPPEPERIOADAOperationCompleted Is Nothing) Then
                Me.GETNPPEPERIOADAOperationCompleted = AddressOf Me.OnGETNPPEPERIOADAOperationCompleted
            End If
            ' The argument order here must match the blocking GETNPPEPERIOADA above. Swapping the
            ' two Integer codes would still compile, but the service would receive them in each
            ' other's place.
            Me.InvokeAsync("GETNPPEPERIOADA", New Object() {LMASA_COD, LZONA_COD, DDATE}, Me.GETNPPEPERIOADAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion data into GETNPPEPERIOADACompletedEventArgs for
        ''' subscribers.
        ''' </summary>
        Private Sub OnGETNPPEPERIOADAOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event arguments are built and the outcome is dropped.
            If (Not (Me.GETNPPEPERIOADACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GETNPPEPERIOADACompleted(Me, New GETNPPEPERIOADACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETNOTADEPLATAASHT"& _ 
            "ML", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETNOTADEPLATAASHTML(ByVal NNPCOD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Sends a single Integer, NNPCOD, and waits for the string reply.
            Dim results() As Object = Me.Invoke("GETNOTADEPLATAASHTML", New Object() {NNPCOD})
            ' Hands back the service's string as is; a Nothing result stays Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETNOTADEPLATAASHTMLAsync(ByVal NNPCOD As Integer)
            ' Forwards NNPCOD with a Nothing userState.
            Me.GETNOTADEPLATAASHTMLAsync(NNPCOD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETNOTADEPLATAASHTMLAsync(ByVal NNPCOD As Integer, ByVal userState As Object)
            ' Initialized once, then shared by all later asynchronous calls of this operation on
            ' the same proxy.
            If (Me.GETNOTADEPLATAASHTMLOperationCompleted Is Nothing) Then
                Me.GETNOTADEPLATAASHTMLOperationCompleted = AddressOf Me.OnGETNOTADEPLATAASHTMLOperationCompleted
            End If
            ' Returns immediately. The string result arrives later through
            ' GETNOTADEPLATAASHTMLCompleted.
            Me.InvokeAsync("GETNOTADEPLATAASHTML", New Object() {NNPCOD}, Me.GETNOTADEPLATAASHTMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGETNOTADEPLATAASHTMLOperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed, any error from the call also goes unreported.
            If (Not (Me.GETNOTADEPLATAASHTMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GETNOTADEPLATAASHTMLCompleted(Me, New GETNOTADEPLATAASHTMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GENERARENPPREVIEW", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GENERARENPPREVIEW(ByVal CLISTACOME_COD As String, ByVal LCRCLIE_COD As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Both arguments are strings and may be Nothing. The proxy forwards them as given, in
            ' the order CLISTACOME_COD then LCRCLIE_COD, without checking them.
            Dim results() As Object = Me.Invoke("GENERARENPPREVIEW", New Object() {CLISTACOME_COD, LCRCLIE_COD})
            ' Returns the first response part as a String, with no further processing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GENERARENPPREVIEWAsync(ByVal CLISTACOME_COD As String, ByVal LCRCLIE_COD As String)
            ' Passes Nothing for userState.
            Me.GENERARENPPREVIEWAsync(CLISTACOME_COD, LCRCLIE_COD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GENERARENPPREVIEWAsync(ByVal CLISTACOME_COD As String, ByVal LCRCLIE_COD As String, ByVal userState As Object)
            ' Lazily builds and caches this operation's completion delegate.
            If (Me.GENERARENPPREVIEWOperationCompleted Is Nothing) Then
                Me.GENERARENPPREVIEWOperationCompleted = AddressOf Me.OnGENERARENPPREVIEWOperationCompleted
            End If
            ' Uses the same argument order as the blocking GENERARENPPREVIEW, so both paths send
            ' the same request body.
            Me.InvokeAsync("GENERARENPPREVIEW", New Object() {CLISTACOME_COD, LCRCLIE_COD}, Me.GENERARENPPREVIEWOperationCompleted, userState)
        End Sub
        
        Private Sub OnGENERARENPPREVIEWOperationCompleted(ByVal arg As Object)
            ' The result is discarded when no subscriber is attached.
            If (Not (Me.GENERARENPPREVIEWCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GENERARENPPREVIEWCompleted(Me, New GENERARENPPREVIEWCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GENERARENP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GENERARENP(ByVal CPARAM As String, ByVal APLOGPRET As Boolean) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' CPARAM is sent first, then APLOGPRET.
            Dim results() As Object = Me.Invoke("GENERARENP", New Object() {CPARAM, APLOGPRET})
            ' Unlike the string-returning calls, this converts to Integer. Under Option Strict
            ' Off, a Nothing result becomes 0 and a value that cannot be converted throws
            ' InvalidCastException.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GENERARENPAsync(ByVal CPARAM As String, ByVal APLOGPRET As Boolean)
            ' Delegates with a Nothing userState.
            Me.GENERARENPAsync(CPARAM, APLOGPRET, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GENERARENPAsync(ByVal CPARAM As String, ByVal APLOGPRET As Boolean, ByVal userState As Object)
            ' The delegate is cached after the first call.
            If (Me.GENERARENPOperationCompleted Is Nothing) Then
                Me.GENERARENPOperationCompleted = AddressOf Me.OnGENERARENPOperationCompleted
            End If
            ' The Integer result reaches subscribers through GENERARENPCompletedEventArgs.
            Me.InvokeAsync("GENERARENP", New Object() {CPARAM, APLOGPRET}, Me.GENERARENPOperationCompleted, userState)
        End Sub
        
        Private Sub OnGENERARENPOperationCompleted(ByVal arg As Object)
            ' No handler means the outcome, including a fault in Error, is dropped.
            If (Not (Me.GENERARENPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GENERARENPCompleted(Me, New GENERARENPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GENERARENPCREDIT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GENERARENPCREDIT(ByVal CPARAM As String, ByVal LCARD_ID As String, ByVal APLOGPRET As Boolean, ByVal BSETCREDIT As Boolean) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Four values are sent in this fixed order: CPARAM, LCARD_ID, APLOGPRET, BSETCREDIT.
            ' Swapping the two Booleans in the array would still compile, but each flag would go
            ' to the other's parameter.
            Dim results() As Object = Me.Invoke("GENERARENPCREDIT", New Object() {CPARAM, LCARD_ID, APLOGPRET, BSETCREDIT})
            ' A Nothing result converts to 0, so 0 cannot be told apart from a missing value here.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GENERARENPCREDITAsync(ByVal CPARAM As String, ByVal LCARD_ID As String, ByVal APLOGPRET As Boolean, ByVal BSETCREDIT As Boolean)
            ' Forwards all four arguments plus a Nothing userState.
            Me.GENERARENPCREDITAsync(CPARAM, LCARD_ID, APLOGPRET, BSETCREDIT, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GENERARENPCREDITAsync(ByVal CPARAM As String, ByVal LCARD_ID As String, ByVal APLOGPRET As Boolean, ByVal BSETCREDIT As Boolean, ByVal userState As Object)
            ' The delegate field is specific to this operation and is created once.
            If (Me.GENERARENPCREDITOperationCompleted Is Nothing) Then
                Me.GENERARENPCREDITOperationCompleted = AddressOf Me.OnGENERARENPCREDITOperationCompleted
            End If
            ' Must keep the same order as the blocking call above, because the two Boolean flags
            ' can be exchanged without a compile error.
            Me.InvokeAsync("GENERARENPCREDIT", New Object() {CPARAM, LCARD_ID, APLOGPRET, BSETCREDIT}, Me.GENERARENPCREDITOperationCompleted, userState)
        End Sub
        
        Private Sub OnGENERARENPCREDITOperationCompleted(ByVal arg As Object)
            ' Unobserved completions are discarded.
            If (Not (Me.GENERARENPCREDITCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GENERARENPCREDITCompleted(Me, New GENERARENPCREDITCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GENERARENOTADEPLATA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GENERARENOTADEPLATA(ByVal CPARAM As String, ByVal APLOGPRET As Boolean) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Takes the same argument types as GENERARENP but is a separate operation that returns
            ' a String instead of an Integer.
            Dim results() As Object = Me.Invoke("GENERARENOTADEPLATA", New Object() {CPARAM, APLOGPRET})
            ' Returns the raw string result.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GENERARENOTADEPLATAAsync(ByVal CPARAM As String, ByVal APLOGPRET As Boolean)
            ' Passes Nothing for userState.
            Me.GENERARENOTADEPLATAAsync(CPARAM, APLOGPRET, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GENERARENOTADEPLATAAsync(ByVal CPARAM As String, ByVal APLOGPRET As Boolean, ByVal userState As Object)
            ' Built and cached on the first asynchronous call.
            If (Me.GENERARENOTADEPLATAOperationCompleted Is Nothing) Then
                Me.GENERARENOTADEPLATAOperationCompleted = AddressOf Me.OnGENERARENOTADEPLATAOperationCompleted
            End If
            ' The string result is delivered later through GENERARENOTADEPLATACompleted.
            Me.InvokeAsync("GENERARENOTADEPLATA", New Object() {CPARAM, APLOGPRET}, Me.GENERARENOTADEPLATAOperationCompleted, userState)
        End Sub
        
        Private Sub OnGENERARENOTADEPLATAOperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed, nothing is raised.
            If (Not (Me.GENERARENOTADEPLATACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GENERARENOTADEPLATACompleted(Me, New GENERARENOTADEPLATACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEANOTADEPLATA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGEANOTADEPLATA(ByVal CUID As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Sends the String CUID and waits for a Boolean reply.
            Dim results() As Object = Me.Invoke("STERGEANOTADEPLATA", New Object() {CUID})
            ' Converts the reply to Boolean. A Nothing result becomes False, so a missing value
            ' looks the same as a False answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub STERGEANOTADEPLATAAsync(ByVal CUID As String)
            ' Forwards with a Nothing userState.
            Me.STERGEANOTADEPLATAAsync(CUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub STERGEANOTADEPLATAAsync(ByVal CUID As String, ByVal userState As Object)
            ' Creates this operation's completion delegate once and reuses it.
            If (Me.STERGEANOTADEPLATAOperationCompleted Is Nothing) Then
                Me.STERGEANOTADEPLATAOperationCompleted = AddressOf Me.OnSTERGEANOTADEPLATAOperationCompleted
            End If
            ' Note the "A" after "STERGE": this operation takes a String and is separate from
            ' STERGENOTADEPLATA, which takes an Integer.
            Me.InvokeAsync("STERGEANOTADEPLATA", New Object() {CUID}, Me.STERGEANOTADEPLATAOperationCompleted, userState)
        End Sub
        
        Private Sub OnSTERGEANOTADEPLATAOperationCompleted(ByVal arg As Object)
            ' The Boolean outcome is dropped when no handler is attached.
            If (Not (Me.STERGEANOTADEPLATACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent STERGEANOTADEPLATACompleted(Me, New STERGEANOTADEPLATACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGENOTADEPLATA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGENOTADEPLATA(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' NUID is an Integer here, unlike the String CUID of STERGEANOTADEPLATA. Each
            ' operation has its own SOAP action.
            Dim results() As Object = Me.Invoke("STERGENOTADEPLATA", New Object() {NUID})
            ' As with the other Boolean calls, a Nothing result becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub STERGENOTADEPLATAAsync(ByVal NUID As Integer)
            ' Supplies Nothing for userState.
            Me.STERGENOTADEPLATAAsync(NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub STERGENOTADEPLATAAsync(ByVal NUID As Integer, ByVal userState As Object)
            ' Cached per proxy instance after the first call.
            If (Me.STERGENOTADEPLATAOperationCompleted Is Nothing) Then
                Me.STERGENOTADEPLATAOperationCompleted = AddressOf Me.OnSTERGENOTADEPLATAOperationCompleted
            End If
            ' The result comes back through STERGENOTADEPLATACompleted.
            Me.InvokeAsync("STERGENOTADEPLATA", New Object() {NUID}, Me.STERGENOTADEPLATAOperationCompleted, userState)
        End Sub
        
        Private Sub OnSTERGENOTADEPLATAOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event is raised.
            If (Not (Me.STERGENOTADEPLATACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent STERGENOTADEPLATACompleted(Me, New STERGENOTADEPLATACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAANOTADEPLAT"& _ 
            "A", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICAANOTADEPLATA(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Sends CPARAM then NUID. This operation is separate from MODIFICANOTADEPLATA, even
            ' though the two signatures are identical.
            Dim results() As Object = Me.Invoke("MODIFICAANOTADEPLATA", New Object() {CPARAM, NUID})
            ' Converts the reply to Boolean; a Nothing result gives False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MODIFICAANOTADEPLATAAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            ' Forwards both values plus a Nothing userState.
            Me.MODIFICAANOTADEPLATAAsync(CPARAM, NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MODIFICAANOTADEPLATAAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            ' The delegate field is kept separate from MODIFICANOTADEPLATA's, so events of the two
            ' operations never mix.
            If (Me.MODIFICAANOTADEPLATAOperationCompleted Is Nothing) Then
                Me.MODIFICAANOTADEPLATAOperationCompleted = AddressOf Me.OnMODIFICAANOTADEPLATAOperationCompleted
            End If
            ' The argument order matches the blocking MODIFICAANOTADEPLATA.
            Me.InvokeAsync("MODIFICAANOTADEPLATA", New Object() {CPARAM, NUID}, Me.MODIFICAANOTADEPLATAOperationCompleted, userState)
        End Sub
        
        Private Sub OnMODIFICAANOTADEPLATAOperationCompleted(ByVal arg As Object)
            ' The outcome is discarded when nobody is subscribed.
            If (Not (Me.MODIFICAANOTADEPLATACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MODIFICAANOTADEPLATACompleted(Me, New MODIFICAANOTADEPLATACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICANOTADEPLATA"& _ 
            "", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICANOTADEPLATA(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' The trailing & "" in the attribute adds nothing, so the action ends in
            ' "MODIFICANOTADEPLATA". The two values are sent in the order CPARAM, NUID.
            Dim results() As Object = Me.Invoke("MODIFICANOTADEPLATA", New Object() {CPARAM, NUID})
            ' Returns False for a Nothing result.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MODIFICANOTADEPLATAAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            ' Passes Nothing for userState.
            Me.MODIFICANOTADEPLATAAsync(CPARAM, NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MODIFICANOTADEPLATAAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            ' Created on the first call and then reused.
            If (Me.MODIFICANOTADEPLATAOperationCompleted Is Nothing) Then
                Me.MODIFICANOTADEPLATAOperationCompleted = AddressOf Me.OnMODIFICANOTADEPLATAOperationCompleted
            End If
            ' Reports through MODIFICANOTADEPLATACompleted, not the event of the similarly named
            ' MODIFICAANOTADEPLATA.
            Me.InvokeAsync("MODIFICANOTADEPLATA", New Object() {CPARAM, NUID}, Me.MODIFICANOTADEPLATAOperationCompleted, userState)
        End Sub
        
        Private Sub OnMODIFICANOTADEPLATAOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the result is lost.
            If (Not (Me.MODIFICANOTADEPLATACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MODIFICANOTADEPLATACompleted(Me, New MODIFICANOTADEPLATACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAANOTADEPLATA"& _ 
            "", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAANOTADEPLATA(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Sends only CPARAM and waits for an Integer reply.
            Dim results() As Object = Me.Invoke("ADAUGAANOTADEPLATA", New Object() {CPARAM})
            ' A Nothing result converts to 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ADAUGAANOTADEPLATAAsync(ByVal CPARAM As String)
            ' Forwards CPARAM to the overload that takes a userState, passing Nothing as that
            ' state.
            Me.ADAUGAANOTADEPLATAAsync(CPARAM, Nothing)
        End Sub
        
    End Class
    
End Namespace
