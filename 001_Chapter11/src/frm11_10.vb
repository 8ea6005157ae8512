''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_10 to open it modally.
''' </summary>
Public Class frm11_10
    Inherits Form
End Class
