''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn10_4 to open it modally.
''' </summary>
Public Class frm10_4
    Inherits Form
End Class
