''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn10_16 to open it modally.
''' </summary>
Public Class frm10_16
    Inherits Form
End Class
