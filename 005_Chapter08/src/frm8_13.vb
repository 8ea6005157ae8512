''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn8_13 to open it modally.
''' </summary>
Public Class frm8_13
    Inherits Form
End Class
