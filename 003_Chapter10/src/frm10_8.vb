''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn10_8 to open it modally.
''' </summary>
Public Class frm10_8
    Inherits Form
End Class
