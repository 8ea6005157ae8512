''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn8_9 to open it modally.
''' </summary>
Public Class frm8_9
    Inherits Form
End Class
