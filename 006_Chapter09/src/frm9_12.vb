''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn9_12 to open it modally.
''' </summary>
Public Class frm9_12
    Inherits Form
End Class
