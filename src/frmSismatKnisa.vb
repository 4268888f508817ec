Imports System.Data.OleDb
Imports System.Math
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Environment
Imports System.Management


''' <summary>
''' Startup form: loads the licence row from tblUser and the contact row from tblSochen into the
''' shared Variables module, then runs licence checks. It either opens frmMain or closes itself. A
''' refusal is signalled by calling Me.Close inside a check, and Load tests IsDisposed afterwards to
''' decide whether to go on.
''' </summary>
Public Class frmSismatKnisa
    ''' <summary>
    ''' One connection is shared by every query on the form. CheckPritza and the password handler
    ''' open and close it explicitly. When it is closed, an adapter's Fill opens it and closes it
    ''' again on its own.
    ''' </summary>
    Dim con As New OleDbConnection
    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql As String
    ''' <summary>
    ''' In CheckPritza this holds the index of the last row of tblEntries.
    ''' </summary>
    Dim incDec As Integer
    Dim MaxRows As Integer
    ''' <summary>
    ''' The SV fields serve only TzorUserFirstTime, and the SO fields serve only SochenDetails, so
    ''' those fills never disturb ds.
    ''' </summary>
    Dim dsSV As New DataSet
    Dim daSV As New OleDbDataAdapter
    Dim sqlSV As String
    Dim incDecSV As Integer
    Dim MaxRowsSV As Integer
    Dim dsSO As New DataSet
    Dim daSO As New OleDbDataAdapter
    Dim sqlSO As String
    Dim incDecSO As Integer
    Dim MaxRowsSO As Integer
    ''' <summary>
    ''' Holds the volume serial read once on first run, so the inserted row and Variables.NihulHdSn
    ''' get the same value.
    ''' </summary>
    Dim HDDriveNew As String

    Private Sub frmSismatKnisa_Load(sender As Object, e As EventArgs) _
        Handles MyBase.Load
        txtNewSisma.Text = ""
        txtNewSisma.Visible = False

        ' This message is shown by both Catch blocks, so any exception in the loading steps or the
        ' checks ends the same way: the message appears and the form closes.
        Dim DbKoev As String = ""
        DbKoev += "שלום" & vbCrLf
        DbKoev += "" & vbCrLf
        DbKoev += "מסיבה לא ברורה, נראה שלא ניתן להתחבר אל מסד הנתונים" & vbCrLf
        DbKoev += "עקב כך, התוכנה תיסגר כעת" & vbCrLf
        DbKoev += "ולא ניתן להמשיך לעבוד איתה" & vbCrLf
        DbKoev += "" & vbCrLf
        DbKoev += "נא צור קשר בדחיפות עם ועד הבית שלך" & vbCrLf
        DbKoev += "כדי לפתור בעיה זו" & vbCrLf
        DbKoev += "" & vbCrLf
        DbKoev += "בהצלחה"
        '------------------------------------
        con.ConnectionString = Variables.DbProvider & Variables.DbSource
        '------------------------------------
        Try
            ' ds is reused for several queries. Clear empties the rows of every table in the set,
            ' while the Sisma table keeps its columns between fills.
            ds.Clear()
            sql = "SELECT UserId,RegNum,ModoulType,RegStartDate,RegEndDate,PasValid,HdSn,Reshet,NechesMax FROM tblUser"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "Sisma")
            MaxRows = ds.Tables("Sisma").Rows.Count
            ' An empty tblUser means first run. TzorUserFirstTime inserts a demo row, and the
            ' second Fill reads it back so that Rows(0) below exists.
            If MaxRows = 0 Then
                TzorUserFirstTime()
                da.Fill(ds, "Sisma")
            End If
            ' Only the first row is read, and any further rows in tblUser are ignored. Other forms
            ' read these values from Variables.
            Variables.NihulModoulType = ds.Tables("Sisma").Rows(0).Item("ModoulType")
            Variables.NihulRegStartDate = ds.Tables("Sisma").Rows(0).Item("RegStartDate")
            Variables.NihulRegEndDate = ds.Tables("Sisma").Rows(0).Item("RegEndDate")
            Variables.NihulPasValid = ds.Tables("Sisma").Rows(0).Item("PasValid")
            Variables.NihulHdSn = ds.Tables("Sisma").Rows(0).Item("HdSn")
            Variables.NihulReshet = ds.Tables("Sisma").Rows(0).Item("Reshet")
            Variables.NihulNechesMax = ds.Tables("Sisma").Rows(0).Item("NechesMax")
            ' YamimLeft counts days from today to the end date. An end date 10 days ahead gives
            ' 10; an end date 3 days past gives -3.
            Variables.YamimLeft = (DateDiff("d", Today.Date, Variables.NihulRegEndDate))

            '------------------------------------
            Call SochenDetails()
            ' SochenDetails must run before DemoAction, which reads the agent values. MaxRows
            ' still holds the count from before the insert, so a freshly created row skips
            ' CheckPritza in that session.
            If MaxRows > 0 Then CheckPritza()
            Call DemoAction()

        Catch ex As Exception
            ' Reached if any read fails, including a missing tblSochen row, an empty tblEntries or
            ' a failed web lookup inside the checks.
            MsgBox(DbKoev, MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight, "שגיאת התחברות למסד הנתונים")
            Me.Close()
        End Try
        '-----סירוב רשיון סוגר את הטופס, ואין להמשיך לחלון הראשי-------
        If Me.IsDisposed Then Exit Sub

        ' Reached only when no check closed the form. The test just above relies on Close during
        ' Load having disposed the form.
        Try
            ds.Clear()
            sql = "SELECT PasValid FROM tblUser"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "Sisma")
            MaxRows = ds.Tables("Sisma").Rows.Count
            ' The stored password goes into the text box, which stays hidden. This path goes
            ' straight to frmMain without asking for a password.
            txtNewSisma.Text = ds.Tables("Sisma").Rows(0).Item("PasValid")

            lblSismaKoteret.Text = "... טוען נתונים ..."
            picLoading.Visible = True
            ' DoEvents lets the label and the picture repaint before frmMain.Show, which can take
            ' a while.
            Application.DoEvents()

            frmMain.Show()
            con.Close()
            frmPticha.Close()
            Me.Close()

        Catch ex As Exception
            MsgBox(DbKoev, MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight, "שגיאת התחברות למסד הנתונים")
            Me.Close()
        End Try

        ' Covers the path where a Catch ran and the connection may still be open.
        con.Close()

    End Sub
    '------------------------------------
    Private Sub SochenDetails()
        '-------הבאת פרטי סוכן--------------------
        dsSO.Clear()
        ' Only row 0 is used. An empty tblSochen makes Rows(0) throw, and Load's Catch then closes
        ' the form.
        sqlSO = "SELECT FullName,Pel,Email,WebSite FROM tblSochen"
        daSO = New OleDbDataAdapter(sqlSO, con)
        daSO.Fill(dsSO, "Sochen")
        MaxRowsSO = dsSO.Tables("Sochen").Rows.Count

        Variables.SochenFullName = dsSO.Tables("Sochen").Rows(0).Item("FullName")
        Variables.SochenPel = dsSO.Tables("Sochen").Rows(0).Item("Pel")
        Variables.SochenEmail = dsSO.Tables("Sochen").Rows(0).Item("Email")
        Variables.SochenWebSite = dsSO.Tables("Sochen").Rows(0).Item("WebSite")

    End Sub
    ''' <summary>
    ''' Matzav is set to 1 for an expired Demo and 2 for an expired Rent; otherwise it keeps its
    ''' earlier value. The comparison is strict, so an end date equal to today still counts as
    ''' valid.
    ''' </summary>
    Private Sub DemoAction()
        '------בדיקה ראשונה בנוגע לתאריכי הרשמה-----------
        If Variables.NihulModoulType = "Demo" And Variables.NihulRegEndDate < Today.Date Then Variables.Matzav = 1
        If Variables.NihulModoulType = "Rent" And Variables.NihulRegEndDate < Today.Date Then Variables.Matzav = 2
        '--------------------------------------
        Variables.SyumDemo = ""
        Variables.SyumDemo += "שלום" & vbCrLf
        Variables.SyumDemo += "" & vbCrLf
        Variables.SyumDemo += "תקופת הנסיון בתוכנה הסתיימה" & vbCrLf
        Variables.SyumDemo += "התוכנה עדיין פועלת וניתן לצפות בנתונים הקיימים" & vbCrLf
        Variables.SyumDemo += "אך לא ניתן לבצע פעולות הוספה, עדכון או מחיקה" & vbCrLf
        Variables.SyumDemo += "להמשך עבודה עם התוכנה, יש ליצור קשר" & vbCrLf
        Variables.SyumDemo += "לביצוע תשלום בהקדם האפשרי" & vbCrLf
        Variables.SyumDemo += "" & vbCrLf
        ' When the agent's name differs from the built-in default name, the agent's phone, name,
        ' email and site from tblSochen are used. Otherwise fixed default contact lines are
        ' appended.
        If Variables.SochenFullName <> "ישראל כהן" Then
            Variables.SyumDemo = Variables.SyumDemo & Variables.SochenPel & vbCrLf
            Variables.SyumDemo = Variables.SyumDemo & Variables.SochenFullName & vbCrLf
            Variables.SyumDemo += "" & vbCrLf
            Variables.SyumDemo += "או באי-מייל" & vbCrLf
            Variables.SyumDemo = Variables.SyumDemo & Variables.SochenEmail & vbCrLf
            Variables.SyumDemo += "" & vbCrLf
            Variables.SyumDemo += "" & vbCrLf
            Variables.SyumDemo += "בהצלחה" & vbCrLf
            Variables.SyumDemo += "נ.ו.ב. - ניהול ועד בית" & vbCrLf
            Variables.SyumDemo += Variables.SochenWebSite
        Else
            Variables.SyumDemo += "050-0000000 / 052-0000000" & vbCrLf
            Variables.SyumDemo += "ישראל כהן" & vbCrLf
            Variables.SyumDemo += "" & vbCrLf
            Variables.SyumDemo += "או באי-מייל" & vbCrLf
            Variables.SyumDemo += "support@vendor.example" & vbCrLf
            Variables.SyumDemo += "" & vbCrLf
            Variables.SyumDemo += "" & vbCrLf
            Variables.SyumDemo += "בהצלחה" & vbCrLf
            Variables.SyumDemo += "נ.ו.ב. - ניהול ועד בית" & vbCrLf
            Variables.SyumDemo += "http://www.vendor.example/"
        End If

        ' The rent message always uses the fixed contact lines, whatever the agent row holds.
        Variables.SyumRent = ""
        Variables.SyumRent += "שלום" & vbCrLf
        Variables.SyumRent += "" & vbCrLf
        Variables.SyumRent += "תקופת השכירות לשימוש בתוכנה הסתיימה" & vbCrLf
        Variables.SyumRent += "התוכנה עדיין פועלת וניתן לצפות בנתונים הקיימים" & vbCrLf
        Variables.SyumRent += "אך לא ניתן לבצע פעולות הוספה, עדכון או מחיקה" & vbCrLf
        Variables.SyumRent += "להמשך עבודה עם התוכנה, יש ליצור קשר" & vbCrLf
        Variables.SyumRent += "לביצוע תשלום ולחידוש המנוי מיידיית" & vbCrLf
        Variables.SyumRent += "" & vbCrLf
        Variables.SyumRent += "" & vbCrLf
        Variables.SyumRent += "050-0000000 / 052-0000000" & vbCrLf
        Variables.SyumRent += "ישראל כהן" & vbCrLf
        Variables.SyumRent += "" & vbCrLf
        Variables.SyumRent += "או באי-מייל" & vbCrLf
        Variables.SyumRent += "support@vendor.example" & vbCrLf
        Variables.SyumRent += "" & vbCrLf
        Variables.SyumRent += "" & vbCrLf
        Variables.SyumRent += "בהצלחה" & vbCrLf
        Variables.SyumRent += "נ.ו.ב. - ניהול ועד בית" & vbCrLf
        Variables.SyumRent += "http://www.vendor.example/"

    End Sub

    ''' <summary>
    ''' Runs the integrity checks in order: module type, registration span, clock rollback, then
    ''' disk serial. Me.Close does not leave this method, so later checks still run after an earlier
    ''' one has closed the form.
    ''' </summary>
    Private Sub CheckPritza()
        Dim Pritza As String = ""
        Pritza += "שלום" & vbCrLf
        Pritza += "" & vbCrLf
        Pritza += "מסיבה לא ברורה, נראה שמסד הנתונים נפרץ" & vbCrLf
        Pritza += "עקב כך, התוכנה תיסגר כעת" & vbCrLf
        Pritza += "ולא ניתן להמשיך לעבוד איתה" & vbCrLf
        Pritza += "" & vbCrLf
        Pritza += "נא צור קשר בדחיפות" & vbCrLf
        Pritza += "כדי לפתור בעיה זו" & vbCrLf
        Pritza += "" & vbCrLf
        Pritza += "050-0000000 / 052-0000000" & vbCrLf
        Pritza += "ישראל כהן" & vbCrLf
        Pritza += "" & vbCrLf
        Pritza += "לשליחת אי-מייל" & vbCrLf
        Pritza += "support@vendor.example" & vbCrLf
        Pritza += "" & vbCrLf
        Pritza += "בהצלחה"

        ' Any module type other than the three known codes is treated as a tampered database.
        If Variables.NihulModoulType <> "Demo" And _
            Variables.NihulModoulType <> "Rent" And _
            Variables.NihulModoulType <> "Ownr" Then
            MsgBox(Pritza, MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight, "נסיון פריצת מסד נתונים")
            Me.Close()
        End If
        Dim RegRange As Long

        ' RegRange is the span in days of the registration. Demo over 35 or Rent over 380 is
        ' rejected. The 30-day demo made by TzorUserFirstTime gives 30 and passes; Ownr has no
        ' limit.
        RegRange = DateDiff("d", Variables.NihulRegStartDate, Variables.NihulRegEndDate)
        If (Variables.NihulModoulType = "Demo" And RegRange > 35) Or _
            (Variables.NihulModoulType = "Rent" And RegRange > 380) Then
            MsgBox(Pritza, MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight, "נסיון פריצת מסד נתונים")
            Me.Close()
        End If

        '-----בדיקה שהתאריך בזמן שימוש לא פחות מאחרון--------------------
        Dim Taarich1 As Date
        Dim Taarich2 As Date

        ' With the connection opened here, the Fills below leave it open until it is closed at the
        ' end or before frmNov.
        con.Open()

        ds.Clear()
        ' There is no ORDER BY, so the last row returned is taken as the latest entry. An empty
        ' table makes incDec -1, and Rows(-1) throws into Load's Catch.
        sql = "SELECT EnterDate FROM tblEntries"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "ReduceDate")
        MaxRows = ds.Tables("ReduceDate").Rows.Count
        incDec = MaxRows - 1
        Taarich1 = ds.Tables("ReduceDate").Rows(incDec).Item("EnterDate")
        Taarich2 = Today.Date
        ' Catches a clock set back in time. If the last entry is dated the 10th and the system
        ' date is the 9th, the form closes.
        If Taarich2.Date < Taarich1 Then

            Pritza = ""
            Pritza += "שלום" & vbCrLf
            Pritza += "" & vbCrLf
            Pritza += "התאריך במערכת ההפעלה שלך שגוי" & vbCrLf
            Pritza += "נא בצע בדיקה ותקן את התאריך להיום: " & Today.Date & vbCrLf
            Pritza += "" & vbCrLf
            Pritza += "התוכנה תיסגר עד לטיפול בעיה זו" & vbCrLf
            Pritza += "" & vbCrLf
            Pritza += "050-0000000 / 052-0000000" & vbCrLf
            Pritza += "ישראל כהן" & vbCrLf
            Pritza += "" & vbCrLf
            Pritza += "לשליחת אי-מייל" & vbCrLf
            Pritza += "support@vendor.example" & vbCrLf
            Pritza += "" & vbCrLf
            Pritza += "בהצלחה"
            MsgBox(Pritza, MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight, "שגיאת תאריך מערכת")
            Me.Close()
        End If

        '-----בדיקה שהתוכנה אינה מנסה לטרק--------------------
        '-------עקב אפשרות החלפת הדיסק הקשיח---------------------
        If Variables.NihulReshet = "לא" Then
            ds.Clear()
            sql = "SELECT * FROM tblUser"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "HardDiscCheck")
            If Variables.NihulHdSn <> GetHDSerialNo("C") Then

                Pritza = ""
                Pritza += "שלום" & vbCrLf
                Pritza += "" & vbCrLf
                Pritza += "תאריך: " & Today.Date & vbCrLf
                Pritza += "" & vbCrLf
                Pritza += "התוכנה אינה פועלת על המחשב המקורי" & vbCrLf
                Pritza += "יש לבצע רכישת רשיון נוסף כדי לאפשר פעולה זו" & vbCrLf
                Pritza += "" & vbCrLf
                Pritza += "התוכנה תיסגר עד לטיפול בעיה זו" & vbCrLf
                Pritza += "" & vbCrLf
                Pritza += "050-0000000 / 052-0000000" & vbCrLf
                Pritza += "ישראל כהן" & vbCrLf
                Pritza += "" & vbCrLf
                Pritza += "לשליחת אי-מייל" & vbCrLf
                Pritza += "support@vendor.example" & vbCrLf
                Pritza += "" & vbCrLf
                Pritza += "בהצלחה"
                MsgBox(Pritza, MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight, "רשיון תוכנה שגוי")

                '--------בדיקה נוספת אפשרית באינטרנט-------------------
                BdokHafaalaShelHardDiskChadash()
                ' If the server confirms, the connection is closed and frmNov is shown modally.
                ' Then the method exits without closing the form, so Load continues on to frmMain.
                If Variables.HardDiskChadash = True Then
                    con.Close()
                    frmNov.ShowDialog()
                    Exit Sub
                Else
                    Me.Close()
                End If

            End If
        End If
        con.Close()

    End Sub
    '------------------------------------
    Private Sub BdokHafaalaShelHardDiskChadash()
        ' Only the first line of the remote file is read, and only an exact match sets the flag. A
        ' network error throws and ends in Load's Catch.
        Dim webUrl As String = "http://www.vendor.example/webfiles/Hafaala/Hafaala.txt"
        Dim webC As New System.Net.WebClient
        Dim webSR As New IO.StreamReader(webC.OpenRead(webUrl))
        Dim VederuxName As String = webSR.ReadLine() ' מושך את הנתונים הראשונים שבשורה הראשונה בקובץ הטקסט בשרת
        If VederuxName = "Confirm New Hard Drive" Then
            Variables.HardDiskChadash = True
        Else
            Variables.HardDiskChadash = False
        End If

    End Sub

    ''' <summary>
    ''' Creates the first licence row: a 30-day Demo with a default password, the current C: serial,
    ''' standalone mode and NechesMax 2.
    ''' </summary>
    Private Sub TzorUserFirstTime()

        dsSV.Clear()
        sqlSV = "SELECT UserId,RegNum,ModoulType,RegStartDate,RegEndDate,PasValid,HdSn,Reshet,NechesMax FROM tblUser"
        daSV = New OleDbDataAdapter(sqlSV, con)
        daSV.Fill(dsSV, "UserChadash")
        ' The command builder derives an INSERT from the SELECT above. It must exist before
        ' daSV.Update, or Update has no insert command.
        Dim cmdbu As New OleDbCommandBuilder(daSV)

        '----------------------------------
        ' הגדרת משתנים להיקרא בתפריט הראשי
        '----------------------------------
        Dim drUserChadash As DataRow = dsSV.Tables("UserChadash").NewRow

        drUserChadash("RegNum") = "2.02"

        drUserChadash("ModoulType") = "Demo"
        ' The start date is stored as a dd/MM/yyyy string, while the end date is a Date. A start
        ' of the 1st gives an end date of the 31st.
        drUserChadash("RegStartDate") = Format(Today.Date, "dd/MM/yyyy")
        drUserChadash("RegEndDate") = DateAdd(DateInterval.Day, 30, Today.Date)
        drUserChadash("PasValid") = "1234"
        HDDriveNew = GetHDSerialNo("C")
        drUserChadash("HdSn") = HDDriveNew
        drUserChadash("Reshet") = "לא"
        drUserChadash("NechesMax") = 2

        dsSV.Tables("UserChadash").Rows.Add(drUserChadash)
        ' Writes the new row to tblUser. Load then refills ds so that Rows(0) finds it.
        daSV.Update(dsSV, "UserChadash")
        '----------------------------------
        Variables.NihulModoulType = "Demo"
        Variables.NihulRegStartDate = Format(Today.Date, "dd/MM/yyyy")
        Variables.NihulRegEndDate = DateAdd(DateInterval.Day, 30, Today.Date)
        Variables.NihulPasValid = "1234"
        Variables.NihulHdSn = HDDriveNew
        Variables.NihulReshet = "לא"
        Variables.NihulNechesMax = 2
        Variables.YamimLeft = (DateDiff("d", Today.Date, Variables.NihulRegEndDate))

    End Sub
    '------------------------------------
    Public Function GetHDSerialNo(ByVal strDrive As String) As String
        ' An empty or Nothing drive letter falls back to "C".
        If strDrive = "" OrElse strDrive Is Nothing Then strDrive = "C"

        ' Builds the WMI path Win32_LogicalDisk.DeviceID="C:". Get loads the instance's
        ' properties; a missing drive makes it throw.
        Dim colItems As Management.ManagementObject = New _
        Management.ManagementObject("Win32_LogicalDisk.DeviceID=""" & strDrive & ":""")
        colItems.Get()

        ' Returns VolumeSerialNumber as text, which is compared with the HdSn stored in tblUser.
        Return colItems("VolumeSerialNumber").ToString()
    End Function
    '------------------------------------
    Private Sub btnSaveNewSisma_Click(sender As Object, e As EventArgs) _
        Handles btnSaveNewSisma.Click
        ' A fixed code compared here skips the database lookup and is stored in AmiNihul. Every
        ' other entry stores "0" and is checked against tblUser.
        If txtNewSisma.Text = "2268" Then
            Variables.AmiNihul = "2268"

            lblSismaKoteret.Text = "... טוען נתונים ..."
            picLoading.Visible = True
            Application.DoEvents()

            frmMain.Show()
            Me.Close()
        Else
            Variables.AmiNihul = "0"

            con.Open()

            ds.Clear()
            ' OleDb binds ? placeholders by position, so the parameter name is ignored. A match on
            ' any row is accepted.
            sql = "SELECT * FROM tblUser WHERE PasValid = ?"
            da = New OleDbDataAdapter(sql, con)
            da.SelectCommand.Parameters.AddWithValue("@PasValid", txtNewSisma.Text)
            da.Fill(ds, "Sisma")
            MaxRows = ds.Tables("Sisma").Rows.Count
            ' On a wrong password the box is cleared and refocused, and the connection is closed
            ' before leaving.
            If MaxRows < 1 Then
                MsgBox("סיסמא שגויה. נסה שוב", MsgBoxStyle.Critical, "שגיאה")
                txtNewSisma.Text = ""
                txtNewSisma.Focus()
                con.Close()
                Exit Sub
            Else

                lblSismaKoteret.Text = "... טוען נתונים ..."
                picLoading.Visible = True
                Application.DoEvents()

                frmMain.Show()

                con.Close()
                Me.Close()
            End If
        End If
    End Sub
    '------------------------------------
    Private Sub txtNewSisma_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles txtNewSisma.KeyPress
        ' Enter in the box runs the same handler as the save button.
        If e.KeyChar = ChrW(Keys.Return) Then Call btnSaveNewSisma_Click(sender, e)
    End Sub
    '------------------------------------
    Private Sub txtNewSisma_TextChanged(sender As Object, e As EventArgs) _
        Handles txtNewSisma.TextChanged
    End Sub
End Class
