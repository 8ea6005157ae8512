''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn10_10 to open it modally.
''' </summary>
Public Class frm10_10
    Inherits Form
End Class
