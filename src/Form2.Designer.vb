<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
    Friend WithEvents B_Settings As System.Windows.Forms.Button
    Friend WithEvents B_Condition As System.Windows.Forms.Button
    Friend WithEvents B_Progress As System.Windows.Forms.Button
    Friend WithEvents B_WorkOut As System.Windows.Forms.Button
    Friend WithEvents B_Home As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents B_Help As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.B_Settings = New System.Windows.Forms.Button
        Me.B_Condition = New System.Windows.Forms.Button
        Me.B_Progress = New System.Windows.Forms.Button
        Me.B_WorkOut = New System.Windows.Forms.Button
        Me.B_Home = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.B_Help = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'B_Settings
        '
        Me.B_Settings.Location = New System.Drawing.Point(196, 100)
        Me.B_Settings.Name = "B_Settings"
        Me.B_Settings.Size = New System.Drawing.Size(128, 23)
        Me.B_Settings.TabIndex = 0
        Me.B_Settings.Text = "Settings"
        '
        'B_Condition
        '
        Me.B_Condition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Condition.Location = New System.Drawing.Point(408, -1)
        Me.B_Condition.Name = "B_Condition"
        Me.B_Condition.Size = New System.Drawing.Size(104, 10)
        Me.B_Condition.TabIndex = 4
        Me.B_Condition.TabStop = False
        '
        'B_Progress
        '
        Me.B_Progress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Progress.Location = New System.Drawing.Point(280, -1)
        Me.B_Progress.Name = "B_Progress"
        Me.B_Progress.Size = New System.Drawing.Size(104, 10)
        Me.B_Progress.TabIndex = 3
        Me.B_Progress.TabStop = False
        '
        'B_WorkOut
        '
        Me.B_WorkOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_WorkOut.Location = New System.Drawing.Point(144, -1)
        Me.B_WorkOut.Name = "B_WorkOut"
        Me.B_WorkOut.Size = New System.Drawing.Size(104, 10)
        Me.B_WorkOut.TabIndex = 2
        Me.B_WorkOut.TabStop = False
        '
        'B_Home
        '
        Me.B_Home.Enabled = False
        Me.B_Home.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Home.Location = New System.Drawing.Point(24, -1)
        Me.B_Home.Name = "B_Home"
        Me.B_Home.Size = New System.Drawing.Size(104, 10)
        Me.B_Home.TabIndex = 1
        Me.B_Home.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label1.Location = New System.Drawing.Point(32, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Home"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(152, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Work-Out"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(280, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Progress"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(408, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Condition"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(24, 199)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Help"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'B_Help
        '
        Me.B_Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Help.Location = New System.Drawing.Point(16, 221)
        Me.B_Help.Name = "B_Help"
        Me.B_Help.Size = New System.Drawing.Size(104, 10)
        Me.B_Help.TabIndex = 5
        Me.B_Help.TabStop = False
        '
        'Form2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(520, 230)
        Me.Controls.Add(Me.B_Settings)
        Me.Controls.Add(Me.B_Condition)
        Me.Controls.Add(Me.B_Progress)
        Me.Controls.Add(Me.B_WorkOut)
        Me.Controls.Add(Me.B_Home)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.B_Help)
        Me.Name = "Form2"
        Me.Text = "Home"
        Me.ResumeLayout(False)

    End Sub

End Class
