' The data sets that frmReview's designer binds its report viewers to. Each holds the one table
' its BindingSource names; the forms hand the viewer their own DataTable before showing it.

Public Class dsTakbulim
    Inherits DataSet

    Public Sub New()
        Tables.Add("dtTakbulim")
    End Sub
End Class

Public Class dsKartisDayar
    Inherits DataSet

    Public Sub New()
        Tables.Add("dtKartisDayar")
    End Sub
End Class

Public Class dsDayarim
    Inherits DataSet

    Public Sub New()
        Tables.Add("dtDayarim")
    End Sub
End Class

Public Class dsLetter
    Inherits DataSet

    Public Sub New()
        Tables.Add("dtLetter")
    End Sub
End Class

Public Class dsAsefa
    Inherits DataSet

    Public Sub New()
        Tables.Add("dtData")
    End Sub
End Class

Public Class dsHotzaot
    Inherits DataSet

    Public Sub New()
        Tables.Add("dtHotzaot")
    End Sub
End Class

Public Class dsMaazan
    Inherits DataSet

    Public Sub New()
        Tables.Add("dtMaazan")
    End Sub
End Class

Public Class dsGviya
    Inherits DataSet

    Public Sub New()
        Tables.Add("dtGviya")
    End Sub
End Class

Public Class dsBank
    Inherits DataSet

    Public Sub New()
        Tables.Add("dtBank")
    End Sub
End Class
