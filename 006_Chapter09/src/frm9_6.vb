''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn9_6 to open it modally.
''' </summary>
Public Class frm9_6
    Inherits Form
End Class
