Module LoginOut

    ''' <summary>
    ''' The waiter whose PIN this is becomes SelectedChelner; False for an unknown PIN.
    ''' </summary>
    Public Function changeUser(ByVal pin As String) As Boolean
        For Each rw As DataRow In DSchelneri.Tables(0).Rows
            If pin <> "" AndAlso rw("CH_PIN").ToString = pin Then
                SelectedChelner = CInt(rw("CH_COD"))
                Return True
            End If
        Next
        Return False
    End Function

End Module
