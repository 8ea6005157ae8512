''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_14 to open it modally.
''' </summary>
Public Class frm11_14
    Inherits Form
End Class
