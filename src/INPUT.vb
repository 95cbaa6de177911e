''' <summary>
''' A numeric keypad form that builds an entry in the CodClient field and leaves its result in
''' _Pintest when it closes. Digit, point and clear buttons update the field and _Pintest together
''' and give focus back to the field, so keypad taps and keyboard typing can be mixed. Load starts
''' both empty. OK and the Enter key copy the field text into _Pintest before closing, while the
''' picture box closes with _Pintest empty.
''' </summary>
Public Class INPUT

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Emptying _Pintest before closing means the form leaves no entry behind.
        _Pintest = ""
        Me.Close()
    End Sub

    Private Sub _1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _1.Click
        ' Each digit button appends to both _Pintest and the field, and then refocuses the field
        ' so typing can continue on the keyboard.
        _Pintest = _Pintest + "1"
        CodClient.Text = CodClient.Text + "1"
        CodClient.Focus()
    End Sub

    Private Sub _2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _2.Click
        _Pintest = _Pintest + "2"
        CodClient.Text = CodClient.Text + "2"
        CodClient.Focus()
    End Sub

    Private Sub _3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _3.Click
        _Pintest = _Pintest + "3"
        CodClient.Text = CodClient.Text + "3"
        CodClient.Focus()
    End Sub

    Private Sub _4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _4.Click
        _Pintest = _Pintest + "4"
        CodClient.Text = CodClient.Text + "4"
        CodClient.Focus()
    End Sub

    Private Sub _5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _5.Click
        _Pintest = _Pintest + "5"
        CodClient.Text = CodClient.Text + "5"
        CodClient.Focus()
    End Sub

    Private Sub _6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _6.Click
        _Pintest = _Pintest + "6"
        CodClient.Text = CodClient.Text + "6"
        CodClient.Focus()
    End Sub

    Private Sub _7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _7.Click
        _Pintest = _Pintest + "7"
        CodClient.Text = CodClient.Text + "7"
        CodClient.Focus()
    End Sub

    Private Sub _8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _8.Click
        _Pintest = _Pintest + "8"
        CodClient.Text = CodClient.Text + "8"
        CodClient.Focus()
    End Sub

    Private Sub _9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _9.Click
        _Pintest = _Pintest + "9"
        CodClient.Text = CodClient.Text + "9"
        CodClient.Focus()
    End Sub

    Private Sub _0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _0.Click
        _Pintest = _Pintest + "0"
        CodClient.Text = CodClient.Text + "0"
        CodClient.Focus()
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' The field text replaces the built-up _Pintest, so digits typed straight into the field
        ' count too.
        _Pintest = CodClient.Text
        ' OK also sets i_Voucher_cod to -1, which the Enter path does not do.
        i_Voucher_cod = -1
        Me.Close()
    End Sub

    Private Sub _C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _C.Click
        _Pintest = ""
        CodClient.Text = ""
        CodClient.Focus()
    End Sub

    Private Sub CodClient_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CodClient.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Enter takes the field text and strips every "%" and "?" from it, so "%4512?" becomes
            ' "4512". OK does not strip these characters.
            _Pintest = CodClient.Text
            _Pintest = _Pintest.Replace("%", "")
            _Pintest = _Pintest.Replace("?", "")
            Me.Close()
        End If

        ' Focus returns to the field after every key, Enter or not.
        CodClient.Focus()
    End Sub

    Private Sub INPUT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both the result and the field start empty, so an earlier entry never carries into a new
        ' one.
        _Pintest = ""
        CodClient.Text = ""
        CodClient.Focus()
    End Sub

    Private Sub INPUT_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' The field takes focus each time the form is activated, so typing goes into it without a
        ' click.
        CodClient.Focus()
    End Sub

    ''' <summary>
    ''' Only one decimal point is allowed, and the check looks at the field text, so a point typed
    ''' on the keyboard counts too: after "12." a second tap on the point does nothing.
    ''' </summary>
    Private Sub punct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles punct.Click
        Dim n As Integer
        n = CodClient.Text.IndexOf(".")
        If n < 0 Then
            _Pintest = _Pintest + "."
            CodClient.Text = CodClient.Text + "."
        End If
        CodClient.Focus()
    End Sub
End Class
