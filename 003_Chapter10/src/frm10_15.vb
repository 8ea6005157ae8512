''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn10_15 to open it modally.
''' </summary>
Public Class frm10_15
    Inherits Form
End Class
