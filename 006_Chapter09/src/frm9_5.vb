''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn9_5 to open it modally.
''' </summary>
Public Class frm9_5
    Inherits Form
End Class
