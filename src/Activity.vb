''' <summary>
''' Watches the application's messages and stamps the time of the last key or mouse input.
''' </summary>
Public Class Activity
    Implements IMessageFilter

    Public LastActivity As DateTime = DateTime.Now

    Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        ' WM_KEYFIRST to WM_KEYLAST and WM_MOUSEFIRST to WM_MOUSELAST.
        If (m.Msg >= &H100 And m.Msg <= &H109) Or (m.Msg >= &H200 And m.Msg <= &H20E) Then LastActivity = DateTime.Now
        Return False
    End Function

End Class
