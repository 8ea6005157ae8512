''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_8 to open it modally.
''' </summary>
Public Class frm11_8
    Inherits Form
End Class
