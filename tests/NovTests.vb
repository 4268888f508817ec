' Upgrade and registration (frmNov): the old version's VaadDb.mdb copied into NovDb.mdb, and activation.
Public Class NovTests

    ''' <summary>
    ''' The test builds both databases itself, so each expectation below traces to a row it
    ''' inserted. Three old tenants, four payments, three yearly budgets and two expenses feed the
    ''' counts and sums checked after the upgrade.
    ''' </summary>
    <Fact>
    Public Sub ShidrugMeVaadDbYashan()
        ' The Demo user row and the placeholder property inserted next are the new-side state the
        ' upgrade must overwrite.
        BsisNetunimChadash()
        ' Sql binds Today and Today.AddDays(30) as @p0 and @p1, turned into "yyyy-MM-dd HH:mm:ss"
        ' text. Afterwards a single tblNeches row holding the old tblAmuta address is expected, so
        ' this row does not remain as a second property.
        Sql("INSERT INTO tblUser (RegNum,ModoulType,RegStartDate,RegEndDate,PasValid,HdSn,Reshet,NechesMax) VALUES (2.02,'Demo',@p0,@p1,'1234','x','לא',2);" &
            "INSERT INTO tblNeches (Address,City,Zip,VaadEmail) VALUES ('רחוב הנכס 0','עיר','0','x')", Today, Today.AddDays(30))
        ' The old database beside the program, with the tables and columns that frmNov reads.
        Dim strYashan As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VaadDb.mdb")
        ' Deleting first makes ATTACH create an empty file, so the CREATE TABLE statements cannot
        ' meet tables left from an earlier run.
        IO.File.Delete(strYashan)
        ' ATTACH runs on the connection Sql opens for NovDb.mdb, so the old file is written
        ' through SQLite under the alias od. The attachment ends when Sql closes that connection,
        ' and the old file holds only the tables and columns created here.
        Sql("ATTACH DATABASE @p0 AS od;" &
            "CREATE TABLE od.tblUser (RegNum DOUBLE, ModoulType TEXT, RegStartDate DATETIME, RegEndDate DATETIME, PasValid TEXT);" &
            "CREATE TABLE od.tblAmuta (Address TEXT, City TEXT, Zip TEXT, ItratPticha MONEY, PtichaDate DATETIME);" &
            "CREATE TABLE od.tblCust (CustId INTEGER PRIMARY KEY, DiraNum INT, Dayar1 TEXT, Dayar2 TEXT, Lname TEXT, Status TEXT, Paeil TEXT, Tel1 TEXT, Tel2 TEXT, Fax TEXT, Email TEXT, Remark TEXT);" &
            "CREATE TABLE od.tblAsefa (AsefaId INTEGER PRIMARY KEY, Adate DATETIME, Subject TEXT, [Desc] TEXT, Bead INT, Neged INT, Huskam TEXT);" &
            "CREATE TABLE od.tblShadarim (Shname TEXT);" &
            "CREATE TABLE od.tblSugTruma (SugTruma TEXT);" &
            "CREATE TABLE od.tblTruma (TrumaId INTEGER PRIMARY KEY, CustId INT, Tdate DATETIME, SugTruma TEXT, OfenTashlum TEXT, Perut TEXT, CheckNum TEXT, BankNum TEXT, SnifNum TEXT, CheshbonNum TEXT, PeraonDate DATETIME, CartisOwner TEXT, CartisNum TEXT, ZehutCartisOwner TEXT, AshrayOfenTashlum TEXT, TashlumimNum INT, PagTokef TEXT, Shname TEXT, KabalaNum INT, Schum MONEY);" &
            "CREATE TABLE od.tblTaktzivShnaty (DiraNum INT, Shana INT, Taktziv MONEY);" &
            "CREATE TABLE od.tblHotzaa (Hdate DATETIME, SugHotzaa TEXT, [Desc] TEXT, OfenTashlum TEXT, CheckNum TEXT, BankNum TEXT, SnifNum TEXT, CheshbonNum TEXT, PeraonDate DATETIME, Sapak TEXT, Kabala TEXT, Schum MONEY);" &
            "INSERT INTO od.tblUser VALUES (3.5,'Ownr','2019-01-01 00:00:00','2046-05-19 00:00:00','4321');" &
            "INSERT INTO od.tblAmuta VALUES ('הרצל 5','חיפה','33000',150,'2019-01-01 00:00:00');" &
            "INSERT INTO od.tblCust (CustId,DiraNum,Lname,Tel1,Tel2,Fax) VALUES (7,1,'כהן','04-1','050-1','04-2'),(9,2,'לוי','04-3','050-2','04-4'),(11,3,'מזרחי','04-5','050-3','04-6');" &
            "INSERT INTO od.tblAsefa VALUES (1,'2020-03-01 00:00:00','גינה','שתילה',5,1,'כן');" &
            "INSERT INTO od.tblShadarim VALUES ('משה');" &
            "INSERT INTO od.tblSugTruma VALUES ('ועד'),('שיפוץ');" &
            "INSERT INTO od.tblTruma (CustId,Tdate,SugTruma,OfenTashlum,Perut,PeraonDate,Shname,KabalaNum,Schum) VALUES " &
            "(7,'2020-01-05 00:00:00','ועד','מזומן','ינואר','2020-01-05 00:00:00','משה',11,100),(9,'2020-02-05 00:00:00','ועד','מזומן','פברואר','2020-02-05 00:00:00','משה',12,50)," &
            "(11,'2020-03-05 00:00:00','ועד','מזומן','מרץ','2020-03-05 00:00:00','משה',13,100.1),(11,'2020-04-05 00:00:00','ועד','מזומן','אפריל','2020-04-05 00:00:00','משה',14,200.2);" &
            "INSERT INTO od.tblTaktzivShnaty VALUES (1,2020,100),(2,2020,600),(3,2020,300.3);" &
            "INSERT INTO od.tblHotzaa (Hdate,SugHotzaa,[Desc],OfenTashlum,PeraonDate,Sapak,Kabala,Schum) VALUES " &
            "('2020-04-01 00:00:00','חשמל','מדרגות','מזומן','2020-04-01 00:00:00','חברת חשמל','1',80),('2020-05-01 00:00:00','חשמל','לובי','מזומן','2020-05-01 00:00:00','חברת חשמל','2',20)", strYashan)

        ' As frmSismatKnisa's password box leaves it for the vendor, who alone sees btnShidrug.
        Variables.AmiNihul = "2268"
        ' AmiNihul is set before the form is created and shown. PerformClick raises Click only on
        ' a button that can be selected, so a hidden btnShidrug would run nothing.
        Dim frm As frmNov = My.Forms.frmNov
        ' Assert.Empty requires the upgrade to finish without any message box or modal dialog,
        ' since HafelVeSgor records each one's text or form name.
        Assert.Empty(HafelVeSgor(Sub()
                                     frm.Show()
                                     frm.btnShidrug.PerformClick()
                                 End Sub))

        ' RegNum 3.5, Ownr and 4321 come from od.tblUser, replacing 2.02, Demo and 1234.
        Dim dtUser = Sql("SELECT RegNum,ModoulType,PasValid FROM tblUser")
        Assert.Equal({3.5, "Ownr", "4321"}, dtUser.Rows(0).ItemArray)
        ' The new NechesId is read back rather than assumed, and every lookup below filters on it.
        Dim dtNeches = Sql("SELECT NechesId,Address,City,Zip FROM tblNeches")
        Assert.Equal(1, dtNeches.Rows.Count)
        Dim lngNeches As Long = dtNeches.Rows(0)("NechesId")
        Assert.Equal({lngNeches, "הרצל 5", "חיפה", "33000"}, dtNeches.Rows(0).ItemArray)
        ' The upgrade also leaves the migrated property selected.
        Assert.Equal(lngNeches, Variables.NechesIdChoose)
        ' Opening balance 150 and date 2019-01-01 from od.tblAmuta are expected in tblVcheshbon,
        ' as a Double and a Date.
        Assert.Equal({150.0, New Date(2019, 1, 1)}, Sql("SELECT ItratPticha,PtichaDate FROM tblVcheshbon WHERE NechesId=@p0", lngNeches).Rows(0).ItemArray)
        ' Ordered by DiraNum, row 0 is apartment 1, the old CustId 7.
        Dim dtDayarim = Sql("SELECT DayarId,DiraNum,Lname,Tel,Pel,Avoda FROM tblDayarim WHERE NechesId=@p0 ORDER BY DiraNum", lngNeches)
        ' Skip(1) drops the DayarId, which is new. Tel1, Tel2 and Fax are expected in Tel, Pel and
        ' Avoda, in that order.
        Assert.Equal({1, "כהן", "04-1", "050-1", "04-2"}, dtDayarim.Rows(0).ItemArray.Skip(1))
        Assert.Equal({2, "לוי", "04-3", "050-2", "04-4"}, dtDayarim.Rows(1).ItemArray.Skip(1))
        ' The old Desc column is expected in Message.
        Assert.Equal({"גינה", "שתילה", 5, 1, "כן"}, Sql("SELECT Subject,Message,Bead,Neged,Huskam FROM tblAsefa WHERE NechesId=@p0", lngNeches).Rows(0).ItemArray)
        ' The single od.tblShadarim name becomes the committee member.
        Assert.Equal("משה", Sql("SELECT VMemberName FROM tblVaadMembers WHERE NechesId=@p0", lngNeches).Rows(0)(0))
        ' Two rows match the two old types in od.tblSugTruma.
        Assert.Equal(2, Sql("SELECT SugTakbul FROM tblSugTakbul WHERE NechesId=@p0", lngNeches).Rows.Count)
        ' Each payment goes to its tenant's new DayarId, by the apartment number.
        Dim dtTakbulim = Sql("SELECT DayarId,Perut,VaadMember,KabalaNum,Schum FROM tblTakbulim WHERE NechesId=@p0 ORDER BY KabalaNum", lngNeches)
        ' Receipt 11 is CustId 7's payment, apartment 1, so its DayarId must equal the first
        ' tenant row's. Shname becomes VaadMember.
        Assert.Equal({CInt(dtDayarim.Rows(0)("DayarId")), "ינואר", "משה", 11, 100.0}, dtTakbulim.Rows(0).ItemArray)
        ' Receipt 12 is CustId 9's, apartment 2, hence the second tenant row.
        Assert.Equal(CInt(dtDayarim.Rows(1)("DayarId")), dtTakbulim.Rows(1)("DayarId"))
        ' A year paid in full has all its months marked; one paid in part has none.
        Dim dtGviya = Sql("SELECT DiraNum,Shana,SchumShnati,Jan01,Dec12 FROM tblGviya WHERE NechesId=@p0 ORDER BY DiraNum", lngNeches)
        ' Apartment 1 paid 100 of its 100 budget, so Jan01 and Dec12 are both True.
        Assert.Equal({1, 2020, 100.0, True, True}, dtGviya.Rows(0).ItemArray)
        ' Apartment 2 paid 50 of 600, so no month is marked. Apartment 3 paid 100.1 and 200.2,
        ' which must count as its full 300.3.
        Assert.Equal({2, 2020, 600.0, False, False}, dtGviya.Rows(1).ItemArray)
        ' Paid in full in parts with fractions.
        Assert.Equal({3, 2020, 300.3, True, True}, dtGviya.Rows(2).ItemArray)
        ' Both old expenses share the type חשמל, so one type row results.
        Assert.Equal(1, Sql("SELECT SugHotzaa FROM tblSugHotzaa WHERE NechesId=@p0", lngNeches).Rows.Count)
        ' Ordered by Hdate, row 1 is the May expense, whose Desc lands in Perut.
        Assert.Equal({"לובי", 20.0}, Sql("SELECT Perut,Schum FROM tblHotzaot WHERE NechesId=@p0 ORDER BY Hdate", lngNeches).Rows(1).ItemArray)
        ' The old file is removed so no later run finds it beside the program.
        IO.File.Delete(strYashan)
    End Sub

    ' A wrong activation code is refused and the Demo stays Demo.
    <Fact>
    Public Sub HafaalaBeKodShagui()
        BsisNetunimChadash()
        Sql("INSERT INTO tblUser (RegNum,ModoulType,RegStartDate,RegEndDate,PasValid,HdSn,Reshet,NechesMax) VALUES (2.02,'Demo',@p0,@p1,'1234','x','לא',2)", Today, Today.AddDays(30))
        Dim frm As frmNov = My.Forms.frmNov
        frm.Show()
        ' Activation is opened before the code is typed and confirmed.
        frm.btnHafaala.PerformClick()
        frm.txtHafaala.Text = "0000000000000"
        ' The confirm click runs inside HafelVeSgor, so the refusal box is answered OK instead of
        ' blocking, and it must be the only box.
        Assert.Equal({"קוד ההפעלה שגוי"}, HafelVeSgor(Sub() frm.btnIshurHafaalaNew.PerformClick()))
        ' The refused code is cleared from the box.
        Assert.Equal("", frm.txtHafaala.Text)
        ' RegNum 2.02 and Demo unchanged show that tblUser was not written.
        Assert.Equal({2.02, "Demo"}, Sql("SELECT RegNum,ModoulType FROM tblUser").Rows(0).ItemArray)
        frm.Close()
    End Sub

    ' More properties than were paid for: the vendor's licence file (through http_proxy, see .ci/test)
    ' gives no such number, so the request is refused and NechesMax stays.
    <Fact>
    Public Sub HosafatNechasimLoShulma()
        BsisNetunimChadash()
        Sql("INSERT INTO tblUser (RegNum,ModoulType,RegStartDate,RegEndDate,PasValid,HdSn,Reshet,NechesMax) VALUES (2.02,'Demo',@p0,@p1,'1234','x','לא',2)", Today, Today.AddDays(30))
        ' The in-memory limit matches tblUser.NechesMax, so both start at 2.
        Variables.NihulNechesMax = 2
        Dim frm As frmNov = My.Forms.frmNov
        frm.Show()
        frm.btnHosafatNechesNumbers.PerformClick()
        frm.txtKamutNechasimReqest.Text = "5"
        ' Kra reaches the text box's Protected OnKeyDown by reflection, sending Return as a key
        ' press would.
        Assert.Equal({"כמות הנכסים שציינת אינה מתאימה לכמות הנכסים עבורם שילמת. נא בדוק שוב ובצע תיקון"},
                     HafelVeSgor(Sub() Kra(frm.txtKamutNechasimReqest, "OnKeyDown", New KeyEventArgs(Keys.Return))))
        Assert.False(frm.btnKamutNechasimHafel.Enabled)
        ' The stored limit stays 2 after the refusal.
        Assert.Equal(2, Sql("SELECT NechesMax FROM tblUser").Rows(0)(0))
        frm.Close()
    End Sub

End Class
