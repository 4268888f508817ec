''' <summary>
''' Form type inheriting Form whose body here declares no members or handlers.
''' </summary>
Public Class frmAmi
    Inherits Form

End Class
