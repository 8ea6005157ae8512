''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn10_7 to open it modally.
''' </summary>
Public Class frm10_7
    Inherits Form
End Class
