Public Class frmBank
    Inherits System.Windows.Forms.Form

End Class
