''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn7_4 to open it modally.
''' </summary>
Public Class frm7_4
    Inherits Form
End Class
