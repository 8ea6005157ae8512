''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn12_4 to open it modally.
''' </summary>
Public Class frm12_4
    Inherits Form
End Class
