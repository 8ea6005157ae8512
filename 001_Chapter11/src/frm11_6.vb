''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_6 to open it modally.
''' </summary>
Public Class frm11_6
    Inherits Form
End Class
