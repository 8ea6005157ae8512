''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn8_1 to open it modally.
''' </summary>
Public Class frm8_1
    Inherits Form
End Class
