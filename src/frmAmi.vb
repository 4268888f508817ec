Public Class frmAmi

End Class
