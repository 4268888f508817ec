' Income (frmTakbulim) in the five modes that frmMain opens it in, through its own handlers.
Public Class TakbulimTests

    ''' <summary>
    ''' Fresh tables give the property NechesId 1, matching Patach. The two tenants are apartments 1
    ''' and 2, and tests pass DayarId 1 and 2 to Hosef in that insertion order.
    ''' </summary>
    Private Sub Bsis()
        BsisNetunimChadash()
        Sql("INSERT INTO tblNeches (Address,City,Zip,VaadEmail) VALUES ('הרצל 1','חיפה','0','x')")
        Sql("INSERT INTO tblDayarim (NechesId,DiraNum,Dayar1,Dayar2,Lname,Status,Paeil,Tel,Pel,Avoda,Email,Remark) VALUES " &
            "(1,1,'דן','','לוי','','','','','','',''),(1,2,'יוסי','','כהן','','','','','','','')")
        Sql("INSERT INTO tblSugTakbul (NechesId,SugTakbul) VALUES (1,'ועד בית')")
    End Sub

    Private Sub Hosef(ByVal dayarId As Integer, ByVal pdate As Date, ByVal schum As Double, ByVal kabala As Integer)
        Sql("INSERT INTO tblTakbulim (NechesId,DayarId,Tdate,SugTakbul,OfenTashlum,Perut,CheckNum,BankNum,SnifNum,CheshbonNum,Pdate,VaadMember,KabalaNum,Schum) " &
            "VALUES (1,@p0,@p1,'ועד בית','מזומן','דמי ועד','0','0','0','0',@p1,'הנהלה',@p2,@p3)", dayarId, pdate, kabala, schum)
    End Sub

    ''' <summary>
    ''' Sets the globals before Show, so they are in place when Load runs. It makes a new form each
    ''' time, not My.Forms's shared one, and each caller disposes it with Using. The tests use mode
    ''' 1 new, 2 update, 3 delete, 4 list and 5 tenant card.
    ''' </summary>
    Private Function Patach(ByVal mode As Byte) As frmTakbulim
        Variables.NechesIdChoose = 1
        Variables.Matzav = 0
        Variables.TakbulimPeulaIndicator = mode
        Dim frm As New frmTakbulim
        frm.Show()
        Return frm
    End Function

    ''' <summary>
    ''' Ordering by TakbulId returns rows in insertion order.
    ''' </summary>
    Private Function Takbulim() As DataTable
        Return Sql("SELECT DayarId,OfenTashlum,CheckNum,KabalaNum,Schum FROM tblTakbulim ORDER BY TakbulId")
    End Function

    ' Cash for the first tenant, a cheque for the second (proposed from the last, a month on); the
    ' receipt numbers run on from the last.
    <Fact>
    Public Sub TakbulChadashVeKabala()
        Bsis()
        ' Receipt 7 for tenant 2, dated 15 December last year: the next receipt should be 8 and
        ' the proposed date a month on, 15 January.
        Hosef(2, New Date(Today.Year - 1, 12, 15), 100, 7)
        ' Making that row cheque 1000 means tenant 2's proposed cheque is 1001.
        Sql("UPDATE tblTakbulim SET OfenTashlum = 'המחאה', CheckNum = '1000'")
        Using frm = Patach(1)
            frm.cmbOfenTashlum.Text = "מזומן"
            frm.txtSchum.Text = "250"
            Assert.Equal("8", frm.txtKabalaNum.Text)
            Assert.Equal({"הוספת התקבול החדש בוצעה בהצלחה"}, HafelVeSgor(Sub() frm.btnSave.PerformClick()))
            ' Choosing row 1, tenant 2, fills the payment fields from that tenant's last income.
            frm.dtgDayarListTakbulim.CurrentCell = frm.dtgDayarListTakbulim.Rows(1).Cells(2)
            Assert.Equal("המחאה", frm.cmbOfenTashlum.Text)
            Assert.Equal("1001", frm.txtCheckNum.Text)
            Assert.Equal(New Date(Today.Year, 1, 15), frm.txtPdate.Value.Date)
            frm.txtSchum.Text = "300"
            HafelVeSgor(Sub() frm.btnSave.PerformClick())
            ' Receipts 8 and 9 are used, so 10 is proposed.
            Assert.Equal("10", frm.txtKabalaNum.Text)
        End Using
        Dim dt = Takbulim()
        ' Skip(1) leaves out the seeded row. Each row reads DayarId, method, cheque, receipt and
        ' amount, and the cash row keeps cheque 0.
        Assert.Equal({"1 מזומן 0 8 250", "2 המחאה 1001 9 300"}, dt.Rows.Cast(Of DataRow)().Skip(1).Select(Function(r) String.Join(" ", r.ItemArray)))

        ' The receipt, from the tenant's card.
        Using frm = Patach(5)
            frm.dtgKartisDayarimList.CurrentCell = frm.dtgKartisDayarimList.Rows(1).Cells(2)
            Dim rev = My.Forms.frmReview
            ' Every box is answered No; with No the receipt is expected (indicator 11), against
            ' the card (10) when Yes is answered.
            Assert.Contains("frmReview", HafelVeSgor(Sub() frm.btnPrintTakbulimList.PerformClick(), DialogResult.No))
            Assert.Equal(11, Variables.ReviewIndicator)
            Dim dtKabala As DataTable = rev.rpvKabala.LocalReport.DataSources(0).Value
            Assert.Equal("9", dtKabala.Rows.Cast(Of DataRow).Single()("KabalaNum"))
            ' Pratim joins last name then first name: כהן יוסי.
            Assert.Equal("כהן יוסי", rev.rpvKabala.LocalReport.Parameters.Single(Function(p) p.Name = "Pratim").Value)
        End Using
    End Sub

    <Fact>
    Public Sub IdkunTakbul()
        Bsis()
        Hosef(1, Today, 100, 1)
        Using frm = Patach(2)
            ' Choosing the row loads its amount into txtSchum.
            frm.dtgTakbulim.CurrentCell = frm.dtgTakbulim.Rows(0).Cells(8)
            Assert.Equal("100", frm.txtSchum.Text)
            frm.txtSchum.Text = "275"
            Assert.Equal({"פרטי התקבול עודכנו בהצלחה"}, HafelVeSgor(Sub() frm.btnUpdate.PerformClick()))
            ' The total label is refreshed with two decimals.
            Assert.Equal("275.00", frm.lblSachSchum.Text)
        End Using
        Assert.Equal(275.0, CDbl(Takbulim().Rows(0)("Schum")))
    End Sub

    ' The main window shows its one income window again in the next mode: the tenants are listed again.
    <Fact>
    Public Sub PtichaShniya()
        Bsis()
        Using frm = Patach(1)
            Variables.TakbulimPeulaIndicator = 2
            ' Load runs again on the same form in mode 2, as on a second showing; both tenants
            ' must be listed, two rows.
            Kra(frm, "frmTakbulim_Load", frm, EventArgs.Empty)
            Assert.Equal(2, frm.dtgDayarListTakbulim.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub MechikatTakbul()
        Bsis()
        Hosef(1, Today, 100, 1)
        Hosef(2, Today, 200, 2)
        Using frm = Patach(3)
            frm.dtgTakbulim.CurrentCell = frm.dtgTakbulim.Rows(0).Cells(8)
            ' The confirmation is answered Yes; the success box comes last.
            Assert.Equal("המחיקה בוצעה בהצלחה", HafelVeSgor(Sub() frm.btnDelete.PerformClick(), DialogResult.Yes).Last)
            Assert.Equal(1, frm.dtgTakbulim.Rows.Count)
        End Using
        ' Only tenant 2's income of 200 remains.
        Assert.Equal(2, Takbulim().Rows.Cast(Of DataRow).Single()("DayarId"))
    End Sub

    <Fact>
    Public Sub ReshimatTakbulimMudpeset()
        Bsis()
        Hosef(1, New Date(Today.Year - 1, 3, 10), 100, 1)
        Hosef(2, New Date(Today.Year - 1, 11, 1), 40.5, 2)
        Hosef(2, New Date(Today.Year, 1, 5), 70, 3)
        Using frm = Patach(4)
            ' Before a range is set, only this year's income of 70 is counted.
            Assert.Equal("1", frm.lblCount.Text)
            frm.txtFrom.Value = New Date(Today.Year - 1, 1, 1)
            frm.txtTo.Value = New Date(Today.Year - 1, 12, 31)
            frm.btnShow.PerformClick()
            Assert.Equal("2", frm.lblCount.Text)
            ' Last year's range: 100 + 40.5 = 140.50.
            Assert.Equal("140.50", frm.lblSachSchum.Text)
            Dim rev = My.Forms.frmReview
            Assert.Equal({"frmReview"}, HafelVeSgor(Sub() frm.btnPrintTakbulimList.PerformClick()))
            Assert.Equal(9, Variables.ReviewIndicator)
            Dim dtReshima As DataTable = rev.rpvTakbulim.LocalReport.DataSources(0).Value
            ' One row per income in range: tenant 1's March income (לוי), then tenant 2's November
            ' one (כהן).
            Assert.Equal({"לוי", "כהן"}, dtReshima.Rows.Cast(Of DataRow)().Select(Function(r) r("Lname")))
        End Using
    End Sub

    <Fact>
    Public Sub KartisDayarMudpas()
        Bsis()
        Hosef(1, Today, 100, 1)
        Hosef(2, Today, 200, 2)
        Hosef(2, Today, 50, 3)
        Using frm = Patach(5)
            frm.dtgKartisDayarimList.CurrentCell = frm.dtgKartisDayarimList.Rows(1).Cells(2)
            Assert.Equal("כהן", frm.lblLnameK.Text)
            ' Tenant 2's 200 + 50 = 250.00.
            Assert.Equal("250.00", frm.lblSachSchum.Text)
            Dim rev = My.Forms.frmReview
            Assert.Contains("frmReview", HafelVeSgor(Sub() frm.btnPrintTakbulimList.PerformClick(), DialogResult.Yes))
            Assert.Equal(10, Variables.ReviewIndicator)
            ' The card report holds tenant 2's two incomes.
            Assert.Equal(2, CType(rev.rpvKartisDayar.LocalReport.DataSources(0).Value, DataTable).Rows.Count)
        End Using
    End Sub

    ' An empty amount is refused; letters are not let into the amount or the cheque number.
    <Fact>
    Public Sub SadotHaTakbul()
        Bsis()
        Using frm = Patach(1)
            frm.txtSchum.Text = ""
            Assert.Equal({"לא הוגדר סכום לפעולה זו"}, HafelVeSgor(Sub() frm.btnSave.PerformClick()))
            Dim kp As New KeyPressEventArgs("a"c)
            ' Handled True means the letter is kept out; a digit passes.
            Kra(frm, "txtSchum_KeyPress", frm.txtSchum, kp)
            Assert.True(kp.Handled)
            kp = New KeyPressEventArgs("5"c)
            Kra(frm, "txtSchum_KeyPress", frm.txtSchum, kp)
            Assert.False(kp.Handled)
            ' KeyDown comes before KeyPress, the order Windows Forms raises them.
            Kra(frm, "txtCheckNum_KeyDown", frm.txtCheckNum, New KeyEventArgs(Keys.A))
            kp = New KeyPressEventArgs("a"c)
            Kra(frm, "txtCheckNum_KeyPress", frm.txtCheckNum, kp)
            Assert.True(kp.Handled)
        End Using
        ' Nothing was saved.
        Assert.Equal(0, Takbulim().Rows.Count)
    End Sub

    ' A Demo licence that ended yesterday, read at the program's start, hides saving.
    <Fact>
    Public Sub DemoShePagLoShomer()
        Bsis()
        ' HdSn comes from frmSismatKnisa's own GetHDSerialNo for drive C, not a fixed text.
        ' RegEndDate was yesterday.
        Sql("INSERT INTO tblUser (RegNum,ModoulType,RegStartDate,RegEndDate,PasValid,HdSn,Reshet,NechesMax) VALUES (2.02,'Demo',@p0,@p1,'1234',@p2,'לא',2)",
            Today.AddDays(-31), Today.AddDays(-1), My.Forms.frmSismatKnisa.GetHDSerialNo("C"))
        Sql("INSERT INTO tblEntries (EnterDate,EnterTime,ExitTime) VALUES (@p0,'10:00','11:00')", Today.AddDays(-1))
        Assert.Empty(HafelVeSgor(Sub() My.Forms.frmSismatKnisa.Show()))
        My.Forms.frmMain.Hide()
        ' Setting the My.Forms entry to Nothing disposes the main window, so its next use makes a
        ' new one.
        My.Forms.frmMain = Nothing
        Variables.TakbulimPeulaIndicator = 1
        Using frm As New frmTakbulim
            frm.Show()
            Assert.False(frm.btnSave.Visible)
        End Using
        ' Matzav is set back to 0, the value the other tests open forms with.
        Variables.Matzav = 0
    End Sub

End Class
