<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ComConfig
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
    Friend WithEvents CB_Port As System.Windows.Forms.ComboBox
    Friend WithEvents B_Enter As System.Windows.Forms.Button
    Friend WithEvents B_Help As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.CB_Port = New System.Windows.Forms.ComboBox
        Me.B_Enter = New System.Windows.Forms.Button
        Me.B_Help = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'CB_Port
        '
        Me.CB_Port.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.CB_Port.Location = New System.Drawing.Point(160, 100)
        Me.CB_Port.Name = "CB_Port"
        Me.CB_Port.Size = New System.Drawing.Size(200, 21)
        Me.CB_Port.TabIndex = 0
        '
        'B_Enter
        '
        Me.B_Enter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Enter.Location = New System.Drawing.Point(396, 221)
        Me.B_Enter.Name = "B_Enter"
        Me.B_Enter.Size = New System.Drawing.Size(104, 10)
        Me.B_Enter.TabIndex = 1
        Me.B_Enter.TabStop = False
        '
        'B_Help
        '
        Me.B_Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Help.Location = New System.Drawing.Point(16, 221)
        Me.B_Help.Name = "B_Help"
        Me.B_Help.Size = New System.Drawing.Size(104, 10)
        Me.B_Help.TabIndex = 2
        Me.B_Help.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(396, 199)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Enter"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 199)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Help"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComConfig
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(520, 230)
        Me.Controls.Add(Me.CB_Port)
        Me.Controls.Add(Me.B_Enter)
        Me.Controls.Add(Me.B_Help)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Name = "ComConfig"
        Me.Text = "Communications"
        Me.ResumeLayout(False)

    End Sub

End Class
