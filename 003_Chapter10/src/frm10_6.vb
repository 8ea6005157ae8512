''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn10_6 to open it modally.
''' </summary>
Public Class frm10_6
    Inherits Form
End Class
