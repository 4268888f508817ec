' Properties, indexes, reminders, password and backup, as the main window opens them (frmNeches,
' frmIndexes, frmTizkorot, frmSismaUpdate, frmGibuy).
Public Class NechesTests
    Implements IDisposable

    ' The main window left behind is let go, so the next start loads it anew (KnisaTests counts on it).
    Public Sub Dispose() Implements IDisposable.Dispose
        My.Forms.frmMain.Dispose()
    End Sub

    ' The program started on a new database with these properties: the Demo row (2 properties at
    ' most, password 1234) and the main window on the first property.
    Private Function Hatchel(ParamArray ktovot() As String) As frmSismatKnisa
        BsisNetunimChadash()
        For Each k In ktovot
            Sql("INSERT INTO tblNeches (Address,City,Zip,VaadEmail) VALUES (@p0,'חיפה','00000','x')", k)
        Next
        Dim frmKnisa = My.Forms.frmSismatKnisa
        HafelVeSgor(Sub() frmKnisa.Show())
        Kra(My.Forms.frmMain, "NechesRishoni")
        My.Forms.frmMain.Hide()
        KnisaRishona = 0
        Return frmKnisa
    End Function

    Private Function Lachatz(ByVal frm As Form, ByVal strSub As String, Optional ByVal tshuva As DialogResult = DialogResult.OK) As List(Of String)
        Return HafelVeSgor(Sub() Kra(frm, strSub, Nothing, EventArgs.Empty), tshuva)
    End Function

    ' Clicks the main window's button; the frmNeches dialog that it opens runs peula once loaded.
    ' What peula throws is thrown here (in the dialog it would reach the thread exception box).
    Private Function BeNeches(ByVal strSub As String, ByVal peula As Action(Of frmNeches), Optional ByVal tshuva As DialogResult = DialogResult.OK) As List(Of String)
        Dim f = My.Forms.frmNeches
        Dim exPeula As Exception = Nothing
        AddHandler f.Load, Sub()
                               Try
                                   peula(f)
                               Catch ex As Exception
                                   exPeula = ex
                               End Try
                           End Sub
        Dim lstNirim = Lachatz(My.Forms.frmMain, strSub, tshuva)
        f.Dispose()
        If exPeula IsNot Nothing Then Throw exPeula
        Return lstNirim
    End Function

    <Fact>
    Public Sub NechesKayamNivchar()
        Hatchel("ביאליק 2", "הרצל 1")
        Assert.Equal(1L, NechesIdChoose)
        Assert.True(My.Forms.frmMain.btnNeches.Enabled)
        BeNeches("btnNechesKayam_Click",
            Sub(f)
                ' The list is wide enough for its columns (the address column is its width - 260).
                Assert.True(f.dtgNechasim.Width > 260)
                f.dtgNechasim.CurrentCell = f.dtgNechasim(1, 1)
                Kra(f, "btnHafel_Click", Nothing, EventArgs.Empty)
            End Sub)
        Assert.Equal(2L, NechesIdChoose)
        Assert.Equal("הרצל 1", My.Forms.frmMain.lblAddress.Text)
    End Sub

    <Fact>
    Public Sub NechesChadash()
        Hatchel("הרצל 1")
        Dim lstNirim = BeNeches("btnNechesAdd_Click",
            Sub(f)
                f.txtAddress.Text = "ביאליק 2"
                f.txtCity.Text = "חיפה"
                Kra(f, "btnSave_Click", Nothing, EventArgs.Empty)
            End Sub)
        Assert.Contains("הוספת הנכס החדש בוצעה בהצלחה", lstNirim)
        ' The new property comes with its first tenant, committee member, types and account.
        Dim lngId = Sql("SELECT NechesId FROM tblNeches WHERE Address = 'ביאליק 2' AND Zip = '00000'").Rows(0)(0)
        For Each strTable In {"tblDayarim", "tblVaadMembers", "tblSugTakbul", "tblSugHotzaa", "tblVcheshbon"}
            Assert.Equal(1L, Sql("SELECT count(*) FROM " & strTable & " WHERE NechesId = @p0", lngId).Rows(0)(0))
        Next
    End Sub

    <Fact>
    Public Sub NechesMaxMesarev()
        Hatchel("הרצל 1", "ביאליק 2")
        Dim lstNirim = Lachatz(My.Forms.frmMain, "btnNechesAdd_Click")
        Assert.Single(lstNirim)
        Assert.Contains("ניתן כרגע לנהל עד: 2 נכסים בלבד", lstNirim(0))
        Assert.Equal(2L, Sql("SELECT count(*) FROM tblNeches").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub NechesMechika()
        Hatchel("ביאליק 2", "הרצל 1")
        Dim tblim = {"tblDayarim", "tblVaadMembers", "tblSugTakbul", "tblSugHotzaa", "tblVcheshbon", "tblTakbulim",
                     "tblHotzaot", "tblGviya", "tblAsefa", "tblAsefaMishtatfim", "tblLetter", "tblTizkoret"}
        For Each strTable In tblim
            Sql("INSERT INTO " & strTable & " (NechesId) VALUES (1),(2)")
        Next
        Dim lstNirim = BeNeches("btnNechesDelete_Click",
            Sub(f)
                f.dtgNechasim.CurrentCell = f.dtgNechasim(1, 0)
                Kra(f, "btnDelete_Click", Nothing, EventArgs.Empty)
            End Sub, DialogResult.Yes)
        Assert.Contains("המחיקה בוצעה בהצלחה", lstNirim)
        ' The one property left is no reason for the "only one property" refusal after the fact.
        Assert.DoesNotContain(lstNirim, Function(s) s.StartsWith("ישנו רק נכס אחד"))
        ' frmMain then moves to the first property left.
        Assert.Equal("הרצל 1", My.Forms.frmMain.lblAddress.Text)
        Assert.Equal(2L, NechesIdChoose)
        For Each strTable In tblim.Concat({"tblNeches"})
            Assert.Equal(strTable & " 2", strTable & " " & Sql("SELECT group_concat(NechesId) FROM " & strTable).Rows(0)(0))
        Next
    End Sub

    ' frmIndexes's three lists: text box, grid, the prefix of their buttons' handlers, table and column.
    Private Function Reshimot(ByVal f As frmIndexes) As Object()()
        Return {New Object() {f.txtShemChaverVaad, f.dtgVMembers, "btnVM", "tblVaadMembers", "VMemberName"},
                New Object() {f.txtSugTakbul, f.dtgSugTakbul, "btnSugTakbul", "tblSugTakbul", "SugTakbul"},
                New Object() {f.txtSugHotzaa, f.dtgSugHotzaa, "btnSugHotzaa", "tblSugHotzaa", "SugHotzaa"}}
    End Function

    Private Function PatachIndexes() As frmIndexes
        BsisNetunimChadash()
        Sql("INSERT INTO tblVaadMembers (NechesId,VMemberName) VALUES (1,'הנהלה');INSERT INTO tblSugTakbul (NechesId,SugTakbul) VALUES (1,'ועד בית');" &
            "INSERT INTO tblSugHotzaa (NechesId,SugHotzaa) VALUES (1,'שונות')")
        NechesIdChoose = 1
        My.Forms.frmIndexes.Show()
        Return My.Forms.frmIndexes
    End Function

    Private Function Shemot(ByVal r As Object()) As String
        Return String.Join(",", Sql("SELECT " & r(4) & " FROM " & r(3) & " WHERE NechesId = 1 ORDER BY " & r(4)).Rows.Cast(Of DataRow).Select(Function(dr) dr(0)))
    End Function

    <Fact>
    Public Sub Indexes()
        Dim f = PatachIndexes()
        For Each r In Reshimot(f)
            Dim strRishon = Shemot(r)
            Dim dtg As DataGridView = r(1)
            Assert.True(dtg.Enabled)
            r(0).Text = "תריס"
            Assert.Single(Lachatz(f, r(2) & "AddNew_Click"))
            Assert.Equal(strRishon & ",תריס", Shemot(r))
            ' The built-in first row chosen and another name typed: it is neither renamed nor deleted.
            dtg.CurrentCell = dtg(2, 1)
            dtg.CurrentCell = dtg(2, 0)
            r(0).Text = "תקרה"
            Assert.Contains("לא ניתן לשנות", Lachatz(f, r(2) & "Update_Click").Single())
            Assert.Contains("לא ניתן לשנות", Lachatz(f, r(2) & "Delete_Click", DialogResult.Yes).Single())
            Assert.Equal(strRishon & ",תריס", Shemot(r))
            ' The row chosen in the grid is the one updated, then deleted.
            dtg.CurrentCell = dtg(2, 1)
            r(0).Text = "תקרה"
            Assert.Single(Lachatz(f, r(2) & "Update_Click"))
            Assert.Equal(strRishon & ",תקרה", Shemot(r))
            dtg.CurrentCell = dtg(2, 0)
            dtg.CurrentCell = dtg(2, 1) ' entered again after the reload
            Assert.Equal(2, Lachatz(f, r(2) & "Delete_Click", DialogResult.Yes).Count)
            Assert.Equal(strRishon, Shemot(r))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub IndexesShemKafulNidcha()
        Dim f = PatachIndexes()
        For Each r In Reshimot(f)
            r(0).Text = "תריס"
            Lachatz(f, r(2) & "AddNew_Click")
            r(0).Text = "תריס"
            Assert.Contains("כבר קיים, נסה שם אחר", Lachatz(f, r(2) & "AddNew_Click").Single())
            Assert.Equal(1L, Sql("SELECT count(*) FROM " & r(3) & " WHERE " & r(4) & " = 'תריס'").Rows(0)(0))
            ' Nor is another row renamed to it.
            r(0).Text = "תקרה"
            Lachatz(f, r(2) & "AddNew_Click")
            Dim dtg As DataGridView = r(1)
            dtg.CurrentCell = dtg(2, 2)
            dtg.CurrentCell = dtg(2, 1)
            r(0).Text = "תריס"
            Assert.Contains("כבר קיים, נסה שם אחר", Lachatz(f, r(2) & "Update_Click").Single())
            Assert.Equal(1L, Sql("SELECT count(*) FROM " & r(3) & " WHERE " & r(4) & " = 'תריס'").Rows(0)(0))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub Tizkorot()
        BsisNetunimChadash()
        NechesIdChoose = 1
        Matzav = 0
        Dim f = My.Forms.frmTizkorot
        f.Show()
        Assert.True(f.btnSaveTizkoret.Enabled)
        f.txtTizkoret.Text = "לקרוא לשרברב"
        Kra(f, "btnSaveTizkoret_Click", Nothing, EventArgs.Empty)
        Assert.Equal("לקרוא לשרברב", f.dtgTizkoret(5, 0).Value)
        ' Its check box ticked and left: the task is done.
        f.dtgTizkoret.CurrentCell = f.dtgTizkoret(4, 0)
        f.dtgTizkoret(4, 0).Value = True
        Kra(f, "dtgTizkoret_CellEndEdit", Nothing, Nothing)
        Assert.True(CBool(Sql("SELECT Butza FROM tblTizkoret").Rows(0)(0)))
        ' "All" lists this property's tasks only, not another property's.
        Sql("INSERT INTO tblTizkoret (NechesId,Tizkoret) VALUES (2,'של נכס אחר')")
        f.optHakol.Checked = True
        Assert.Equal(1, f.dtgTizkoret.Rows.Count)
        ' Its row chosen and the Delete key pressed.
        f.dtgTizkoret.Rows(0).Selected = True
        Kra(f, "dtgTizkoret_KeyDown", f.dtgTizkoret, New KeyEventArgs(Keys.Delete))
        Assert.Equal(0, Sql("SELECT * FROM tblTizkoret WHERE NechesId = 1").Rows.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub SismaChadasha()
        Dim frmKnisa = Hatchel("הרצל 1")
        Dim f = My.Forms.frmSismaUpdate
        f.Show()
        Assert.Equal("1234", f.lblSismaCurrent.Text)
        Assert.True(f.btnSaveNewSisma.Enabled)
        f.txtNewSisma.Text = "5678"
        Assert.Equal({"שמירת הסיסמא החדשה בוצעה בהצלחה"}, Lachatz(f, "btnSaveNewSisma_Click"))
        ' The entry check now refuses the old password and takes the new one.
        frmKnisa.txtNewSisma.Text = "1234"
        Assert.Equal({"סיסמא שגויה. נסה שוב"}, Lachatz(frmKnisa, "btnSaveNewSisma_Click"))
        frmKnisa.txtNewSisma.Text = "5678"
        Assert.Empty(Lachatz(frmKnisa, "btnSaveNewSisma_Click"))
        My.Forms.frmMain.Hide()
    End Sub

    <Fact>
    Public Sub Gibuy()
        BsisNetunimChadash()
        Dim strTikiya = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        Dim f = My.Forms.frmGibuy
        f.Show()
        Assert.True(f.btnDirectoryChoose.Enabled)
        ' The folder as the folder dialog hands it on.
        f.txtDirectoryDestination.Text = strTikiya
        Assert.True(f.btnGibuy.Enabled)
        Assert.Equal({"הגיבוי בוצע בהצלחה"}, Lachatz(f, "btnGibuy_Click"))
        Dim strGibuy = IO.Directory.GetDirectories(strTikiya, "GibuyNov-*").Single()
        Assert.Equal(IO.File.ReadAllBytes(NativDb), IO.File.ReadAllBytes(IO.Path.Combine(strGibuy, "NovDb.mdb")))
        IO.Directory.Delete(strTikiya, True)
    End Sub

End Class
