''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn7_2 to open it modally.
''' </summary>
Public Class frm7_2
    Inherits Form
End Class
