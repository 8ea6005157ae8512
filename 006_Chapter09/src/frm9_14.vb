''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn9_14 to open it modally.
''' </summary>
Public Class frm9_14
    Inherits Form
End Class
