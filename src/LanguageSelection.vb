''' <summary>
''' Lets the user switch the screen's captions among four languages by clicking one of four
''' pictures, and navigate to other forms with buttons. Each picture handler sets Label1 to a
''' confirmation and gives Label9, Label10, Label11, Label6 and Label8 their captions for workout,
''' progress, condition, help and home in that language. These handlers only set text on this form's
''' labels. Each navigation button hides this form, shows its target form modally, disposes it once
''' it closes, and then closes this form. Help shows a fixed message box.
''' </summary>
Public Class LanguageSelection

    ''' <summary>
    ''' There is no Handles clause, so this runs only if attached with AddHandler. It closes the
    ''' form.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each picture handler writes the same six labels, so the last picture clicked decides every
    ''' caption.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        '漢語
        Me.Label1.Text = "您選擇了漢語"
        Me.Label9.Text = "鍛煉"
        Me.Label10.Text = "進展"
        Me.Label11.Text = "情況"
        Me.Label6.Text = "幫助"
        Me.Label8.Text = "開始"
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        'English
        Me.Label1.Text = "You have chosen english"
        Me.Label9.Text = "Workout"
        Me.Label10.Text = "Progress"
        Me.Label11.Text = "Condition"
        Me.Label6.Text = "Help"
        Me.Label8.Text = "Home"
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        'Français 
        Me.Label1.Text = "Vous avez choisi le français"
        Me.Label9.Text = "Entraînement"
        Me.Label10.Text = "Progrès"
        Me.Label11.Text = "Condition"
        Me.Label6.Text = "Aide"
        Me.Label8.Text = "Acceuil"
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        '한국어
        Me.Label1.Text = "너는 한국어를 선정했다"
        Me.Label9.Text = "운동"
        Me.Label10.Text = "진도"
        Me.Label11.Text = "조건"
        Me.Label6.Text = "도움"
        Me.Label8.Text = "시작"
    End Sub

    Private Sub LanguageSelection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub B_WorkOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_WorkOut.Click
        Dim workoutForm As New Form5
        ' This form is hidden rather than closed first. ShowDialog blocks until the workout form
        ' closes, so Dispose and Close run only after that. The user does not return to this
        ' screen.
        Me.Hide()
        workoutForm.ShowDialog()
        workoutForm.Dispose()
        Me.Close()
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub B_Home_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Home.Click
        Dim homeForm As New Form2
        ' This follows the same hide, modal show, dispose and close order as the workout button.
        Me.Hide()
        homeForm.ShowDialog()
        homeForm.Dispose()
        Me.Close()
    End Sub

    Private Sub B_Progress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Progress.Click
        Dim progressForm As New Form6
        ' This follows the same sequence, with the progress form.
        Me.Hide()
        progressForm.ShowDialog()
        progressForm.Dispose()
        Me.Close()
    End Sub

    Private Sub B_Condition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Condition.Click
        Dim conditionForm As New Form3
        ' This follows the same sequence, with the condition form.
        Me.Hide()
        conditionForm.ShowDialog()
        conditionForm.Dispose()
        Me.Close()
    End Sub

    Private Sub B_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Help.Click
        ' The help text stays in English whichever language was chosen, because it is not tied to
        ' the labels.
        MessageBox.Show("The language may be set to Chinese, Engish, French, and Korean.", "Help: Language Selection Screen", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub

    Private Sub B_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Enter.Click
        Dim settingsForm As New Form8
        ' Enter opens the next form through the same hide, modal show, dispose and close sequence.
        Me.Hide()
        settingsForm.ShowDialog()
        settingsForm.Dispose()
        Me.Close()
    End Sub
End Class
