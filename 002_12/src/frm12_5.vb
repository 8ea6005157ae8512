''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn12_5 to open it modally.
''' </summary>
Public Class frm12_5
    Inherits Form
End Class
