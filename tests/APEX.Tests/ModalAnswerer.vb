Imports System.Reflection

''' <summary>
''' Test helper: answers the modal windows a job opens (message boxes and the program's own dialogs), as a person
''' would. A WinForms timer ticks inside the modal loop; each tick hands the topmost modal form to the test's handler, and
''' closes a message box with <see cref="MessageAnswer"/> after noting its text in <see cref="Messages"/>.
''' </summary>
Public NotInheritable Class ModalAnswerer
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The answer given to message boxes (OK, Yes, No...).</summary>
    Public Property MessageAnswer As DialogResult = DialogResult.OK
    Private ReadOnly m_timer As New Timer With {.Interval = 50}
    Private ReadOnly m_dialog As Action(Of Form)
    Private ReadOnly m_seen As New HashSet(Of Form)

    ''' <param name="dialog">Called once for each of the program's modal forms, to fill it in and press its button.</param>
    Public Sub New(Optional ByVal dialog As Action(Of Form) = Nothing)
        m_dialog = dialog
        AddHandler m_timer.Tick, AddressOf Tick
        m_timer.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
            If Not f.Modal OrElse Not f.Visible Then Continue For
            Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(f)))
                f.DialogResult = MessageAnswer
            ElseIf m_seen.Add(f) AndAlso m_dialog IsNot Nothing Then
                m_dialog(f)
            End If
            Return
        Next
    End Sub

    ''' <summary>
    ''' Clicks a command as a person does. Each modal form it opens (the topmost first, also one that a button of another
    ''' opens) goes to <paramref name="dialog"/> from its own message loop, so that the windows its buttons open are
    ''' answered in turn, and is closed after it (closed at once when there is no handler); message boxes get
    ''' <paramref name="answer"/> (OK when none). Throws the first failure of the handler; returns the messages' texts.
    ''' </summary>
    Public Shared Function Click(ByVal cmd As ESRI.ArcGIS.SystemUI.ICommand, Optional ByVal dialog As Action(Of Form) = Nothing, Optional ByVal answer As Func(Of String, DialogResult) = Nothing) As List(Of String)
        Dim failure As Exception = Nothing
        Dim messages As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse()
                                       If Not f.Modal OrElse Not f.Visible Then Continue For
                                       Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       If text IsNot Nothing Then
                                           messages.Add(CStr(text.GetValue(f)))
                                           f.DialogResult = If(answer Is Nothing, DialogResult.OK, answer(CStr(text.GetValue(f))))
                                       ElseIf seen.Add(f) Then
                                           f.BeginInvoke(New MethodInvoker(Sub()
                                                                               Try
                                                                                   If dialog IsNot Nothing Then dialog(f)
                                                                               Catch ex As Exception
                                                                                   If failure Is Nothing Then failure = ex
                                                                               End Try
                                                                               If f.Visible Then f.Close()
                                                                           End Sub))
                                       End If
                                       Return
                                   Next
                               End Sub
        timer.Start()
        Try
            cmd.OnClick()
        Finally
            timer.Stop()
            timer.Dispose()
            ' A closed modal form is not disposed; left to the finalizer at the end of the run it fails there.
            For Each f As Form In seen
                f.Dispose()
            Next
        End Try
        If failure IsNot Nothing Then Throw New Exception(failure.ToString() & vbLf & String.Join(vbLf, messages))
        Return messages
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        m_timer.Stop()
        m_timer.Dispose()
    End Sub
End Class
