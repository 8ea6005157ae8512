''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn11_9 to open it modally.
''' </summary>
Public Class frm11_9
    Inherits Form
End Class
