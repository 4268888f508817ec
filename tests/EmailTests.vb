' E-mail (frmEmail): a send to a local SMTP server (tests/SharatDoar.py, STARTTLS with the certificate
' that .ci/test makes and trusts), the saved password, and the refusal of an empty or broken address list.
Public Class EmailTests

    Private Shared ReadOnly Nativ As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"

    <Fact>
    Public Sub MichtavLeDayarimNishlachVeHasismaNishmeret()
        BsisNetunimChadash()
        Sql("INSERT INTO tblDayarim (NechesId,DiraNum,Lname,Email) VALUES (1,1,'כהן','a@dayar.example'),(1,2,'לוי','b@dayar.example'),(2,1,'אחר','c@dayar.example')")
        NechesIdChoose = 1
        IO.File.Delete(App_Path() & "LogIn.txt")
        My.Forms.frmDayarim.txtToHistory.Text = "לכל הדיירים"
        My.Forms.frmDayarim.txtLdateHistory.Value = #2/1/2024#
        My.Forms.frmDayarim.txtTochenHistory.Text = "שלום" & vbCrLf & "אסיפה ביום ב'"

        ' The letter (mode 6): the tenants of the property are listed, two are added as recipients.
        DayarimPeulaIndicator = 6
        Dim frm = My.Forms.frmEmail
        frm.Show()
        Assert.Equal(2, frm.dtgEmailDayarim.Rows.Count)
        For i = 0 To 1
            frm.dtgEmailDayarim.CurrentCell = frm.dtgEmailDayarim.Rows(i).Cells(1)
            frm.btnNimaanAdd.PerformClick()
        Next
        Dim strTochen = frm.txtMessage.Text
        Dim strNose = frm.txtSubject.Text
        Assert.Equal("לכל הדיירים  מכתב מתאריך: " & My.Forms.frmDayarim.txtLdateHistory.Text, strNose)
        frm.txtAttach.Text = IO.Path.Combine(Nativ, "NovDb.sql")
        frm.txtSenderEmail.Text = "vaad"
        frm.txtSismaEmail.Text = "sisma1"
        frm.chkRememberMe.Checked = True

        Dim strKibel = IO.Path.GetTempFileName()
        Dim port = New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        port.Start()
        Dim intPort = CType(port.LocalEndpoint, Net.IPEndPoint).Port
        port.Stop()
        Dim psi As New ProcessStartInfo("/usr/bin/python3", String.Join(" ", {Nativ & "SharatDoar.py", intPort, Nativ & "smtp.crt", Nativ & "smtp.key", strKibel})) With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        Dim lstNirim As List(Of String)
        Using sharat = Process.Start(psi)
            Assert.Equal("ready", sharat.StandardOutput.ReadLine())
            My.Settings.Item("SmtpHost") = "127.0.0.1"
            My.Settings.Item("SmtpPort") = intPort
            lstNirim = HafelVeSgor(Sub() frm.btnSend.PerformClick())
            sharat.StandardInput.Close()
            sharat.WaitForExit()
        End Using
        Assert.Equal({"ההודעה נשלחה בהצלחה"}, lstNirim)

        ' The server got the recipients, subject, attachment and body that the form made.
        Dim kibel = IO.File.ReadAllLines(strKibel)
        Assert.Equal("a@dayar.example,b@dayar.example", kibel(0))
        Assert.Equal(strNose, kibel(1))
        Assert.Equal("NovDb.sql", kibel(2))
        Assert.Equal(strTochen.Replace(vbCrLf, vbLf), String.Join(vbLf, kibel.Skip(3)))

        ' The password is kept protected and comes back on the next opening.
        Assert.DoesNotContain("sisma1", IO.File.ReadAllText(App_Path() & "LogIn.txt"))
        DayarimPeulaIndicator = 11
        frm = My.Forms.frmEmail
        frm.Show()
        Assert.Equal("vaad", frm.txtSenderEmail.Text)
        Assert.Equal("sisma1", frm.txtSismaEmail.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub KtovetReikaNidchet()
        DayarimPeulaIndicator = 11
        Dim frm = My.Forms.frmEmail
        frm.Show()
        frm.txtTo.Text = ""
        frm.txtSubject.Text = "נושא"
        Assert.Equal({"יש להוסיף נמענים לקבלת דואר אלקטרוני"}, HafelVeSgor(Sub() frm.btnSend.PerformClick()))
        Assert.True(frm.Visible)
        ' A list that ends in a comma is not sent either: the error shows, and the form stays open.
        frm.txtTo.Text = "a@dayar.example,"
        Assert.Contains("ArgumentException", Assert.Single(HafelVeSgor(Sub() frm.btnSend.PerformClick())))
        Assert.True(frm.Visible)
        frm.Close()
    End Sub

End Class
