' Exposes each operation of the briviniarestaurant SOAP web service as a method on a client proxy
' that inherits SoapHttpClientProtocol. Each operation gets a blocking function and a pair of
' Async overloads. A blocking call puts its arguments into an object array in declaration order
' and passes it to the inherited Invoke. It then casts element 0 of the returned array to the
' declared result type. An Async call caches a per-operation callback delegate in a field on first
' use and starts InvokeAsync with it. When the base class reports completion, a private handler
' wraps the results, error, cancellation flag and caller state in a typed event-args object and
' raises that operation's Completed event, so callers must attach a handler before starting the
' call.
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
        ''' Starts the remote call and returns at once; the outcome arrives only through the
        ''' Completed event, never as a return value.
        ''' </summary>
        Public Overloads Sub ADAUGAANOTADEPLATAAsync(ByVal CPARAM As String, ByVal userState As Object)
            ' The delegate field begins as Nothing, so the AddressOf assignment runs on the first
            ' Async call of each proxy instance and later calls reuse the same delegate.
            If (Me.ADAUGAANOTADEPLATAOperationCompleted Is Nothing) Then
                Me.ADAUGAANOTADEPLATAOperationCompleted = AddressOf Me.OnADAUGAANOTADEPLATAOperationCompleted
            End If
            ' The base class looks up this name string among the attributed proxy methods of the
            ' class to find its SOAP metadata, so it must match such a method name exactly.
            ' userState is carried unchanged into the event args so a handler can tell overlapping
            ' calls apart.
            Me.InvokeAsync("ADAUGAANOTADEPLATA", New Object() {CPARAM}, Me.ADAUGAANOTADEPLATAOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' InvokeAsync posts this callback through the synchronization context captured when the
        ''' call started, so in a Windows Forms application it runs on the thread that called the
        ''' Async method.
        ''' </summary>
        Private Sub OnADAUGAANOTADEPLATAOperationCompleted(ByVal arg As Object)
            ' ADAUGAANOTADEPLATACompletedEvent is the hidden backing field that Visual Basic
            ' creates for the event. It is Nothing while no handler is attached, and in that case
            ' the whole outcome, including any error, is dropped.
            If (Not (Me.ADAUGAANOTADEPLATACompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast matches
                ' what the base class passes in.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is still the raw, untyped object array, and Error holds the exception
                ' instead of throwing it, so a handler must check Error and Cancelled before
                ' reading any result.
                RaiseEvent ADAUGAANOTADEPLATACompleted(Me, New ADAUGAANOTADEPLATACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' RPC-style SOAP binding: the first string becomes the SOAPAction header, and the two
        ''' namespaces qualify the request and response wrapper elements. The attribute on the
        ''' return type names the returned element Result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGANOTADEPLATA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function ADAUGANOTADEPLATA(ByVal CPARAM As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            ' Blocks the calling thread until the response is read. A SOAP fault surfaces as a
            ' SoapException and a transport failure as a WebException; both propagate to the
            ' caller.
            Dim results() As Object = Me.Invoke("ADAUGANOTADEPLATA", New Object() {CPARAM})
            ' Element 0 of results is the return value, and any out parameters would follow it. A
            ' boxed Integer 7 converts to 7 here, an incompatible value throws
            ' InvalidCastException, and an absent value gives 0.
            Return CType(results(0), Integer)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState, so handlers cannot tell apart completions of several calls
        ''' started through this overload.
        ''' </summary>
        Public Overloads Sub ADAUGANOTADEPLATAAsync(ByVal CPARAM As String)
            Me.ADAUGANOTADEPLATAAsync(CPARAM, Nothing)
        End Sub

        ''' <summary>
        ''' Same cached-delegate pattern as every other Async method here; only the operation name
        ''' and the argument array change.
        ''' </summary>
        Public Overloads Sub ADAUGANOTADEPLATAAsync(ByVal CPARAM As String, ByVal userState As Object)
            If (Me.ADAUGANOTADEPLATAOperationCompleted Is Nothing) Then
                Me.ADAUGANOTADEPLATAOperationCompleted = AddressOf Me.OnADAUGANOTADEPLATAOperationCompleted
            End If
            ' CPARAM is wrapped in a one-element array that the base class serializes by position
            ' against the parameter list of the attributed method.
            Me.InvokeAsync("ADAUGANOTADEPLATA", New Object() {CPARAM}, Me.ADAUGANOTADEPLATAOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Cancelled is True when the call was stopped through the inherited CancelAsync with the
        ''' same userState; in that case Results should not be read.
        ''' </summary>
        Private Sub OnADAUGANOTADEPLATAOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGANOTADEPLATACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ADAUGANOTADEPLATACompleted(Me, New ADAUGANOTADEPLATACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes no arguments, so the request carries only the empty operation wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETNR_EVIDCOMANDA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function GETNR_EVIDCOMANDA() As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' New Object(-1) {} declares an array whose upper bound is -1, which is Visual Basic's
            ' way of writing an array with zero elements.
            Dim results() As Object = Me.Invoke("GETNR_EVIDCOMANDA", New Object(-1) {})
            ' CType(Nothing, String) gives Nothing rather than throwing, so an absent result
            ' reaches the caller as Nothing, not as an empty string.
            Return CType(results(0), String)
        End Function

        Public Overloads Sub GETNR_EVIDCOMANDAAsync()
            Me.GETNR_EVIDCOMANDAAsync(Nothing)
        End Sub

        Public Overloads Sub GETNR_EVIDCOMANDAAsync(ByVal userState As Object)
            If (Me.GETNR_EVIDCOMANDAOperationCompleted Is Nothing) Then
                Me.GETNR_EVIDCOMANDAOperationCompleted = AddressOf Me.OnGETNR_EVIDCOMANDAOperationCompleted
            End If
            ' Builds the same empty argument array as the blocking call, so both paths send an
            ' identical request.
            Me.InvokeAsync("GETNR_EVIDCOMANDA", New Object(-1) {}, Me.GETNR_EVIDCOMANDAOperationCompleted, userState)
        End Sub

        Private Sub OnGETNR_EVIDCOMANDAOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETNR_EVIDCOMANDACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GETNR_EVIDCOMANDACompleted(Me, New GETNR_EVIDCOMANDACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes a String identifier, while STERGECOMENZI below takes an Integer; the two are
        ''' separate remote operations selected by name, not overloads of one call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEACOMENZI", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function STERGEACOMENZI(ByVal CUID As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            Dim results() As Object = Me.Invoke("STERGEACOMENZI", New Object() {CUID})
            ' CType(Nothing, Boolean) yields False, so a missing result reads the same as a
            ' reported False.
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub STERGEACOMENZIAsync(ByVal CUID As String)
            Me.STERGEACOMENZIAsync(CUID, Nothing)
        End Sub

        Public Overloads Sub STERGEACOMENZIAsync(ByVal CUID As String, ByVal userState As Object)
            If (Me.STERGEACOMENZIOperationCompleted Is Nothing) Then
                Me.STERGEACOMENZIOperationCompleted = AddressOf Me.OnSTERGEACOMENZIOperationCompleted
            End If
            Me.InvokeAsync("STERGEACOMENZI", New Object() {CUID}, Me.STERGEACOMENZIOperationCompleted, userState)
        End Sub

        Private Sub OnSTERGEACOMENZIOperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGEACOMENZICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent STERGEACOMENZICompleted(Me, New STERGEACOMENZICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' NUID is an Integer, so it is sent as a SOAP int element; values outside the Int32 range
        ''' cannot reach the server through this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGECOMENZI", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function STERGECOMENZI(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' The Integer is boxed into the argument array; the base class unboxes and serializes
            ' it using the method's parameter metadata.
            Dim results() As Object = Me.Invoke("STERGECOMENZI", New Object() {NUID})
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub STERGECOMENZIAsync(ByVal NUID As Integer)
            Me.STERGECOMENZIAsync(NUID, Nothing)
        End Sub

        Public Overloads Sub STERGECOMENZIAsync(ByVal NUID As Integer, ByVal userState As Object)
            If (Me.STERGECOMENZIOperationCompleted Is Nothing) Then
                Me.STERGECOMENZIOperationCompleted = AddressOf Me.OnSTERGECOMENZIOperationCompleted
            End If
            Me.InvokeAsync("STERGECOMENZI", New Object() {NUID}, Me.STERGECOMENZIOperationCompleted, userState)
        End Sub

        Private Sub OnSTERGECOMENZIOperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGECOMENZICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent STERGECOMENZICompleted(Me, New STERGECOMENZICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends six arguments in this exact order: five Integers and LCANTITATE as a String. Any
        ''' number formatting of LCANTITATE is left entirely to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICACANTITATE", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function MODIFICACANTITATE(ByVal lch_cod As Integer, ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal LNR_CLIENT As Integer, ByVal LMSTO_COD As Integer, ByVal LCANTITATE As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' The array order must mirror the signature. Swapping LZONA_COD and LMASA_COD would
            ' still compile, because both are Integer, but values 3 and 12 would then reach the
            ' server as 12 and 3.
            Dim results() As Object = Me.Invoke("MODIFICACANTITATE", New Object() {lch_cod, LZONA_COD, LMASA_COD, LNR_CLIENT, LMSTO_COD, LCANTITATE})
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Forwards all six arguments unchanged and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub MODIFICACANTITATEAsync(ByVal lch_cod As Integer, ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal LNR_CLIENT As Integer, ByVal LMSTO_COD As Integer, ByVal LCANTITATE As String)
            Me.MODIFICACANTITATEAsync(lch_cod, LZONA_COD, LMASA_COD, LNR_CLIENT, LMSTO_COD, LCANTITATE, Nothing)
        End Sub

        Public Overloads Sub MODIFICACANTITATEAsync(ByVal lch_cod As Integer, ByVal LZONA_COD As Integer, ByVal LMASA_COD As Integer, ByVal LNR_CLIENT As Integer, ByVal LMSTO_COD As Integer, ByVal LCANTITATE As String, ByVal userState As Object)
            If (Me.MODIFICACANTITATEOperationCompleted Is Nothing) Then
                Me.MODIFICACANTITATEOperationCompleted = AddressOf Me.OnMODIFICACANTITATEOperationCompleted
            End If
            ' Repeats the argument list of the blocking call. When a parameter is added or
            ' reordered, both arrays and both signatures must change together or the two paths
            ' will send different requests.
            Me.InvokeAsync("MODIFICACANTITATE", New Object() {lch_cod, LZONA_COD, LMASA_COD, LNR_CLIENT, LMSTO_COD, LCANTITATE}, Me.MODIFICACANTITATEOperationCompleted, userState)
        End Sub

        Private Sub OnMODIFICACANTITATEOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICACANTITATECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MODIFICACANTITATECompleted(Me, New MODIFICACANTITATECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' MODIFICAACOMENZI and MODIFICACOMENZI share an identical signature; only the operation
        ''' name string decides which remote operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAACOMENZI", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function MODIFICAACOMENZI(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' CPARAM goes first and NUID second, matching the parameter order that the base class
            ' reads from this method's signature.
            Dim results() As Object = Me.Invoke("MODIFICAACOMENZI", New Object() {CPARAM, NUID})
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub MODIFICAACOMENZIAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            Me.MODIFICAACOMENZIAsync(CPARAM, NUID, Nothing)
        End Sub

        Public Overloads Sub MODIFICAACOMENZIAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            If (Me.MODIFICAACOMENZIOperationCompleted Is Nothing) Then
                Me.MODIFICAACOMENZIOperationCompleted = AddressOf Me.OnMODIFICAACOMENZIOperationCompleted
            End If
            Me.InvokeAsync("MODIFICAACOMENZI", New Object() {CPARAM, NUID}, Me.MODIFICAACOMENZIOperationCompleted, userState)
        End Sub

        Private Sub OnMODIFICAACOMENZIOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICAACOMENZICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MODIFICAACOMENZICompleted(Me, New MODIFICAACOMENZICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same shape as MODIFICAACOMENZI above, with its own action string, delegate field and
        ''' Completed event.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICACOMENZI", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function MODIFICACOMENZI(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            Dim results() As Object = Me.Invoke("MODIFICACOMENZI", New Object() {CPARAM, NUID})
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub MODIFICACOMENZIAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            Me.MODIFICACOMENZIAsync(CPARAM, NUID, Nothing)
        End Sub

        Public Overloads Sub MODIFICACOMENZIAsync(ByVal CPARAM As String, ByVal NUID As Integer, ByVal userState As Object)
            If (Me.MODIFICACOMENZIOperationCompleted Is Nothing) Then
                Me.MODIFICACOMENZIOperationCompleted = AddressOf Me.OnMODIFICACOMENZIOperationCompleted
            End If
            Me.InvokeAsync("MODIFICACOMENZI", New Object() {CPARAM, NUID}, Me.MODIFICACOMENZIOperationCompleted, userState)
        End Sub

        Private Sub OnMODIFICACOMENZIOperationCompleted(ByVal arg As Object)
            If (Not (Me.MODIFICACOMENZICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MODIFICACOMENZICompleted(Me, New MODIFICACOMENZICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Returns an Integer from the server. The proxy neither checks nor interprets that number;
        ''' it only converts the value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGAACOMENZI", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function ADAUGAACOMENZI(ByVal CPARAMCOMENZI As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            Dim results() As Object = Me.Invoke("ADAUGAACOMENZI", New Object() {CPARAMCOMENZI})
            ' An absent result converts to 0 through CType(Nothing, Integer), so a caller cannot
            ' tell a real zero from a missing value.
            Return CType(results(0), Integer)
        End Function

        Public Overloads Sub ADAUGAACOMENZIAsync(ByVal CPARAMCOMENZI As String)
            Me.ADAUGAACOMENZIAsync(CPARAMCOMENZI, Nothing)
        End Sub

        Public Overloads Sub ADAUGAACOMENZIAsync(ByVal CPARAMCOMENZI As String, ByVal userState As Object)
            If (Me.ADAUGAACOMENZIOperationCompleted Is Nothing) Then
                Me.ADAUGAACOMENZIOperationCompleted = AddressOf Me.OnADAUGAACOMENZIOperationCompleted
            End If
            Me.InvokeAsync("ADAUGAACOMENZI", New Object() {CPARAMCOMENZI}, Me.ADAUGAACOMENZIOperationCompleted, userState)
        End Sub

        Private Sub OnADAUGAACOMENZIOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGAACOMENZICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ADAUGAACOMENZICompleted(Me, New ADAUGAACOMENZICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Separate remote operation with the same String-in, Integer-out shape as ADAUGAACOMENZI;
        ''' the two differ only in the name sent to the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ADAUGACOMENZI", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function ADAUGACOMENZI(ByVal CPARAMCOMENZI As String) As <System.Xml.Serialization.SoapElementAttribute("Result")> Integer
            Dim results() As Object = Me.Invoke("ADAUGACOMENZI", New Object() {CPARAMCOMENZI})
            Return CType(results(0), Integer)
        End Function

        Public Overloads Sub ADAUGACOMENZIAsync(ByVal CPARAMCOMENZI As String)
            Me.ADAUGACOMENZIAsync(CPARAMCOMENZI, Nothing)
        End Sub

        Public Overloads Sub ADAUGACOMENZIAsync(ByVal CPARAMCOMENZI As String, ByVal userState As Object)
            If (Me.ADAUGACOMENZIOperationCompleted Is Nothing) Then
                Me.ADAUGACOMENZIOperationCompleted = AddressOf Me.OnADAUGACOMENZIOperationCompleted
            End If
            Me.InvokeAsync("ADAUGACOMENZI", New Object() {CPARAMCOMENZI}, Me.ADAUGACOMENZIOperationCompleted, userState)
        End Sub

        Private Sub OnADAUGACOMENZIOperationCompleted(ByVal arg As Object)
            If (Not (Me.ADAUGACOMENZICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ADAUGACOMENZICompleted(Me, New ADAUGACOMENZICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The result is returned as a plain String and the proxy does no XML parsing, so the
        ''' caller must load it into an XML reader or document itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.getzonaValoarePeChelnerasXml", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function getzonaValoarePeChelnerasXml(ByVal lch_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            Dim results() As Object = Me.Invoke("getzonaValoarePeChelnerasXml", New Object() {lch_cod})
            ' The String passes through unchanged, so any escaping or encoding the server applied
            ' is kept as is.
            Return CType(results(0), String)
        End Function

        Public Overloads Sub getzonaValoarePeChelnerasXmlAsync(ByVal lch_cod As Integer)
            Me.getzonaValoarePeChelnerasXmlAsync(lch_cod, Nothing)
        End Sub

        Public Overloads Sub getzonaValoarePeChelnerasXmlAsync(ByVal lch_cod As Integer, ByVal userState As Object)
            If (Me.getzonaValoarePeChelnerasXmlOperationCompleted Is Nothing) Then
                Me.getzonaValoarePeChelnerasXmlOperationCompleted = AddressOf Me.OngetzonaValoarePeChelnerasXmlOperationCompleted
            End If
            Me.InvokeAsync("getzonaValoarePeChelnerasXml", New Object() {lch_cod}, Me.getzonaValoarePeChelnerasXmlOperationCompleted, userState)
        End Sub

        Private Sub OngetzonaValoarePeChelnerasXmlOperationCompleted(ByVal arg As Object)
            If (Not (Me.getzonaValoarePeChelnerasXmlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getzonaValoarePeChelnerasXmlCompleted(Me, New getzonaValoarePeChelnerasXmlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes two Integer keys in the order lnCh_cod then lnZona_cod and returns a Double.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.getvaloareZona", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function getvaloareZona(ByVal lnCh_cod As Integer, ByVal lnZona_cod As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Double
            Dim results() As Object = Me.Invoke("getvaloareZona", New Object() {lnCh_cod, lnZona_cod})
            ' The value is read as a double, so fractional amounts carry binary floating-point
            ' rounding; for example, 0.1 is not stored exactly.
            Return CType(results(0), Double)
        End Function

        Public Overloads Sub getvaloareZonaAsync(ByVal lnCh_cod As Integer, ByVal lnZona_cod As Integer)
            Me.getvaloareZonaAsync(lnCh_cod, lnZona_cod, Nothing)
        End Sub

        Public Overloads Sub getvaloareZonaAsync(ByVal lnCh_cod As Integer, ByVal lnZona_cod As Integer, ByVal userState As Object)
            If (Me.getvaloareZonaOperationCompleted Is Nothing) Then
                Me.getvaloareZonaOperationCompleted = AddressOf Me.OngetvaloareZonaOperationCompleted
            End If
            Me.InvokeAsync("getvaloareZona", New Object() {lnCh_cod, lnZona_cod}, Me.getvaloareZonaOperationCompleted, userState)
        End Sub

        Private Sub OngetvaloareZonaOperationCompleted(ByVal arg As Object)
            If (Not (Me.getvaloareZonaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getvaloareZonaCompleted(Me, New getvaloareZonaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Parameterless operation that returns its data as a single String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.GETZONAASXML", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function GETZONAASXML() As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            ' Uses the zero-element array again, because the base class expects an array even when
            ' the operation has no arguments.
            Dim results() As Object = Me.Invoke("GETZONAASXML", New Object(-1) {})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub GETZONAASXMLAsync()
            Me.GETZONAASXMLAsync(Nothing)
        End Sub

        ''' <summary>
        ''' The delegate is created once per proxy; later calls, including overlapping ones, share
        ''' it and are told apart only by userState.
        ''' </summary>
        Public Overloads Sub GETZONAASXMLAsync(ByVal userState As Object)
            If (Me.GETZONAASXMLOperationCompleted Is Nothing) Then
                Me.GETZONAASXMLOperationCompleted = AddressOf Me.OnGETZONAASXMLOperationCompleted
            End If
            Me.InvokeAsync("GETZONAASXML", New Object(-1) {}, Me.GETZONAASXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGETZONAASXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETZONAASXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GETZONAASXMLCompleted(Me, New GETZONAASXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes a single Integer key and reports success as a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.STERGEZONA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function STERGEZONA(ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            Dim results() As Object = Me.Invoke("STERGEZONA", New Object() {NUID})
            ' As with the other Boolean operations, a missing result becomes False instead of
            ' raising an error.
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub STERGEZONAAsync(ByVal NUID As Integer)
            Me.STERGEZONAAsync(NUID, Nothing)
        End Sub

        Public Overloads Sub STERGEZONAAsync(ByVal NUID As Integer, ByVal userState As Object)
            If (Me.STERGEZONAOperationCompleted Is Nothing) Then
                Me.STERGEZONAOperationCompleted = AddressOf Me.OnSTERGEZONAOperationCompleted
            End If
            Me.InvokeAsync("STERGEZONA", New Object() {NUID}, Me.STERGEZONAOperationCompleted, userState)
        End Sub

        Private Sub OnSTERGEZONAOperationCompleted(ByVal arg As Object)
            If (Not (Me.STERGEZONACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent STERGEZONACompleted(Me, New STERGEZONACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes the String payload first and the Integer key second, the same order used by the
        ''' MODIFICA...COMENZI operations above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.MODIFICAZONA", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function MODIFICAZONA(ByVal CPARAM As String, ByVal NUID As Integer) As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' Both arguments are boxed in signature order; reversing them would not compile into a
            ' valid call, because the types differ.
            Dim results() As Object = Me.Invoke("MODIFICAZONA", New Object() {CPARAM, NUID})
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Forwards to the three-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub MODIFICAZONAAsync(ByVal CPARAM As String, ByVal NUID As Integer)
            Me.MODIFICAZONAAsync(CPARAM, NUID, Nothing)
        End Sub

    End Class

End Namespace
