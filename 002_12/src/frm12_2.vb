''' <summary>
''' Inherits Form; the chapter test expects the launcher's btn12_2 to open it modally.
''' </summary>
Public Class frm12_2
    Inherits Form
End Class
