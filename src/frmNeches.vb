''' <summary>
''' Adds, picks or deletes rows of tblNeches, in one of three modes chosen by NechesPeulaIndikator
''' when the form loads: 1 lists the rows so one can be picked and shown on frmMain, 2 inserts a new
''' row plus one default row in each of five related tables, and 3 deletes a picked row together
''' with every row sharing its NechesId in twelve other tables. All modes share one OleDb connection
''' and one DataSet/adapter pair, which each method clears and refills, so the steps run strictly
''' one after another with each Open paired to a Close. Entering a grid cell stores the row's id,
''' address, city and zip in fields that the pick and delete handlers later read. When KnisaRishona
''' is 1 the form shows without a border or cancel button, and a save also sends a registration mail
''' and starts a batch file.
''' </summary>
Public Class frmNeches
    Dim con As New OleDb.OleDbConnection
    ''' <summary>
    ''' Shared by the list, pick and insert steps; each of them clears it before filling a new
    ''' table, so no step can rely on another step's table still being there.
    ''' </summary>
    Dim ds As New DataSet
    Dim da As New OleDb.OleDbDataAdapter
    Dim sql As String
    ''' <summary>
    ''' Only used by KodNechesChadash to hold the index of the last row.
    ''' </summary>
    Dim incDec As Integer
    ''' <summary>
    ''' Row count of the most recent list or id fill; LoadNechasimList uses it for the one-row
    ''' check.
    ''' </summary>
    Dim MaxRows As Integer
    ''' <summary>
    ''' Set only around the reload in btnDelete_Click so that LoadNechasimList skips its one-row
    ''' check and does not close the form.
    ''' </summary>
    Dim ReloadAfterDelete As Boolean

    Private Sub frmNeches_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is the two shared values joined with no separator, so DbSource
        ' must carry its own key name and value.
        con.ConnectionString = DbProvider + DbSource
        ' Hides every mode-specific control first, so only the panel and button of the chosen mode
        ' become visible below.
        Hagdarot()
        ' First-run layout: no border and no cancel button, so the user has to save a row to leave
        ' the form; the label explains what happens after the save.
        If KnisaRishona = 1 Then
            btnBitul.Visible = False
            lblPaamRishona.Text = ""
            lblPaamRishona.Text += "לאחר השלמת פרטי הנכס לחץ שמור והמתן עוד מספר שניות להשלמת הפעלת התוכנה." & Chr(13) + Chr(10)
            lblPaamRishona.Text += "התוכנה תבצע נסיון שליחת דואר כדי לאפשר שימוש שליחת הודעות לדיירים" & Chr(13) + Chr(10)
            lblPaamRishona.Text += "לאחר מכן יש לאשר התקנת Microsoft Report ליצירת דוחות" & Chr(13) + Chr(10)
            lblPaamRishona.Text += Chr(13) + Chr(10)
            lblPaamRishona.Text += "בסיום ההתקנה, ניתן יהיה כבר להתחיל בהוספת דיירים" & Chr(13) + Chr(10)
            lblPaamRishona.Text += Chr(13) + Chr(10)
            lblPaamRishona.Text += "בהצלחה" & Chr(13) + Chr(10)
            lblPaamRishona.Visible = True
            Me.FormBorderStyle = FormBorderStyle.None
        Else
            btnBitul.Visible = True
            lblPaamRishona.Visible = False
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
        End If

        ' Any value other than 1, 2 or 3 leaves every panel and action button hidden, and only
        ' cancel and the video button remain.
        Select Case NechesPeulaIndikator
            Case 1
                btnHafel.Visible = True
                lblPeula.Text = "בחר מהטבלה את הנכס הדרוש להפעלה"
                tlpNechasim.Visible = True
                lblResultFromTavla.Visible = True
                LoadNechasimList()
            Case 2
                btnSave.Visible = True
                lblPeula.Text = "נא מלא את השדות שלפניך להפעלת נכס חדש"
                tlpNechesChadash.Visible = True
                txtAddress.Focus()
            Case 3
                btnDelete.Visible = True
                lblPeula.Text = "בחר מהטבלה את הנכס אותו הינך מעונין למחוק"
                tlpNechasim.Visible = True
                lblResultFromTavla.Visible = True
                LoadNechasimList()
        End Select
    End Sub

    Private Sub Hagdarot()
        btnSave.Visible = False
        btnDelete.Visible = False
        btnHafel.Visible = False
        tlpNechesChadash.Visible = False
        tlpNechasim.Visible = False
        lblResultFromTavla.Visible = False
        txtAddress.Text = ""
        txtCity.Text = ""
        ' The five-zero default already passes the exact five-character length check in
        ' btnSave_Click.
        txtZip.Text = "00000"
    End Sub

