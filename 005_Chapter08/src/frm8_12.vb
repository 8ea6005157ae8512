''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn8_12 to open it modally.
''' </summary>
Public Class frm8_12
    Inherits Form
End Class
