''' <summary>
''' Work-out detail screen that shows the row chosen on the Work-Out list. It offers navigation to
''' Home, the Work-Out list, Progress and Condition through the same hide, show-modal, dispose and
''' close sequence as the other screens. The row text arrives through the shared module field work,
''' not through a constructor argument.
''' </summary>
Public Class Form4

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Load runs when ShowDialog first shows the form, so LBL_Work gets the value work holds at
    ''' that moment. The tests check that it equals the whole text of the chosen list row.
    ''' </summary>
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form5 creates this form before it stores the chosen row in work, so it is read here.
        LBL_Work.Text = work
    End Sub

    Private Sub B_Home_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Home.Click
        Dim homeForm As New Form2
        Me.Hide()
        homeForm.ShowDialog()
        homeForm.Dispose()
        Me.Close()
    End Sub

    Private Sub B_WorkOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_WorkOut.Click
        ' Choosing another exercise means opening a fresh list. Its Enter sets work again before
        ' the next Form4 is shown.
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

    Private Sub B_Condition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Condition.Click
        Dim conditionForm As New Form3
        Me.Hide()
        conditionForm.ShowDialog()
        conditionForm.Dispose()
        Me.Close()
    End Sub

    Private Sub B_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Help.Click
        MessageBox.Show("Shows the exercise chosen on the Work-Out list with its sets, reps and status. Click Work-Out to choose another.", "Help: Work Out Screen", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub
End Class
