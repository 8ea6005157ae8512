''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_5 to open it modally.
''' </summary>
Public Class frm11_5
    Inherits Form
End Class
