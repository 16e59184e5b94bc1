''' <summary>
''' Home screen that sends the user to the Work-Out list (Form5), Progress (Form6), Condition
''' (Form3) or Settings (Form8). Each of the four navigation handlers hides this form and opens the
''' target with ShowDialog, which blocks until that screen closes. It then disposes the target and
''' closes this form, so this instance is never shown again. Help only shows a message box.
''' </summary>
Public Class Form2

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub B_WorkOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_WorkOut.Click
        Dim workoutForm As New Form5
        ' Hiding first keeps a single screen on view while the modal target runs.
        Me.Hide()
        workoutForm.ShowDialog()
        workoutForm.Dispose()
        ' Closing after ShowDialog returns unwinds the chain of nested dialogs back to whichever
        ' form showed this one.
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

    Private Sub B_Settings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Settings.Click
        Dim settingsForm As New Form8
        Me.Hide()
        settingsForm.ShowDialog()
        settingsForm.Dispose()
        Me.Close()
    End Sub

    Private Sub B_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Help.Click
        MessageBox.Show("Work-Out lists the exercises of the current work out, Progress shows your muscle strength progress and Condition your current condition." & ControlChars.CrLf & "Settings sets the language and the Bluetooth connection.", "Help: Home Screen", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub
End Class
