' Extends the briviniarestaurant SOAP client proxy with remote operations, each exposed as a
' blocking function and as event-based Async overloads. A blocking function packs its arguments
' into an Object array, sends it through the inherited Invoke, and converts the first element of
' the returned array to its declared result type. An Async overload stores a completion callback
' in a per-operation field the first time it runs, then hands the same argument array to
' InvokeAsync. When the remote call ends, that callback repackages the base class
' InvokeCompletedEventArgs into an operation-specific Completed event. Each operation has its own
' callback field, event and event-args type, so completions never cross between operations.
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
        Public Overloads Sub ADAUGAIDOCDIVAsync(ByVal CPARAM As String, ByVal userState As Object)
            ' The callback delegate is built only on the first async call and kept in the field,
            ' so later calls reuse the same delegate instead of creating a new one each time.
            If (Me.ADAUGAIDOCDIVOperationCompleted Is Nothing) Then
                Me.ADAUGAIDOCDIVOperationCompleted = AddressOf Me.OnADAUGAIDOCDIVOperationCompleted
            End If
            ' InvokeAsync finds the SOAP mapping by this name string, so "ADAUGAIDOCDIV" must
            ' match the name of the synchronous proxy method that carries the SoapRpcMethod
            ' attribute. If one is renamed without the other, the call fails at run time. The
            ' userState object comes back untouched in the completion event, so callers can tell
            ' overlapping calls apart.
            Me.InvokeAsync("ADAUGAIDOCDIV", New Object() {CPARAM}, Me.ADAUGAIDOCDIVOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the InvokeAsync call finishes, whether it succeeded, failed or was cancelled;
        ''' arg is the completion data built by the base class.
        ''' </summary>
        Private Sub OnADAUGAIDOCDIVOperationCompleted(ByVal arg As Object)
            ' ADAUGAIDOCDIVCompletedEvent is the hidden backing field Visual Basic generates for
            ' the ADAUGAIDOCDIVCompleted event. It is Nothing when no handler is attached, and in
            ' that case the outcome is dropped without raising anything.
            If (Not (Me.ADAUGAIDOCDIVCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. A server
                ' fault or transport exception therefore reaches handlers through the Error value
                ' instead of being thrown here.
                RaiseEvent ADAUGAIDOCDIVCompleted(Me, New ADAUGAIDOCDIVCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEADOCVIM", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGEADOCVIM(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Invoke blocks until the response arrives and throws on a SOAP fault or transport
            ' error, so no result array exists in those cases. The order of the argument array
            ' must match this method's parameter order, because the values are bound to the SOAP
            ' parameters by position.
            Dim results() As Object = Me.Invoke("STERGEADOCVIM", New Object() {NUID})
            ' results(0) holds the element named Result. CType converts it at run time, so a
            ' Nothing value becomes False and a value that cannot be converted raises
            ' InvalidCastException.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub STERGEADOCVIMAsync(ByVal NUID As Integer)
            ' With Nothing as userState, handlers get no caller token and cannot tell concurrent
            ' STERGEADOCVIM calls apart by UserState.
            Me.STERGEADOCVIMAsync(NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub STERGEADOCVIMAsync(ByVal NUID As Integer, ByVal userState As Object)
            ' Same lazy-delegate step as the other operations. Because the field is specific to
            ' this operation, its completions are routed only to STERGEADOCVIMCompleted.
            If (Me.STERGEADOCVIMOperationCompleted Is Nothing) Then
                Me.STERGEADOCVIMOperationCompleted = AddressOf Me.OnSTERGEADOCVIMOperationCompleted
            End If
            ' NUID is boxed into the argument array; its position must match the NUID parameter of
            ' STERGEADOCVIM.
            Me.InvokeAsync("STERGEADOCVIM", New Object() {NUID}, Me.STERGEADOCVIMOperationCompleted, userState)
        End Sub
        
        Private Sub OnSTERGEADOCVIMOperationCompleted(ByVal arg As Object)
            ' Skips building the event arguments entirely when nobody has subscribed to
            ' STERGEADOCVIMCompleted.
            If (Not (Me.STERGEADOCVIMCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent STERGEADOCVIMCompleted(Me, New STERGEADOCVIMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAADOCVIM", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICAADOCVIM(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' CPARAM goes first and NUID second, mirroring the method signature. Swapping them
            ' would misalign the values with the SOAP parameter definitions.
            Dim results() As Object = Me.Invoke("MODIFICAADOCVIM", New Object() {CPARAM, NUID})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MODIFICAADOCVIMAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            ' Forwards to the three-argument overload with no user state.
            Me.MODIFICAADOCVIMAsync(CPARAM, NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MODIFICAADOCVIMAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            If (Me.MODIFICAADOCVIMOperationCompleted Is Nothing) Then
                Me.MODIFICAADOCVIMOperationCompleted = AddressOf Me.OnMODIFICAADOCVIMOperationCompleted
            End If
            ' Example: MODIFICAADOCVIMAsync("x", 7, token) queues the array {"x", 7}. When the
            ' reply arrives, MODIFICAADOCVIMCompleted handlers receive event args whose UserState
            ' is token.
            Me.InvokeAsync("MODIFICAADOCVIM", New Object() {CPARAM, NUID}, Me.MODIFICAADOCVIMOperationCompleted, userState)
        End Sub
        
        Private Sub OnMODIFICAADOCVIMOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICAADOCVIMCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised from the completion callback, so handler code runs wherever
                ' InvokeAsync delivers completions, which is not necessarily the thread that
                ' started the call.
                RaiseEvent MODIFICAADOCVIMCompleted(Me, New MODIFICAADOCVIMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAADOCVIM", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAADOCVIM(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Unlike the STERGE and MODIFICA operations, this result is converted to Integer;
            ' under CType a Nothing value becomes 0.
            Dim results() As Object = Me.Invoke("ADAUGAADOCVIM", New Object() {CPARAM})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ADAUGAADOCVIMAsync(ByVal CPARAM As String)
            ' Delegates to the two-argument overload, passing Nothing as userState.
            Me.ADAUGAADOCVIMAsync(CPARAM, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ADAUGAADOCVIMAsync(ByVal CPARAM As String, ByVal userState As Object)
            ' Once set, the field is reused by later ADAUGAADOCVIM async calls on this proxy
            ' instance for as long as it stays set.
            If (Me.ADAUGAADOCVIMOperationCompleted Is Nothing) Then
                Me.ADAUGAADOCVIMOperationCompleted = AddressOf Me.OnADAUGAADOCVIMOperationCompleted
            End If
            ' Returns as soon as the request is queued; the Integer result is available only
            ' through ADAUGAADOCVIMCompleted.
            Me.InvokeAsync("ADAUGAADOCVIM", New Object() {CPARAM}, Me.ADAUGAADOCVIMOperationCompleted, userState)
        End Sub
        
        Private Sub OnADAUGAADOCVIMOperationCompleted(ByVal arg As Object)
            ' Testing the backing field rather than raising the event directly avoids allocating
            ' event arguments when there are no subscribers.
            If (Not (Me.ADAUGAADOCVIMCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ADAUGAADOCVIMCompleted(Me, New ADAUGAADOCVIMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEDOCVIM", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGEDOCVIM(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Sends a single Integer. The same name string drives both this call and the lookup of
            ' the SoapRpcMethod action declared above the method.
            Dim results() As Object = Me.Invoke("STERGEDOCVIM", New Object() {NUID})
            ' A Nothing result converts to False here, the same as an explicit False from the
            ' server.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub STERGEDOCVIMAsync(ByVal NUID As Integer)
            Me.STERGEDOCVIMAsync(NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub STERGEDOCVIMAsync(ByVal NUID As Integer, ByVal userState As Object)
            If (Me.STERGEDOCVIMOperationCompleted Is Nothing) Then
                Me.STERGEDOCVIMOperationCompleted = AddressOf Me.OnSTERGEDOCVIMOperationCompleted
            End If
            ' Returns immediately; any failure is reported through the Error value of
            ' STERGEDOCVIMCompleted, not as an exception from this call.
            Me.InvokeAsync("STERGEDOCVIM", New Object() {NUID}, Me.STERGEDOCVIMOperationCompleted, userState)
        End Sub
        
        Private Sub OnSTERGEDOCVIMOperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGEDOCVIMCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the same four completion values in the STERGEDOCVIM-specific args type, so
                ' handlers of other operations never see this result.
                RaiseEvent STERGEDOCVIMCompleted(Me, New STERGEDOCVIMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICADOCVIM", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICADOCVIM(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Same two-argument layout as MODIFICAADOCVIM, but sent under its own operation name
            ' and SOAP action.
            Dim results() As Object = Me.Invoke("MODIFICADOCVIM", New Object() {CPARAM, NUID})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MODIFICADOCVIMAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            Me.MODIFICADOCVIMAsync(CPARAM, NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MODIFICADOCVIMAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            If (Me.MODIFICADOCVIMOperationCompleted Is Nothing) Then
                Me.MODIFICADOCVIMOperationCompleted = AddressOf Me.OnMODIFICADOCVIMOperationCompleted
            End If
            ' The array is built fresh for each call from values passed ByVal, so later changes to
            ' the caller's variables do not affect a request that is already queued.
            Me.InvokeAsync("MODIFICADOCVIM", New Object() {CPARAM, NUID}, Me.MODIFICADOCVIMOperationCompleted, userState)
        End Sub
        
        Private Sub OnMODIFICADOCVIMOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICADOCVIMCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded as they are, so this event is raised for
                ' failed and cancelled calls as well as successful ones.
                RaiseEvent MODIFICADOCVIMCompleted(Me, New MODIFICADOCVIMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGADOCVIM", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGADOCVIM(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' CPARAM is placed in the array even when it is Nothing; the proxy does no validation
            ' before sending.
            Dim results() As Object = Me.Invoke("ADAUGADOCVIM", New Object() {CPARAM})
            ' The Integer returned is whatever the server puts in its Result element, converted at
            ' run time.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ADAUGADOCVIMAsync(ByVal CPARAM As String)
            Me.ADAUGADOCVIMAsync(CPARAM, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ADAUGADOCVIMAsync(ByVal CPARAM As String, ByVal userState As Object)
            If (Me.ADAUGADOCVIMOperationCompleted Is Nothing) Then
                Me.ADAUGADOCVIMOperationCompleted = AddressOf Me.OnADAUGADOCVIMOperationCompleted
            End If
            ' The request goes out under the name "ADAUGADOCVIM", which must stay identical to the
            ' synchronous method name above for InvokeAsync to resolve it.
            Me.InvokeAsync("ADAUGADOCVIM", New Object() {CPARAM}, Me.ADAUGADOCVIMOperationCompleted, userState)
        End Sub
        
        Private Sub OnADAUGADOCVIMOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGADOCVIMCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when at least one handler is attached to ADAUGADOCVIMCompleted.
                RaiseEvent ADAUGADOCVIMCompleted(Me, New ADAUGADOCVIMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.Imprima_Situatia_Voucherului", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function Imprima_Situatia_Voucherului(ByVal NVOU_COD As Integer, ByVal LLOCAL As Boolean) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Both arguments travel in declaration order: the Integer NVOU_COD first, then the
            ' Boolean LLOCAL.
            Dim results() As Object = Me.Invoke("Imprima_Situatia_Voucherului", New Object() {NVOU_COD, LLOCAL})
            ' CType to String returns Nothing when results(0) is Nothing; otherwise it converts
            ' the returned value to its string form.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Imprima_Situatia_VoucheruluiAsync(ByVal NVOU_COD As Integer, ByVal LLOCAL As Boolean)
            Me.Imprima_Situatia_VoucheruluiAsync(NVOU_COD, LLOCAL, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Imprima_Situatia_VoucheruluiAsync(ByVal NVOU_COD As Integer, ByVal LLOCAL As Boolean, ByVal userState As Object)
            If (Me.Imprima_Situatia_VoucheruluiOperationCompleted Is Nothing) Then
                Me.Imprima_Situatia_VoucheruluiOperationCompleted = AddressOf Me.OnImprima_Situatia_VoucheruluiOperationCompleted
            End If
            ' Queues the same two-element array as the blocking call, so the synchronous and
            ' asynchronous paths send identical requests.
            Me.InvokeAsync("Imprima_Situatia_Voucherului", New Object() {NVOU_COD, LLOCAL}, Me.Imprima_Situatia_VoucheruluiOperationCompleted, userState)
        End Sub
        
        Private Sub OnImprima_Situatia_VoucheruluiOperationCompleted(ByVal arg As Object)
            If (Not (Me.Imprima_Situatia_VoucheruluiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets a caller that started several print requests match each
                ' completion back to its request.
                RaiseEvent Imprima_Situatia_VoucheruluiCompleted(Me, New Imprima_Situatia_VoucheruluiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.select_acomenzi_to_voucher", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function select_acomenzi_to_voucher(ByVal clist_acome_codes As String, ByVal NVOU_COD As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' clist_acome_codes is sent as one String; any list structure inside it is interpreted
            ' only by the server, not by this proxy.
            Dim results() As Object = Me.Invoke("select_acomenzi_to_voucher", New Object() {clist_acome_codes, NVOU_COD})
            ' The String result is returned without inspection or parsing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub select_acomenzi_to_voucherAsync(ByVal clist_acome_codes As String, ByVal NVOU_COD As Integer)
            Me.select_acomenzi_to_voucherAsync(clist_acome_codes, NVOU_COD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub select_acomenzi_to_voucherAsync(ByVal clist_acome_codes As String, ByVal NVOU_COD As Integer, ByVal userState As Object)
            If (Me.select_acomenzi_to_voucherOperationCompleted Is Nothing) Then
                Me.select_acomenzi_to_voucherOperationCompleted = AddressOf Me.Onselect_acomenzi_to_voucherOperationCompleted
            End If
            ' The argument order here must stay in step with select_acomenzi_to_voucher, because
            ' both calls use the same operation name.
            Me.InvokeAsync("select_acomenzi_to_voucher", New Object() {clist_acome_codes, NVOU_COD}, Me.select_acomenzi_to_voucherOperationCompleted, userState)
        End Sub
        
        Private Sub Onselect_acomenzi_to_voucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.select_acomenzi_to_voucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion args keep the raw Results array from the base class, and the
                ' select_acomenzi_to_voucher args type exposes it to handlers.
                RaiseEvent select_acomenzi_to_voucherCompleted(Me, New select_acomenzi_to_voucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GetCard_iD", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GetCard_iD(ByVal iVou_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Takes an Integer and returns a String, the reverse of GetVoucher_Cod, which takes a
            ' String and returns an Integer.
            Dim results() As Object = Me.Invoke("GetCard_iD", New Object() {iVou_cod})
            ' A Nothing result stays Nothing after CType to String, so callers should expect a
            ' possible Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCard_iDAsync(ByVal iVou_cod As Integer)
            Me.GetCard_iDAsync(iVou_cod, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCard_iDAsync(ByVal iVou_cod As Integer, ByVal userState As Object)
            If (Me.GetCard_iDOperationCompleted Is Nothing) Then
                Me.GetCard_iDOperationCompleted = AddressOf Me.OnGetCard_iDOperationCompleted
            End If
            ' The callback field is filled just before this line, so the delegate passed here is
            ' never Nothing.
            Me.InvokeAsync("GetCard_iD", New Object() {iVou_cod}, Me.GetCard_iDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCard_iDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCard_iDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers attached after the call was queued still receive this event, because
                ' the subscriber check happens only when the call completes.
                RaiseEvent GetCard_iDCompleted(Me, New GetCard_iDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GetVoucher_Cod", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function GetVoucher_Cod(ByVal cVou_Id As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' cVou_Id is sent as a String and the Integer result is read from the Result element.
            Dim results() As Object = Me.Invoke("GetVoucher_Cod", New Object() {cVou_Id})
            ' CType to Integer accepts numeric values and numeric strings at run time; a Nothing
            ' result becomes 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVoucher_CodAsync(ByVal cVou_Id As String)
            Me.GetVoucher_CodAsync(cVou_Id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVoucher_CodAsync(ByVal cVou_Id As String, ByVal userState As Object)
            If (Me.GetVoucher_CodOperationCompleted Is Nothing) Then
                Me.GetVoucher_CodOperationCompleted = AddressOf Me.OnGetVoucher_CodOperationCompleted
            End If
            ' The asynchronous form sends the same single-string array as GetVoucher_Cod, so its
            ' completion results carry the same Integer.
            Me.InvokeAsync("GetVoucher_Cod", New Object() {cVou_Id}, Me.GetVoucher_CodOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVoucher_CodOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVoucher_CodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVoucher_CodCompleted(Me, New GetVoucher_CodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.Sold_voucher", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function Sold_voucher(ByVal cVou_Id As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Double
            ' Here cVou_Id is typed Integer, while GetVoucher_Cod uses the same parameter name
            ' with a String type.
            Dim results() As Object = Me.Invoke("Sold_voucher", New Object() {cVou_Id})
            ' The Double comes from a runtime conversion of results(0); a Nothing value becomes 0.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Sold_voucherAsync(ByVal cVou_Id As Integer)
            Me.Sold_voucherAsync(cVou_Id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Sold_voucherAsync(ByVal cVou_Id As Integer, ByVal userState As Object)
            If (Me.Sold_voucherOperationCompleted Is Nothing) Then
                Me.Sold_voucherOperationCompleted = AddressOf Me.OnSold_voucherOperationCompleted
            End If
            ' Only the operation name and this single Integer are sent; the return type plays no
            ' part in building the request.
            Me.InvokeAsync("Sold_voucher", New Object() {cVou_Id}, Me.Sold_voucherOperationCompleted, userState)
        End Sub
        
        Private Sub OnSold_voucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.Sold_voucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Double result stays boxed inside Results until the Sold_voucher args type
                ' reads it.
                RaiseEvent Sold_voucherCompleted(Me, New Sold_voucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEVOUCHER", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function STERGEVOUCHER(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Same one-Integer shape as STERGEDOCVIM and STERGEADOCVIM, but dispatched under the
            ' STERGEVOUCHER action.
            Dim results() As Object = Me.Invoke("STERGEVOUCHER", New Object() {NUID})
            ' Converts the Result element to Boolean; Nothing converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub STERGEVOUCHERAsync(ByVal NUID As Integer)
            Me.STERGEVOUCHERAsync(NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub STERGEVOUCHERAsync(ByVal NUID As Integer, ByVal userState As Object)
            If (Me.STERGEVOUCHEROperationCompleted Is Nothing) Then
                Me.STERGEVOUCHEROperationCompleted = AddressOf Me.OnSTERGEVOUCHEROperationCompleted
            End If
            ' A separate callback field for STERGEVOUCHER keeps its completions from reaching the
            ' STERGEDOCVIM or STERGEADOCVIM events.
            Me.InvokeAsync("STERGEVOUCHER", New Object() {NUID}, Me.STERGEVOUCHEROperationCompleted, userState)
        End Sub
        
        Private Sub OnSTERGEVOUCHEROperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGEVOUCHERCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is forwarded, so handlers must check it and Error before they rely on
                ' the result.
                RaiseEvent STERGEVOUCHERCompleted(Me, New STERGEVOUCHERCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAVOUCHER", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function MODIFICAVOUCHER(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' CPARAM first, NUID second, matching the signature; the same layout is used by every
            ' MODIFICA operation in this class.
            Dim results() As Object = Me.Invoke("MODIFICAVOUCHER", New Object() {CPARAM, NUID})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MODIFICAVOUCHERAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            ' Forwards with Nothing as userState, so handlers cannot tell concurrent calls apart
            ' by UserState.
            Me.MODIFICAVOUCHERAsync(CPARAM, NUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MODIFICAVOUCHERAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            If (Me.MODIFICAVOUCHEROperationCompleted Is Nothing) Then
                Me.MODIFICAVOUCHEROperationCompleted = AddressOf Me.OnMODIFICAVOUCHEROperationCompleted
            End If
            ' The request is identified only by the "MODIFICAVOUCHER" string and the argument
            ' array; the userState object is kept locally and is not sent to the server.
            Me.InvokeAsync("MODIFICAVOUCHER", New Object() {CPARAM, NUID}, Me.MODIFICAVOUCHEROperationCompleted, userState)
        End Sub
        
        Private Sub OnMODIFICAVOUCHEROperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICAVOUCHERCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The MODIFICAVOUCHER-specific args type receives the same four values that every
                ' other completion handler in this class forwards.
                RaiseEvent MODIFICAVOUCHERCompleted(Me, New MODIFICAVOUCHERCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAVOUCHER", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")>  _
        Public Function ADAUGAVOUCHER(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Returns an Integer taken from the Result element; as with the other Integer
            ' operations, a Nothing value converts to 0.
            Dim results() As Object = Me.Invoke("ADAUGAVOUCHER", New Object() {CPARAM})
            ' A server value that cannot be converted to Integer raises InvalidCastException here,
            ' after the remote call has already completed.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ADAUGAVOUCHERAsync(ByVal CPARAM As String)
            ' Passes Nothing as userState to the two-argument overload, so the completion event
            ' carries no caller token.
            Me.ADAUGAVOUCHERAsync(CPARAM, Nothing)
        End Sub
        
    End Class
    
End Namespace