#Region "Open and Populate Tavla"
    ''' <summary>
    ''' Fills the grid with every row of tblNeches, sorted by address then city, and in pick or
    ''' delete mode closes the form when only one row exists.
    ''' </summary>
    Private Sub LoadNechasimList()
        con.Open()
        ' From here on a runtime error moves on to the next statement instead of leaving the
        ' method; the Open above comes before this and can still throw.
        On Error Resume Next
        ds.Clear()
        sql = "SELECT NechesId,Address,City,Zip FROM tblNeches ORDER BY Address,City"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "NechasimList")
        With dtgNechasim
            ' Column indexes follow the SELECT order: 0 NechesId (hidden), 1 Address, 2 City, 3
            ' Zip, which dtgNechasim_CellEnter reads back by the same indexes.
            .DataSource = ds.Tables("NechasimList")
            .Columns(0).HeaderText = "קוד נכס"
            .Columns(0).Visible = False

            .Columns(1).HeaderText = "כתובת"
            ' The address column takes what is left of the grid width, e.g. a grid 600 wide gives
            ' 340.
            .Columns(1).Width = .Width - 260
            .Columns(1).ReadOnly = True

            .Columns(2).HeaderText = "עיר"
            .Columns(2).Width = 120
            .Columns(2).ReadOnly = True

            .Columns(3).HeaderText = "מיקוד"
            .Columns(3).Width = 60
            .Columns(3).ReadOnly = True

        End With
        MaxRows = ds.Tables("NechasimList").Rows.Count
        ' Only exactly one row triggers the close; an empty table is listed without a message.
        ' After a delete the flag lets a single remaining row be shown.
        If MaxRows = 1 And Not ReloadAfterDelete Then
            If NechesPeulaIndikator = 3 Then
                MsgBox("ישנו רק נכס אחד במסד הנתונים. הוסף נכס חדש כדי לבצע פעולת מחיקת נכס", MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.Critical, "קיים נכס אחד בלבד")
                con.Close()
                Me.Close()
            End If
            If NechesPeulaIndikator = 1 Then
                MsgBox("ישנו רק נכס אחד במסד הנתונים. הוסף נכס חדש כדי לבצע פעולת בחירת נכס", MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.Critical, "קיים נכס אחד בלבד")
                con.Close()
                Me.Close()
            End If
        End If
        ' Also reached after the early Close calls above; closing an OleDb connection that is
        ' already closed does nothing.
        con.Close()
    End Sub
#End Region

