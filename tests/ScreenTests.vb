''' <summary>
''' xUnit tests that drive the screens through PerformClick and check which modal windows open. A
''' click that opens a dialog would block, so each test wraps it in Modals, whose timer closes every
''' dialog and records it as "Type|Caption|Message". The tests share module state such as comPort
''' and work, and the assembly disables parallel test runs.
''' </summary>
Public Class SignInTests

    ''' <summary>
    ''' PerformClick on each digit button in order, as a user entering the pin would.
    ''' </summary>
    Private Shared Sub Press(ByVal ParamArray digits As Button())
        For Each b In digits
            b.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub WrongPinShowsErrorAndClearsThenRightPinOpensHome()
        Dim f As New Form1
        f.Show()
        Using m As New Modals
            Press(f.B_Pin1, f.B_Pin2, f.B_Pin3, f.B_Pin4)
            ' A wrong pin opens exactly one message box and no screen.
            Assert.Equal({"MessageBoxForm|Pin Error|Pin Number was incorrect. Please re-enter."}, m.Opened)
            Assert.Equal("", f.LBL_Pin.Text)
            ' 1111 is accepted and opens the home screen.
            Press(f.B_Pin1, f.B_Pin1, f.B_Pin1, f.B_Pin1)
            ' Last, because the earlier error message box is also in Opened.
            Assert.Equal("Form2|Home|", m.Opened.Last())
        End Using
        ' Form1 closes itself once Form2 returns, and closing a form shown with Show disposes it.
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub ClearEmptiesThePinAndTheDigitsBehindIt()
        Dim f As New Form1
        f.Show()
        Press(f.B_Pin1, f.B_Pin2)
        f.B_Clear.PerformClick()
        Assert.Equal("", f.LBL_Pin.Text)
        Using m As New Modals
            ' Had the cleared digits 1 and 2 survived, these four presses would not form the pin
            ' 1111 alone, and no single Form2 entry would appear.
            Press(f.B_Pin1, f.B_Pin1, f.B_Pin1, f.B_Pin1)
            Assert.Equal({"Form2|Home|"}, m.Opened)
        End Using
    End Sub
End Class

Public Class NavigationTests

    ''' <summary>Shows the screen, clicks the button and returns the form that opened.</summary>
    Private Shared Function Opens(ByVal screen As Form, ByVal button As Button) As String
        ' Shown first so the clicked form is live, as it is for a user.
        screen.Show()
        Using m As New Modals
            button.PerformClick()
            ' Single fails unless exactly one modal window opened. Using stops the timer even if
            ' it throws.
            Return m.Opened.Single()
        End Using
    End Function

    <Fact>
    Public Sub HomeOpensSettingsAndWorkOut()
        Dim home As New Form2
        Assert.Equal("Form8|Settings|", Opens(home, home.B_Settings))
        Assert.True(home.IsDisposed)
        ' The first navigation disposed home, so a second click needs a new instance.
        home = New Form2
        Assert.Equal("Form5|Immediate Workout Progress|", Opens(home, home.B_WorkOut))
    End Sub

    <Fact>
    Public Sub ConditionLeadsHomeAndToProgress()
        Dim condition As New Form3
        Assert.Equal("Form2|Home|", Opens(condition, condition.B_Home))
        condition = New Form3
        Assert.Equal("Form6|Progress|", Opens(condition, condition.B_Progress))
    End Sub

    <Fact>
    Public Sub SettingsShowsAgainAfterLanguageSelection()
        Dim settings As New Form8
        Assert.Equal("LanguageSelection|LanguageSelection|", Opens(settings, settings.Button7))
        ' Unlike the home screen, Settings is visible again after its dialog returns.
        Assert.True(settings.Visible)
        settings.Close()
    End Sub

    <Fact>
    Public Sub FlagRewritesCaptionsAndEnterGoesToSettings()
        Dim language As New LanguageSelection
        language.Show()
        ' PictureBox has no PerformClick, so Modals.Click raises OnClick directly.
        Modals.Click(language.PictureBox2)
        Assert.Equal({"Vous avez choisi le français", "Entraînement", "Progrès", "Condition", "Aide", "Acceuil"},
                     {language.Label1.Text, language.Label9.Text, language.Label10.Text, language.Label11.Text, language.Label6.Text, language.Label8.Text})
        Assert.Equal("Form8|Settings|", Opens(language, language.B_Enter))
    End Sub
End Class

