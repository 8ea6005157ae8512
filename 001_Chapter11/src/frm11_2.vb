''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_2 to open it modally.
''' </summary>
Public Class frm11_2
    Inherits Form
End Class
