''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn7_12 to open it modally.
''' </summary>
Public Class frm7_12
    Inherits Form
End Class
