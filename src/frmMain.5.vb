Partial Public Class frmMain

#Region "Hagdarot"
    Private Sub Hagdarot()
    End Sub
    Private Sub KnisotLaTochna()
    End Sub
    Private Sub NechesRishoni()
    End Sub
    Private Sub BdokMesimotTableExist()
    End Sub
    Private Sub HagadarotTefasim()
    End Sub
    Private Sub EmailMishtamesh()
    End Sub
    Private Sub VaadbaitContact()
    End Sub
#End Region

End Class
