''' <summary>
''' Condition screen with buttons to Home (Form2), the Work-Out list (Form5) and Progress (Form6),
''' each using the same hide, show-modal, dispose and close sequence as the home screen. Help shows
''' a message box.
''' </summary>
Public Class Form3

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub B_Home_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Home.Click
        ' Home is a new Form2, not a return to an earlier one. A form only closes after the screen
        ' it opened has closed, so every navigation nests one more modal dialog.
        Dim homeForm As New Form2
        Me.Hide()
        homeForm.ShowDialog()
        homeForm.Dispose()
        Me.Close()
    End Sub

    Private Sub B_WorkOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_WorkOut.Click
        Dim workoutForm As New Form5
        Me.Hide()
        workoutForm.ShowDialog()
        workoutForm.Dispose()
        Me.Close()
    End Sub

    Private Sub B_Progress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Progress.Click
        Dim progressForm As New Form6
        Me.Hide()
        progressForm.ShowDialog()
        progressForm.Dispose()
        Me.Close()
    End Sub

    Private Sub B_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Help.Click
        MessageBox.Show("This is the Condition screen. Use the buttons at the top to go to the Home, Work-Out and Progress screens.", "Help: Condition Screen", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub
End Class
