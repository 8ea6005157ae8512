''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_1 to open it modally.
''' </summary>
Public Class frm11_1
    Inherits Form
End Class
