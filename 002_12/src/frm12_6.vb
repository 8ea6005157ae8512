''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn12_6 to open it modally.
''' </summary>
Public Class frm12_6
    Inherits Form
End Class