#Region "Section of Choose Neches"
    ''' <summary>
    ''' Filled by dtgNechasim_CellEnter from the hidden id column; the text value is converted
    ''' implicitly to Long.
    ''' </summary>
    Dim NechesIdFromGrid As Long
    Private Sub btnHafel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHafel.Click
        ' NechesNivchar reads the shared NechesIdChoose, so it has to be copied before the call.
        NechesIdChoose = NechesIdFromGrid
        NechesNivchar()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Loads the row whose NechesId equals NechesIdChoose and writes its Address and City into
    ''' frmMain's labels; Rows(0) needs that id to exist.
    ''' </summary>
    Private Sub NechesNivchar()
        con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblNeches WHERE NechesId = " & NechesIdChoose
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "NechesNivchar")
        frmMain.lblAddress.Text = ds.Tables("NechesNivchar").Rows(0).Item("Address")
        frmMain.lblCity.Text = ds.Tables("NechesNivchar").Rows(0).Item("City")
        con.Close()
    End Sub
    Private Sub btnHafel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHafel.MouseLeave
        ' Hover look for every button on this form: MouseMove copies the green image from
        ' btnLightGreenRound and sets the hand cursor, and MouseLeave restores the blue image from
        ' btnLightBlueRound and the default cursor.
        btnHafel.BackgroundImage = btnLightBlueRound.BackgroundImage
        btnHafel.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub btnBitul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBitul.Click
        ' Closes the form without touching the database.
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.Information, "ביטול")
        Me.Close()
    End Sub
    Private Sub btnBitul_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBitul.MouseLeave
        btnBitul.BackgroundImage = btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub btnHafel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnHafel.MouseMove
        btnHafel.BackgroundImage = btnLightGreenRound.BackgroundImage
        btnHafel.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub btnBitul_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub dtgNechasim_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgNechasim.CellContentClick
    End Sub

    ''' <summary>
    ''' Fires on entering any cell, including the first cell selected when the grid is bound, so the
    ''' fields hold a row even before the user clicks; it reads CurrentRow rather than e.RowIndex.
    ''' </summary>
    Private Sub dtgNechasim_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgNechasim.CellEnter
        Dim rowid As Integer = dtgNechasim.CurrentRow.Index
        Dim mispar As Integer = 0
        Dim Tmp As String
        NechesIdFromGrid = dtgNechasim.Item(0, rowid).Value.ToString
        AddressFromGrid = dtgNechasim.Item(1, rowid).Value.ToString
        CityFromGrid = dtgNechasim.Item(2, rowid).Value.ToString
        ZipFromGrid = dtgNechasim.Item(3, rowid).Value.ToString
        ' The text shows address, city and zip, e.g. a street, then a space, the city, a comma and
        ' the zip.
        Tmp = "הנכס שנבחר מהטבלה הוא: " & AddressFromGrid & " " & CityFromGrid & ", " & ZipFromGrid
        lblResultFromTavla.Text = Tmp
    End Sub
#End Region
#Region "Section of Add new Neches"
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Or evaluates both tests; an empty address or city stops the save before anything is
        ' written.
        If String.IsNullOrEmpty(txtAddress.Text) Or String.IsNullOrEmpty(txtCity.Text) Then
            MsgBox("שם רחוב ושם עיר הם שדות חובה", MsgBoxStyle.Critical, "שגיאה")
            txtAddress.Focus()
        ElseIf Len(txtZip.Text) <> 5 Then
            MsgBox("אורך שדה מיקוד חייב להיות 5 ספרות. במידה ולא ידוע המיקוד יש להקליד 5 אפסים", MsgBoxStyle.Critical, "שגיאה")
            txtZip.Focus()
        Else
            con.Open()
            ds.Clear()
            ' Every row is read only so the adapter has a schema and a SELECT from which the
            ' command builder can derive the INSERT; NechesId is left out so the database assigns
            ' it.
            sql = "SELECT Address,City,Zip,VaadEmail FROM tblNeches"
            da = New OleDb.OleDbDataAdapter(sql, con)
            da.Fill(ds, "NechesChadash")
            Dim cb As OleDb.OleDbCommandBuilder
            ' The builder attaches itself to da and supplies the INSERT that da.Update runs below;
            ' no other use is made of cb.
            cb = New OleDb.OleDbCommandBuilder(da)

            Dim RowNeches As DataRow
            RowNeches = ds.Tables("NechesChadash").NewRow()

            RowNeches("Address") = txtAddress.Text
            RowNeches("City") = txtCity.Text
            RowNeches("Zip") = txtZip.Text
            RowNeches("VaadEmail") = "vaademail"
            ds.Tables("NechesChadash").Rows.Add(RowNeches)
            ' Writes the single added row to tblNeches through the generated INSERT.
            da.Update(ds, "NechesChadash")

            ' KodNechesChadash has to run first because it sets NechesIdChadash, which the five
            ' following inserts use; the connection opened above stays open across all of them.
            KodNechesChadash()
            HosefDayarChadash()
            HosefVMemberChadash()
            HosefSugTakbulChadash()
            HosefSugHotzaaChadash()
            HosefVcheshbonChadash()
            con.Close()
            MsgBox("הוספת הנכס החדש בוצעה בהצלחה", MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.Information, "נכס חדש")
            ' First run only: builds the registration text from the shared registration dates and
            ' agent name plus the typed address, mails it, then starts the report installer.
            If KnisaRishona = 1 Then
                Cursor = System.Windows.Forms.Cursors.WaitCursor
                HarshamaDate = NihulRegStartDate & " עד " & NihulRegEndDate
                HarshamaFullAddress = txtAddress.Text & ", " & txtCity.Text & "  " & txtZip.Text
                HarshamaSochen = SochenFullName
                HarshamaHakol = ""
                HarshamaHakol += "הרשמה חדשה בוצעה ב " & Now & Chr(13) & Chr(10)
                HarshamaHakol += "החל מ: " & HarshamaDate & Chr(13) & Chr(10)
                HarshamaHakol += "למנוי בכתובת: " & HarshamaFullAddress & Chr(13) & Chr(10)
                HarshamaHakol += "שם סוכן: " & HarshamaSochen
                ShlachHarshamaChadashaDalraTo()
                HafelReportViewerSetUp()
                Cursor = System.Windows.Forms.Cursors.Default
            End If
            Me.Close()

        End If
    End Sub

