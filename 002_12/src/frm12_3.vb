''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn12_3 to open it modally.
''' </summary>
Public Class frm12_3
    Inherits Form
End Class
