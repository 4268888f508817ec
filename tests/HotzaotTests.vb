' The expenses form (frmHotzaot) in the four modes that frmMain opens it in, through its buttons.
Public Class HotzaotTests

    ''' <summary>
    ''' Sets the shared property id and mode before Show, so the form loads property 1's expenses in
    ''' that mode. It is shown modelessly, which lets a test fill fields and click buttons directly.
    ''' The tests use mode 1 with Save, 2 with Update, 3 with Delete and 4 with the list print.
    ''' </summary>
    Private Function Patach(ByVal mode As Byte) As frmHotzaot
        Variables.NechesIdChoose = 1
        Variables.HotzaotPeulaIndicator = mode
        Dim frm As New frmHotzaot
        frm.Show()
        Return frm
    End Function

    ''' <summary>
    ''' Setup helper that adds one expense through the form in mode 1. HafelVeSgor answers the
    ''' success box, so the click returns and the form can be disposed.
    ''' </summary>
    Private Sub Hosef(ByVal perut As String, ByVal schum As String)
        Using frm = Patach(1)
            frm.txtPerut.Text = perut
            frm.txtSchum.Text = schum
            HafelVeSgor(Sub() frm.btnSave.PerformClick())
        End Using
    End Sub

    ''' <summary>
    ''' Ordered by HotzaaId, so Rows(0) is the first expense added.
    ''' </summary>
    Private Function Hotzaot() As DataTable
        Return Sql("SELECT Perut,Schum,SugHotzaa,Pdate FROM tblHotzaot WHERE NechesId = 1 ORDER BY HotzaaId")
    End Function

    <Fact>
    Public Sub HosafatHotzaa()
        BsisNetunimChadash()
        Sql("INSERT INTO tblSugHotzaa (NechesId,SugHotzaa) VALUES (1,'שונות'),(1,'ניקיון')")
        ' Matzav is shared state; 0 keeps the save button visible, while 1 hides it (see
        ' HosafaNidchet).
        Variables.Matzav = 0
        Using frm = Patach(1)
            frm.cmbSugHotzaa.Text = "ניקיון"
            frm.txtPerut.Text = "חדר מדרגות"
            frm.txtSchum.Text = "150"
            Assert.Equal({"הוספת ההוצאה החדשה בוצעה בהצלחה"}, HafelVeSgor(Sub() frm.btnSave.PerformClick()))
            Assert.Equal(1, frm.dtgHotzaot.Rows.Count)
            ' The total is shown with two decimals, so 150 reads "150.00".
            Assert.Equal("150.00", frm.lblSachSchum.Text)
        End Using
        Dim dr = Hotzaot().Rows(0)
        Assert.Equal("חדר מדרגות", dr("Perut"))
        Assert.Equal("ניקיון", dr("SugHotzaa"))
        Assert.Equal(150.0, CDbl(dr("Schum")))
        Assert.Equal(Today, CDate(dr("Pdate")))
    End Sub

    ' An empty amount is refused with frmTakbulim's message; an expired licence leaves no save button.
    <Fact>
    Public Sub HosafaNidchet()
        BsisNetunimChadash()
        Variables.Matzav = 0
        Using frm = Patach(1)
            frm.txtSchum.Text = ""
            Assert.Equal({"לא הוגדר סכום לפעולה זו"}, HafelVeSgor(Sub() frm.btnSave.PerformClick()))
        End Using
        ' The refused amount must leave the table empty.
        Assert.Equal(0, Hotzaot().Rows.Count)
        Variables.Matzav = 1
        Using frm = Patach(1)
            Assert.False(frm.btnSave.Visible)
        End Using
        ' Matzav is restored because later tests read the same shared variable.
        Variables.Matzav = 0
    End Sub

    <Fact>
    Public Sub IdkunHotzaa()
        BsisNetunimChadash()
        Hosef("גינון", "300")
        Using frm = Patach(2)
            ' Choosing a cell in row 0 loads that row into the text boxes, which the next
            ' assertion relies on.
            frm.dtgHotzaot.CurrentCell = frm.dtgHotzaot.Rows(0).Cells(5)
            Assert.Equal("גינון", frm.txtPerut.Text)
            frm.txtSchum.Text = "275"
            Assert.Equal({"פרטי ההוצאה עודכנו בהצלחה"}, HafelVeSgor(Sub() frm.btnUpdate.PerformClick()))
            Assert.Equal("275.00", frm.lblSachSchum.Text)
        End Using
        Assert.Equal(275.0, CDbl(Hotzaot().Rows(0)("Schum")))
    End Sub

    <Fact>
    Public Sub MechikatHotzaa()
        BsisNetunimChadash()
        Hosef("מעלית", "80")
        Hosef("חשמל", "40")
        Using frm = Patach(3)
            frm.dtgHotzaot.CurrentCell = frm.dtgHotzaot.Rows(0).Cells(5)
            ' Yes answers the delete confirmation. The success text is therefore the last box, not
            ' the only one.
            Dim lstNirim = HafelVeSgor(Sub() frm.btnDelete.PerformClick(), DialogResult.Yes)
            Assert.Equal("המחיקה בוצעה בהצלחה", lstNirim.Last)
            Assert.Equal(1, frm.dtgHotzaot.Rows.Count)
        End Using
        Assert.Equal("חשמל", Hotzaot().Rows.Cast(Of DataRow).Single()("Perut"))
    End Sub

    <Fact>
    Public Sub ReshimatHotzaotMudpeset()
        BsisNetunimChadash()
        Hosef("מעלית", "80")
        Hosef("חשמל", "40.5")
        Using frm = Patach(4)
            Assert.Equal("2", frm.lblCount.Text)
            ' 80 + 40.5 = 120.5, shown as "120.50".
            Assert.Equal("120.50", frm.lblSachSchum.Text)
            ' The default instance is taken before the click, so its report can still be inspected
            ' after HafelVeSgor closes the dialog.
            Dim rev = My.Forms.frmReview
            Assert.Equal({"frmReview"}, HafelVeSgor(Sub() frm.btnPrintHotzaotList.PerformClick()))
            Assert.Equal(4, Variables.ReviewIndicator)
            Assert.Equal(2, CType(rev.rpvHotzaot.LocalReport.DataSources(0).Value, DataTable).Rows.Count)
            Dim lstShemot = rev.rpvHotzaot.LocalReport.Parameters.Select(Function(p) p.Name)
            Assert.Subset(New HashSet(Of String)(lstShemot), New HashSet(Of String)({"Address", "City", "PrintDate", "Logo"}))
        End Using
    End Sub

End Class
