' The expenses form (frmHotzaot) in its four modes, through its own buttons, on a property of its
' own. Every message box or report window that a click opens is answered (Yes / OK) or closed by
' a timer, and its caption is kept so the test can see which one came.
Imports System.Windows.Forms
Imports VaadBait
Imports Xunit

Public Class HotzaotTests
    Const Neches As Long = 905
    Dim Kotrot As New List(Of String)
    Dim ShurotBaDoch As Integer = -1
    Dim ParameterimBaDoch As New List(Of String)

    Private Function Patach(ByVal mode As Byte) As frmHotzaot
        Variables.NechesIdChoose = Neches
        Variables.HotzaotPeulaIndicator = mode
        Dim f As New frmHotzaot
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Function Sade(ByVal f As Form, ByVal name As String) As Object
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Clicks the button, answering whatever box it opens.</summary>
    Private Sub Lachatz(ByVal f As Form, ByVal name As String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms
                                   If d Is f OrElse Not d.Modal Then Continue For
                                   Kotrot.Add(d.Text)
                                   If TypeOf d Is frmReview Then
                                       Dim rpv = CType(d, frmReview).rpvHotzaot
                                       If rpv.Visible Then ShurotBaDoch = CType(rpv.LocalReport.DataSources(0).Value, DataTable).Rows.Count
                                       ParameterimBaDoch.AddRange(rpv.LocalReport.Parameters.Select(Function(p) p.Name))
                                       d.Close()
                                   Else
                                       d.DialogResult = If(Kotrot.Last = "מחיקה", DialogResult.Yes, DialogResult.OK)
                                   End If
                                   Exit For
                               Next
                           End Sub
        t.Start()
        CType(Sade(f, name), Button).PerformClick()
        t.Stop()
    End Sub

    Private Function Shurot(ByVal f As Form) As List(Of DataGridViewRow)
        Return CType(Sade(f, "dtgHotzaot"), DataGridView).Rows.Cast(Of DataGridViewRow).ToList()
    End Function

    Private Function Shura(ByVal f As Form, ByVal perut As String) As DataGridViewRow
        Return Shurot(f).FirstOrDefault(Function(r) CStr(r.Cells("Perut").Value) = perut)
    End Function

    Private Sub Hosef(ByVal perut As String, ByVal schum As String)
        Dim f = Patach(1)
        Sade(f, "txtPerut").Text = perut
        Sade(f, "txtSchum").Text = schum
        Lachatz(f, "btnSave")
        f.Close()
    End Sub

    <Fact>
    Public Sub HosafaNishmeretVeNirietBaReshima()
        Dim f = Patach(1)
        Dim lifney = Shurot(f).Count
        Sade(f, "txtPerut").Text = "חשמל חדר מדרגות"
        Sade(f, "txtSchum").Text = "150"
        Lachatz(f, "btnSave")
        Assert.Equal(lifney + 1, Shurot(f).Count)
        Assert.Equal(150.0, CDbl(Shura(f, "חשמל חדר מדרגות").Cells("Schum").Value))
        Assert.Equal("הוצאה חדשה", Kotrot.Single())
        f.Close()
    End Sub

    <Fact>
    Public Sub HosafaBliSchumNidcheit()
        Dim f = Patach(1)
        Dim lifney = Shurot(f).Count
        Sade(f, "txtPerut").Text = "בלי סכום"
        Sade(f, "txtSchum").Text = ""
        Lachatz(f, "btnSave")
        Assert.Equal("סכום שגוי", Kotrot.Single())
        Assert.Equal(lifney, Shurot(f).Count)
        Assert.Null(Shura(f, "בלי סכום"))
        f.Close()
    End Sub

    <Fact>
    Public Sub IdkunMeshaneSchum()
        Hosef("גינון", "300")
        Dim f = Patach(2)
        Dim g = CType(Sade(f, "dtgHotzaot"), DataGridView)
        g.CurrentCell = Shura(f, "גינון").Cells("Perut")
        Assert.Equal("300", Sade(f, "txtSchum").Text)
        Sade(f, "txtSchum").Text = "275"
        Lachatz(f, "btnUpdate")
        Assert.Equal(275.0, CDbl(Shura(f, "גינון").Cells("Schum").Value))
        f.Close()
    End Sub

    <Fact>
    Public Sub MechikaMesiraAtHahotzaa()
        Hosef("מעלית", "80")
        Dim f = Patach(3)
        Dim g = CType(Sade(f, "dtgHotzaot"), DataGridView)
        g.CurrentCell = Shura(f, "מעלית").Cells("Perut")
        Lachatz(f, "btnDelete")
        Assert.Contains("מחיקה", Kotrot)
        Assert.Null(Shura(f, "מעלית"))
        f.Close()
    End Sub

    <Fact>
    Public Sub ReshimaMudpesetLeDoch4()
        Hosef("ניקיון", "120")
        Dim f = Patach(4)
        Lachatz(f, "btnPrintHotzaotList")
        Assert.Equal(4, Variables.ReviewIndicator)
        Assert.Equal(Shurot(f).Count, ShurotBaDoch)
        Assert.Subset(New HashSet(Of String)(ParameterimBaDoch), New HashSet(Of String)({"Address", "City", "PrintDate", "Logo"}))
        f.Close()
    End Sub
End Class
