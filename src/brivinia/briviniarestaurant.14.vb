' Sends remote procedure calls to a SOAP web service through the inherited SoapHttpClientProtocol,
' offering each operation as a blocking function, as an event-based Async pair, or both. A
' blocking function puts its arguments into an object array in parameter order, passes it to
' Invoke with the operation name, and casts element 0 of the returned array to the declared return
' type. Each Async overload passes the same kind of array to InvokeAsync, along with a completion
' callback that is created on first use and cached in a per-operation field. When a call ends, the
' callback wraps the library's completion data in an operation-specific event-args object and
' raises the matching Completed event, but only if a handler is attached. Option Strict Off allows
' implicit narrowing and late binding throughout, although every conversion shown here is an
' explicit CType.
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
        ''' This overload forwards to the five-argument form with a Nothing user state, so the
        ''' Completed event later reports UserState as Nothing and this call cannot be told apart
        ''' from other stateless calls.
        ''' </summary>
        Public Overloads Sub ART2NPMSTOCAsync(ByVal LNP_COD As Integer, ByVal NMSTOCOD As Integer, ByVal NCANTITATE As Integer, ByVal NPRETA As Double)
            Me.ART2NPMSTOCAsync(LNP_COD, NMSTOCOD, NCANTITATE, NPRETA, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts ART2NPMSTOC without blocking the caller. The four values go into the array in
        ''' declaration order, and the library pairs array elements with the reflected method
        ''' parameters by position, so reordering them here would send values to the wrong
        ''' parameters.
        ''' </summary>
        Public Overloads Sub ART2NPMSTOCAsync(ByVal LNP_COD As Integer, ByVal NMSTOCOD As Integer, ByVal NCANTITATE As Integer, ByVal NPRETA As Double, ByVal userState As Object)
            ' The callback delegate is built only on the first call and stored in the field. Every
            ' later call reuses the same delegate, so only one allocation is made for the lifetime
            ' of the proxy.
            If (Me.ART2NPMSTOCOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance's private handler, so completions are routed
                ' back to the proxy that started the call.
                Me.ART2NPMSTOCOperationCompleted = AddressOf Me.OnART2NPMSTOCOperationCompleted
            End If
            ' userState comes back unchanged in the event args and is the key that CancelAsync
            ' matches on. The library rejects a non-null state that equals one still in flight.
            Me.InvokeAsync("ART2NPMSTOC", New Object() {LNP_COD, NMSTOCOD, NCANTITATE, NPRETA}, Me.ART2NPMSTOCOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs when the asynchronous call ends, whether it succeeded, failed or was
        ''' cancelled. Its parameter is typed Object because the SendOrPostCallback delegate it is
        ''' stored in requires that signature.
        ''' </summary>
        Private Sub OnART2NPMSTOCOperationCompleted(ByVal arg As Object)
            ' ART2NPMSTOCCompletedEvent is the hidden backing field that Visual Basic creates for
            ' the ART2NPMSTOCCompleted event. When no handler is attached, nothing is raised, so
            ' an error or cancellation in that case goes unreported.
            If (Not (Me.ART2NPMSTOCCompletedEvent) Is Nothing) Then
                ' The library hands its completion callback an InvokeCompletedEventArgs, which is
                ' why this narrowing cast is expected to succeed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw response array, while the error, the cancelled flag and the
                ' user state pass through unchanged. The handler should check Error and Cancelled
                ' before relying on any result.
                RaiseEvent ART2NPMSTOCCompleted(Me, New ART2NPMSTOCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute sets the SOAPAction header and the request and response namespaces for
        ''' RPC-style encoding, and SoapElementAttribute names the returned element Result. The
        ''' function name must stay equal to the string given to Invoke, because the library finds
        ''' this method's metadata by that name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ART2NP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ART2NP(ByVal LLIST_ACOME As String, ByVal LNP_COD As Integer, ByVal I_CH_CR As Integer, ByVal LCLIE_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Invoke blocks the calling thread until the response arrives or the request fails. A
            ' SOAP fault returned by the server surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("ART2NP", New Object() {LLIST_ACOME, LNP_COD, I_CH_CR, LCLIE_COD})
            ' Element 0 holds the single return value. When it is Nothing, CType to String gives
            ' Nothing rather than throwing, so callers must handle a Nothing result.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This shorthand supplies a Nothing user state to the five-parameter overload below.
        ''' </summary>
        Public Overloads Sub ART2NPAsync(ByVal LLIST_ACOME As String, ByVal LNP_COD As Integer, ByVal I_CH_CR As Integer, ByVal LCLIE_COD As Integer)
            Me.ART2NPAsync(LLIST_ACOME, LNP_COD, I_CH_CR, LCLIE_COD, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the event-based counterpart of ART2NP. It returns at once, and its string result
        ''' arrives later through ART2NPCompleted.
        ''' </summary>
        Public Overloads Sub ART2NPAsync(ByVal LLIST_ACOME As String, ByVal LNP_COD As Integer, ByVal I_CH_CR As Integer, ByVal LCLIE_COD As Integer, ByVal userState As Object)
            ' The handler is cached on first use, like the callback field of every other
            ' operation, and is never reset afterwards.
            If (Me.ART2NPOperationCompleted Is Nothing) Then
                Me.ART2NPOperationCompleted = AddressOf Me.OnART2NPOperationCompleted
            End If
            ' The operation name string must match the one used by the blocking ART2NP, because
            ' both paths look up the same method metadata.
            Me.InvokeAsync("ART2NP", New Object() {LLIST_ACOME, LNP_COD, I_CH_CR, LCLIE_COD}, Me.ART2NPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler translates the library's generic completion data into the typed
        ''' ART2NPCompletedEventArgs.
        ''' </summary>
        Private Sub OnART2NPOperationCompleted(ByVal arg As Object)
            ' Reading the backing field skips the work when nobody listens, and any result or
            ' error from the call is then discarded.
            If (Not (Me.ART2NPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler for ART2NPCompleted receives the raw Results array. Any conversion
                ' of element 0 to String happens inside ART2NPCompletedEventArgs, not here.
                RaiseEvent ART2NPCompleted(Me, New ART2NPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction and both namespaces follow the same pattern as the other operations, so
        ''' only the operation segment differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.NEWNP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function NEWNP(ByVal LNMASA_COD As Integer, ByVal lnZona_cod As Integer, ByVal lnCh_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' The three integers are boxed into the array in declaration order, and that order
            ' decides which value the server receives for each parameter.
            Dim results() As Object = Me.Invoke("NEWNP", New Object() {LNMASA_COD, lnZona_cod, lnCh_cod})
            ' This is the only blocking function in this file that returns Integer. CType turns a
            ' Nothing element into 0, so an empty result cannot be distinguished from a genuine
            ' zero.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as the user state means the Completed handler cannot tell concurrent
        ''' NEWNP calls apart by state.
        ''' </summary>
        Public Overloads Sub NEWNPAsync(ByVal LNMASA_COD As Integer, ByVal lnZona_cod As Integer, ByVal lnCh_cod As Integer)
            Me.NEWNPAsync(LNMASA_COD, lnZona_cod, lnCh_cod, Nothing)
        End Sub
        
        ''' <summary>
        ''' This starts NEWNP without blocking, and the Integer result is delivered later through
        ''' NEWNPCompleted.
        ''' </summary>
        Public Overloads Sub NEWNPAsync(ByVal LNMASA_COD As Integer, ByVal lnZona_cod As Integer, ByVal lnCh_cod As Integer, ByVal userState As Object)
            If (Me.NEWNPOperationCompleted Is Nothing) Then
                Me.NEWNPOperationCompleted = AddressOf Me.OnNEWNPOperationCompleted
            End If
            ' The argument array is rebuilt for every call, so later changes by the caller cannot
            ' affect a request that is already queued.
            Me.InvokeAsync("NEWNP", New Object() {LNMASA_COD, lnZona_cod, lnCh_cod}, Me.NEWNPOperationCompleted, userState)
        End Sub
        
        Private Sub OnNEWNPOperationCompleted(ByVal arg As Object)
            If (Not (Me.NEWNPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result is left boxed in Results, and the typed args class is what
                ' exposes it to the handler.
                RaiseEvent NEWNPCompleted(Me, New NEWNPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation has no parameters, so only the SOAPAction and namespaces identify the
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETNPASXML", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETNPASXML() As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' New Object(-1) {} declares an array whose upper bound is -1, which means zero
            ' elements, matching an operation without parameters.
            Dim results() As Object = Me.Invoke("GETNPASXML", New Object(-1) {})
            ' The result is returned as the same String that the response carried, with no parsing
            ' on the client side.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GETNPASXMLAsync()
            ' This forwards to the overload below with a Nothing user state.
            Me.GETNPASXMLAsync(Nothing)
        End Sub
        
        Public Overloads Sub GETNPASXMLAsync(ByVal userState As Object)
            If (Me.GETNPASXMLOperationCompleted Is Nothing) Then
                Me.GETNPASXMLOperationCompleted = AddressOf Me.OnGETNPASXMLOperationCompleted
            End If
            ' The asynchronous path also sends an empty array, so the request body has the same
            ' shape as the blocking call.
            Me.InvokeAsync("GETNPASXML", New Object(-1) {}, Me.GETNPASXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGETNPASXMLOperationCompleted(ByVal arg As Object)
            ' No GETNPASXMLCompleted subscriber means the response is received but never surfaced.
            If (Not (Me.GETNPASXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GETNPASXMLCompleted(Me, New GETNPASXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETTOTALVINZARE_LOCAL", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETTOTALVINZARE_LOCAL(ByVal LDATA As Date, ByVal LDATA1 As Date, ByVal lch_cod As Integer, ByVal N_UHR_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' LDATA precedes LDATA1 in the array, so swapping them at the call site would swap
            ' them for the server as well.
            Dim results() As Object = Me.Invoke("GETTOTALVINZARE_LOCAL", New Object() {LDATA, LDATA1, lch_cod, N_UHR_COD})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This has the same four arguments as the blocking function, with Nothing added as the
        ''' user state.
        ''' </summary>
        Public Overloads Sub GETTOTALVINZARE_LOCALAsync(ByVal LDATA As Date, ByVal LDATA1 As Date, ByVal lch_cod As Integer, ByVal N_UHR_COD As Integer)
            Me.GETTOTALVINZARE_LOCALAsync(LDATA, LDATA1, lch_cod, N_UHR_COD, Nothing)
        End Sub
        
        Public Overloads Sub GETTOTALVINZARE_LOCALAsync(ByVal LDATA As Date, ByVal LDATA1 As Date, ByVal lch_cod As Integer, ByVal N_UHR_COD As Integer, ByVal userState As Object)
            ' The lazy assignment keeps a single callback instance for all GETTOTALVINZARE_LOCAL
            ' calls made through this proxy.
            If (Me.GETTOTALVINZARE_LOCALOperationCompleted Is Nothing) Then
                Me.GETTOTALVINZARE_LOCALOperationCompleted = AddressOf Me.OnGETTOTALVINZARE_LOCALOperationCompleted
            End If
            ' InvokeAsync returns before the request completes. The result, or any error, reaches
            ' the caller only through GETTOTALVINZARE_LOCALCompleted.
            Me.InvokeAsync("GETTOTALVINZARE_LOCAL", New Object() {LDATA, LDATA1, lch_cod, N_UHR_COD}, Me.GETTOTALVINZARE_LOCALOperationCompleted, userState)
        End Sub
        
        Private Sub OnGETTOTALVINZARE_LOCALOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETTOTALVINZARE_LOCALCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when the call was stopped through CancelAsync with its user
                ' state. In that case the handler should not read a result.
                RaiseEvent GETTOTALVINZARE_LOCALCompleted(Me, New GETTOTALVINZARE_LOCALCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same parameter list and return type as GETTOTALVINZARE_LOCAL, but a
        ''' different operation name and SOAPAction, so the two calls reach different server
        ''' operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETTOTALVINZARE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GETTOTALVINZARE(ByVal LDATA As Date, ByVal LDATA1 As Date, ByVal lch_cod As Integer, ByVal N_UHR_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' The four arguments are packed in the same order as for GETTOTALVINZARE_LOCAL. Only
            ' the operation name sent differs.
            Dim results() As Object = Me.Invoke("GETTOTALVINZARE", New Object() {LDATA, LDATA1, lch_cod, N_UHR_COD})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This shorthand passes a Nothing user state to the five-parameter overload.
        ''' </summary>
        Public Overloads Sub GETTOTALVINZAREAsync(ByVal LDATA As Date, ByVal LDATA1 As Date, ByVal lch_cod As Integer, ByVal N_UHR_COD As Integer)
            Me.GETTOTALVINZAREAsync(LDATA, LDATA1, lch_cod, N_UHR_COD, Nothing)
        End Sub
        
        Public Overloads Sub GETTOTALVINZAREAsync(ByVal LDATA As Date, ByVal LDATA1 As Date, ByVal lch_cod As Integer, ByVal N_UHR_COD As Integer, ByVal userState As Object)
            If (Me.GETTOTALVINZAREOperationCompleted Is Nothing) Then
                Me.GETTOTALVINZAREOperationCompleted = AddressOf Me.OnGETTOTALVINZAREOperationCompleted
            End If
            ' The operation name here must match the blocking GETTOTALVINZARE exactly. If it
            ' pointed at the _LOCAL variant, results would silently come from the other operation.
            Me.InvokeAsync("GETTOTALVINZARE", New Object() {LDATA, LDATA1, lch_cod, N_UHR_COD}, Me.GETTOTALVINZAREOperationCompleted, userState)
        End Sub
        
        Private Sub OnGETTOTALVINZAREOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETTOTALVINZARECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args are created fresh for each completion, so handlers never share
                ' instances between calls.
                RaiseEvent GETTOTALVINZARECompleted(Me, New GETTOTALVINZARECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes the longest argument list in the file, eight strings in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.TESTSP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function TESTSP(ByVal LCVAR1 As String, ByVal LCVAR2 As String, ByVal LCVAR3 As String, ByVal LCVAR4 As String, ByVal LCVAR5 As String, ByVal LCVAR6 As String, ByVal LCVAR7 As String, ByVal LCVAR8 As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' All eight parameters are strings, so each value is sent as text without any
            ' conversion by this client. The positions of LCVAR1 through LCVAR8 in the array must
            ' stay in their declared order.
            Dim results() As Object = Me.Invoke("TESTSP", New Object() {LCVAR1, LCVAR2, LCVAR3, LCVAR4, LCVAR5, LCVAR6, LCVAR7, LCVAR8})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub TESTSPAsync(ByVal LCVAR1 As String, ByVal LCVAR2 As String, ByVal LCVAR3 As String, ByVal LCVAR4 As String, ByVal LCVAR5 As String, ByVal LCVAR6 As String, ByVal LCVAR7 As String, ByVal LCVAR8 As String)
            ' The eight strings are passed straight through, and the user state is fixed to
            ' Nothing.
            Me.TESTSPAsync(LCVAR1, LCVAR2, LCVAR3, LCVAR4, LCVAR5, LCVAR6, LCVAR7, LCVAR8, Nothing)
        End Sub
        
        Public Overloads Sub TESTSPAsync(ByVal LCVAR1 As String, ByVal LCVAR2 As String, ByVal LCVAR3 As String, ByVal LCVAR4 As String, ByVal LCVAR5 As String, ByVal LCVAR6 As String, ByVal LCVAR7 As String, ByVal LCVAR8 As String, ByVal userState As Object)
            If (Me.TESTSPOperationCompleted Is Nothing) Then
                Me.TESTSPOperationCompleted = AddressOf Me.OnTESTSPOperationCompleted
            End If
            ' The array has nine source values counting userState, but userState goes to
            ' InvokeAsync separately and is never sent to the server.
            Me.InvokeAsync("TESTSP", New Object() {LCVAR1, LCVAR2, LCVAR3, LCVAR4, LCVAR5, LCVAR6, LCVAR7, LCVAR8}, Me.TESTSPOperationCompleted, userState)
        End Sub
        
        Private Sub OnTESTSPOperationCompleted(ByVal arg As Object)
            If (Not (Me.TESTSPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result in Results(0) reaches the TESTSPCompleted handler still boxed.
                RaiseEvent TESTSPCompleted(Me, New TESTSPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.CHECKCONS", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function CHECKCONS(ByVal CDATAI As String, ByVal CDATAS As String, ByVal CSCALCOD As String, ByVal CIBONF As String, ByVal CUHR_COD As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' None of the five strings is checked before sending, so malformed input reaches the
            ' server unchanged.
            Dim results() As Object = Me.Invoke("CHECKCONS", New Object() {CDATAI, CDATAS, CSCALCOD, CIBONF, CUHR_COD})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CHECKCONSAsync(ByVal CDATAI As String, ByVal CDATAS As String, ByVal CSCALCOD As String, ByVal CIBONF As String, ByVal CUHR_COD As String)
            ' This forwards to the six-parameter overload with a Nothing user state.
            Me.CHECKCONSAsync(CDATAI, CDATAS, CSCALCOD, CIBONF, CUHR_COD, Nothing)
        End Sub
        
        Public Overloads Sub CHECKCONSAsync(ByVal CDATAI As String, ByVal CDATAS As String, ByVal CSCALCOD As String, ByVal CIBONF As String, ByVal CUHR_COD As String, ByVal userState As Object)
            If (Me.CHECKCONSOperationCompleted Is Nothing) Then
                Me.CHECKCONSOperationCompleted = AddressOf Me.OnCHECKCONSOperationCompleted
            End If
            ' The five strings keep the same relative order as in the blocking CHECKCONS, which
            ' keeps both paths sending identical requests for identical inputs.
            Me.InvokeAsync("CHECKCONS", New Object() {CDATAI, CDATAS, CSCALCOD, CIBONF, CUHR_COD}, Me.CHECKCONSOperationCompleted, userState)
        End Sub
        
        Private Sub OnCHECKCONSOperationCompleted(ByVal arg As Object)
            If (Not (Me.CHECKCONSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors from the server are not thrown on this path. They travel in the Error
                ' property of the args raised here.
                RaiseEvent CHECKCONSCompleted(Me, New CHECKCONSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.NP2MAGSUBU", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function NP2MAGSUBU(ByVal CDATAI As String, ByVal CDATAS As String, ByVal CSCALCOD As String, ByVal CFLAGI As String, ByVal CIBONF As String, ByVal CUHR_COD As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' The argument list matches CHECKCONS except that CFLAGI is inserted fourth, between
            ' CSCALCOD and CIBONF. Calls copied from CHECKCONS must add that argument in the right
            ' place.
            Dim results() As Object = Me.Invoke("NP2MAGSUBU", New Object() {CDATAI, CDATAS, CSCALCOD, CFLAGI, CIBONF, CUHR_COD})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub NP2MAGSUBUAsync(ByVal CDATAI As String, ByVal CDATAS As String, ByVal CSCALCOD As String, ByVal CFLAGI As String, ByVal CIBONF As String, ByVal CUHR_COD As String)
            ' Nothing is appended as the seventh argument, which selects the overload that takes a
            ' user state.
            Me.NP2MAGSUBUAsync(CDATAI, CDATAS, CSCALCOD, CFLAGI, CIBONF, CUHR_COD, Nothing)
        End Sub
        
        Public Overloads Sub NP2MAGSUBUAsync(ByVal CDATAI As String, ByVal CDATAS As String, ByVal CSCALCOD As String, ByVal CFLAGI As String, ByVal CIBONF As String, ByVal CUHR_COD As String, ByVal userState As Object)
            If (Me.NP2MAGSUBUOperationCompleted Is Nothing) Then
                Me.NP2MAGSUBUOperationCompleted = AddressOf Me.OnNP2MAGSUBUOperationCompleted
            End If
            ' The array order here mirrors the blocking NP2MAGSUBU, including CFLAGI in fourth
            ' position.
            Me.InvokeAsync("NP2MAGSUBU", New Object() {CDATAI, CDATAS, CSCALCOD, CFLAGI, CIBONF, CUHR_COD}, Me.NP2MAGSUBUOperationCompleted, userState)
        End Sub
        
        Private Sub OnNP2MAGSUBUOperationCompleted(ByVal arg As Object)
            If (Not (Me.NP2MAGSUBUCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This is reached only when at least one NP2MAGSUBUCompleted handler is attached.
                RaiseEvent NP2MAGSUBUCompleted(Me, New NP2MAGSUBUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.NP2VINZD", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function NP2VINZD(ByVal CRHCLIECOD As String, ByVal CCLIECOD As String, ByVal CDATAI As String, ByVal CDATAS As String, ByVal CGESTCOD As String, ByVal CUHRCOD As String, ByVal CCODFIRMA As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' The seven strings are sent positionally in this order, and the server's response is
            ' expected as a single string.
            Dim results() As Object = Me.Invoke("NP2VINZD", New Object() {CRHCLIECOD, CCLIECOD, CDATAI, CDATAS, CGESTCOD, CUHRCOD, CCODFIRMA})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub NP2VINZDAsync(ByVal CRHCLIECOD As String, ByVal CCLIECOD As String, ByVal CDATAI As String, ByVal CDATAS As String, ByVal CGESTCOD As String, ByVal CUHRCOD As String, ByVal CCODFIRMA As String)
            ' This forwards the seven strings together with a Nothing user state.
            Me.NP2VINZDAsync(CRHCLIECOD, CCLIECOD, CDATAI, CDATAS, CGESTCOD, CUHRCOD, CCODFIRMA, Nothing)
        End Sub
        
        Public Overloads Sub NP2VINZDAsync(ByVal CRHCLIECOD As String, ByVal CCLIECOD As String, ByVal CDATAI As String, ByVal CDATAS As String, ByVal CGESTCOD As String, ByVal CUHRCOD As String, ByVal CCODFIRMA As String, ByVal userState As Object)
            If (Me.NP2VINZDOperationCompleted Is Nothing) Then
                Me.NP2VINZDOperationCompleted = AddressOf Me.OnNP2VINZDOperationCompleted
            End If
            ' userState is kept apart from the seven values, so it never appears in the SOAP
            ' request.
            Me.InvokeAsync("NP2VINZD", New Object() {CRHCLIECOD, CCLIECOD, CDATAI, CDATAS, CGESTCOD, CUHRCOD, CCODFIRMA}, Me.NP2VINZDOperationCompleted, userState)
        End Sub
        
        Private Sub OnNP2VINZDOperationCompleted(ByVal arg As Object)
            If (Not (Me.NP2VINZDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed over in the order the
                ' NP2VINZDCompletedEventArgs constructor takes them.
                RaiseEvent NP2VINZDCompleted(Me, New NP2VINZDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.PREIMPRIMANTANOTADEPLATA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function PREIMPRIMANTANOTADEPLATA(ByVal CLISTACOME_COD As String, ByVal LCRCLIE_COD As String, ByVal LLOCAL As Boolean) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' This call mixes two strings with a Boolean, and the Boolean is serialized as an XML
            ' boolean by the SOAP encoder.
            Dim results() As Object = Me.Invoke("PREIMPRIMANTANOTADEPLATA", New Object() {CLISTACOME_COD, LCRCLIE_COD, LLOCAL})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub PREIMPRIMANTANOTADEPLATAAsync(ByVal CLISTACOME_COD As String, ByVal LCRCLIE_COD As String, ByVal LLOCAL As Boolean)
            ' This supplies a Nothing user state to the overload that takes four arguments.
            Me.PREIMPRIMANTANOTADEPLATAAsync(CLISTACOME_COD, LCRCLIE_COD, LLOCAL, Nothing)
        End Sub
        
        Public Overloads Sub PREIMPRIMANTANOTADEPLATAAsync(ByVal CLISTACOME_COD As String, ByVal LCRCLIE_COD As String, ByVal LLOCAL As Boolean, ByVal userState As Object)
            If (Me.PREIMPRIMANTANOTADEPLATAOperationCompleted Is Nothing) Then
                Me.PREIMPRIMANTANOTADEPLATAOperationCompleted = AddressOf Me.OnPREIMPRIMANTANOTADEPLATAOperationCompleted
            End If
            ' LLOCAL stays boxed as a Boolean in the array, and the encoder reads its runtime type
            ' from the box.
            Me.InvokeAsync("PREIMPRIMANTANOTADEPLATA", New Object() {CLISTACOME_COD, LCRCLIE_COD, LLOCAL}, Me.PREIMPRIMANTANOTADEPLATAOperationCompleted, userState)
        End Sub
        
        Private Sub OnPREIMPRIMANTANOTADEPLATAOperationCompleted(ByVal arg As Object)
            If (Not (Me.PREIMPRIMANTANOTADEPLATACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler that reads the result after a failed call should check Error first.
                RaiseEvent PREIMPRIMANTANOTADEPLATACompleted(Me, New PREIMPRIMANTANOTADEPLATACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.IMPRIMANTANOTADEPLATA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function IMPRIMANTANOTADEPLATA(ByVal NNP_COD As Integer, ByVal LLOCAL As Boolean) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' The array holds an Integer and a Boolean, in that order.
            Dim results() As Object = Me.Invoke("IMPRIMANTANOTADEPLATA", New Object() {NNP_COD, LLOCAL})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub IMPRIMANTANOTADEPLATAAsync(ByVal NNP_COD As Integer, ByVal LLOCAL As Boolean)
            ' This forwards both values with a Nothing user state.
            Me.IMPRIMANTANOTADEPLATAAsync(NNP_COD, LLOCAL, Nothing)
        End Sub
        
        Public Overloads Sub IMPRIMANTANOTADEPLATAAsync(ByVal NNP_COD As Integer, ByVal LLOCAL As Boolean, ByVal userState As Object)
            If (Me.IMPRIMANTANOTADEPLATAOperationCompleted Is Nothing) Then
                Me.IMPRIMANTANOTADEPLATAOperationCompleted = AddressOf Me.OnIMPRIMANTANOTADEPLATAOperationCompleted
            End If
            ' This call starts the same remote operation as the blocking IMPRIMANTANOTADEPLATA,
            ' with an identical argument array.
            Me.InvokeAsync("IMPRIMANTANOTADEPLATA", New Object() {NNP_COD, LLOCAL}, Me.IMPRIMANTANOTADEPLATAOperationCompleted, userState)
        End Sub
        
        Private Sub OnIMPRIMANTANOTADEPLATAOperationCompleted(ByVal arg As Object)
            If (Not (Me.IMPRIMANTANOTADEPLATACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object gives IMPRIMANTANOTADEPLATACompleted handlers access to
                ' the returned string.
                RaiseEvent IMPRIMANTANOTADEPLATACompleted(Me, New IMPRIMANTANOTADEPLATACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The trailing underscore is part of the operation name. It appears identically in the
        ''' SOAPAction, the function name and the Invoke string, and all three must stay in step.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.IMPRIMANTABONFISCAL_", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function IMPRIMANTABONFISCAL_(ByVal NNR_EVID As Integer, ByVal LLOCAL As Boolean) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' NNR_EVID and LLOCAL are sent positionally, with the Integer first and the Boolean
            ' second.
            Dim results() As Object = Me.Invoke("IMPRIMANTABONFISCAL_", New Object() {NNR_EVID, LLOCAL})
            ' As with the other string operations, a Nothing result element produces a Nothing
            ' return value rather than an exception.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
