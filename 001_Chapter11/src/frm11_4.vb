''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_4 to open it modally.
''' </summary>
Public Class frm11_4
    Inherits Form
End Class
