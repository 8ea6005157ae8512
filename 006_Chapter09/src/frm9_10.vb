''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn9_10 to open it modally.
''' </summary>
Public Class frm9_10
    Inherits Form
End Class
