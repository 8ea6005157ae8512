''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn10_5 to open it modally.
''' </summary>
Public Class frm10_5
    Inherits Form
End Class
