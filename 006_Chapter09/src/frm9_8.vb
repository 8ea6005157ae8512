''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn9_8 to open it modally.
''' </summary>
Public Class frm9_8
    Inherits Form
End Class
