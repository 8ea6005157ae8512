''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn10_9 to open it modally.
''' </summary>
Public Class frm10_9
    Inherits Form
End Class
