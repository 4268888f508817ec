' Tenants, meetings and letters (frmDayarim), each mode opened as the main window opens it.
Public Class DayarimTests

    ''' <summary>A property with two tenants; apartment 1 has an e-mail address.</summary>
    Private Sub Hachen()
        BsisNetunimChadash()
        Sql("INSERT INTO tblNeches (Address,City,Zip,VaadEmail) VALUES ('הרצל 1','חיפה','00000','x')")
        Sql("INSERT INTO tblDayarim (NechesId,DiraNum,Dayar1,Dayar2,Lname,Status,Paeil,Tel,Pel,Avoda,Email,Remark) VALUES " &
            "(1,1,'Dana','','Cohen','בעל בית','כן','','','','dana@example.com',''),(1,2,'Moshe','Rina','Levi','בעל בית','כן','','','','None','')")
        Variables.NechesIdChoose = 1
        ' Mono keeps a closed dialog's DialogResult, which HafelVeSgor would take as answered.
        My.Forms.frmEmail.DialogResult = DialogResult.None
    End Sub

    Private Function Patach(ByVal bytMatzav As Byte) As frmDayarim
        Variables.DayarimPeulaIndicator = bytMatzav
        My.Forms.frmDayarim = Nothing
        HafelVeSgor(Sub() My.Forms.frmDayarim.Show())
        Return My.Forms.frmDayarim
    End Function

    ''' <summary>
    ''' Opens the form again as the main window does: its button shows the default instance as a
    ''' dialog (closed here at once), then the form that the next opening gets is shown.
    ''' </summary>
    Private Function PatachShuv(ByVal strKaftor As String) As frmDayarim
        Assert.Equal({"frmDayarim"}, HafelVeSgor(Sub() Kra(My.Forms.frmMain, strKaftor, Nothing, EventArgs.Empty)))
        My.Forms.frmDayarim.Show()
        Return My.Forms.frmDayarim
    End Function

    <Fact>
    Public Sub RshimaVeHadpasa()
        Hachen()
        Dim f = Patach(1)
        Assert.Equal(2, f.dtgDayarim.Rows.Count)
        Dim rpv = My.Forms.frmReview.rpvDayarim
        Assert.Equal({"frmReview"}, HafelVeSgor(Sub() f.btnPrint.PerformClick()))
        Assert.Equal("Levi", CType(rpv.LocalReport.DataSources(0).Value, DataTable).Rows(1)("Lname"))
        f.Close()
    End Sub

    ' The main window's new-tenant button opens the form in mode 2.
    <Fact>
    Public Sub DayarChadash()
        Hachen()
        BeTochDialog(Of frmDayarim)(Sub() Kra(My.Forms.frmMain, "btnDayarNew_Click", Nothing, EventArgs.Empty),
            Sub(f)
                Assert.Equal("3", f.txtDiraNum.Text)
                f.txtLname.Text = "Mizrahi"
                Assert.Equal({"הוספת הדייר החדש בוצעה בהצלחה"}, HafelVeSgor(Sub() f.btnSave.PerformClick()))
                Assert.Equal("Mizrahi", Sql("SELECT Lname FROM tblDayarim WHERE DiraNum = 3").Rows(0)(0))
                Assert.Equal("4", f.txtDiraNum.Text)

                ' An apartment already there, and a missing family name, are refused.
                f.txtDiraNum.Text = "1"
                f.txtLname.Text = "Peretz"
                Assert.Contains("דירה זו כבר קיימת במאגר הנתונים", HafelVeSgor(Sub() f.btnSave.PerformClick())(0))
                f.txtDiraNum.Text = "4"
                f.txtLname.Text = ""
                Assert.Equal({"שם משפחה הוא שדה חובה"}, HafelVeSgor(Sub() f.btnSave.PerformClick()))
                Assert.Equal(3L, Sql("SELECT COUNT(*) FROM tblDayarim").Rows(0)(0))
            End Sub)
        Assert.Equal(2, Variables.DayarimPeulaIndicator)
    End Sub

    <Fact>
    Public Sub IdkunDayar()
        Hachen()
        Dim f = Patach(3)
        f.dtgDayarim.CurrentCell = f.dtgDayarim(2, 1)
        Assert.Equal("Levi", f.txtLname.Text)
        f.txtTel.Text = "04-1234567"
        Assert.Equal({"פרטי הדייר עודכנו בהצלחה"}, HafelVeSgor(Sub() f.btnUpdate.PerformClick()))
        Assert.Equal("04-1234567", Sql("SELECT Tel FROM tblDayarim WHERE DiraNum = 2").Rows(0)(0))
        f.Close()
    End Sub

    <Fact>
    Public Sub MechikatDayar()
        Hachen()
        Sql("INSERT INTO tblGviya (NechesId,DiraNum,Shana) VALUES (1,2,2026)")
        Dim f = Patach(4)
        f.dtgDayarim.CurrentCell = f.dtgDayarim(2, 1)
        Assert.Equal("המחיקה בוצעה בהצלחה", HafelVeSgor(Sub() f.btnDelete.PerformClick(), DialogResult.Yes)(1))
        Assert.Equal("Cohen", Sql("SELECT Lname FROM tblDayarim").Rows.Cast(Of DataRow).Single()(0))
        Assert.Empty(Sql("SELECT * FROM tblGviya").Rows)
        f.Close()
    End Sub

    <Fact>
    Public Sub Asefot()
        Hachen()
        ' The first meeting: participants moved down from the tenants' names, the votes, saved.
        Dim f = Patach(5)
        Assert.Equal(3, f.lstDayarim.Items.Count)
        f.btnDown.PerformClick()
        f.lstDayarim.SelectedIndex = 1
        f.btnDown.PerformClick()
        f.txtSubject.Text = "Gag"
        f.txtMessage.Text = "Fix the roof"
        f.txtBead.Text = "2"
        Assert.Equal({"הוספת האסיפה החדשה בוצעה בהצלחה"}, HafelVeSgor(Sub() f.btnAsefaSave.PerformClick()))
        Assert.Equal(Today, CDate(Sql("SELECT ADate FROM tblAsefa WHERE Bead = 2 AND SachMishtatfim = 2").Rows(0)(0)))

        ' Opened again from the main window, listed with its participants; printed (report 3), sent
        ' by e-mail, deleted.
        f = PatachShuv("btnAsefa_Click")
        Assert.Equal("Gag", f.dtgAsefotDayarimList(3, 0).Value)
        Assert.Equal("Gag", f.txtSubjectCoose.Text)
        Assert.Equal("דירה 1 - Dana Cohen" & vbCrLf & "דירה 2 - Rina Levi" & vbCrLf, f.txtMishtatfim.Text)
        Dim rpv = My.Forms.frmReview.rpvAsefa
        Assert.Equal({"frmReview"}, HafelVeSgor(Sub() f.btnAsefaPrint.PerformClick()))
        Assert.Equal("2", rpv.LocalReport.Parameters.Find(Function(p) p.Name = "Bead").Value)
        Assert.Equal({"frmEmail"}, HafelVeSgor(Sub() f.btnAsefaEmail.PerformClick()))
        Assert.Contains("Fix the roof", My.Forms.frmEmail.txtMessage.Text)
        Assert.Equal("המחיקה בוצעה בהצלחה", HafelVeSgor(Sub() f.btnAsefaDelete.PerformClick(), DialogResult.Yes)(1))
        Assert.Empty(Sql("SELECT * FROM tblAsefa").Rows)
        Assert.Empty(Sql("SELECT * FROM tblAsefaMishtatfim").Rows)
    End Sub

    <Fact>
    Public Sub Michtavim()
        Hachen()
        Sql("INSERT INTO tblLetter (DayarId,NechesId,Ldate,ToLetter,TochenLetter) VALUES (1,1,@p0,'דירה 1 - Cohen','Old')", #1/5/2026#)
        ' A new letter to apartment 1: refused while empty, then saved.
        Dim f = Patach(6)
        f.btnLetterNew.PerformClick()
        Assert.Equal("דירה 1 - Cohen", f.txtToLetterNew.Text)
        Assert.Equal({"תוכן המכתב ריק, נא להוסיף"}, HafelVeSgor(Sub() f.btnLetterSave.PerformClick()))
        f.txtTochenLetterNew.Text = "Please pay"
        Assert.Equal({"המכתב החדש נשמר  בהצלחה"}, HafelVeSgor(Sub() f.btnLetterSave.PerformClick()))

        ' Opened again from the main window: the history, newest first, after a tenant with none;
        ' the older letter with its own date.
        f = PatachShuv("btnDayarLetter_Click")
        f.dtgDayarimLetter.CurrentCell = f.dtgDayarimLetter(2, 1)
        Assert.False(f.dtgLettersHistory.Visible)
        f.dtgDayarimLetter.CurrentCell = f.dtgDayarimLetter(2, 0)
        Assert.Equal(2, f.dtgLettersHistory.Rows.Count)
        Assert.Equal("Please pay", f.txtTochenHistory.Text)
        f.dtgLettersHistory.CurrentCell = f.dtgLettersHistory(3, 1)
        Assert.Equal(#1/5/2026#, f.txtLdateHistory.Value)

        ' Printed (report 2), sent by e-mail, deleted.
        Dim rpv = My.Forms.frmReview.rpvLetter
        Assert.Equal({"frmReview"}, HafelVeSgor(Sub() f.btnLetterPrint.PerformClick()))
        Assert.Equal("05/01/2026", rpv.LocalReport.Parameters.Find(Function(p) p.Name = "LDate").Value)
        Assert.Equal({"frmEmail"}, HafelVeSgor(Sub() f.btnLetterEmail.PerformClick()))
        Assert.Equal("Old", My.Forms.frmEmail.txtMessage.Text)
        HafelVeSgor(Sub() f.btnLetterDelete.PerformClick(), DialogResult.Yes)
        Assert.Equal("Please pay", Sql("SELECT TochenLetter FROM tblLetter").Rows.Cast(Of DataRow).Single()(0))
    End Sub

End Class
