''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_7 to open it modally.
''' </summary>
Public Class frm11_7
    Inherits Form
End Class
