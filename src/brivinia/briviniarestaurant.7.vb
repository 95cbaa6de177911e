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
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.EXECSQL", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function EXECSQL(ByVal CSQL As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Invoke sends a blocking SOAP request for the operation named "EXECSQL". It reads the
            ' SOAPAction, namespaces and parameter names from the attributes on this same method,
            ' so the string must match the method's name exactly. A fault reported by the server
            ' comes back here as a thrown SoapException, not as a return value.
            Dim results() As Object = Me.Invoke("EXECSQL", New Object() {CSQL})
            ' Invoke returns the response's out values as an Object array, and element 0 holds the
            ' Result element. The cast turns that Object back into the declared String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EXECSQLAsync(ByVal CSQL As String)
            ' This overload passes Nothing as userState. The framework keys pending calls by their
            ' state object, so a second call made with Nothing while the first is still
            ' outstanding is rejected. Callers that overlap calls should use the overload that
            ' takes a unique userState.
            Me.EXECSQLAsync(CSQL, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EXECSQLAsync(ByVal CSQL As String, ByVal userState As Object)
            ' The completion delegate is created on the first async call and kept in a field.
            ' Every later EXECSQL call on this proxy instance reuses it instead of allocating a
            ' new one.
            If (Me.EXECSQLOperationCompleted Is Nothing) Then
                Me.EXECSQLOperationCompleted = AddressOf Me.OnEXECSQLOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response or an error arrives, it posts
            ' OnEXECSQLOperationCompleted through the synchronization context captured at this
            ' call, so in a UI application the handler runs on the calling thread. userState
            ' passes through unchanged and is also the key CancelAsync uses.
            Me.InvokeAsync("EXECSQL", New Object() {CSQL}, Me.EXECSQLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the framework's untyped completion callback into the typed EXECSQLCompleted event.
        ''' </summary>
        Private Sub OnEXECSQLOperationCompleted(ByVal arg As Object)
            ' EXECSQLCompletedEvent is the delegate field Visual Basic keeps behind the
            ' EXECSQLCompleted event. When no handler is attached it is Nothing, and this check
            ' skips building the event arguments.
            If (Not (Me.EXECSQLCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds
                ' for every callback wired up by EXECSQLAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments. A
                ' failed or cancelled call therefore reaches handlers through Error and Cancelled
                ' rather than as an exception thrown on this path.
                RaiseEvent EXECSQLCompleted(Me, New EXECSQLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.PROCESAREZI", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function PROCESAREZI(ByVal CXMLCURSOR As String, ByVal NSCALCOD As Integer, ByVal NMASACOD As Integer, ByVal NZONACOD As Integer, ByVal NCHCOD As Integer, ByVal NUHOTRESCOD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' The six values go out in signature order: one String followed by five Integers. For
            ' example, PROCESAREZI("<r/>", 1, 2, 3, 4, 5) sends CXMLCURSOR="<r/>", NSCALCOD=1 and
            ' so on up to NUHOTRESCOD=5. Reordering the array would pair values with the wrong
            ' element names.
            Dim results() As Object = Me.Invoke("PROCESAREZI", New Object() {CXMLCURSOR, NSCALCOD, NMASACOD, NZONACOD, NCHCOD, NUHOTRESCOD})
            ' Element 0 is the Result element, cast back to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PROCESAREZIAsync(ByVal CXMLCURSOR As String, ByVal NSCALCOD As Integer, ByVal NMASACOD As Integer, ByVal NZONACOD As Integer, ByVal NCHCOD As Integer, ByVal NUHOTRESCOD As Integer)
            ' Forwards with userState Nothing, so only one such call can be pending at a time.
            Me.PROCESAREZIAsync(CXMLCURSOR, NSCALCOD, NMASACOD, NZONACOD, NCHCOD, NUHOTRESCOD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PROCESAREZIAsync(ByVal CXMLCURSOR As String, ByVal NSCALCOD As Integer, ByVal NMASACOD As Integer, ByVal NZONACOD As Integer, ByVal NCHCOD As Integer, ByVal NUHOTRESCOD As Integer, ByVal userState As Object)
            ' Same one-time delegate caching as the other operations, kept in a field for
            ' PROCESAREZI only.
            If (Me.PROCESAREZIOperationCompleted Is Nothing) Then
                Me.PROCESAREZIOperationCompleted = AddressOf Me.OnPROCESAREZIOperationCompleted
            End If
            ' The argument array must list the values in the same order as in the blocking call.
            ' The cached callback receives the outcome together with userState.
            Me.InvokeAsync("PROCESAREZI", New Object() {CXMLCURSOR, NSCALCOD, NMASACOD, NZONACOD, NCHCOD, NUHOTRESCOD}, Me.PROCESAREZIOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises PROCESAREZICompleted after an asynchronous PROCESAREZI call finishes.
        ''' </summary>
        Private Sub OnPROCESAREZIOperationCompleted(ByVal arg As Object)
            ' Skips building the arguments when no handler is attached.
            If (Not (Me.PROCESAREZICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the raw Results array plus the error, cancel flag and
                ' caller state.
                RaiseEvent PROCESAREZICompleted(Me, New PROCESAREZICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.PROCESARE_CAMCLIE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function PROCESARE_CAMCLIE(ByVal CXMLCURSOR As String, ByVal NSCALCOD As Integer, ByVal NMASACOD As Integer, ByVal NZONACOD As Integer, ByVal NCHCOD As Integer, ByVal NUHOTRESCOD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' The parameter list is identical to PROCESAREZI's, but the operation name string
            ' selects a different SOAP action. Copying one method to make the other means changing
            ' both this string and the attribute.
            Dim results() As Object = Me.Invoke("PROCESARE_CAMCLIE", New Object() {CXMLCURSOR, NSCALCOD, NMASACOD, NZONACOD, NCHCOD, NUHOTRESCOD})
            ' Returns the Result element as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PROCESARE_CAMCLIEAsync(ByVal CXMLCURSOR As String, ByVal NSCALCOD As Integer, ByVal NMASACOD As Integer, ByVal NZONACOD As Integer, ByVal NCHCOD As Integer, ByVal NUHOTRESCOD As Integer)
            ' Delegates to the full overload with no caller state.
            Me.PROCESARE_CAMCLIEAsync(CXMLCURSOR, NSCALCOD, NMASACOD, NZONACOD, NCHCOD, NUHOTRESCOD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PROCESARE_CAMCLIEAsync(ByVal CXMLCURSOR As String, ByVal NSCALCOD As Integer, ByVal NMASACOD As Integer, ByVal NZONACOD As Integer, ByVal NCHCOD As Integer, ByVal NUHOTRESCOD As Integer, ByVal userState As Object)
            ' Lazily creates and caches this operation's completion delegate.
            If (Me.PROCESARE_CAMCLIEOperationCompleted Is Nothing) Then
                Me.PROCESARE_CAMCLIEOperationCompleted = AddressOf Me.OnPROCESARE_CAMCLIEOperationCompleted
            End If
            ' Same six-value array as the blocking call, in the same order.
            Me.InvokeAsync("PROCESARE_CAMCLIE", New Object() {CXMLCURSOR, NSCALCOD, NMASACOD, NZONACOD, NCHCOD, NUHOTRESCOD}, Me.PROCESARE_CAMCLIEOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed completion event for PROCESARE_CAMCLIE.
        ''' </summary>
        Private Sub OnPROCESARE_CAMCLIEOperationCompleted(ByVal arg As Object)
            ' Only proceeds when at least one handler is attached.
            If (Not (Me.PROCESARE_CAMCLIECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the framework's results, error, cancellation flag and user state in the
                ' typed arguments.
                RaiseEvent PROCESARE_CAMCLIECompleted(Me, New PROCESARE_CAMCLIECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.Unpack", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function Unpack(ByVal CSOURCEDIRECTORY As String, ByVal CDESTINATIONDIRECTORY As String, ByVal CPACHETFILENAME As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' The three Strings are sent as plain text in source, destination, file-name order.
            ' The proxy itself touches no files; it only transmits the values.
            Dim results() As Object = Me.Invoke("Unpack", New Object() {CSOURCEDIRECTORY, CDESTINATIONDIRECTORY, CPACHETFILENAME})
            ' The Result element comes back as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UnpackAsync(ByVal CSOURCEDIRECTORY As String, ByVal CDESTINATIONDIRECTORY As String, ByVal CPACHETFILENAME As String)
            ' Calls the four-argument overload with userState Nothing.
            Me.UnpackAsync(CSOURCEDIRECTORY, CDESTINATIONDIRECTORY, CPACHETFILENAME, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnpackAsync(ByVal CSOURCEDIRECTORY As String, ByVal CDESTINATIONDIRECTORY As String, ByVal CPACHETFILENAME As String, ByVal userState As Object)
            ' Creates the Unpack completion delegate once and reuses it for later calls.
            If (Me.UnpackOperationCompleted Is Nothing) Then
                Me.UnpackOperationCompleted = AddressOf Me.OnUnpackOperationCompleted
            End If
            ' Starts the non-blocking call; the completion goes to OnUnpackOperationCompleted.
            Me.InvokeAsync("Unpack", New Object() {CSOURCEDIRECTORY, CDESTINATIONDIRECTORY, CPACHETFILENAME}, Me.UnpackOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps the untyped completion onto the UnpackCompleted event.
        ''' </summary>
        Private Sub OnUnpackOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached.
            If (Not (Me.UnpackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands handlers the raw results array along with the error, cancel flag and user
                ' state.
                RaiseEvent UnpackCompleted(Me, New UnpackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.CONFIRMARE_SINC", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function CONFIRMARE_SINC(ByVal CXML As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Sends the single String and waits for the reply.
            Dim results() As Object = Me.Invoke("CONFIRMARE_SINC", New Object() {CXML})
            ' Here the Result element is a Boolean. CType unboxes it from the Object array.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CONFIRMARE_SINCAsync(ByVal CXML As String)
            ' Forwards with no caller state, so overlapping calls through this overload are not
            ' allowed.
            Me.CONFIRMARE_SINCAsync(CXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CONFIRMARE_SINCAsync(ByVal CXML As String, ByVal userState As Object)
            ' One-time creation of the CONFIRMARE_SINC callback delegate.
            If (Me.CONFIRMARE_SINCOperationCompleted Is Nothing) Then
                Me.CONFIRMARE_SINCOperationCompleted = AddressOf Me.OnCONFIRMARE_SINCOperationCompleted
            End If
            ' The String argument goes in a one-element array.
            Me.InvokeAsync("CONFIRMARE_SINC", New Object() {CXML}, Me.CONFIRMARE_SINCOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the completion of CONFIRMARE_SINC to its typed event.
        ''' </summary>
        Private Sub OnCONFIRMARE_SINCOperationCompleted(ByVal arg As Object)
            ' Returns without work when nothing listens.
            If (Not (Me.CONFIRMARE_SINCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments receive the Boolean result still boxed inside Results.
                RaiseEvent CONFIRMARE_SINCCompleted(Me, New CONFIRMARE_SINCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.SINC", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function SINC() As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' SINC takes no parameters. A Visual Basic array bound gives the upper index, so
            ' Object(-1) creates an array with zero elements, matching the empty parameter list.
            Dim results() As Object = Me.Invoke("SINC", New Object(-1) {})
            ' Only the Result element comes back, read as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SINCAsync()
            ' Calls the state-taking overload with Nothing.
            Me.SINCAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SINCAsync(ByVal userState As Object)
            ' Lazily caches the SINC completion delegate.
            If (Me.SINCOperationCompleted Is Nothing) Then
                Me.SINCOperationCompleted = AddressOf Me.OnSINCOperationCompleted
            End If
            ' The asynchronous path also sends the zero-element argument array.
            Me.InvokeAsync("SINC", New Object(-1) {}, Me.SINCOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SINCCompleted after the call ends.
        ''' </summary>
        Private Sub OnSINCOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.SINCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the results, error, cancellation and caller state to handlers.
                RaiseEvent SINCCompleted(Me, New SINCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEM_STOC", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGEM_STOC(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' The Integer NUID is boxed into the argument array. It is serialized as the single
            ' NUID element.
            Dim results() As Object = Me.Invoke("STERGEM_STOC", New Object() {NUID})
            ' Unboxes the Boolean Result.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub STERGEM_STOCAsync(ByVal NUID As Integer)
            ' Forwards with no caller state.
            Me.STERGEM_STOCAsync(NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub STERGEM_STOCAsync(ByVal NUID As Integer, ByVal userState As Object)
            ' Creates this operation's delegate only on the first asynchronous call.
            If (Me.STERGEM_STOCOperationCompleted Is Nothing) Then
                Me.STERGEM_STOCOperationCompleted = AddressOf Me.OnSTERGEM_STOCOperationCompleted
            End If
            ' Starts the call; the cached delegate is invoked on completion.
            Me.InvokeAsync("STERGEM_STOC", New Object() {NUID}, Me.STERGEM_STOCOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises STERGEM_STOCCompleted.
        ''' </summary>
        Private Sub OnSTERGEM_STOCOperationCompleted(ByVal arg As Object)
            ' Avoids allocating event arguments when nobody listens.
            If (Not (Me.STERGEM_STOCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the raw results together with error and cancel information.
                RaiseEvent STERGEM_STOCCompleted(Me, New STERGEM_STOCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAM_STOC", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICAM_STOC(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Two values in signature order: the String CPARAM first, then the Integer NUID.
            Dim results() As Object = Me.Invoke("MODIFICAM_STOC", New Object() {CPARAM, NUID})
            ' The Result element is a Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MODIFICAM_STOCAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            ' Uses userState Nothing, so only one such call may be pending at a time.
            Me.MODIFICAM_STOCAsync(CPARAM, NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MODIFICAM_STOCAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            ' One-time delegate caching for MODIFICAM_STOC.
            If (Me.MODIFICAM_STOCOperationCompleted Is Nothing) Then
                Me.MODIFICAM_STOCOperationCompleted = AddressOf Me.OnMODIFICAM_STOCOperationCompleted
            End If
            ' The array order must stay CPARAM, NUID to match the names read from MODIFICAM_STOC.
            Me.InvokeAsync("MODIFICAM_STOC", New Object() {CPARAM, NUID}, Me.MODIFICAM_STOCOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises MODIFICAM_STOCCompleted from the untyped callback.
        ''' </summary>
        Private Sub OnMODIFICAM_STOCOperationCompleted(ByVal arg As Object)
            ' Skips when no handler exists.
            If (Not (Me.MODIFICAM_STOCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the framework outcome into the typed arguments.
                RaiseEvent MODIFICAM_STOCCompleted(Me, New MODIFICAM_STOCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAM_STOC", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAM_STOC(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Sends the single String parameter.
            Dim results() As Object = Me.Invoke("ADAUGAM_STOC", New Object() {CPARAM})
            ' The Result element here is an Integer, unboxed with CType.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ADAUGAM_STOCAsync(ByVal CPARAM As String)
            ' Delegates with no caller state.
            Me.ADAUGAM_STOCAsync(CPARAM, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ADAUGAM_STOCAsync(ByVal CPARAM As String, ByVal userState As Object)
            ' Creates the completion delegate once per proxy instance.
            If (Me.ADAUGAM_STOCOperationCompleted Is Nothing) Then
                Me.ADAUGAM_STOCOperationCompleted = AddressOf Me.OnADAUGAM_STOCOperationCompleted
            End If
            ' The one-element array mirrors the blocking call.
            Me.InvokeAsync("ADAUGAM_STOC", New Object() {CPARAM}, Me.ADAUGAM_STOCOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the finished call into the ADAUGAM_STOCCompleted event.
        ''' </summary>
        Private Sub OnADAUGAM_STOCOperationCompleted(ByVal arg As Object)
            ' No work is done without a handler.
            If (Not (Me.ADAUGAM_STOCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result stays boxed in Results inside the typed arguments.
                RaiseEvent ADAUGAM_STOCCompleted(Me, New ADAUGAM_STOCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GetNr_eviddocvim", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GetNr_eviddocvim(ByVal NGESTCOD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Sends an Integer and gets a String back, the reverse of the types used by
            ' ADAUGAM_STOC.
            Dim results() As Object = Me.Invoke("GetNr_eviddocvim", New Object() {NGESTCOD})
            ' Casts the Result element to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetNr_eviddocvimAsync(ByVal NGESTCOD As Integer)
            ' Forwards with userState Nothing.
            Me.GetNr_eviddocvimAsync(NGESTCOD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetNr_eviddocvimAsync(ByVal NGESTCOD As Integer, ByVal userState As Object)
            ' Lazily caches this operation's completion delegate.
            If (Me.GetNr_eviddocvimOperationCompleted Is Nothing) Then
                Me.GetNr_eviddocvimOperationCompleted = AddressOf Me.OnGetNr_eviddocvimOperationCompleted
            End If
            ' The Integer is boxed into a one-element array.
            Me.InvokeAsync("GetNr_eviddocvim", New Object() {NGESTCOD}, Me.GetNr_eviddocvimOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetNr_eviddocvimCompleted.
        ''' </summary>
        Private Sub OnGetNr_eviddocvimOperationCompleted(ByVal arg As Object)
            ' Exits early when nothing is subscribed.
            If (Not (Me.GetNr_eviddocvimCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps results, error, cancel flag and user state.
                RaiseEvent GetNr_eviddocvimCompleted(Me, New GetNr_eviddocvimCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.DOCVIMINCASARE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function DOCVIMINCASARE(ByVal NDODV_COD As Integer, ByVal nCh_seria As String, ByVal nCh_numar As Integer, ByVal nNr_chit As Integer, ByVal cSumalit As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Five values in signature order with mixed types: Integer, String, Integer, Integer,
            ' String. nCh_seria is declared String despite its prefix, so it is sent as text.
            Dim results() As Object = Me.Invoke("DOCVIMINCASARE", New Object() {NDODV_COD, nCh_seria, nCh_numar, nNr_chit, cSumalit})
            ' The Result element is a Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DOCVIMINCASAREAsync(ByVal NDODV_COD As Integer, ByVal nCh_seria As String, ByVal nCh_numar As Integer, ByVal nNr_chit As Integer, ByVal cSumalit As String)
            ' Calls the six-argument overload with no caller state.
            Me.DOCVIMINCASAREAsync(NDODV_COD, nCh_seria, nCh_numar, nNr_chit, cSumalit, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DOCVIMINCASAREAsync(ByVal NDODV_COD As Integer, ByVal nCh_seria As String, ByVal nCh_numar As Integer, ByVal nNr_chit As Integer, ByVal cSumalit As String, ByVal userState As Object)
            ' Creates the callback delegate once and keeps it for later calls.
            If (Me.DOCVIMINCASAREOperationCompleted Is Nothing) Then
                Me.DOCVIMINCASAREOperationCompleted = AddressOf Me.OnDOCVIMINCASAREOperationCompleted
            End If
            ' The same five-value order as the blocking call must be kept here.
            Me.InvokeAsync("DOCVIMINCASARE", New Object() {NDODV_COD, nCh_seria, nCh_numar, nNr_chit, cSumalit}, Me.DOCVIMINCASAREOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the DOCVIMINCASARE completion to its typed event.
        ''' </summary>
        Private Sub OnDOCVIMINCASAREOperationCompleted(ByVal arg As Object)
            ' Skips work when no handler is attached.
            If (Not (Me.DOCVIMINCASARECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the outcome to handlers through the typed arguments.
                RaiseEvent DOCVIMINCASARECompleted(Me, New DOCVIMINCASARECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEIDOCDIV", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGEIDOCDIV(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Sends the Integer NUID as the only argument.
            Dim results() As Object = Me.Invoke("STERGEIDOCDIV", New Object() {NUID})
            ' Unboxes the Boolean Result.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub STERGEIDOCDIVAsync(ByVal NUID As Integer)
            ' Forwards with userState Nothing.
            Me.STERGEIDOCDIVAsync(NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub STERGEIDOCDIVAsync(ByVal NUID As Integer, ByVal userState As Object)
            ' One-time delegate creation for STERGEIDOCDIV.
            If (Me.STERGEIDOCDIVOperationCompleted Is Nothing) Then
                Me.STERGEIDOCDIVOperationCompleted = AddressOf Me.OnSTERGEIDOCDIVOperationCompleted
            End If
            ' Starts the non-blocking request.
            Me.InvokeAsync("STERGEIDOCDIV", New Object() {NUID}, Me.STERGEIDOCDIVOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises STERGEIDOCDIVCompleted.
        ''' </summary>
        Private Sub OnSTERGEIDOCDIVOperationCompleted(ByVal arg As Object)
            ' Returns when there are no handlers.
            If (Not (Me.STERGEIDOCDIVCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancellation and state to handlers.
                RaiseEvent STERGEIDOCDIVCompleted(Me, New STERGEIDOCDIVCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAIDOCDIV", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICAIDOCDIV(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' The String then the Integer, the same two-value shape as MODIFICAM_STOC but sent to
            ' a different operation.
            Dim results() As Object = Me.Invoke("MODIFICAIDOCDIV", New Object() {CPARAM, NUID})
            ' The Result element is a Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MODIFICAIDOCDIVAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            ' Uses no caller state, so overlapping calls through this overload are rejected.
            Me.MODIFICAIDOCDIVAsync(CPARAM, NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MODIFICAIDOCDIVAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            ' Caches the completion delegate on first use.
            If (Me.MODIFICAIDOCDIVOperationCompleted Is Nothing) Then
                Me.MODIFICAIDOCDIVOperationCompleted = AddressOf Me.OnMODIFICAIDOCDIVOperationCompleted
            End If
            ' Keeps the CPARAM, NUID order used by the blocking call.
            Me.InvokeAsync("MODIFICAIDOCDIV", New Object() {CPARAM, NUID}, Me.MODIFICAIDOCDIVOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises MODIFICAIDOCDIVCompleted.
        ''' </summary>
        Private Sub OnMODIFICAIDOCDIVOperationCompleted(ByVal arg As Object)
            ' Skips building the arguments without a handler.
            If (Not (Me.MODIFICAIDOCDIVCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the framework outcome into the typed event arguments.
                RaiseEvent MODIFICAIDOCDIVCompleted(Me, New MODIFICAIDOCDIVCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAIDOCDIV", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAIDOCDIV(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Sends the single String parameter and blocks for the reply.
            Dim results() As Object = Me.Invoke("ADAUGAIDOCDIV", New Object() {CPARAM})
            ' The Result element is an Integer, unboxed with CType.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ADAUGAIDOCDIVAsync(ByVal CPARAM As String)
            ' Forwards to the overload taking userState, passing Nothing, so this path allows only
            ' one pending call at a time.
            Me.ADAUGAIDOCDIVAsync(CPARAM, Nothing)
        End Sub
        
    End Class
    
End Namespace