#Region "Section of Install Rdlc ReportViewer"
    ''' <summary>
    ''' Starts ReportInstaller.bat from the application folder minimized; with Wait set to False,
    ''' Shell returns at once and the form closes while the batch file is still running.
    ''' </summary>
    Private Sub HafelReportViewerSetUp()
        Dim MyPath As String
        MyPath = App_Path() + "\ReportInstaller.bat"
        Shell(MyPath, AppWinStyle.MinimizedFocus, False)
    End Sub
#End Region

#Region "Section of Email new user to Developer"
    ''' <summary>
    ''' Sends HarshamaHakol as the body over SMTP with SSL, using the host and port from
    ''' My.Settings; any exception while building or sending is caught and only shown as a message,
    ''' so the save still completes.
    ''' </summary>
    Private Sub ShlachHarshamaChadashaDalraTo()

        Dim msg As New System.Net.Mail.MailMessage()
        Dim client As New System.Net.Mail.SmtpClient(My.Settings.SmtpHost)
        Try
            Dim USe As String = "sender@mailbox.example"
            msg.Subject = "הפעלת תוכנה חדשה " & HarshamaFullAddress
            msg.To.Add("registrations@mailbox.example")
            msg.From = New System.Net.Mail.MailAddress(USe, "הרשמה חדשה לועד בית", System.Text.Encoding.UTF8)
            msg.Body = HarshamaHakol
            client.EnableSsl = True
            client.Credentials = New Net.NetworkCredential(USe, "YOUR_SMTP_PASSWORD")
            client.Port = My.Settings.SmtpPort
            client.Send(msg)
        Catch ex As Exception
            Dim Hodaa As String = ""
            Hodaa += "התוכנה לא הצליחה לבצע נסיון שליחת דואר" & Chr(13) + Chr(10)
            Hodaa += "יש לבדוק חיבור אינטרנט" & Chr(13) + Chr(10)
            Hodaa += "או בדיקת חסימת חומת האש במערכת ההפעלה" & Chr(13) + Chr(10)
            Hodaa += Chr(13) + Chr(10)
            Hodaa += "התוכנה תמשיך לעבוד כרגיל" & Chr(13) + Chr(10)
            Hodaa += "אך האפשרות של שליחת אי-מיילים לדיירים לא תהיה פעילה" & Chr(13) + Chr(10)
            Hodaa += "עד לפתרון הבעיה"
            MsgBox(Hodaa, MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "נסיון שליחת דואר נכשל")
        End Try
    End Sub
#End Region
#Region "Section of Open and Populate Empty Table"
    ''' <summary>
    ''' Reads every row ordered by NechesId and takes the last one, the largest id, as the id of the
    ''' row just inserted; e.g. ids 1, 4, 9 give MaxRows 3, incDec 2 and NechesIdChadash 9.
    ''' </summary>
    Private Sub KodNechesChadash()
        ds.Clear()
        sql = "SELECT * FROM tblNeches ORDER BY NechesId"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "KodNechesChadash")
        MaxRows = ds.Tables("KodNechesChadash").Rows.Count
        incDec = MaxRows - 1
        NechesIdChadash = ds.Tables("KodNechesChadash").Rows(incDec).Item("NechesId")
    End Sub
    ''' <summary>
    ''' Same pattern as the other Hosef methods: fill the table to get its schema, let a command
    ''' builder derive the INSERT, add one default row linked by NechesIdChadash, then Update.
    ''' </summary>
    Private Sub HosefSugTakbulChadash()
        ds.Clear()
        sql = "SELECT NechesId, SugTakbul FROM tblSugTakbul"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "SugTakbul")
        Dim cb As OleDb.OleDbCommandBuilder
        cb = New OleDb.OleDbCommandBuilder(da)
        Dim drChadash As DataRow
        drChadash = ds.Tables("SugTakbul").NewRow()
        drChadash("NechesId") = NechesIdChadash
        drChadash("SugTakbul") = "ועד בית"
        ds.Tables("SugTakbul").Rows.Add(drChadash)
        da.Update(ds, "SugTakbul")
    End Sub
    ''' <summary>
    ''' Adds one row to tblVcheshbon for the new id, with zero opening balance and bank numbers and
    ''' today's date as the opening date.
    ''' </summary>
    Private Sub HosefVcheshbonChadash()
        ds.Clear()
        sql = "SELECT NechesId, ItratPticha,PtichaDate,BankNum,SnifNum,CheshbonNum FROM tblVcheshbon"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "Vcheshbon")
        Dim cb As OleDb.OleDbCommandBuilder
        cb = New OleDb.OleDbCommandBuilder(da)
        Dim drChadash As DataRow
        drChadash = ds.Tables("Vcheshbon").NewRow()
        drChadash("NechesId") = NechesIdChadash
        drChadash("ItratPticha") = "0"
        drChadash("PtichaDate") = Today.Date
        drChadash("BankNum") = "0"
        drChadash("SnifNum") = "0"
        drChadash("CheshbonNum") = "0"
        ds.Tables("Vcheshbon").Rows.Add(drChadash)
        da.Update(ds, "Vcheshbon")
    End Sub
    Private Sub HosefSugHotzaaChadash()
        ds.Clear()
        sql = "SELECT NechesId, SugHotzaa FROM tblSugHotzaa"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "SugHotzaa")
        Dim cb As OleDb.OleDbCommandBuilder
        cb = New OleDb.OleDbCommandBuilder(da)
        Dim drChadash As DataRow
        drChadash = ds.Tables("SugHotzaa").NewRow()
        drChadash("NechesId") = NechesIdChadash
        drChadash("SugHotzaa") = "שונות"
        ds.Tables("SugHotzaa").Rows.Add(drChadash)
        da.Update(ds, "SugHotzaa")
    End Sub
    ''' <summary>
    ''' Adds one placeholder resident in tblDayarim as flat number 1 of the new id, with placeholder
    ''' names and zero phone numbers.
    ''' </summary>
    Private Sub HosefDayarChadash()
        ds.Clear()
        sql = "SELECT NechesId, DiraNum, Dayar1, Dayar2, Lname, Status, Paeil, Tel, Pel, Avoda, Email, Remark FROM tblDayarim;"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "DayarimNew")
        Dim cb As OleDb.OleDbCommandBuilder
        cb = New OleDb.OleDbCommandBuilder(da)
        Dim drChadash As DataRow
        drChadash = ds.Tables("DayarimNew").NewRow()
        drChadash("NechesId") = NechesIdChadash
        drChadash("DiraNum") = 1
        drChadash("Dayar1") = "אלמוני"
        drChadash("Dayar2") = "אלמונית"
        drChadash("Lname") = "פלוני"
        drChadash("Status") = "בעל בית"
        drChadash("Paeil") = "כן"
        drChadash("Tel") = "00-0000000"
        drChadash("Pel") = "000-0000000"
        drChadash("Avoda") = "00-0000000"
        drChadash("Email") = "None"
        drChadash("Remark") = "ללא הערות"
        ds.Tables("DayarimNew").Rows.Add(drChadash)
        da.Update(ds, "DayarimNew")
    End Sub
    ''' <summary>
    ''' Adds a single tblVaadMembers row holding a fixed member name for the new id.
    ''' </summary>
    Private Sub HosefVMemberChadash()
        ds.Clear()
        sql = "SELECT NechesId, VMemberName FROM tblVaadMembers;"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "Vmembers")
        Dim cb As OleDb.OleDbCommandBuilder
        cb = New OleDb.OleDbCommandBuilder(da)
        Dim drChadash As DataRow
        drChadash = ds.Tables("Vmembers").NewRow()
        drChadash("NechesId") = NechesIdChadash
        drChadash("VMemberName") = "הנהלה"
        ds.Tables("Vmembers").Rows.Add(drChadash)
        da.Update(ds, "Vmembers")
    End Sub
