''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn8_8 to open it modally.
''' </summary>
Public Class frm8_8
    Inherits Form
End Class