Public Class WorkOutTests

    <Fact>
    Public Sub EnterWithoutAChoiceOnlyAsks()
        Dim list As New Form5
        list.Show()
        Using m As New Modals
            list.B_Enter.PerformClick()
            ' The message box has an empty caption.
            Assert.Equal({"MessageBoxForm||Please select a WorkOut"}, m.Opened)
        End Using
        ' A refused Enter leaves the list open.
        Assert.True(list.Visible)
        list.Close()
    End Sub

    <Fact>
    Public Sub NextAndBackStopAtTheEnds()
        Dim list As New Form5
        list.Show()
        list.ListBox.SelectedIndex = 5
        ' From index 5, the first Next moves to 6 and the second leaves it there, the last row.
        list.B_Next.PerformClick()
        list.B_Next.PerformClick()
        Assert.Equal(6, list.ListBox.SelectedIndex)
        list.ListBox.SelectedIndex = 1
        ' From index 1, the first Back moves to 0 and the second leaves it there.
        list.B_Back.PerformClick()
        list.B_Back.PerformClick()
        Assert.Equal(0, list.ListBox.SelectedIndex)
        list.Close()
    End Sub

    <Fact>
    Public Sub EnterShowsTheChosenRowOnTheWorkoutScreen()
        Dim list As New Form5
        list.Show()
        list.ListBox.SelectedIndex = 2
        Dim shown As String = Nothing
        Using m As New Modals
            ' Inspect reads the label while Form4 is still open, before Modals closes and disposes
            ' it.
            m.Inspect = Sub(f) shown = CType(f, Form4).LBL_Work.Text
            list.B_Enter.PerformClick()
            Assert.Equal({"Form4|Work-Out|"}, m.Opened)
        End Using
        Assert.StartsWith(" Bench Press ", shown)
        ' The label shows the row's whole text, padding included, not just the exercise name.
        Assert.Equal(CStr(list.ListBox.Items(2)), shown)
    End Sub
End Class

Public Class ProgressTests

    <Fact>
    Public Sub SpanChoosesTheGraphAndAShortOrReversedSpanResets()
        Dim progress As New Form6
        progress.Show()
        Dim graphs = {progress.PB_Graph, progress.PictureBox1, progress.PictureBox2}
        Dim visible = Function() graphs.Single(Function(g) g.Visible)
        Assert.Same(progress.PB_Graph, visible())
        ' The span before today chooses the graph: 25 days gives PictureBox2, 10 gives PictureBox1
        ' and 5 gives PB_Graph. Exactly one is visible each time.
        For Each span In {Tuple.Create(25, progress.PictureBox2), Tuple.Create(10, progress.PictureBox1), Tuple.Create(5, progress.PB_Graph)}
            progress.DP_Start.Value = Today.AddDays(-span.Item1)
            progress.B_Report.PerformClick()
            Assert.Same(span.Item2, visible())
        Next
        ' A 25-day span first makes PictureBox2 visible, so the reset back to PB_Graph is
        ' observable.
        progress.DP_Start.Value = Today.AddDays(-25)
        progress.B_Report.PerformClick()
        ' The start one day after today makes the span reversed.
        progress.DP_Start.Value = Today.AddDays(1)
        Using m As New Modals
            progress.B_Report.PerformClick()
            Assert.Equal({"MessageBoxForm|DiamondSuit|For current day's progress, see current condition. Else please increase time period."}, m.Opened)
        End Using
        ' The refused report resets the pickers to the seven days ending today.
        Assert.Equal({Today.AddDays(-7), Today}, {progress.DP_Start.Value, progress.DP_End.Value})
        Assert.Same(progress.PB_Graph, visible())
        progress.Close()
    End Sub
End Class

Public Class CommunicationsTests

    <Fact>
    Public Sub SettingsOpensThePortDialogAndShowsAgain()
        Dim settings As New Form8
        settings.Show()
        Using m As New Modals
            ' Button9 opens the port dialog ComConfig.
            settings.Button9.PerformClick()
            Assert.Equal({"ComConfig|Communications|"}, m.Opened)
        End Using
        Assert.True(settings.Visible)
        settings.Close()
    End Sub

    <Fact>
    Public Sub EnterKeepsATypedPortAndRefusesNone()
        ' Cleared because comPort is module state shared with any earlier test.
        comPort = Nothing
        Dim dialog As New ComConfig
        dialog.Show()
        Using m As New Modals
            dialog.B_Enter.PerformClick()
            Assert.Equal({"MessageBoxForm||Please select a port"}, m.Opened)
        End Using
        ' An empty choice leaves comPort untouched.
        Assert.Null(comPort)
        Assert.True(dialog.Visible)
        ' Typed text is accepted even if it is not among the listed port names.
        dialog.CB_Port.Text = "COM3"
        dialog.B_Enter.PerformClick()
        Assert.Equal("COM3", comPort)
        ' A successful Enter closes the dialog, and since it was shown with Show, Close disposes
        ' it.
        Assert.True(dialog.IsDisposed)
        dialog = New ComConfig
        dialog.Show()
        ' A new dialog's Load fills the combo box from the stored comPort.
        Assert.Equal("COM3", dialog.CB_Port.Text)
        dialog.Close()
    End Sub
End Class
