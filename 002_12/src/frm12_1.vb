''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn12_1 to open it modally.
''' </summary>
Public Class frm12_1
    Inherits Form
End Class
