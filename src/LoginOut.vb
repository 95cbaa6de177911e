Module LoginOut

    ''' <summary>
    ''' The waiter whose PIN this is; Nothing for an unknown or empty PIN.
    ''' </summary>
    Public Function ChelnerCuPin(ByVal pin As String) As DataRow
        For Each rw As DataRow In DSchelneri.Tables(0).Rows
            If pin <> "" AndAlso rw("CH_PIN").ToString = pin Then Return rw
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The waiter whose PIN this is becomes SelectedChelner; False for an unknown PIN.
    ''' </summary>
    Public Function changeUser(ByVal pin As String) As Boolean
        Dim rw As DataRow = ChelnerCuPin(pin)
        If rw Is Nothing Then Return False
        SelectedChelner = CInt(rw("CH_COD"))
        Return True
    End Function

End Module
