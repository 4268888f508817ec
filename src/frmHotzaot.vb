Public Class frmHotzaot
    Inherits System.Windows.Forms.Form

End Class
