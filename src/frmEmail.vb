' Composes and sends an email over SMTP from a form whose recipients, subject and body are typed
' in or prefilled from other open forms. On load the form clears its fields and picks panels from
' DayarimPeulaIndicator. For some values it also fills a grid of resident addresses from
' tblDayarim and prefills text from frmDayarim. It then restores the saved sender name and
' password from LogIn.txt. Entering a grid cell stores that row's address in NimaanEmail, which
' the add button appends to the comma-separated To box. Sending builds a MailMessage with optional
' attachments, sends it, and saves the credentials when the user asked for that.
Imports System.Net.Mail
Imports System.Net.Mail.MailMessage
Imports System.Data.OleDb
Imports System.IO
Imports System.Security.Cryptography

Public Class frmEmail
    ''' <summary>
    ''' The connection string is set in the Load handler, and only LoadDayarimEmailList opens and
    ''' closes this connection.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' ds, da, sql and MaxRows back the resident address query in LoadDayarimEmailList. The grid is
    ''' bound to the DayarimEmailList table in ds.
    ''' </summary>
    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql As String
    Dim incDec As Integer
    Dim MaxRows As Integer

    Dim dsEM As New DataSet
    Dim daEM As New OleDbDataAdapter
    Dim sqlEM As String
    Dim incDecEM As Integer
    Dim MaxRowsEM As Integer


    ''' <summary>
    ''' Holds the address of the grid row last entered. Before any cell is entered it is Nothing, so
    ''' the add button would then put an empty entry into the To box.
    ''' </summary>
    Dim NimaanEmail As String
    ''' <summary>
    ''' Set to 1 by btnGibuyNov_Click so that the next send attaches NovDb.mdb. btnSend_Click clears
    ''' it before calling Send, so after a failed send the button must be pressed again.
    ''' </summary>
    Dim NovDbIndicator As Byte

    Private Sub btnBitul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBitul.Click
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()
    End Sub

    Private Sub btnBitul_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBitul.MouseLeave
        ' The hover images are taken from buttons on frmNeches. Moving over a button shows the
        ' green image and leaving restores the blue one, and the other buttons below follow the
        ' same pattern.
        btnBitul.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub
    Private Sub btnBitul_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        ' A send with no recipients is refused before any mail object or SMTP client is created.
        If String.IsNullOrEmpty(txtTo.Text) Then
            MsgBox("יש להוסיף נמענים לקבלת דואר אלקטרוני", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        Dim mail As New MailMessage()

        Dim newSmtpClient As New SmtpClient(My.Settings.SmtpHost)
        Try
        Dim FromEmailId As String = txtSenderEmail.Text & "@gmail.com"

        Dim EmailTo() As String = txtTo.Text.Split(",")


        mail.Subject = txtSubject.Text
        Dim iCount As Byte
        For iCount = 0 To EmailTo.Length - 1
            mail.To.Add(EmailTo(iCount))
        Next

        ' UTF-8 encoding is passed so the Hebrew display name is encoded correctly in the header.
        mail.From = New System.Net.Mail.MailAddress(FromEmailId, "ועד הבית", System.Text.Encoding.UTF8)
        mail.Body = txtMessage.Text

        ' An attachment is added only when a path was chosen. If the file cannot be opened, the
        ' Attachment constructor throws and the error is shown by the Catch block.
        If String.IsNullOrEmpty(txtAttach.Text) Then
        Else
            Dim attachedFile As New Attachment(txtAttach.Text)
            mail.Attachments.Add(attachedFile)
        End If

        If NovDbIndicator = 1 Then
            Dim attachedFileNov As New Attachment(App_Path() & "\NovDb.mdb")
            mail.Attachments.Add(attachedFileNov)

        End If
        ' The flag is cleared here, before Send runs, so the data file is attached at most once
        ' per button press even if sending fails.
        NovDbIndicator = 0
            newSmtpClient.EnableSsl = True
            ' The password is read straight from the text box, which may hold a value decrypted
            ' from LogIn.txt at load time.
            newSmtpClient.Credentials = New System.Net.NetworkCredential(FromEmailId, txtSismaEmail.Text)
            ' With EnableSsl on port 587 the client starts TLS after connecting.
            newSmtpClient.Port = My.Settings.SmtpPort
            ' Send is synchronous and blocks the form until the server answers or an exception is
            ' raised.
            newSmtpClient.Send(mail)
            Cursor.Current = Cursors.Default

            ' Credentials are saved only after Send returns without throwing, so a failed login
            ' never overwrites the stored file.
            If chkRememberMe.Checked Then
                ShmorSisma()
            End If

            MsgBox("ההודעה נשלחה בהצלחה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שליחה בוצעה")
            Me.Close()
        Catch ex As Exception

            ' Any failure lands here, such as a bad address, a missing attachment, or an
            ' authentication or connection error. The form stays open with its fields intact so
            ' the user can retry.
            Cursor.Current = Cursors.Default

            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Writes LogIn.txt as two lines: the sender name in plain text, then the password encrypted by
    ''' HatzpenSisma. BdokEimSismaShmura reads them back in the same order, so both methods must
    ''' keep this layout.
    ''' </summary>
    Private Sub ShmorSisma()
        Dim Ktovet As String = App_Path() & "LogIn.txt"

        'Create the StreamWriter.  
        Dim WriteSisma As New StreamWriter(Ktovet)
        'Handle IOExceptions.
        Try
            ' Opening the StreamWriter this way replaces any earlier contents rather than
            ' appending, so the file always holds a single pair of lines.
            WriteSisma.WriteLine(txtSenderEmail.Text)
            WriteSisma.WriteLine(HatzpenSisma(txtSismaEmail.Text))

        Catch ex As Exception
        End Try

        'Close the StreamWriter.  
        WriteSisma.Close()

    End Sub

    ''' <summary>
    ''' Encrypts with Windows DPAPI in CurrentUser scope, so only the same Windows user on the same
    ''' machine can decrypt it. Base64 encoding turns the bytes into text that fits on one line of
    ''' the file.
    ''' </summary>
    Private Function HatzpenSisma(ByVal Sisma As String) As String
        Dim Bytes As Byte() = ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(Sisma), Nothing, DataProtectionScope.CurrentUser)
        Return Convert.ToBase64String(Bytes)
    End Function

    ''' <summary>
    ''' Reverses HatzpenSisma. When the input is empty, is not Base64, or cannot be decrypted, it
    ''' returns the input unchanged, so a file holding a plain-text password still loads that
    ''' password as is.
    ''' </summary>
    Private Function PaanachSisma(ByVal Shmura As String) As String
        If String.IsNullOrEmpty(Shmura) Then Return Shmura
        Try
            Dim Bytes As Byte() = ProtectedData.Unprotect(Convert.FromBase64String(Shmura), Nothing, DataProtectionScope.CurrentUser)
            Return System.Text.Encoding.UTF8.GetString(Bytes)
        Catch ex As FormatException
            Return Shmura
        Catch ex As CryptographicException
            Return Shmura
        End Try
    End Function


    Private Sub btnSend_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.MouseLeave
        btnSend.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnSend.Cursor = Cursors.Default
    End Sub

    Private Sub btnSend_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSend.MouseMove
        btnSend.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnSend.Cursor = Cursors.Hand
    End Sub

    Private Sub frmEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Order matters here. The connection string must be set before LoadDayarimEmailList opens
        ' the connection, and NakeSadot runs before BdokEimSismaShmura so that the restored
        ' credentials are not wiped.
        con.ConnectionString = DbProvider & DbSource
        tlpEmailDayarim.Visible = False
        tlpShonot.Visible = False
        btnNimaanAdd.Visible = False

        NakeSadot()
        ' Values 5 and 6 show the resident grid and prefill text from frmDayarim. Value 11 shows
        ' the other panel only, and any other value leaves all three elements hidden.
        Select Case DayarimPeulaIndicator
            Case 5
                tlpShonot.Visible = False
                tlpEmailDayarim.Visible = True
                btnNimaanAdd.Visible = True
                LoadDayarimEmailList()
                PirteyAsefa()
            Case 6
                tlpShonot.Visible = False
                tlpEmailDayarim.Visible = True
                btnNimaanAdd.Visible = True
                LoadDayarimEmailList()
                PirteyLetter()
            Case 11 '"דוא""ל שונות",
                tlpShonot.Visible = True
                tlpEmailDayarim.Visible = False
                btnNimaanAdd.Visible = False
        End Select
        BdokEimSismaShmura()
    End Sub


    ''' <summary>
    ''' If LogIn.txt is missing or unreadable, both boxes are left blank. If the file has only one
    ''' line, the second ReadLine returns Nothing, and PaanachSisma passes that through unchanged,
    ''' so the password box ends up empty.
    ''' </summary>
    Private Sub BdokEimSismaShmura()
        Dim Ktovet As String = App_Path() & "LogIn.txt"

        'Handle IOExceptions.
        Try
            'Create the StreamReader.  
            Dim ReadSisma As New StreamReader(Ktovet)
            txtSenderEmail.Text = ReadSisma.ReadLine()
            txtSismaEmail.Text = PaanachSisma(ReadSisma.ReadLine())
            ReadSisma.Close()

        Catch ex As Exception
            txtSenderEmail.Text = ""
            txtSismaEmail.Text = ""

        End Try

    End Sub

    ''' <summary>
    ''' Fills the subject and body from the letter fields currently shown on frmDayarim, so that
    ''' form must already hold a selected letter.
    ''' </summary>
    Private Sub PirteyLetter()
        txtSubject.Text = frmDayarim.txtToHistory.Text & "  מכתב מתאריך: " & frmDayarim.txtLdateHistory.Text
        txtMessage.Text = frmDayarim.txtTochenHistory.Text

    End Sub

    Private Sub NakeSadot()
        txtSenderEmail.Text = ""
        txtSismaEmail.Text = ""
        txtTo.Text = ""
        txtSubject.Text = ""
        txtMessage.Text = ""

    End Sub

    ''' <summary>
    ''' Loads the residents of the chosen property whose Email is longer than six characters, which
    ''' drops blank and very short entries. ds is cleared first so that reloading does not duplicate
    ''' rows.
    ''' </summary>
    Private Sub LoadDayarimEmailList()
        con.Open()
        'טעינת הטבלה הראשית               


        ds.Clear()
        sql = "SELECT NechesId,DiraNum,Lname,Email " &
              "FROM tblDayarim WHERE (NechesId = ?) AND (len(Email)>6)"
        da = New OleDbDataAdapter(sql, con)
        ' OleDb binds parameters by position to the ? placeholder, so the name given here has no
        ' effect on matching.
        da.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        da.Fill(ds, "DayarimEmailList")
        MaxRows = ds.Tables("DayarimEmailList").Rows.Count
        ' Me.Close only asks the form to close. The method still goes on to bind the empty table
        ' and close the connection below.
        If MaxRows = 0 Then
            MsgBox("פעולה זו לא ניתנת לביצוע, מאחר ועדיין לא צויינו כתובות דואר אלקטרוני של אף דייר", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא קיימות כתובות דואר אלקטרוני של דיירים")
            Me.Close()
        Else

        End If


        ' The column indexes follow the SELECT order: NechesId, DiraNum, Lname, Email.
        ' dtgEmailDayarim_CellEnter reads column 3, so changing the query order would break it.
        With dtgEmailDayarim
            .DataSource = ds.Tables("DayarimEmailList")
            .Columns(0).HeaderText = "קוד נכס"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "דירה"
            .Columns(1).Width = 40
            .Columns(1).ReadOnly = True

            .Columns(2).HeaderText = "שם משפחה"
            .Columns(2).Width = 70
            .Columns(2).ReadOnly = True

            .Columns(3).HeaderText = "דואר אלקטרוני"
            .Columns(3).Width = 180
            .Columns(3).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(3).ReadOnly = True
        End With

        con.Close()
    End Sub

    ''' <summary>
    ''' Builds the meeting summary body line by line from frmDayarim's selected meeting fields and
    ''' vote counts, and sets a subject that includes the meeting date.
    ''' </summary>
    Private Sub PirteyAsefa()
        Dim Tochen As String = ""
        Tochen &= "דייר יקר" & vbCrLf
        Tochen &= vbCrLf
        Tochen &= "באסיפת הדיירים שנערכה בתאריך " & frmDayarim.txtAdateChoose.Text & vbCrLf
        Tochen &= "נושא האסיפה: " & frmDayarim.txtSubjectCoose.Text & vbCrLf
        Tochen &= vbCrLf
        Tochen &= "להלן, תוכן האסיפה:" & vbCrLf
        Tochen &= vbCrLf
        Tochen &= frmDayarim.txtMessageChoose.Text & vbCrLf
        Tochen &= vbCrLf
        Tochen &= "סך הכל השתתפו " & frmDayarim.lblSachMishtatfimChoose.Text & " דיירים" & vbCrLf
        Tochen &= "בעד הצביעו: " & frmDayarim.lblBead.Text & " דיירים" & vbCrLf
        Tochen &= "נגד הצביעו: " & frmDayarim.lblNeged.Text & " דיירים" & vbCrLf
        Tochen &= "נמנעו: " & frmDayarim.lblNidcha.Text & " דיירים" & vbCrLf
        Tochen &= vbCrLf
        Tochen &= "הוסכם: " & frmDayarim.lblHuskamChoose.Text & vbCrLf
        Tochen &= vbCrLf & "שמות המשתתפים באסיפה:" & vbCrLf
        Tochen &= frmDayarim.txtMishtatfim.Text & vbCrLf

        Tochen &= vbCrLf
        Tochen &= vbCrLf

        Tochen &= "בברכה" & vbCrLf
        Tochen &= frmDayarim.lblVaadMemberChoose.Text & vbCrLf
        Tochen &= "ועד הבית" & vbCrLf
        Tochen &= vbCrLf
        txtSubject.Text = "סיכום אסיפת דיירים מתאריך " & frmDayarim.txtAdateChoose.Text
        txtMessage.Text = Tochen
    End Sub


    Private Sub dtgEmailDayarim_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgEmailDayarim.CellContentClick

    End Sub


    ''' <summary>
    ''' Whichever cell in a row is entered, the address comes from column 3 of the current row.
    ''' </summary>
    Private Sub dtgEmailDayarim_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgEmailDayarim.CellEnter
        Dim X As Integer = dtgEmailDayarim.CurrentRow.Index
        Dim y As Integer = 0

        NimaanEmail = dtgEmailDayarim.Item(3, X).Value.ToString

    End Sub

    ''' <summary>
    ''' Appends with a comma so that btnSend_Click's Split produces one entry per added address.
    ''' </summary>
    Private Sub btnNimaanAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNimaanAdd.Click
        If String.IsNullOrEmpty(txtTo.Text) Then
            txtTo.Text = NimaanEmail
        Else
            txtTo.Text &= "," & NimaanEmail
        End If

    End Sub

    Private Sub btnVideo_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub

    Private Sub btnVideo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' VideoNativ is a shared value set before the modal video form opens, so that form can read
    ''' which guide to show.
    ''' </summary>
    Private Sub btnVideo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVideo.Click
        VideoNativ = "http://software-vendor.example/webfiles/novprogrun/videosguide/misc/emailsend.htm"
        frmVideo.lblPeula.Text = "סרטון הדרכה לשליחת דואר אלקטרוני"
        frmVideo.ShowDialog()
    End Sub

    ''' <summary>
    ''' Replaces the To, subject and body with a recommendation message built from frmMain's address
    ''' and city labels.
    ''' </summary>
    Private Sub btnHamlatza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHamlatza.Click
        txtTo.Text = ""
        txtSubject.Text = "רציתי להמליץ לך על תוכנה מצויינת לניהול ועד בית"
        Dim Tochen As String = ""
        Tochen &= "שלום לך" & vbCrLf
        Tochen &= vbCrLf
        Tochen &= "הודעה זו נשלחת לך מועד הבית של" & vbCrLf
        Tochen &= frmMain.lblAddress.Text & ", " & frmMain.lblCity.Text & vbCrLf
        Tochen &= vbCrLf
        Tochen &= "נ.ו.ב. - ניהול ועד בית, היא תוכנה שבה אנו משתמשים" & vbCrLf
        Tochen &= "לניהול הכולל של ועד הבית" & vbCrLf
        Tochen &= "ובעזרתה אנו מנהלים מעקב רציף של ההכנסות וההוצאות של הועד" & vbCrLf
        Tochen &= "עם הפקת דוחות מסודרים של גבייה, אסיפות דיירים" & vbCrLf
        Tochen &= "ועוד רשימה ארוכה של פעולות חשובות" & vbCrLf
        Tochen &= "בניהול המורכב של דיירי הבית" & vbCrLf
        Tochen &= vbCrLf
        Tochen &= "התוכנה מכילה סרטוני הדרכה בכל שלב ביצוע" & vbCrLf
        Tochen &= "וניתן לקבל תמיכת אי-מייל חינם בכל עת" & vbCrLf
        Tochen &= "התוכנה קלה וברורה לשימוש" & vbCrLf
        Tochen &= "ואינה דורשת יידע מקדים כדי להשתמש בה" & vbCrLf
        Tochen &= vbCrLf
        Tochen &= "אנו ממליצים בחום על התוכנה" & vbCrLf
        Tochen &= "וניתן להוריד אותה לחודש נסיון חינם ללא כל התחייבות" & vbCrLf
        Tochen &= "מהכתובת הבאה:" & vbCrLf
        ' When SochenFullName differs from a fixed name, the link is SochenWebSite; otherwise a
        ' fixed site is used.
        If SochenFullName <> "ישראל ישראלי" Then
            Tochen &= SochenWebSite & vbCrLf
        Else
            Tochen &= "http://software-vendor.example" & vbCrLf
        End If


        Tochen &= vbCrLf
        Tochen &= "התוכנה ניתנת לשימוש בשני אופנים" & vbCrLf
        Tochen &= "אפשרות השכרה או רכישה" & vbCrLf
        Tochen &= "ובמחירים השווים לכל כיס" & vbCrLf
        Tochen &= vbCrLf
        Tochen &= "ההמלצה שלנו מאפשרת לכם לקבל הנחה של 10% מהמחיר" & vbCrLf
        Tochen &= "לכן, אם ותהיו מעונינים בה הזכירו אותנו כממליצים" & vbCrLf
        Tochen &= "כדי שתוכלו לקבל הנחה זו" & vbCrLf
        Tochen &= "" & vbCrLf
        Tochen &= "בברכה" & vbCrLf
        Tochen &= "ועד הבית" & vbCrLf
        Tochen &= frmMain.lblAddress.Text & ", " & frmMain.lblCity.Text

        txtMessage.Text = Tochen
    End Sub

    Private Sub btnNovContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovContact.Click

        ' Uses the same name check as the recommendation text to choose between SochenEmail and a
        ' fixed support address.
        If SochenFullName <> "ישראל ישראלי" Then
            txtTo.Text = SochenEmail
        Else
            txtTo.Text = "support@software-vendor.example"
        End If

        txtSubject.Text = "פנייה של ועד הבית " & frmMain.lblAddress.Text & ", " & frmMain.lblCity.Text
        Dim Tochen As String = ""
        Tochen &= "לכבוד: נ.ו.ב. - ניהול ועד הבית שלום" & vbCrLf
        Tochen &= vbCrLf
        Tochen &= "הודעה זו נשלחת לך מועד הבית של" & vbCrLf
        Tochen &= frmMain.lblAddress.Text & ", " & frmMain.lblCity.Text & vbCrLf
        Tochen &= "גרסת תוכנה: " & frmMain.lblSoftwareVersion.Text & vbCrLf
        Tochen &= ""
        txtMessage.Text = Tochen
    End Sub

    Private Sub btnGibuyNov_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGibuyNov.Click
        ' Only sets the flag and prefills the text. The database file is attached later, when the
        ' user presses send.
        NovDbIndicator = 1
        txtTo.Text = "support@software-vendor.example"

        txtSubject.Text = "שליחת קובץ נתונים של ועד הבית " & frmMain.lblAddress.Text & ", " & frmMain.lblCity.Text
        Dim Tochen As String = ""
        Tochen &= "לכבוד: נ.ו.ב. - ניהול ועד הבית שלום" & vbCrLf
        Tochen &= vbCrLf
        Tochen &= "הודעה זו נשלחת לך מועד הבית של" & vbCrLf
        Tochen &= frmMain.lblAddress.Text & ", " & frmMain.lblCity.Text & vbCrLf
        Tochen &= "גרסת תוכנה: " & frmMain.lblSoftwareVersion.Text & vbCrLf
        Tochen &= vbCrLf
        Tochen &= "להודעה זו מצורף קובץ הנתונים שלנו" & vbCrLf
        Tochen &= vbCrLf

        Tochen &= ""
        txtMessage.Text = Tochen
    End Sub

    Private Sub txtAttach_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAttach.TextChanged

    End Sub

    ''' <summary>
    ''' The dialog result is not checked. Cancelling leaves FileName empty, which clears txtAttach,
    ''' so no file is attached.
    ''' </summary>
    Private Sub btnFileLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileLoad.Click
        Dim file = New OpenFileDialog()
        file.Title = "צרף קובץ להודעה"
        file.Filter = "כל הקבצים|*.*"
        file.ShowDialog()
        txtAttach.Text = file.FileName
    End Sub

End Class
