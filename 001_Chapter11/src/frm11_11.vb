''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_11 to open it modally.
''' </summary>
Public Class frm11_11
    Inherits Form
End Class
