''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn10_3 to open it modally.
''' </summary>
Public Class frm10_3
    Inherits Form
End Class
