''' <summary>
''' Gates the program behind a four-digit PIN keypad. Each digit button appends to PinEntered while
''' LBL_Pin shows one asterisk per digit, and the label's TextChanged handler submits automatically
''' once four characters show. B_Enter_Click compares the digits with SecurePin and either opens
''' Form2 modally or resets both the buffer and the label. PinEntered and the label length must stay
''' in step so the automatic submit checks exactly the digits typed.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread, and Application.Run keeps
    ''' the process alive until this form closes.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim SecurePin As String = "1111"
    Dim PinEntered As String = ""

#Region " Sub Procedures"

    Private Sub B_Pin1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Pin1.Click
        'The sub procedure is for the numbers that will be clicked.
        PinEntered = PinEntered & "1"
        ' The digit is appended first because this assignment raises TextChanged, which may submit
        ' at once on the fourth digit.
        LBL_Pin.Text = LBL_Pin.Text & "*"
    End Sub

    Private Sub B_Pin2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Pin2.Click
        PinEntered = PinEntered & "2"
        LBL_Pin.Text = LBL_Pin.Text & "*"
    End Sub

    Private Sub B_Pin3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Pin3.Click
        PinEntered = PinEntered & "3"
        LBL_Pin.Text = LBL_Pin.Text & "*"
    End Sub

    Private Sub B_Pin4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Pin4.Click
        PinEntered = PinEntered & "4"
        LBL_Pin.Text = LBL_Pin.Text & "*"
    End Sub

    Private Sub B_Pin5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Pin5.Click
        PinEntered = PinEntered & "5"
        LBL_Pin.Text = LBL_Pin.Text & "*"
    End Sub

    Private Sub B_Pin6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Pin6.Click
        PinEntered = PinEntered & "6"
        LBL_Pin.Text = LBL_Pin.Text & "*"
    End Sub

    Private Sub B_Pin7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Pin7.Click
        PinEntered = PinEntered & "7"
        LBL_Pin.Text = LBL_Pin.Text & "*"
    End Sub

    Private Sub B_Pin8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Pin8.Click
        PinEntered = PinEntered & "8"
        LBL_Pin.Text = LBL_Pin.Text & "*"
    End Sub

    Private Sub B_Pin9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Pin9.Click
        PinEntered = PinEntered & "9"
        LBL_Pin.Text = LBL_Pin.Text & "*"
    End Sub

    Private Sub B_Pin0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Pin0.Click
        PinEntered = PinEntered & "0"
        LBL_Pin.Text = LBL_Pin.Text & "*"
    End Sub

    Private Sub LBL_Pin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBL_Pin.TextChanged
        ' Example: pressing 1 four times makes the label "****", length 4, so Enter fires with
        ' PinEntered "1111". Clearing the label also raises this event, but length 0 does not
        ' resubmit.
        If LBL_Pin.Text.Length >= 4 Then
            'If 4 numbers have been entered, then initiate the enter button.
            B_Enter.PerformClick()
        End If
    End Sub

    Private Sub B_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Enter.Click
        If PinEntered = SecurePin Then
            'If the pin number entered is identical to the secure pin, perform the procedures.
            Dim Form2 As New Form2
            ' ShowDialog blocks until Form2 closes, and closing this main form afterwards ends
            ' Application.Run and the program.
            Me.Hide()
            Form2.ShowDialog()
            Form2.Dispose()
            Me.Close()
        Else
            ' B_Enter can also be clicked with fewer than four digits, which lands here and starts
            ' over.
            PinEntered = ""
            B_Clear.PerformClick()
            MessageBox.Show("Pin Number was incorrect. Please re-enter.", "Pin Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub B_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Help.Click
        MessageBox.Show("Please enter your Pin Number to access Diamond Suit. " & vbCrLf & "If you forgot your pin number, please contact your physician.", "Help: Authentication Screen", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Resets the digit buffer and the mask together so their lengths stay equal.
    ''' </summary>
    Private Sub B_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Clear.Click
        PinEntered = ""
        LBL_Pin.Text = ""
    End Sub
#End Region

End Class
