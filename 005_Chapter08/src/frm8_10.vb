''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn8_10 to open it modally.
''' </summary>
Public Class frm8_10
    Inherits Form
End Class
