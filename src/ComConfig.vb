Public Class ComConfig

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' A Bluetooth link to the suit shows up as a serial port.
    ''' </summary>
    Private Sub ComConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CB_Port.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames())
        CB_Port.Text = comPort
    End Sub

    Private Sub B_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Enter.Click
        If CB_Port.Text <> "" Then
            comPort = CB_Port.Text
            Me.Close()
        Else
            MessageBox.Show("Please select a port")
        End If
    End Sub

    Private Sub B_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Help.Click
        MessageBox.Show("Choose or type the serial port of the suit's Bluetooth connection, then click Enter.", "Help: Communications Screen", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub
End Class
