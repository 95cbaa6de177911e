' Calls a remote SOAP service in RPC style, exposing each operation as a blocking function and,
' for most, a pair of asynchronous overloads. The blocking function packs its parameters into an
' object array in declaration order, passes it to Invoke and casts element zero of the returned
' array to the declared result type. The short async overload forwards Nothing as userState. The
' long one caches a callback delegate on first use and hands it to InvokeAsync. When the call
' ends, a private handler rewraps the completion data and raises a typed Completed event, so
' callers must subscribe before starting an async call or the outcome is not delivered.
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
        ''' Runs when an asynchronous END_OF_SALE_LOCAL call finishes. The base class hands over an
        ''' InvokeCompletedEventArgs, whose Results, Error, Cancelled flag and UserState are passed
        ''' on to the operation-specific event args in that order.
        ''' </summary>
        Private Sub OnEND_OF_SALE_LOCALOperationCompleted(ByVal arg As Object)
            ' VB's implicit backing field for an event is Nothing while no handler is attached, so
            ' with no subscriber the outcome is discarded, including any error.
            If (Not (Me.END_OF_SALE_LOCALCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent END_OF_SALE_LOCALCompleted(Me, New END_OF_SALE_LOCALCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is sent as the SOAPAction header, and the two namespaces qualify the
        ''' request and response wrapper elements. The server matches on these, so they must stay
        ''' identical to what the service publishes. The SoapElementAttribute on the return value
        ''' means the response value is read from an element named Result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.FIX_NP_TOT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function FIX_NP_TOT(ByVal I_NP_COD As Integer, ByVal NDECPOSNUMDISP As Integer, ByVal NDECPOSNUMROUND As Integer, ByVal NDECROTCANT As Integer, ByVal NDECROT05 As Integer, ByVal NDECROTTAX As Integer, ByVal NDECROTTOT As Integer, ByVal MAXTAX As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Invoke finds this method's serialization metadata by the name string, so the string
            ' must equal the function name. The eight Integers are serialized by position under
            ' the parameter names. A SOAP fault from the server is raised here as a SoapException,
            ' not returned as False.
            Dim results() As Object = Me.Invoke("FIX_NP_TOT", New Object() {I_NP_COD, NDECPOSNUMDISP, NDECPOSNUMROUND, NDECROTCANT, NDECROT05, NDECROTTAX, NDECROTTOT, MAXTAX})
            ' Element zero holds the return value, and any out parameters would follow it. Under
            ' VB conversion rules a Nothing element becomes False, so False can mean either a
            ' negative answer or an empty result.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the FIX_NP_TOTCompleted handler cannot use the state to
        ''' tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub FIX_NP_TOTAsync(ByVal I_NP_COD As Integer, ByVal NDECPOSNUMDISP As Integer, ByVal NDECPOSNUMROUND As Integer, ByVal NDECROTCANT As Integer, ByVal NDECROT05 As Integer, ByVal NDECROTTAX As Integer, ByVal NDECROTTOT As Integer, ByVal MAXTAX As Integer)
            Me.FIX_NP_TOTAsync(I_NP_COD, NDECPOSNUMDISP, NDECPOSNUMROUND, NDECROTCANT, NDECROT05, NDECROTTAX, NDECROTTOT, MAXTAX, Nothing)
        End Sub
        
        Public Overloads Sub FIX_NP_TOTAsync(ByVal I_NP_COD As Integer, ByVal NDECPOSNUMDISP As Integer, ByVal NDECPOSNUMROUND As Integer, ByVal NDECROTCANT As Integer, ByVal NDECROT05 As Integer, ByVal NDECROTTAX As Integer, ByVal NDECROTTOT As Integer, ByVal MAXTAX As Integer, ByVal userState As Object)
            ' The delegate is created on the first async call and reused by every later call on
            ' this instance. The check only avoids allocating a new delegate each time.
            If (Me.FIX_NP_TOTOperationCompleted Is Nothing) Then
                Me.FIX_NP_TOTOperationCompleted = AddressOf Me.OnFIX_NP_TOTOperationCompleted
            End If
            ' InvokeAsync returns at once. The completion callback is posted through the
            ' synchronization context captured at this call, so in a UI application the Completed
            ' event arrives on the calling UI thread. userState comes back unchanged in the event
            ' args and is also what CancelAsync takes to cancel this call.
            Me.InvokeAsync("FIX_NP_TOT", New Object() {I_NP_COD, NDECPOSNUMDISP, NDECPOSNUMROUND, NDECROTCANT, NDECROT05, NDECROTTAX, NDECROTTOT, MAXTAX}, Me.FIX_NP_TOTOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for FIX_NP_TOT. It follows the same pattern as the other handlers, so
        ''' a subscriber must check Error and Cancelled before trusting the result.
        ''' </summary>
        Private Sub OnFIX_NP_TOTOperationCompleted(ByVal arg As Object)
            If (Not (Me.FIX_NP_TOTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the call failed, and Cancelled is True after CancelAsync was
                ' called with this call's userState.
                RaiseEvent FIX_NP_TOTCompleted(Me, New FIX_NP_TOTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same action and namespace scheme as the other operations. Only the operation name at the
        ''' end of the action differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.CALC_ECR_TAX_CLIENT", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function CALC_ECR_TAX_CLIENT(ByVal LNPRET As Double, ByVal LNCANT As Double, ByVal NPTVA As Double, ByVal NDECPOSNUMDISP As Integer, ByVal NDECPOSNUMROUND As Integer, ByVal NDECROTCANT As Integer, ByVal NDECROT05 As Integer, ByVal NDECROTTAX As Integer, ByVal NDECROTTOT As Integer, ByVal MAXTAX As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Double
            ' Ten arguments go out in this fixed order: three Doubles, then seven Integers.
            ' Swapping two of the Integers, for example passing NDECROTTAX where NDECROTTOT
            ' belongs, still compiles and serializes, but the server receives each value under the
            ' wrong name.
            Dim results() As Object = Me.Invoke("CALC_ECR_TAX_CLIENT", New Object() {LNPRET, LNCANT, NPTVA, NDECPOSNUMDISP, NDECPOSNUMROUND, NDECROTCANT, NDECROT05, NDECROTTAX, NDECROTTOT, MAXTAX})
            ' The boxed Double is unboxed here. A Nothing element becomes 0.0, so a zero result
            ' cannot be told apart from an absent one.
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as userState, keeping the same ten arguments
        ''' in the same order.
        ''' </summary>
        Public Overloads Sub CALC_ECR_TAX_CLIENTAsync(ByVal LNPRET As Double, ByVal LNCANT As Double, ByVal NPTVA As Double, ByVal NDECPOSNUMDISP As Integer, ByVal NDECPOSNUMROUND As Integer, ByVal NDECROTCANT As Integer, ByVal NDECROT05 As Integer, ByVal NDECROTTAX As Integer, ByVal NDECROTTOT As Integer, ByVal MAXTAX As Integer)
            Me.CALC_ECR_TAX_CLIENTAsync(LNPRET, LNCANT, NPTVA, NDECPOSNUMDISP, NDECPOSNUMROUND, NDECROTCANT, NDECROT05, NDECROTTAX, NDECROTTOT, MAXTAX, Nothing)
        End Sub
        
        Public Overloads Sub CALC_ECR_TAX_CLIENTAsync(ByVal LNPRET As Double, ByVal LNCANT As Double, ByVal NPTVA As Double, ByVal NDECPOSNUMDISP As Integer, ByVal NDECPOSNUMROUND As Integer, ByVal NDECROTCANT As Integer, ByVal NDECROT05 As Integer, ByVal NDECROTTAX As Integer, ByVal NDECROTTOT As Integer, ByVal MAXTAX As Integer, ByVal userState As Object)
            ' Lazily binds the shared completion delegate for this operation, as the other async
            ' overloads do.
            If (Me.CALC_ECR_TAX_CLIENTOperationCompleted Is Nothing) Then
                Me.CALC_ECR_TAX_CLIENTOperationCompleted = AddressOf Me.OnCALC_ECR_TAX_CLIENTOperationCompleted
            End If
            ' The argument array must match the one in the blocking CALC_ECR_TAX_CLIENT call. Both
            ' are serialized against the same method metadata.
            Me.InvokeAsync("CALC_ECR_TAX_CLIENT", New Object() {LNPRET, LNCANT, NPTVA, NDECPOSNUMDISP, NDECPOSNUMROUND, NDECROTCANT, NDECROT05, NDECROTTAX, NDECROTTOT, MAXTAX}, Me.CALC_ECR_TAX_CLIENTOperationCompleted, userState)
        End Sub
        
        Private Sub OnCALC_ECR_TAX_CLIENTOperationCompleted(ByVal arg As Object)
            If (Not (Me.CALC_ECR_TAX_CLIENTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw result array and status of the finished CALC_ECR_TAX_CLIENT call
                ' for subscribers.
                RaiseEvent CALC_ECR_TAX_CLIENTCompleted(Me, New CALC_ECR_TAX_CLIENTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action and namespaces for FIX_NP. The response value is again read from the Result
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.FIX_NP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function FIX_NP(ByVal ANP_COD As Integer, ByVal LTVA As Double, ByVal LTOTAL As Double) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Sends one Integer and two Doubles. XML serialization writes Doubles in invariant
            ' form regardless of the client culture, so 12.5 is never sent as 12,5.
            Dim results() As Object = Me.Invoke("FIX_NP", New Object() {ANP_COD, LTVA, LTOTAL})
            ' A Nothing result converts to False, as in the other Boolean operations.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub FIX_NPAsync(ByVal ANP_COD As Integer, ByVal LTVA As Double, ByVal LTOTAL As Double)
            ' Nothing is passed as userState, so this call cannot be singled out when cancelling
            ' or matching completions.
            Me.FIX_NPAsync(ANP_COD, LTVA, LTOTAL, Nothing)
        End Sub
        
        Public Overloads Sub FIX_NPAsync(ByVal ANP_COD As Integer, ByVal LTVA As Double, ByVal LTOTAL As Double, ByVal userState As Object)
            ' The delegate field is set only when still Nothing, so every FIX_NP async call on
            ' this instance shares one callback.
            If (Me.FIX_NPOperationCompleted Is Nothing) Then
                Me.FIX_NPOperationCompleted = AddressOf Me.OnFIX_NPOperationCompleted
            End If
            ' The array order must mirror the parameter list: ANP_COD, then LTVA, then LTOTAL.
            Me.InvokeAsync("FIX_NP", New Object() {ANP_COD, LTVA, LTOTAL}, Me.FIX_NPOperationCompleted, userState)
        End Sub
        
        Private Sub OnFIX_NPOperationCompleted(ByVal arg As Object)
            If (Not (Me.FIX_NPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises FIX_NPCompleted with the raw results, error, cancel flag and caller
                ' state.
                RaiseEvent FIX_NPCompleted(Me, New FIX_NPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.FILL_NP", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function FILL_NP(ByVal LNP_DEST_COD As Integer, ByVal LNP_SOURCE_COD As Integer, ByVal LANP_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' All three arguments are Integers. Exchanging LNP_DEST_COD and LNP_SOURCE_COD
            ' therefore compiles and runs, but reverses which value the server receives under each
            ' name.
            Dim results() As Object = Me.Invoke("FILL_NP", New Object() {LNP_DEST_COD, LNP_SOURCE_COD, LANP_COD})
            ' Element zero is the Boolean returned by the server. A Nothing element yields False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub FILL_NPAsync(ByVal LNP_DEST_COD As Integer, ByVal LNP_SOURCE_COD As Integer, ByVal LANP_COD As Integer)
            ' Convenience overload that supplies Nothing as userState.
            Me.FILL_NPAsync(LNP_DEST_COD, LNP_SOURCE_COD, LANP_COD, Nothing)
        End Sub
        
        Public Overloads Sub FILL_NPAsync(ByVal LNP_DEST_COD As Integer, ByVal LNP_SOURCE_COD As Integer, ByVal LANP_COD As Integer, ByVal userState As Object)
            If (Me.FILL_NPOperationCompleted Is Nothing) Then
                Me.FILL_NPOperationCompleted = AddressOf Me.OnFILL_NPOperationCompleted
            End If
            ' Starts the call without blocking, and the outcome arrives through FILL_NPCompleted.
            Me.InvokeAsync("FILL_NP", New Object() {LNP_DEST_COD, LNP_SOURCE_COD, LANP_COD}, Me.FILL_NPOperationCompleted, userState)
        End Sub
        
        Private Sub OnFILL_NPOperationCompleted(ByVal arg As Object)
            If (Not (Me.FILL_NPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry the result array unchanged, so its element zero is the same
                ' Boolean the blocking form returns.
                RaiseEvent FILL_NPCompleted(Me, New FILL_NPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.IMPRIMABF_TOATE_NP_COD", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function IMPRIMABF_TOATE_NP_COD(ByVal LNP_COD As Integer, ByVal LBLOCAL As Boolean) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Sends an Integer and a Boolean. The Boolean is serialized as the XML literal true or
            ' false.
            Dim results() As Object = Me.Invoke("IMPRIMABF_TOATE_NP_COD", New Object() {LNP_COD, LBLOCAL})
            ' CType of a Nothing element to String yields Nothing, so callers must allow for
            ' Nothing before using the text.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub IMPRIMABF_TOATE_NP_CODAsync(ByVal LNP_COD As Integer, ByVal LBLOCAL As Boolean)
            ' Passes Nothing as userState.
            Me.IMPRIMABF_TOATE_NP_CODAsync(LNP_COD, LBLOCAL, Nothing)
        End Sub
        
        Public Overloads Sub IMPRIMABF_TOATE_NP_CODAsync(ByVal LNP_COD As Integer, ByVal LBLOCAL As Boolean, ByVal userState As Object)
            If (Me.IMPRIMABF_TOATE_NP_CODOperationCompleted Is Nothing) Then
                Me.IMPRIMABF_TOATE_NP_CODOperationCompleted = AddressOf Me.OnIMPRIMABF_TOATE_NP_CODOperationCompleted
            End If
            ' Completion is delivered through IMPRIMABF_TOATE_NP_CODCompleted on the captured
            ' synchronization context.
            Me.InvokeAsync("IMPRIMABF_TOATE_NP_COD", New Object() {LNP_COD, LBLOCAL}, Me.IMPRIMABF_TOATE_NP_CODOperationCompleted, userState)
        End Sub
        
        Private Sub OnIMPRIMABF_TOATE_NP_CODOperationCompleted(ByVal arg As Object)
            If (Not (Me.IMPRIMABF_TOATE_NP_CODCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event only when a handler is attached.
                RaiseEvent IMPRIMABF_TOATE_NP_CODCompleted(Me, New IMPRIMABF_TOATE_NP_CODCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action literal is split with a line continuation and &amp;. Constant strings are
        ''' joined at compile time, so the header carries one unbroken action name, and edits must
        ''' keep both pieces together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.IMPRIMABF_TOATE_NREVID_LO" & _ 
            "CAL", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function IMPRIMABF_TOATE_NREVID_LOCAL(ByVal NUID As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' The single String argument is sent as-is. XML serialization escapes reserved
            ' characters such as < and &, so the caller must not pre-escape it.
            Dim results() As Object = Me.Invoke("IMPRIMABF_TOATE_NREVID_LOCAL", New Object() {NUID})
            ' Returns the server's String result, or Nothing if the element was empty.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub IMPRIMABF_TOATE_NREVID_LOCALAsync(ByVal NUID As String)
            ' Supplies Nothing as userState.
            Me.IMPRIMABF_TOATE_NREVID_LOCALAsync(NUID, Nothing)
        End Sub
        
        Public Overloads Sub IMPRIMABF_TOATE_NREVID_LOCALAsync(ByVal NUID As String, ByVal userState As Object)
            If (Me.IMPRIMABF_TOATE_NREVID_LOCALOperationCompleted Is Nothing) Then
                Me.IMPRIMABF_TOATE_NREVID_LOCALOperationCompleted = AddressOf Me.OnIMPRIMABF_TOATE_NREVID_LOCALOperationCompleted
            End If
            ' Non-blocking form of IMPRIMABF_TOATE_NREVID_LOCAL, with the same single argument.
            Me.InvokeAsync("IMPRIMABF_TOATE_NREVID_LOCAL", New Object() {NUID}, Me.IMPRIMABF_TOATE_NREVID_LOCALOperationCompleted, userState)
        End Sub
        
        Private Sub OnIMPRIMABF_TOATE_NREVID_LOCALOperationCompleted(ByVal arg As Object)
            If (Not (Me.IMPRIMABF_TOATE_NREVID_LOCALCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw outcome to IMPRIMABF_TOATE_NREVID_LOCALCompleted subscribers.
                RaiseEvent IMPRIMABF_TOATE_NREVID_LOCALCompleted(Me, New IMPRIMABF_TOATE_NREVID_LOCALCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.IMPRIMABF_TOATE_NREVID", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function IMPRIMABF_TOATE_NREVID(ByVal NUID As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Takes the same single String as IMPRIMABF_TOATE_NREVID_LOCAL but names a different
            ' operation, and the result is read as a Boolean instead of a String.
            Dim results() As Object = Me.Invoke("IMPRIMABF_TOATE_NREVID", New Object() {NUID})
            ' A Nothing element becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IMPRIMABF_TOATE_NREVIDAsync(ByVal NUID As String)
            Me.IMPRIMABF_TOATE_NREVIDAsync(NUID, Nothing)
        End Sub
        
        Public Overloads Sub IMPRIMABF_TOATE_NREVIDAsync(ByVal NUID As String, ByVal userState As Object)
            If (Me.IMPRIMABF_TOATE_NREVIDOperationCompleted Is Nothing) Then
                Me.IMPRIMABF_TOATE_NREVIDOperationCompleted = AddressOf Me.OnIMPRIMABF_TOATE_NREVIDOperationCompleted
            End If
            ' Shares one lazily created delegate across all IMPRIMABF_TOATE_NREVID async calls on
            ' this instance.
            Me.InvokeAsync("IMPRIMABF_TOATE_NREVID", New Object() {NUID}, Me.IMPRIMABF_TOATE_NREVIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnIMPRIMABF_TOATE_NREVIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.IMPRIMABF_TOATE_NREVIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises IMPRIMABF_TOATE_NREVIDCompleted when a subscriber exists.
                RaiseEvent IMPRIMABF_TOATE_NREVIDCompleted(Me, New IMPRIMABF_TOATE_NREVIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.END_OF_SALE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function END_OF_SALE(ByVal LNP_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Sends the single Integer code. Invoke blocks until the response arrives or the
            ' Timeout inherited from the base class expires, which raises a WebException.
            Dim results() As Object = Me.Invoke("END_OF_SALE", New Object() {LNP_COD})
            ' Returns the Boolean from element zero, or False for Nothing.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub END_OF_SALEAsync(ByVal LNP_COD As Integer)
            ' Forwards with Nothing as userState.
            Me.END_OF_SALEAsync(LNP_COD, Nothing)
        End Sub
        
        Public Overloads Sub END_OF_SALEAsync(ByVal LNP_COD As Integer, ByVal userState As Object)
            If (Me.END_OF_SALEOperationCompleted Is Nothing) Then
                Me.END_OF_SALEOperationCompleted = AddressOf Me.OnEND_OF_SALEOperationCompleted
            End If
            ' The callback set up above raises END_OF_SALECompleted when this call ends.
            Me.InvokeAsync("END_OF_SALE", New Object() {LNP_COD}, Me.END_OF_SALEOperationCompleted, userState)
        End Sub
        
        Private Sub OnEND_OF_SALEOperationCompleted(ByVal arg As Object)
            If (Not (Me.END_OF_SALECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the finished END_OF_SALE call's results and status.
                RaiseEvent END_OF_SALECompleted(Me, New END_OF_SALECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.IMPRIMABF_TOATE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function IMPRIMABF_TOATE(ByVal LIST_ACOME As String, ByVal LNP_COD As Integer, ByVal N_CH_CR As Integer, ByVal LCLIE_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Has the same parameter list as IMPRIMABF, and only the name string selects the
            ' operation. If this string read "IMPRIMABF", the call would still serialize without
            ' error but would run the other operation.
            Dim results() As Object = Me.Invoke("IMPRIMABF_TOATE", New Object() {LIST_ACOME, LNP_COD, N_CH_CR, LCLIE_COD})
            ' A Nothing element converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IMPRIMABF_TOATEAsync(ByVal LIST_ACOME As String, ByVal LNP_COD As Integer, ByVal N_CH_CR As Integer, ByVal LCLIE_COD As Integer)
            ' Passes Nothing as userState.
            Me.IMPRIMABF_TOATEAsync(LIST_ACOME, LNP_COD, N_CH_CR, LCLIE_COD, Nothing)
        End Sub
        
        Public Overloads Sub IMPRIMABF_TOATEAsync(ByVal LIST_ACOME As String, ByVal LNP_COD As Integer, ByVal N_CH_CR As Integer, ByVal LCLIE_COD As Integer, ByVal userState As Object)
            If (Me.IMPRIMABF_TOATEOperationCompleted Is Nothing) Then
                Me.IMPRIMABF_TOATEOperationCompleted = AddressOf Me.OnIMPRIMABF_TOATEOperationCompleted
            End If
            ' Sends the String first, then the three Integers, matching the declared order.
            Me.InvokeAsync("IMPRIMABF_TOATE", New Object() {LIST_ACOME, LNP_COD, N_CH_CR, LCLIE_COD}, Me.IMPRIMABF_TOATEOperationCompleted, userState)
        End Sub
        
        Private Sub OnIMPRIMABF_TOATEOperationCompleted(ByVal arg As Object)
            If (Not (Me.IMPRIMABF_TOATECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises IMPRIMABF_TOATECompleted with the raw outcome.
                RaiseEvent IMPRIMABF_TOATECompleted(Me, New IMPRIMABF_TOATECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.IMPRIMABF", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function IMPRIMABF(ByVal LIST_ACOME As String, ByVal LNP_COD As Integer, ByVal N_CH_CR As Integer, ByVal LCLIE_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Sends the same four arguments as IMPRIMABF_TOATE. The String is escaped during
            ' serialization and the Integers are sent by position.
            Dim results() As Object = Me.Invoke("IMPRIMABF", New Object() {LIST_ACOME, LNP_COD, N_CH_CR, LCLIE_COD})
            ' Element zero is read as a Boolean, and Nothing becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IMPRIMABFAsync(ByVal LIST_ACOME As String, ByVal LNP_COD As Integer, ByVal N_CH_CR As Integer, ByVal LCLIE_COD As Integer)
            ' Passes Nothing as userState.
            Me.IMPRIMABFAsync(LIST_ACOME, LNP_COD, N_CH_CR, LCLIE_COD, Nothing)
        End Sub
        
        Public Overloads Sub IMPRIMABFAsync(ByVal LIST_ACOME As String, ByVal LNP_COD As Integer, ByVal N_CH_CR As Integer, ByVal LCLIE_COD As Integer, ByVal userState As Object)
            If (Me.IMPRIMABFOperationCompleted Is Nothing) Then
                Me.IMPRIMABFOperationCompleted = AddressOf Me.OnIMPRIMABFOperationCompleted
            End If
            ' Returns immediately, and the outcome is reported through IMPRIMABFCompleted.
            Me.InvokeAsync("IMPRIMABF", New Object() {LIST_ACOME, LNP_COD, N_CH_CR, LCLIE_COD}, Me.IMPRIMABFOperationCompleted, userState)
        End Sub
        
        Private Sub OnIMPRIMABFOperationCompleted(ByVal arg As Object)
            If (Not (Me.IMPRIMABFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancel flag and state to subscribers.
                RaiseEvent IMPRIMABFCompleted(Me, New IMPRIMABFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.CONFIRMARE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function CONFIRMARE(ByVal LIST_ACOME_CODES As String, ByVal LANP_COD As Integer, ByVal LBREUSIT As Boolean) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Sends the String, the Integer code and the Boolean flag in declared order. The flag
            ' is serialized as the literal true or false.
            Dim results() As Object = Me.Invoke("CONFIRMARE", New Object() {LIST_ACOME_CODES, LANP_COD, LBREUSIT})
            ' A Nothing element converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CONFIRMAREAsync(ByVal LIST_ACOME_CODES As String, ByVal LANP_COD As Integer, ByVal LBREUSIT As Boolean)
            ' Supplies Nothing as userState.
            Me.CONFIRMAREAsync(LIST_ACOME_CODES, LANP_COD, LBREUSIT, Nothing)
        End Sub
        
        Public Overloads Sub CONFIRMAREAsync(ByVal LIST_ACOME_CODES As String, ByVal LANP_COD As Integer, ByVal LBREUSIT As Boolean, ByVal userState As Object)
            If (Me.CONFIRMAREOperationCompleted Is Nothing) Then
                Me.CONFIRMAREOperationCompleted = AddressOf Me.OnCONFIRMAREOperationCompleted
            End If
            ' Uses the lazily bound CONFIRMARE callback, created at most once per instance.
            Me.InvokeAsync("CONFIRMARE", New Object() {LIST_ACOME_CODES, LANP_COD, LBREUSIT}, Me.CONFIRMAREOperationCompleted, userState)
        End Sub
        
        Private Sub OnCONFIRMAREOperationCompleted(ByVal arg As Object)
            If (Not (Me.CONFIRMARECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CONFIRMARECompleted only when a handler is attached.
                RaiseEvent CONFIRMARECompleted(Me, New CONFIRMARECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ART2NPMSTOC", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ART2NPMSTOC(ByVal LNP_COD As Integer, ByVal NMSTOCOD As Integer, ByVal NCANTITATE As Integer, ByVal NPRETA As Double) As <System.Xml.Serialization.SoapElementAttribute("Result")> Double
            ' Sends two Integer codes, an Integer count and a Double, in that order. NCANTITATE is
            ' an Integer, so a fractional quantity passed by a caller is converted to Integer
            ' before it is sent.
            Dim results() As Object = Me.Invoke("ART2NPMSTOC", New Object() {LNP_COD, NMSTOCOD, NCANTITATE, NPRETA})
            ' The returned Double is unboxed here, and a Nothing element yields 0.0.
            Return CType(results(0),Double)
        End Function
        
    End Class
    
End Namespace
