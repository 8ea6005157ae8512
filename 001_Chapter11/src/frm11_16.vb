''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_16 to open it modally.
''' </summary>
Public Class frm11_16
    Inherits Form
End Class
