''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn9_15 to open it modally.
''' </summary>
Public Class frm9_15
    Inherits Form
End Class
