''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn10_1 to open it modally.
''' </summary>
Public Class frm10_1
    Inherits Form
End Class
