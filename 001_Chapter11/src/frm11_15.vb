''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_15 to open it modally.
''' </summary>
Public Class frm11_15
    Inherits Form
End Class
