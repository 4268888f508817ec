' The first start and the main window (frmSismatKnisa, frmMain), on the database stand-in.
Public Class KnisaTests

    <Fact>
    Public Sub KnisaRishonaVeSgira()
        BsisNetunimChadash()
        Sql("INSERT INTO tblNeches (Address,City,Zip,VaadEmail) VALUES ('הרצל 1','חיפה','00000','x')")
        Dim lstNirim = HafelVeSgor(Sub() My.Forms.frmSismatKnisa.Show())
        Assert.Empty(lstNirim)

        ' The Demo row of 30 days is made, and the main window shows the property.
        Dim dtUser = Sql("SELECT ModoulType,RegEndDate FROM tblUser")
        Assert.Equal("Demo", dtUser.Rows(0)("ModoulType"))
        Assert.Equal(Today.AddDays(30), CDate(dtUser.Rows(0)("RegEndDate")))
        Assert.Equal("הרצל 1", My.Forms.frmMain.lblAddress.Text)
        Assert.Equal("חיפה", My.Forms.frmMain.lblCity.Text)
        Assert.Equal(30, Variables.YamimLeft)

        ' Closing writes the exit time into this entry's row.
        Kra(My.Forms.frmMain, "AdkenZmanSgiratTochna")
        Assert.Equal(Format(Now, "HH:mm"), Sql("SELECT ExitTime FROM tblEntries").Rows(0)(0))
        My.Forms.frmMain.Hide()
    End Sub

End Class
