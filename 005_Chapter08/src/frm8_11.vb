''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn8_11 to open it modally.
''' </summary>
Public Class frm8_11
    Inherits Form
End Class
