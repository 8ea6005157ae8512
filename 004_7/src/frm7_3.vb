''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn7_3 to open it modally.
''' </summary>
Public Class frm7_3
    Inherits Form
End Class
