<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Closes each modal window (ShowDialog, MessageBox) that a click opens and notes it as
''' "Type|Caption|Message". Mono keeps a message box's text in its field msgbox_text.
''' Inspect, when set, sees each such form before it is closed.
''' </summary>
Friend Class Modals
    Implements IDisposable

    Public ReadOnly Opened As New List(Of String)
    Public Inspect As Action(Of Form)
    Private ReadOnly seen As New HashSet(Of Form)
    Private WithEvents timer As New Timer With {.Interval = 50, .Enabled = True}

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible AndAlso seen.Add(f) Then
                Dim message = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Opened.Add(f.GetType().Name & "|" & f.Text & "|" & If(message Is Nothing, "", message.GetValue(f)))
                If Inspect IsNot Nothing Then Inspect(f)
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Raises a control's Click event, as a mouse click on it does.</summary>
    Public Shared Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
