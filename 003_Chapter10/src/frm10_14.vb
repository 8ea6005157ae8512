''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn10_14 to open it modally.
''' </summary>
Public Class frm10_14
    Inherits Form
End Class
