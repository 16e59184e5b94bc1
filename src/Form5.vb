''' <summary>
''' Lets the user move from this screen to other forms and step through a list of workouts. Each
''' navigation button hides this form, shows the target form modally, disposes it once it returns,
''' and then closes this form. Enter first stores the selected index and item text in the shared
''' variables sets and work. Next and Back move the list selection within its bounds.
''' </summary>
Public Class Form5

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub B_Home_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Home.Click
        Dim homeForm As New Form2

        ' The form is hidden rather than closed so the modal call below can block; Close only runs
        ' after the chained form is dismissed.
        Me.Hide()
        homeForm.ShowDialog()
        homeForm.Dispose()
        Me.Close()
    End Sub

    Private Sub B_Progress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Progress.Click
        Dim progressForm As New Form6

        Me.Hide()
        progressForm.ShowDialog()
        progressForm.Dispose()
        Me.Close()
    End Sub

    Private Sub B_Condition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Condition.Click
        Dim conditionForm As New Form3

        Me.Hide()
        conditionForm.ShowDialog()
        conditionForm.Dispose()
        Me.Close()
    End Sub

    Private Sub B_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Enter.Click
        If ListBox.SelectedIndex <> -1 Then 'If selected then do the following
            Dim workoutForm As New Form4
            ' Both shared values are set before Form4 is shown, so they hold this selection while
            ' it runs.
            sets = Me.ListBox.SelectedIndex
            work = CStr(Me.ListBox.Items(Me.ListBox.SelectedIndex))
            Me.Hide()
            workoutForm.ShowDialog()
            workoutForm.Dispose()
            Me.Close()
        Else
            MessageBox.Show("Please select a WorkOut")
        End If
    End Sub

    Private Sub B_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Help.Click
        MessageBox.Show("Displays the list of exercises recommended for the current work out. Set the date on the calendar to view previous work outs.", "Help: Work Out Screen", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub

    Private Sub B_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Next.Click
        ' An index of -1 means nothing is selected, so neither Next nor Back moves anything.
        If ListBox.SelectedIndex <> -1 Then
            ' With 5 items, index 4 stays at 4, so Next never passes the end.
            If ListBox.SelectedIndex <> Me.ListBox.Items.Count - 1 Then
                ListBox.SelectedIndex = ListBox.SelectedIndex + 1
            End If
        End If
    End Sub

    Private Sub B_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Back.Click
        If ListBox.SelectedIndex <> -1 Then
            ' Index 0 stays at 0, so Back never goes below the first item.
            If ListBox.SelectedIndex <> 0 Then
                ListBox.SelectedIndex = ListBox.SelectedIndex - 1
            End If
        End If
    End Sub
End Class
