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
        ' The vendor's server names no newer version, so none is announced.
        Assert.Null(Variables.IdkunNewAvailable)

        ' Closing writes the exit time into this entry's row.
        Kra(My.Forms.frmMain, "AdkenZmanSgiratTochna")
        Assert.Equal(Format(Now, "HH:mm"), Sql("SELECT ExitTime FROM tblEntries").Rows(0)(0))
        My.Forms.frmMain.Hide()
    End Sub

    ' A licence row changed by hand is refused: its message shows, and the start ends there.
    <Fact>
    Public Sub RishayonMezuyafNidche()
        BsisNetunimChadash()
        Sql("INSERT INTO tblNeches (Address,City,Zip,VaadEmail) VALUES ('הרצל 1','חיפה','00000','x')")
        Sql("INSERT INTO tblUser (RegNum,ModoulType,RegStartDate,RegEndDate,PasValid,HdSn,Reshet,NechesMax) VALUES (2.02,'Full',@p0,@p1,'1234','','כן',2)", Today, Today.AddDays(30))
        Sql("INSERT INTO tblEntries (EnterDate,EnterTime) VALUES (@p0,'08:00')", Today)
        My.Forms.frmMain.Hide()
        Dim lstNirim = HafelVeSgor(Sub() My.Forms.frmSismatKnisa.Show())
        Assert.Contains("נראה שמסד הנתונים נפרץ", Assert.Single(lstNirim))
        Assert.False(My.Forms.frmMain.Visible)
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM tblEntries").Rows(0)(0))

        ' A database that can't be read (here, without the agent's row) ends the start the same way.
        BsisNetunimChadash()
        Sql("DELETE FROM tblSochen")
        lstNirim = HafelVeSgor(Sub() My.Forms.frmSismatKnisa.Show())
        Assert.Contains("לא ניתן להתחבר אל מסד הנתונים", Assert.Single(lstNirim))
        Assert.False(My.Forms.frmMain.Visible)
    End Sub

    <Fact>
    Public Sub VideoVeDafeiInternet()
        ' A guide opens frmVideo with the caller's title and address.
        Dim lstNirim = HafelVeSgor(Sub() Kra(My.Forms.frmMain, "btnShonotWebSite_Click", Nothing, EventArgs.Empty))
        Assert.Equal({"frmVideo"}, lstNirim)
        Assert.Equal("מה חדש", My.Forms.frmVideo.Text)
        Assert.Equal("http://updates.example/shonot/shidrug/", Variables.VideoNativ)

        ' NavigateWebURL hands the address to the browser it names.
        Dim strDafdefan As String = IO.Path.GetTempFileName()
        Dim strKtovet As String = strDafdefan & ".url"
        IO.File.WriteAllText(strDafdefan, "#!/bin/sh" & vbLf & "echo ""$1"" > " & strKtovet & vbLf)
        Process.Start("chmod", "+x " & strDafdefan).WaitForExit()
        Kra(My.Forms.frmMain, "NavigateWebURL", "http://updates.example/forum.htm", strDafdefan)
        Dim intNisayon As Integer = 0
        While Not IO.File.Exists(strKtovet) AndAlso intNisayon < 50
            Threading.Thread.Sleep(100)
            intNisayon += 1
        End While
        Assert.Equal("http://updates.example/forum.htm", IO.File.ReadAllText(strKtovet).Trim())
    End Sub

End Class
