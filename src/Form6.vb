' Runs the progress screen, where each navigation button hides this form, shows another form
' modally, disposes it and then closes this one, and Help shows a message box. On load, the date
' pickers cover the last seven days and PB_Graph is shown. Report shows one of three picture
' boxes, chosen by the number of days between the start and end pickers.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

#Region "Main"
    Private Sub B_Home_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Home.Click
        Dim myForm As New Form2
        ' Hiding first leaves only the target form visible, and because ShowDialog blocks, Close
        ' runs only once the target form is dismissed.
        Me.Hide()
        myForm.ShowDialog()
        myForm.Dispose()
        Me.Close()
    End Sub
    Private Sub B_WorkOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_WorkOut.Click
        Dim myForm As New Form5
        Me.Hide()
        myForm.ShowDialog()
        myForm.Dispose()
        Me.Close()
    End Sub ' Navigate Back to WorkOut Form
    Private Sub B_Condition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Condition.Click
        Dim myForm As New Form3
        Me.Hide()
        myForm.ShowDialog()
        myForm.Dispose()
        Me.Close()
    End Sub ' Redirects to Condition Form

    Private Sub B_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Help.Click
        MessageBox.Show("The default screen displays the current week's muscle strength progress. Set the start and end dates to view a specific time period.", "Help: Progress Screen", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub 'Redirects to Help
#End Region

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the start seven days before today, so load and the fallback in Report share the
        ' same default window.
        DP_Start.Value = DateAdd(DateInterval.Day, -7, Today.Date)
        DP_End.Value = Today.Date
        PB_Graph.Visible = True
    End Sub

    Private Sub B_Report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Report.Click
        ' Checks run from the largest span down, so each span picks one box: 20 or more days gives
        ' PictureBox2, 8 to 19 gives PictureBox1, and 2 to 7 gives PB_Graph; for example, the 10th
        ' to the 30th gives 20.
        If DateDiff("d", DP_Start.Value, DP_End.Value) >= 20 Then
            PictureBox2.Visible = True
            PB_Graph.Visible = False
            PictureBox1.Visible = False
        ElseIf DateDiff("d", DP_Start.Value, DP_End.Value) >= 8 Then
            PictureBox1.Visible = True
            PictureBox2.Visible = False
            PB_Graph.Visible = False
        ElseIf DateDiff("d", DP_Start.Value, DP_End.Value) >= 2 Then
            PB_Graph.Visible = True
            PictureBox2.Visible = False
            PictureBox1.Visible = False
        Else
            ' Spans under two days, including negative ones where the end comes before the start,
            ' end up here and restore the load defaults.
            MsgBox("For current day's progress, see current condition. Else please increase time period.")
            DP_Start.Value = DateAdd(DateInterval.Day, -7, Today.Date)
            DP_End.Value = Today.Date
            PB_Graph.Visible = True
            PictureBox2.Visible = False
            PictureBox1.Visible = False
        End If
    End Sub
End Class
