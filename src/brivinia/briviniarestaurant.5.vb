' A SOAP RPC client proxy exposes two remote operations that take no arguments, and each has a
' blocking call and a pair of async overloads. The blocking calls send the request through Invoke
' and cast the first returned value. The async overloads create a completion callback once, start
' the call with InvokeAsync and pass the caller's state along. When an ISMODULWEB call completes,
' the handler wraps the outcome into event arguments and raises an event.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace brivinia
    
    Partial Public Class briviniarestaurant
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.ISMODULWEB", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function ISMODULWEB() As <System.Xml.Serialization.SoapElementAttribute("Result")> Boolean
            ' The empty argument array matches the operation's lack of parameters, and the reply's
            ' values come back in order in results.
            Dim results() As Object = Me.Invoke("ISMODULWEB", New Object(-1) {})
            ' Under CType, a Nothing result becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ISMODULWEBAsync()
            ' Passing Nothing leaves the completion arguments with no user state to tell calls
            ' apart.
            Me.ISMODULWEBAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ISMODULWEBAsync(ByVal userState As Object)
            ' The delegate is built on the first async call and reused afterwards.
            If (Me.ISMODULWEBOperationCompleted Is Nothing) Then
                Me.ISMODULWEBOperationCompleted = AddressOf Me.OnISMODULWEBOperationCompleted
            End If
            ' This returns at once, and the callback runs when the reply arrives or the call
            ' fails.
            Me.InvokeAsync("ISMODULWEB", New Object(-1) {}, Me.ISMODULWEBOperationCompleted, userState)
        End Sub
        
        Private Sub OnISMODULWEBOperationCompleted(ByVal arg As Object)
            ' With no handlers attached, the outcome is dropped.
            If (Not (Me.ISMODULWEBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error or Cancelled before reading the result.
                RaiseEvent ISMODULWEBCompleted(Me, New ISMODULWEBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://tempuri.org/briviniarestaurant/action/briviniarestaurant.TESTWEB", RequestNamespace:="http://tempuri.org/briviniarestaurant/message/", ResponseNamespace:="http://tempuri.org/briviniarestaurant/message/")> _
        Public Function TESTWEB() As <System.Xml.Serialization.SoapElementAttribute("Result")> String
            Dim results() As Object = Me.Invoke("TESTWEB", New Object(-1) {})
            ' A Nothing result stays Nothing here.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TESTWEBAsync()
            Me.TESTWEBAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TESTWEBAsync(ByVal userState As Object)
            ' This follows the ISMODULWEB pattern: the callback is created once and then reused.
            If (Me.TESTWEBOperationCompleted Is Nothing) Then
                Me.TESTWEBOperationCompleted = AddressOf Me.OnTESTWEBOperationCompleted
            End If
            Me.InvokeAsync("TESTWEB", New Object(-1) {}, Me.TESTWEBOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
