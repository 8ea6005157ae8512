''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn10_2 to open it modally.
''' </summary>
Public Class frm10_2
    Inherits Form
End Class