#End Region
    Private Sub btnSave_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.MouseLeave
        btnSave.BackgroundImage = btnLightBlueRound.BackgroundImage
        btnSave.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub btnSave_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSave.MouseMove
        btnSave.BackgroundImage = btnLightGreenRound.BackgroundImage
        btnSave.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

#End Region
#Region "Section of Delete a neches"
    ''' <summary>
    ''' Asks for confirmation, naming the address last entered in the grid; on Yes it deletes every
    ''' row with that NechesId from all listed tables, removes the tblNeches row last, then switches
    ''' the active row to the first one left.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim Hodaa As String
        Hodaa = ""
        Hodaa += "אזהרה" & Chr(13) + Chr(10)
        Hodaa += Chr(13) + Chr(10)
        Hodaa += "פעולה זו תבצע מחיקה של" & Chr(13) + Chr(10)
        Hodaa += (AddressFromGrid & " " & CityFromGrid & ", " & ZipFromGrid) & Chr(13) + Chr(10)
        Hodaa += "כולל רשימת הדיירים, התקבולים, הוצאות, אסיפות הדיירים" & Chr(13) + Chr(10)
        Hodaa += "וכל שאר הנתונים הקשורים לנכס זה" & Chr(13) + Chr(10)
        Hodaa += Chr(13) + Chr(10)
        Hodaa += "האם לבצע פעולה זו" & Chr(13) + Chr(10)
        Hodaa += Chr(13) + Chr(10)
        Dim Answer As Long
        Answer = MsgBox(Hodaa, MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מחיקה")
        If Answer = MsgBoxResult.Yes Then
            Cursor = System.Windows.Forms.Cursors.WaitCursor
            ' One open connection serves all thirteen deletes; the related tables are emptied
            ' before DeleteNeches removes the tblNeches row.
            con.Open()
            DeleteAsefot()
            DeleteMishtatfimBaAsefot()
            DeleteDayarim()
            DeleteLetters()
            DeleteGviya()
            DeleteVaadMembers()
            DeleteTakbulim()
            DeleteSugTakbul()
            DeleteHotzaot()
            DeleteSugHotzaa()
            DeleteVcheshbon()
            DeleteTizkorot()
            DeleteNeches()
            con.Close()
            MsgBox("המחיקה בוצעה בהצלחה", MsgBoxStyle.Information, "מחיקה")
            NechesNimchak = 1
            ' Delete mode only opens with two or more rows, so at least one row is left; the flag
            ' keeps the reload from treating that single row as a reason to close.
            ReloadAfterDelete = True
            LoadNechasimList()
            ReloadAfterDelete = False
            ' Row 0 is the first remaining row by address and city; it becomes the active one and
            ' its address and city are shown on frmMain through NechesNivchar.
            NechesIdChoose = dtgNechasim.Item(0, 0).Value.ToString
            NechesNivchar()
            Cursor = System.Windows.Forms.Cursors.Default
            Me.Close()
        Else
            ' On No nothing is deleted and the form stays open.
            MsgBox("פעולת מחיקת השעות בוטלה", MsgBoxStyle.Exclamation, "ביטול מחיקה")
        End If
    End Sub
#Region "Delete Section"
    ''' <summary>
    ''' Kept apart from ds so the delete steps do not clear the table bound to dtgNechasim.
    ''' </summary>
    Dim dsDL As New DataSet
    Dim daDL As New OleDb.OleDbDataAdapter
    Dim sqlDL As String
    Dim incDecDL As Integer
    Dim MaxRowsDL As Integer
    ''' <summary>
    ''' Each Delete method runs its DELETE as the adapter's SelectCommand through Fill; the
    ''' statement returns no rows, so dsDL only gets at most an empty table and serves no other
    ''' purpose.
    ''' </summary>
    Private Sub DeleteSugTakbul()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblSugTakbul WHERE NechesId = " & NechesIdFromGrid
        daDL = New OleDb.OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakSugTakbul")
    End Sub
    Private Sub DeleteSugHotzaa()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblSugHotzaa WHERE NechesId = " & NechesIdFromGrid
        daDL = New OleDb.OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakSugHotzaa")
    End Sub
    Private Sub DeleteVaadMembers()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblVaadMembers WHERE NechesId = " & NechesIdFromGrid
        daDL = New OleDb.OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakVaadMembers")
    End Sub
    Private Sub DeleteGviya()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblGviya WHERE NechesId = " & NechesIdFromGrid
        daDL = New OleDb.OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakGviya")
    End Sub
    Private Sub DeleteLetters()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblLetter WHERE NechesId = " & NechesIdFromGrid
        daDL = New OleDb.OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakLetters")
    End Sub
    Private Sub DeleteAsefot()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblAsefa WHERE NechesId = " & NechesIdFromGrid
        daDL = New OleDb.OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakAsefot")
    End Sub
    Private Sub DeleteMishtatfimBaAsefot()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblAsefaMishtatfim WHERE NechesId = " & NechesIdFromGrid
        daDL = New OleDb.OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakMishtatfimBaAsefot")
    End Sub
    Private Sub DeleteTakbulim()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblTakbulim WHERE NechesId = " & NechesIdFromGrid
        daDL = New OleDb.OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakTakbulim")
    End Sub
    Private Sub DeleteVcheshbon()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblVcheshbon WHERE NechesId = " & NechesIdFromGrid
        daDL = New OleDb.OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakVcheshbon")
    End Sub
    Private Sub DeleteHotzaot()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblHotzaot WHERE NechesId = " & NechesIdFromGrid
        daDL = New OleDb.OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakHotzaot")
    End Sub
    Private Sub DeleteDayarim()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblDayarim WHERE NechesId = " & NechesIdFromGrid
        daDL = New OleDb.OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakDayarim")
    End Sub
    Private Sub DeleteTizkorot()
        dsDL.Clear()
        ' OleDb binds parameters by position, so the single "?" takes the one value added below
        ' whatever its name.
        sqlDL = "DELETE FROM tblTizkoret WHERE NechesId = ?"
        daDL = New OleDb.OleDbDataAdapter(sqlDL, con)
        daDL.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdFromGrid)
        daDL.Fill(dsDL, "MechakTizkorot")
    End Sub
    ''' <summary>
    ''' Runs last, after all rows that refer to this NechesId have been removed from the other
    ''' tables.
    ''' </summary>
    Private Sub DeleteNeches()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblNeches WHERE NechesId = " & NechesIdFromGrid
        daDL = New OleDb.OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakNeches")
    End Sub
