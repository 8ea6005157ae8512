''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_12 to open it modally.
''' </summary>
Public Class frm11_12
    Inherits Form
End Class
