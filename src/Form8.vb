' Settings menu form whose handlers open other forms. Each handler hides this form and shows the
' target form modally, so `ShowDialog` blocks until the target closes, then disposes the target.
' The language and communication handlers then show this form again, so the user returns here. The
' other navigation handlers close this form instead.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim languageForm As New LanguageSelection
        ' Hiding first keeps only one screen visible while the dialog is open.
        Me.Hide()
        languageForm.ShowDialog()
        ' A form shown with `ShowDialog` is not disposed when it closes, so it is released here.
        languageForm.Dispose()
        Me.Show()

    End Sub

    ''' <summary>
    ''' Same return-to-this-form pattern as `Button7_Click`.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim comConfigForm As New ComConfig
        Me.Hide()
        comConfigForm.ShowDialog()
        comConfigForm.Dispose()
        Me.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()

    End Sub

    ''' <summary>
    ''' This form closes once `Form5` is dismissed, so control goes back to whichever code showed
    ''' this form.
    ''' </summary>
    Private Sub B_WorkOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_WorkOut.Click
        Dim FM5 As New Form5
        Me.Hide()
        FM5.ShowDialog()
        FM5.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same close-after-dialog pattern as `B_WorkOut_Click`.
    ''' </summary>
    Private Sub B_Home_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Home.Click
        Dim FM2 As New Form2
        Me.Hide()
        FM2.ShowDialog()
        FM2.Dispose()
        Me.Close()
    End Sub

    Private Sub B_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Help.Click
        ' The help text names only the language and communication options.
        MessageBox.Show("To change the language setting, click on the Language Icon." & ControlChars.CrLf & "To set Bluetooth Connection, click on the Communication Icon.", "Help: Settings Screen", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

    End Sub

    Private Sub B_Progress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Progress.Click
        Dim FM6 As New Form6
        Me.Hide()
        FM6.ShowDialog()
        FM6.Dispose()
        Me.Close()

    End Sub

    Private Sub B_Condition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Condition.Click
        Dim FM3 As New Form3
        Me.Hide()
        FM3.ShowDialog()
        FM3.Dispose()
        Me.Close()

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Clicking this label does exactly what `B_Home_Click` does.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Dim FM2 As New Form2
        Me.Hide()
        FM2.ShowDialog()
        FM2.Dispose()
        Me.Close()

    End Sub


End Class
