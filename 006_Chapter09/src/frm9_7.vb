''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn9_7 to open it modally.
''' </summary>
Public Class frm9_7
    Inherits Form
End Class
