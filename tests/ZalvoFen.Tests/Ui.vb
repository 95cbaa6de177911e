Imports System.Reflection

''' <summary>
''' Drives the program's forms as a user would. Run performs an action on this thread; each form
''' that appears meanwhile (a dialog, a message box, a screen) is handed to the steps given for its
''' type, in order; a modal form with no step left is closed. The texts of the message boxes shown
''' are returned.
''' </summary>
Friend Class Ui

    Private ReadOnly steps As New Dictionary(Of Type, Queue(Of Action(Of Form)))
    Private ReadOnly replies As New Queue(Of String)

    ''' <summary>The button that the next message box is answered with ("Yes", "No"); Close when none.</summary>
    Public Function Reply(ByVal button As String) As Ui
        replies.Enqueue(button)
        Return Me
    End Function

    Public Function [On](Of T As Form)(ByVal stepAction As Action(Of T)) As Ui
        If Not steps.ContainsKey(GetType(T)) Then steps(GetType(T)) = New Queue(Of Action(Of Form))
        steps(GetType(T)).Enqueue(Sub(f) stepAction(CType(f, T)))
        Return Me
    End Function

    Public Function Run(ByVal action As Action) As List(Of String)
        Dim messages As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 40}
        Dim started As DateTime = DateTime.Now
        Dim trace As New List(Of String)
        AddHandler timer.Tick,
            Sub()
                If (DateTime.Now - started).TotalSeconds > 30 Then
                    ' A form left open with no step would hang the test: close them all and fail.
                    If failure Is Nothing Then failure = New TimeoutException("still running after: " & String.Join(", ", trace))
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                        f.Close()
                    Next
                    Return
                End If
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not f.Visible OrElse seen.Contains(f) Then Continue For
                    Dim queue As Queue(Of Action(Of Form)) = Nothing
                    Dim handled As Boolean = steps.TryGetValue(f.GetType(), queue) AndAlso queue.Count > 0
                    If Not handled AndAlso Not f.Modal Then Continue For
                    seen.Add(f)
                    trace.Add(f.GetType().Name)
                    ' A form shown again (a dialog reused) is a new appearance.
                    Dim hidden As EventHandler = Nothing
                    hidden = Sub()
                                 If f.Visible Then Return
                                 seen.Remove(f)
                                 RemoveHandler f.VisibleChanged, hidden
                             End Sub
                    AddHandler f.VisibleChanged, hidden
                    Dim stepAction As Action(Of Form) = If(handled, queue.Dequeue(), Sub(x As Form) x.Close())
                    If IsMessageBox(f) Then
                        messages.Add(MessageText(f))
                        If replies.Count > 0 Then
                            Dim answer As String = replies.Dequeue()
                            stepAction = Sub(x As Form) x.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = answer).PerformClick()
                        End If
                    End If
                    f.BeginInvoke(New MethodInvoker(
                        Sub()
                            Try
                                stepAction(f)
                            Catch ex As Exception
                                If failure Is Nothing Then failure = ex
                                f.Close()
                            End Try
                        End Sub))
                Next
            End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("a step failed: " & failure.Message, failure)
        Return messages
    End Function

    Private Shared Function IsMessageBox(ByVal f As Form) As Boolean
        Return f.GetType().FullName.Contains("MessageBox")
    End Function

    ''' <summary>Mono's message box draws its text; it keeps it in a private field.</summary>
    Private Shared Function MessageText(ByVal f As Form) As String
        For Each field As FieldInfo In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            If field.FieldType Is GetType(String) AndAlso field.Name.ToLower().Contains("text") Then Return CStr(field.GetValue(f))
        Next
        Return f.Text
    End Function

    ''' <summary>A tap on a control that has no PerformClick, such as a PictureBox.</summary>
    Public Shared Sub Tap(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>A private member of a form of the program, such as a handler or a field.</summary>
    Public Shared Function Call_(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, args)
    End Function

End Class
