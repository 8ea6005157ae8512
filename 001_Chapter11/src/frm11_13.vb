''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_13 to open it modally.
''' </summary>
Public Class frm11_13
    Inherits Form
End Class
