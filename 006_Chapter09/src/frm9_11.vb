''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn9_11 to open it modally.
''' </summary>
Public Class frm9_11
    Inherits Form
End Class