#End Region

#End Region

#Region "Section of Adding new Neches Variables"
    ''' <summary>
    ''' Set by KodNechesChadash and read by the five Hosef methods as the foreign key of their
    ''' default rows.
    ''' </summary>
    Dim NechesIdChadash As Long
    ''' <summary>
    ''' AddressFromGrid, CityFromGrid and ZipFromGrid are filled by dtgNechasim_CellEnter and read
    ''' by the delete confirmation text.
    ''' </summary>
    Dim AddressFromGrid As String
    Dim CityFromGrid As String
    Dim ZipFromGrid As String
    ''' <summary>
    ''' The Harshama fields are built in btnSave_Click on first run; HarshamaFullAddress is the mail
    ''' subject suffix and HarshamaHakol the mail body.
    ''' </summary>
    Dim HarshamaFullAddress As String
    Dim HarshamaSochen As String
    Dim HarshamaDate As String
    Dim HarshamaHakol As String

#End Region
    Private Sub btnDelete_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.MouseLeave
        btnDelete.BackgroundImage = btnLightBlueRound.BackgroundImage
        btnDelete.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub btnDelete_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnDelete.MouseMove
        btnDelete.BackgroundImage = btnLightGreenRound.BackgroundImage
        btnDelete.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub btnVideo_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub btnVideo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub btnVideo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVideo.Click
        ' Opens frmVideo modally; this form waits until it closes.
        frmVideo.ShowDialog()
    End Sub
End Class
