Module Module1
    ' The row chosen on the work-out list (Form5): its zero-based index and its whole text.
    Public sets As Integer
    Public work As String
    ' The Bluetooth serial port chosen on the communications dialog, kept for the run.
    Public comPort As String
End Module
