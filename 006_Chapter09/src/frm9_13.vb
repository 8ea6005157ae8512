''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn9_13 to open it modally.
''' </summary>
Public Class frm9_13
    Inherits Form
End Class
