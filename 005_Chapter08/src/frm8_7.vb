''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn8_7 to open it modally.
''' </summary>
Public Class frm8_7
    Inherits Form
End Class
