''' <summary>
''' The waiter logs in by PIN, on the keypad or from a card reader, and goes to the tables.
''' </summary>
Public Class Login

    Private Sub Cifra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _1.Click, _2.Click, _3.Click, _4.Click, _5.Click, _6.Click, _7.Click, _8.Click, _9.Click, _0.Click
        Pintest = Pintest & CType(sender, Button).Text
        PIN.Text = Pintest
        Pinbox.Focus()
    End Sub

    Private Sub _C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _C.Click
        Pintest = ""
        PIN.Text = ""
        Pinbox.Focus()
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If Intra(Pintest) Then SelectFRM.ShowDialog()
        Curata()
    End Sub

    ''' <summary>The bills screen, after a valid PIN as for the tables.</summary>
    Private Sub btnNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNote.Click
        If Intra(Pintest) Then
            Dim note As New Npstatus
            note.ShowDialog()
            note.Dispose()
        End If
        Curata()
    End Sub

    ''' <summary>A card reader types the PIN into Pinbox and ends it with Enter.</summary>
    Private Sub Pinbox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Pinbox.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            If Intra(Pinbox.Text) Then SelectFRM.ShowDialog()
            Curata()
        End If
    End Sub

    Private Function Intra(ByVal cPin As String) As Boolean
        If LoginOut.changeUser(cPin) Then Return True
        MsgBox("Utilizator inexistent !!! ", MsgBoxStyle.Exclamation, " Login ... ")
        Return False
    End Function

    Private Sub Curata()
        Pintest = ""
        PIN.Text = ""
        Pinbox.Text = ""
        Pinbox.Focus()
    End Sub

    Private Sub Login_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Pinbox.Focus()
    End Sub

End Class
