''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn9_1 to open it modally.
''' </summary>
Public Class frm9_1
    Inherits Form
End Class
