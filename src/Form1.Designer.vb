Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LBL_Pin As System.Windows.Forms.Label
    Friend WithEvents B_Back As System.Windows.Forms.Button
    Friend WithEvents B_Enter As System.Windows.Forms.Button
    Friend WithEvents B_Pin1 As System.Windows.Forms.Button
    Friend WithEvents B_Pin0 As System.Windows.Forms.Button
    Friend WithEvents B_Pin7 As System.Windows.Forms.Button
    Friend WithEvents B_Pin8 As System.Windows.Forms.Button
    Friend WithEvents B_Pin9 As System.Windows.Forms.Button
    Friend WithEvents B_Pin4 As System.Windows.Forms.Button
    Friend WithEvents B_Pin5 As System.Windows.Forms.Button
    Friend WithEvents B_Pin6 As System.Windows.Forms.Button
    Friend WithEvents B_Pin2 As System.Windows.Forms.Button
    Friend WithEvents B_Pin3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents B_Help As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents B_Clear As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.B_Back = New System.Windows.Forms.Button
        Me.B_Clear = New System.Windows.Forms.Button
        Me.B_Enter = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.B_Pin0 = New System.Windows.Forms.Button
        Me.B_Pin7 = New System.Windows.Forms.Button
        Me.B_Pin8 = New System.Windows.Forms.Button
        Me.B_Pin9 = New System.Windows.Forms.Button
        Me.B_Pin4 = New System.Windows.Forms.Button
        Me.B_Pin5 = New System.Windows.Forms.Button
        Me.B_Pin6 = New System.Windows.Forms.Button
        Me.B_Pin1 = New System.Windows.Forms.Button
        Me.B_Pin2 = New System.Windows.Forms.Button
        Me.B_Pin3 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LBL_Pin = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.B_Help = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'B_Back
        '
        Me.B_Back.Enabled = False
        Me.B_Back.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Back.Location = New System.Drawing.Point(136, 224)
        Me.B_Back.Name = "B_Back"
        Me.B_Back.Size = New System.Drawing.Size(104, 10)
        Me.B_Back.TabIndex = 15
        '
        'B_Clear
        '
        Me.B_Clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Clear.Location = New System.Drawing.Point(272, 224)
        Me.B_Clear.Name = "B_Clear"
        Me.B_Clear.Size = New System.Drawing.Size(104, 10)
        Me.B_Clear.TabIndex = 13
        '
        'B_Enter
        '
        Me.B_Enter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Enter.Location = New System.Drawing.Point(400, 224)
        Me.B_Enter.Name = "B_Enter"
        Me.B_Enter.Size = New System.Drawing.Size(104, 10)
        Me.B_Enter.TabIndex = 11
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.B_Pin0)
        Me.Panel1.Controls.Add(Me.B_Pin7)
        Me.Panel1.Controls.Add(Me.B_Pin8)
        Me.Panel1.Controls.Add(Me.B_Pin9)
        Me.Panel1.Controls.Add(Me.B_Pin4)
        Me.Panel1.Controls.Add(Me.B_Pin5)
        Me.Panel1.Controls.Add(Me.B_Pin6)
        Me.Panel1.Controls.Add(Me.B_Pin1)
        Me.Panel1.Controls.Add(Me.B_Pin2)
        Me.Panel1.Controls.Add(Me.B_Pin3)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.LBL_Pin)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(40, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(456, 136)
        Me.Panel1.TabIndex = 6
        '
        'B_Pin0
        '
        Me.B_Pin0.Location = New System.Drawing.Point(216, 104)
        Me.B_Pin0.Name = "B_Pin0"
        Me.B_Pin0.Size = New System.Drawing.Size(24, 24)
        Me.B_Pin0.TabIndex = 10
        Me.B_Pin0.Text = "0"
        '
        'B_Pin7
        '
        Me.B_Pin7.Location = New System.Drawing.Point(176, 72)
        Me.B_Pin7.Name = "B_Pin7"
        Me.B_Pin7.Size = New System.Drawing.Size(24, 24)
        Me.B_Pin7.TabIndex = 7
        Me.B_Pin7.Text = "7"
        '
        'B_Pin8
        '
        Me.B_Pin8.Location = New System.Drawing.Point(216, 72)
        Me.B_Pin8.Name = "B_Pin8"
        Me.B_Pin8.Size = New System.Drawing.Size(24, 24)
        Me.B_Pin8.TabIndex = 8
        Me.B_Pin8.Text = "8"
        '
        'B_Pin9
        '
        Me.B_Pin9.Location = New System.Drawing.Point(256, 72)
        Me.B_Pin9.Name = "B_Pin9"
        Me.B_Pin9.Size = New System.Drawing.Size(24, 24)
        Me.B_Pin9.TabIndex = 9
        Me.B_Pin9.Text = "9"
        '
        'B_Pin4
        '
        Me.B_Pin4.Location = New System.Drawing.Point(176, 40)
        Me.B_Pin4.Name = "B_Pin4"
        Me.B_Pin4.Size = New System.Drawing.Size(24, 24)
        Me.B_Pin4.TabIndex = 4
        Me.B_Pin4.Text = "4"
        '
        'B_Pin5
        '
        Me.B_Pin5.Location = New System.Drawing.Point(216, 40)
        Me.B_Pin5.Name = "B_Pin5"
        Me.B_Pin5.Size = New System.Drawing.Size(24, 24)
        Me.B_Pin5.TabIndex = 5
        Me.B_Pin5.Text = "5"
        '
        'B_Pin6
        '
        Me.B_Pin6.Location = New System.Drawing.Point(256, 40)
        Me.B_Pin6.Name = "B_Pin6"
        Me.B_Pin6.Size = New System.Drawing.Size(24, 24)
        Me.B_Pin6.TabIndex = 6
        Me.B_Pin6.Text = "6"
        '
        'B_Pin1
        '
        Me.B_Pin1.Location = New System.Drawing.Point(176, 8)
        Me.B_Pin1.Name = "B_Pin1"
        Me.B_Pin1.Size = New System.Drawing.Size(24, 24)
        Me.B_Pin1.TabIndex = 1
        Me.B_Pin1.Text = "1"
        '
        'B_Pin2
        '
        Me.B_Pin2.Location = New System.Drawing.Point(216, 8)
        Me.B_Pin2.Name = "B_Pin2"
        Me.B_Pin2.Size = New System.Drawing.Size(24, 24)
        Me.B_Pin2.TabIndex = 2
        Me.B_Pin2.Text = "2"
        '
        'B_Pin3
        '
        Me.B_Pin3.Location = New System.Drawing.Point(256, 8)
        Me.B_Pin3.Name = "B_Pin3"
        Me.B_Pin3.Size = New System.Drawing.Size(24, 24)
        Me.B_Pin3.TabIndex = 3
        Me.B_Pin3.Text = "3"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(304, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(144, 120)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'LBL_Pin
        '
        Me.LBL_Pin.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LBL_Pin.Location = New System.Drawing.Point(24, 72)
        Me.LBL_Pin.Name = "LBL_Pin"
        Me.LBL_Pin.Size = New System.Drawing.Size(120, 24)
        Me.LBL_Pin.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enter Pin:"
        '
        'B_Help
        '
        Me.B_Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Help.Location = New System.Drawing.Point(16, 224)
        Me.B_Help.Name = "B_Help"
        Me.B_Help.Size = New System.Drawing.Size(104, 10)
        Me.B_Help.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 208)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Help"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(408, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 10)
        Me.Button1.TabIndex = 11
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(280, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 10)
        Me.Button2.TabIndex = 13
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(144, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 10)
        Me.Button3.TabIndex = 15
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(24, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 10)
        Me.Button4.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(400, 208)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Enter"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(264, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Clear"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(520, 230)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.B_Enter)
        Me.Controls.Add(Me.B_Clear)
        Me.Controls.Add(Me.B_Back)
        Me.Controls.Add(Me.B_Help)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Name = "Form1"
        Me.Text = "Welcome"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
