''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_3 to open it modally.
''' </summary>
Public Class frm11_3
    Inherits Form
End Class
