''' <summary>
''' Declares frmPticha, whose declaration itself holds no fields, methods or event handlers.
''' </summary>
Public Class frmPticha

End Class
