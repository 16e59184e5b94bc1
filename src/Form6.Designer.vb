Partial Public Class Form6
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

    Friend WithEvents MonthCalendar2 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents B_Condition As System.Windows.Forms.Button
    Friend WithEvents B_Progress As System.Windows.Forms.Button
    Friend WithEvents B_WorkOut As System.Windows.Forms.Button
    Friend WithEvents B_Home As System.Windows.Forms.Button
    Friend WithEvents B_Enter As System.Windows.Forms.Button
    Friend WithEvents B_Next As System.Windows.Forms.Button
    Friend WithEvents B_Help As System.Windows.Forms.Button
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form6))
        Me.B_Condition = New System.Windows.Forms.Button()
        Me.B_Progress = New System.Windows.Forms.Button()
        Me.B_WorkOut = New System.Windows.Forms.Button()
        Me.B_Home = New System.Windows.Forms.Button()
        Me.B_Enter = New System.Windows.Forms.Button()
        Me.B_Next = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DP_Start = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DP_End = New System.Windows.Forms.DateTimePicker()
        Me.B_Help = New System.Windows.Forms.Button()
        Me.B_Back = New System.Windows.Forms.Button()
        Me.B_Report = New System.Windows.Forms.Button()
        Me.PB_Graph = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'B_Condition
        '
        Me.B_Condition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Condition.Location = New System.Drawing.Point(408, 0)
        Me.B_Condition.Name = "B_Condition"
        Me.B_Condition.Size = New System.Drawing.Size(104, 10)
        Me.B_Condition.TabIndex = 16
        Me.B_Condition.TabStop = False
        '
        'B_Progress
        '
        Me.B_Progress.CausesValidation = False
        Me.B_Progress.Enabled = False
        Me.B_Progress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Progress.Location = New System.Drawing.Point(280, 0)
        Me.B_Progress.Name = "B_Progress"
        Me.B_Progress.Size = New System.Drawing.Size(104, 10)
        Me.B_Progress.TabIndex = 17
        Me.B_Progress.TabStop = False
        '
        'B_WorkOut
        '
        Me.B_WorkOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_WorkOut.Location = New System.Drawing.Point(144, 0)
        Me.B_WorkOut.Name = "B_WorkOut"
        Me.B_WorkOut.Size = New System.Drawing.Size(104, 10)
        Me.B_WorkOut.TabIndex = 19
        Me.B_WorkOut.TabStop = False
        '
        'B_Home
        '
        Me.B_Home.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Home.Location = New System.Drawing.Point(24, 0)
        Me.B_Home.Name = "B_Home"
        Me.B_Home.Size = New System.Drawing.Size(104, 10)
        Me.B_Home.TabIndex = 18
        Me.B_Home.TabStop = False
        '
        'B_Enter
        '
        Me.B_Enter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Enter.Location = New System.Drawing.Point(400, 222)
        Me.B_Enter.Name = "B_Enter"
        Me.B_Enter.Size = New System.Drawing.Size(104, 10)
        Me.B_Enter.TabIndex = 20
        Me.B_Enter.TabStop = False
        '
        'B_Next
        '
        Me.B_Next.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Next.Location = New System.Drawing.Point(272, 222)
        Me.B_Next.Name = "B_Next"
        Me.B_Next.Size = New System.Drawing.Size(104, 10)
        Me.B_Next.TabIndex = 21
        Me.B_Next.TabStop = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Help"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Home"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(152, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Work-Out"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label7.Location = New System.Drawing.Point(280, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Progress"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(408, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 16)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Condition"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DP_Start)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(208, 56)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Start Date"
        '
        'DP_Start
        '
        Me.DP_Start.Location = New System.Drawing.Point(8, 24)
        Me.DP_Start.Name = "DP_Start"
        Me.DP_Start.Size = New System.Drawing.Size(184, 20)
        Me.DP_Start.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DP_End)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 96)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(208, 56)
        Me.GroupBox2.TabIndex = 28
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "End Date"
        '
        'DP_End
        '
        Me.DP_End.Location = New System.Drawing.Point(8, 24)
        Me.DP_End.Name = "DP_End"
        Me.DP_End.Size = New System.Drawing.Size(184, 20)
        Me.DP_End.TabIndex = 1
        '
        'B_Help
        '
        Me.B_Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Help.Location = New System.Drawing.Point(16, 222)
        Me.B_Help.Name = "B_Help"
        Me.B_Help.Size = New System.Drawing.Size(104, 10)
        Me.B_Help.TabIndex = 21
        Me.B_Help.TabStop = False
        '
        'B_Back
        '
        Me.B_Back.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Back.Location = New System.Drawing.Point(136, 222)
        Me.B_Back.Name = "B_Back"
        Me.B_Back.Size = New System.Drawing.Size(104, 10)
        Me.B_Back.TabIndex = 20
        Me.B_Back.TabStop = False
        '
        'B_Report
        '
        Me.B_Report.Location = New System.Drawing.Point(40, 160)
        Me.B_Report.Name = "B_Report"
        Me.B_Report.Size = New System.Drawing.Size(128, 23)
        Me.B_Report.TabIndex = 2
        Me.B_Report.Text = "View Progress"
        '
        'PB_Graph
        '
        Me.PB_Graph.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Graph.Image = CType(resources.GetObject("PB_Graph.Image"), System.Drawing.Image)
        Me.PB_Graph.Location = New System.Drawing.Point(216, 32)
        Me.PB_Graph.Name = "PB_Graph"
        Me.PB_Graph.Size = New System.Drawing.Size(296, 160)
        Me.PB_Graph.TabIndex = 30
        Me.PB_Graph.TabStop = False
        Me.PB_Graph.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(216, 32)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(296, 160)
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(216, 32)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(296, 160)
        Me.PictureBox2.TabIndex = 32
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Form6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(520, 230)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PB_Graph)
        Me.Controls.Add(Me.B_Report)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.B_Enter)
        Me.Controls.Add(Me.B_Next)
        Me.Controls.Add(Me.B_Condition)
        Me.Controls.Add(Me.B_Progress)
        Me.Controls.Add(Me.B_WorkOut)
        Me.Controls.Add(Me.B_Home)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.B_Help)
        Me.Controls.Add(Me.B_Back)
        Me.Name = "Form6"
        Me.Text = "Progress"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents B_Back As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents B_Report As System.Windows.Forms.Button
    Friend WithEvents PB_Graph As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents DP_Start As System.Windows.Forms.DateTimePicker
    Friend WithEvents DP_End As System.Windows.Forms.DateTimePicker
End Class
