' Builds a deposit summary for the property in NechesIdChoose over a chosen date range, and lets
' the user edit that property's bank account details and print the summary. Each Show run empties
' tblBankSikum and copies the matching receipts from tblTakbulim into it one row at a time. It
' then rewrites debit, credit and running balance on every row, and queries the rows whose Nifra
' is false to fill the cheque, cash and total labels and the grid. Print copies the grid rows into
' a DataTable and passes it, with the labels as parameters, to the report viewer on frmReview. All
' queries share the connection con and reuse ds, da and sql, so each step clears ds before it
' fills it again.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Public Class frmHafkadot
    ''' <summary>
    ''' Connection shared by every routine here; each one opens it only if it is closed, and
    ''' btnShow_Click and the bank-details routines close it when they finish.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Scratch dataset reused in turn by NakeTavlatSikum, HachnesNetunimLaTavla, KraTakbulim and
    ''' HatzgTotzaot; every call to Clear empties whatever an earlier step left in it, including the
    ''' table bound to the grid.
    ''' </summary>
    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql As String

    ''' <summary>
    ''' Loop index of HaatekTakbulimLeSikum, which runs it from 0 to MaxRows - 1.
    ''' </summary>
    Dim incDec As Integer
    ''' <summary>
    ''' Row count set by KraTakbulim just before it calls HaatekTakbulimLeSikum, which uses it as
    ''' its loop bound; HachnesNetunimLaTavla overwrites it with its own count.
    ''' </summary>
    Dim MaxRows As Integer

    ''' <summary>
    ''' Dataset and adapter for the single tblVcheshbon row of the property, used when loading and
    ''' when saving the bank details.
    ''' </summary>
    Dim dsBD As New DataSet
    Dim daBD As New OleDbDataAdapter
    Dim sqlBD As String

    Dim incDecBD As Integer
    Dim MaxRowsBD As Integer

    ''' <summary>
    ''' Dataset and adapter HaatekTakbulimLeSikum uses to insert rows into tblBankSikum, kept apart
    ''' from ds so that the receipt list in ds survives the loop.
    ''' </summary>
    Dim dsSK As New DataSet
    Dim daSK As New OleDbDataAdapter
    Dim sqlSK As String

    Dim incDecSK As Integer
    Dim MaxRowsSK As Integer

    Dim Mone As Long
    Dim MoneIn As Long
    ''' <summary>
    ''' Upper bound of the balance loop, MaxRows - 1; with no rows it is -1 and the loop body does
    ''' not run.
    ''' </summary>
    Dim RecCountBigger As Long

    Private Sub frmHafkadot_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is DbProvider followed directly by DbSource.
        con.ConnectionString = DbProvider & DbSource

        ' Order matters: the date pickers must hold the current year before btnShow_Click reads
        ' them, and the bank text boxes are filled before the first summary is shown.
        Hagdarot()
        LoadCheshbonBankDetails()
        btnShow_Click(sender, e)
    End Sub

    Private Sub Hagdarot()
        'הגדרות תבנית פירמוט לתאריכים בטופס זה
        txtFrom.Format = DateTimePickerFormat.Custom
        txtFrom.CustomFormat = "dd/MM/yyyy"

        txtTo.Format = DateTimePickerFormat.Custom
        txtTo.CustomFormat = "dd/MM/yyyy"

        'אתחול הפקדות לשנה הנוכחית
        txtFrom.Value = "01/01/" & DatePart(DateInterval.Year, Today.Date)
        ' The strings are converted to Date by the current culture, so the day-first text relies
        ' on that culture reading it as day/month/year.
        txtTo.Value = "31/12/" & DatePart(DateInterval.Year, Today.Date)
    End Sub

    ''' <summary>
    ''' Reads the property's bank, branch and account numbers into the text boxes. Rows(0) assumes
    ''' tblVcheshbon holds at least one row for NechesIdChoose, and with none it throws.
    ''' </summary>
    Private Sub LoadCheshbonBankDetails()
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        dsBD.Clear()
        sqlBD = "SELECT NechesId,BankNum,SnifNum,CheshbonNum FROM tblVcheshbon WHERE NechesId = ?"
        daBD = New OleDbDataAdapter(sqlBD, con)
        ' OleDb binds the ? placeholders by position, so the parameter name here is ignored.
        daBD.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        daBD.Fill(dsBD, "BankDetails")

        txtBankNum.Text = dsBD.Tables("BankDetails").Rows(0)("BankNum")
        txtSnifNum.Text = dsBD.Tables("BankDetails").Rows(0)("SnifNum")
        txtCheshbonNum.Text = dsBD.Tables("BankDetails").Rows(0)("CheshbonNum")

        con.Close()
    End Sub

    ''' <summary>
    ''' Closes the form without writing anything; changes to the bank text boxes are saved only by
    ''' btnCheshbonBankDetailsUpdate_Click.
    ''' </summary>
    Private Sub btnBitul_Click(sender As Object, e As EventArgs) Handles btnBitul.Click
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()
    End Sub

    Private Sub btnBitul_MouseLeave(sender As Object, e As EventArgs) Handles btnBitul.MouseLeave
        ' The hover effect swaps in the background images of two buttons on frmNeches; light blue
        ' is the normal state and light green is the hover state. The other buttons use the same
        ' pair.
        btnBitul.BackgroundImage = My.Forms.frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub

    Private Sub btnBitul_MouseMove(sender As Object, e As MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = My.Forms.frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub

    Private Sub btnVideo_Click(sender As Object, e As EventArgs) Handles btnVideo.Click
        frmVideo.ShowDialog()
    End Sub

    Private Sub btnVideo_MouseLeave(sender As Object, e As EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = My.Forms.frmNeches.btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub

    Private Sub btnVideo_MouseMove(sender As Object, e As MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = My.Forms.frmNeches.btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Builds the report data from the grid as it stands, so it prints exactly the rows and amounts
    ''' the last Show produced.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor

        Dim PerutPeolaNum As String
        Dim BankNum As String
        Dim BankSnifNum As String
        Dim CheshbonNum As String
        Dim Nifra As Boolean
        Dim Zicuy As Double
        Dim Shver As Double
        Dim Yitra As Double
        Dim CheckNum As String
        Dim OfenTashlum As String

        Dim PeulaDate As String
        Dim Pirut As String
        Dim SugPeula As String

        ' Column names, including the spelling Balanace, match the grid column names read below.
        ' The columns are untyped, so every value is stored as text.
        Dim DtReport As New DataTable
        With DtReport
            .Columns.Add("Pdate")
            .Columns.Add("Meet")
            .Columns.Add("SugPeula")
            .Columns.Add("Perut")
            .Columns.Add("OfenTashlum")
            .Columns.Add("CheckNum")
            .Columns.Add("BankNum")
            .Columns.Add("SnifNum")
            .Columns.Add("CheshbonNum")
            .Columns.Add("Nifra")
            .Columns.Add("Debit")
            .Columns.Add("Credit")
            .Columns.Add("Balanace")
        End With

        For Each row As DataGridViewRow In dtgBankSikum.Rows
            PeulaDate = row.Cells("Pdate").Value
            Pirut = row.Cells("Meet").Value
            SugPeula = row.Cells("SugPeula").Value
            PerutPeolaNum = row.Cells("Perut").Value
            OfenTashlum = row.Cells("OfenTashlum").Value
            CheckNum = row.Cells("CheckNum").Value
            BankNum = row.Cells("BankNum").Value
            BankSnifNum = row.Cells("SnifNum").Value
            CheshbonNum = row.Cells("CheshbonNum").Value
            ' Nifra is read into a Boolean and the three amounts into Doubles, so they can be
            ' formatted with thousands separators below, e.g. 1234.5 becomes "1,234.50".
            Nifra = row.Cells("Nifra").Value
            Zicuy = row.Cells("Debit").Value
            Shver = row.Cells("Credit").Value
            Yitra = row.Cells("Balanace").Value

            DtReport.Rows.Add(PeulaDate, Pirut, SugPeula, PerutPeolaNum, OfenTashlum, CheckNum, BankNum, BankSnifNum, CheshbonNum, Nifra, Format(Zicuy, "#,##0.00"), Format(Shver, "#,##0.00"), Format(Yitra, "#,##0.00"))
        Next

        'נתוני הועד
        frmReview.rpvHafkadot.LocalReport.DataSources.Item(0).Value = DtReport

        ' A bound of 11 gives twelve slots, indices 0 to 11, which are all filled below; the
        ' totals come from the label text set by HatzgTotzaot.
        Dim parReviewArr(11) As ReportParameter
        parReviewArr(0) = New ReportParameter("Address", frmMain.lblAddress.Text, True)
        parReviewArr(1) = New ReportParameter("City", frmMain.lblCity.Text, True)
        parReviewArr(2) = New ReportParameter("PrintDate", Today.Date.ToString("dd/MM/yyyy"), True)
        parReviewArr(3) = New ReportParameter("Title", lblPeula.Text, True)

        parReviewArr(4) = New ReportParameter("BankNum", txtBankNum.Text, True)
        parReviewArr(5) = New ReportParameter("SnifNum", txtSnifNum.Text, True)
        parReviewArr(6) = New ReportParameter("CheshbonNum", txtCheshbonNum.Text, True)
        parReviewArr(7) = New ReportParameter("KamutChecks", lblKamutChecks.Text, True)
        parReviewArr(8) = New ReportParameter("SachChecks", lblSachChecks.Text, True)
        parReviewArr(9) = New ReportParameter("SachMezuman", lblSachMezuman.Text, True)
        parReviewArr(10) = New ReportParameter("SachHakol", lblSachHakol.Text, True)
        ' The "File:\" prefix makes the logo an external image path, and the viewer loads it only
        ' because EnableExternalImages is set to True before SetParameters.
        parReviewArr(11) = New ReportParameter("Logo", "File:\" & LogoImage, True)

        frmReview.rpvHafkadot.LocalReport.EnableExternalImages = True
        frmReview.rpvHafkadot.LocalReport.SetParameters(parReviewArr)
        ' ReviewIndicator is set before ShowDialog so that it is already in place while frmReview
        ' is open.
        ReviewIndicator = 8
        frmReview.ShowDialog()
        ' Disposing the default instance makes the next access to frmReview create a new form, so
        ' the following print starts from a fresh viewer.
        frmReview.Dispose()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnPrint_MouseLeave(sender As Object, e As EventArgs) Handles btnPrint.MouseLeave
        btnPrint.BackgroundImage = My.Forms.frmNeches.btnLightBlueRound.BackgroundImage
        btnPrint.Cursor = Cursors.Default
    End Sub

    Private Sub btnPrint_MouseMove(sender As Object, e As MouseEventArgs) Handles btnPrint.MouseMove
        btnPrint.BackgroundImage = My.Forms.frmNeches.btnLightGreenRound.BackgroundImage
        btnPrint.Cursor = Cursors.Hand
    End Sub

    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        ' These strings are used only in the heading label; the queries use the picker values as
        ' Date.
        Dim KetzooyDate As String = txtFrom.Value.ToString("dd/MM/yyyy")
        Dim GamarDate As String = txtTo.Value.ToString("dd/MM/yyyy")

        Me.Cursor = Cursors.WaitCursor

        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        ' The three steps must run in this order: the table is emptied, the receipts in range are
        ' inserted, and then balances are computed and the results shown.
        NakeTavlatSikum()
        KraTakbulim()
        Hatzeg()

        lblPeula.Text = "הפקדות (לפי תאריכי פרעון) מתאריך: " & KetzooyDate & " עד " & GamarDate

        con.Close()
        ' Print is enabled only after a Show, because btnPrint_Click reads the grid that Show
        ' fills.
        btnPrint.Enabled = True

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub NakeTavlatSikum()
        'ניקוי טבלת סיכום בכל חיפוש מחדש
        ds.Clear()
        ' Fill runs the DELETE as its select command, which removes every row of tblBankSikum and
        ' returns no rows.
        sql = "DELETE FROM tblBankSikum"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "NikayonBankSikum")
    End Sub

    Private Sub Hatzeg()
        HachnesNetunimLaTavla()
        HatzgTotzaot()
    End Sub

    ''' <summary>
    ''' Runs three queries over tblBankSikum, each limited to rows whose Nifra is false and whose
    ''' Pdate lies between the two picker dates, and fills the totals labels and the grid.
    ''' </summary>
    Private Sub HatzgTotzaot()
        Dim KamutChecks As Long
        Dim SachChecks As Double
        Dim SachMezuman As Double
        Dim SachHakol As Double
        ' The .Date property drops the time of day, so the range runs from midnight of the first
        ' date to midnight of the last one.
        Dim KetzooyDate As Date = txtFrom.Value.Date
        Dim GamarDate As Date = txtTo.Value.Date

        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        ' *** פרטי מחאות ***
        ds.Clear()
        sql = "SELECT Mezahee,Pdate,Meet,SugPeula,Perut,OfenTashlum,CheckNum,BankNum,SnifNum,CheshbonNum,Nifra,Debit,Credit,Balanace FROM tblBankSikum WHERE ((OfenTashlum = 'המחאה')) AND (Nifra = false) AND (Pdate Between ? And ?) ORDER BY Pdate"
        da = New OleDbDataAdapter(sql, con)
        ' The parameters are added in the same order as the two ? marks, which is what OleDb binds
        ' by.
        da.SelectCommand.Parameters.Add("@KetzooyDate", OleDbType.Date).Value = KetzooyDate
        da.SelectCommand.Parameters.Add("@GamarDate", OleDbType.Date).Value = GamarDate
        da.Fill(ds, "Checks")
        KamutChecks = ds.Tables("Checks").Rows.Count
        ' With no matching rows, Compute returns DBNull, ToString gives an empty string, and Val
        ' of that is 0, so the total shows 0.00 rather than failing.
        SachChecks = Val(ds.Tables("Checks").Compute("SUM(Credit)", "").ToString) 'הכנסת סך כל ההמחאות לסכום
        lblKamutChecks.Text = KamutChecks
        ' Format "##,0.00" shows 1500 as "1,500.00".
        lblSachChecks.Text = Format(SachChecks, "##,0.00")

        ' *** פרטי מזומנים ***
        ds.Clear()
        sql = "SELECT Mezahee,Pdate,Meet,SugPeula,Perut,OfenTashlum,CheckNum,BankNum,SnifNum,CheshbonNum,Nifra,Debit,Credit,Balanace FROM tblBankSikum WHERE ((OfenTashlum = 'מזומן')) AND (Nifra = false) AND (Pdate Between ? And ?) ORDER BY Pdate"
        da = New OleDbDataAdapter(sql, con)
        da.SelectCommand.Parameters.Add("@KetzooyDate", OleDbType.Date).Value = KetzooyDate
        da.SelectCommand.Parameters.Add("@GamarDate", OleDbType.Date).Value = GamarDate
        da.Fill(ds, "Mezuman")
        SachMezuman = Val(ds.Tables("Mezuman").Compute("SUM(Credit)", "").ToString) 'הכנסת סך כל המזומנים לסכום
        lblSachMezuman.Text = Format(SachMezuman, "##,0.00")

        ' *** סכום כולל ***
        SachHakol = SachChecks + SachMezuman
        ' Worked example: cheques 1,500.00 plus cash 250.00 give 1,750.00.
        lblSachHakol.Text = Format(SachHakol, "##,0.00")

        ' *** פירוט כולל ***
        ds.Clear()
        ' The grid query covers the cheque and cash rows of the two queries above combined, so the
        ' amounts in the grid add up to SachHakol.
        sql = "SELECT Mezahee,Pdate,Meet,SugPeula,Perut,OfenTashlum,CheckNum,BankNum,SnifNum,CheshbonNum,Nifra,Debit,Credit,Balanace FROM tblBankSikum WHERE ((OfenTashlum = 'המחאה') OR (OfenTashlum = 'מזומן')) AND (Nifra = false) AND (Pdate Between ? And ?) ORDER BY Pdate"
        da = New OleDbDataAdapter(sql, con)
        da.SelectCommand.Parameters.Add("@KetzooyDate", OleDbType.Date).Value = KetzooyDate
        da.SelectCommand.Parameters.Add("@GamarDate", OleDbType.Date).Value = GamarDate
        da.Fill(ds, "SikumKolel")
        With dtgBankSikum
            .DataSource = ds.Tables("SikumKolel")
            .Columns(0).HeaderText = "מזהה פעולה"   'Mezahee
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "תאריך"        'Pdate
            .Columns(1).Visible = True
            .Columns(2).HeaderText = "מאת"          'Meet
            .Columns(2).ReadOnly = True
            .Columns(3).HeaderText = "סוג פעולה"    'SugPeula
            .Columns(3).ReadOnly = True
            .Columns(4).HeaderText = "פירוט"        'Perut
            .Columns(4).ReadOnly = True
            .Columns(5).HeaderText = "א.תשלום"      'OfenTashlum
            .Columns(5).ReadOnly = True
            .Columns(6).HeaderText = "מס.צק"        'CheckNum
            .Columns(6).ReadOnly = True
            .Columns(7).HeaderText = "בנק"          'BankNum
            .Columns(7).ReadOnly = True
            .Columns(8).HeaderText = "סניף"         'SnifNum
            .Columns(8).ReadOnly = True
            .Columns(9).HeaderText = "חשבון"        'CheshbonNum
            .Columns(9).ReadOnly = True
            .Columns(10).HeaderText = "נפרע"        'Nifra
            ' Nifra, Debit and Balanace are hidden, but btnPrint_Click still reads them by name
            ' from the cells.
            .Columns(10).Visible = False
            .Columns(11).HeaderText = "חובה"        'Debit
            .Columns(11).Visible = False
            .Columns(12).HeaderText = "סכום"        'Credit
            .Columns(12).DefaultCellStyle.Format = "##,0.00"
            .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(12).ReadOnly = True
            .Columns(13).HeaderText = "יתרה"        'Balanace
            .Columns(13).Visible = False
        End With
    End Sub

    ''' <summary>
    ''' Reads the whole of tblBankSikum in Pdate order and walks it row by row, writing debit,
    ''' credit and a running balance. A row whose SugNatun is "Hotzaa" keeps its Debit, gets a
    ''' Credit of 0 and subtracts from the previous balance. Any other row keeps its Credit, gets a
    ''' Debit of 0 and adds to it.
    ''' </summary>
    Private Sub HachnesNetunimLaTavla()
        Dim cb As New OleDbCommandBuilder
        Dim Zicuy As Double = 0
        Dim Shver As Double = 0
        Dim Yitra As Double = 0
        Dim SugNatun As String = ""

        ds.Clear()
        sql = "SELECT BankSikumId,SugNatun,Mezahee,Pdate,Meet,SugPeula,Perut,OfenTashlum,CheckNum,BankNum,SnifNum,CheshbonNum,Nifra,Debit,Credit,Balanace FROM tblBankSikum ORDER BY Pdate"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "SikumList")

        ' After NakeTavlatSikum and HaatekTakbulimLeSikum the table holds only rows inserted with
        ' SugNatun "Takbul", so in the Show flow only the non-"Hotzaa" branch runs.
        MaxRows = ds.Tables("SikumList").Rows.Count
        RecCountBigger = MaxRows - 1

        For Mone = 0 To RecCountBigger

            SugNatun = ds.Tables("SikumList").Rows(Mone)("SugNatun")
            Zicuy = ds.Tables("SikumList").Rows(Mone)("Debit")
            Shver = ds.Tables("SikumList").Rows(Mone)("Credit")
            Yitra = ds.Tables("SikumList").Rows(Mone)("Balanace")

            'קביעת ערכי הזיכוי והחובה
            If SugNatun = "Hotzaa" Then
                'הוצאות - הגבלת זכות וסכימת חובות

                If Mone = 0 Then
                    'שדה זכות
                    cb = New OleDbCommandBuilder(da)
                    ds.Tables("SikumList").Rows.Item(Mone).Item("Debit") = Zicuy
                    ds.Tables("SikumList").Rows.Item(Mone).Item("Credit") = "0"
                    ds.Tables("SikumList").Rows.Item(Mone).Item("Balanace") = Zicuy
                Else
                    'שדה זכות
                    cb = New OleDbCommandBuilder(da)
                    ds.Tables("SikumList").Rows.Item(Mone).Item("Debit") = Zicuy
                    ds.Tables("SikumList").Rows.Item(Mone).Item("Credit") = "0"
                    ' The previous row's Balanace is read from the in-memory table, where the
                    ' iteration before has just set it, so balances chain. Example: credits 100,
                    ' then 50, then 30 give balances 100, 150 and 180.
                    Yitra = ds.Tables("SikumList").Rows(Mone - 1)("Balanace")
                    ds.Tables("SikumList").Rows.Item(Mone).Item("Balanace") = Yitra - Zicuy
                End If
            Else
                If Mone = 0 Then
                    'שדה זכות
                    cb = New OleDbCommandBuilder(da)
                    ds.Tables("SikumList").Rows.Item(Mone).Item("Debit") = "0"
                    ds.Tables("SikumList").Rows.Item(Mone).Item("Credit") = Shver
                    ' The first row has no predecessor, so its balance is simply its own amount.
                    ds.Tables("SikumList").Rows.Item(Mone).Item("Balanace") = Shver
                Else
                    'שדה זכות
                    cb = New OleDbCommandBuilder(da)
                    ds.Tables("SikumList").Rows.Item(Mone).Item("Debit") = "0"
                    ds.Tables("SikumList").Rows.Item(Mone).Item("Credit") = Shver
                    Yitra = ds.Tables("SikumList").Rows(Mone - 1)("Balanace")
                    ds.Tables("SikumList").Rows.Item(Mone).Item("Balanace") = Yitra + Shver
                End If
            End If

            ' The command builder on da generates the UPDATE from the key BankSikumId, which is
            ' why that column is in the SELECT. Each call writes only the row changed since the
            ' last Update, so one row is written per iteration.
            da.Update(ds, "SikumList")
        Next Mone

    End Sub

    ''' <summary>
    ''' Loads the property's receipts whose Pdate falls in the picker range, joined to tblDayarim on
    ''' DayarId so that each receipt carries the tenant's Lname, and then copies them into
    ''' tblBankSikum.
    ''' </summary>
    Private Sub KraTakbulim()
        Dim KetzooyDate As Date = txtFrom.Value.Date
        Dim GamarDate As Date = txtTo.Value.Date

        ds.Clear()

        '=================================================================================
        ' * * * שליפת כל התקבולים המתאימים לתאריכים שנבחרו בטופס הפקדות * * *
        '=================================================================================
        sql = "SELECT tblTakbulim.TakbulId,tblDayarim.NechesId,tblDayarim.DayarId,Tdate,tblTakbulim.Pdate,tblDayarim.DiraNum,tblDayarim.Lname,tblTakbulim.SugTakbul,tblTakbulim.Perut,tblTakbulim.OfenTashlum,tblTakbulim.VaadMember,tblTakbulim.CheckNum,tblTakbulim.BankNum,tblTakbulim.SnifNum,tblTakbulim.CheshbonNum,tblTakbulim.KabalaNum,tblTakbulim.Schum,tblTakbulim.Nifra FROM tblTakbulim INNER JOIN tblDayarim ON tblDayarim.DayarId = tblTakbulim.DayarId WHERE (tblTakbulim.NechesId = ?) AND (tblTakbulim.Pdate Between ? And ?) ORDER BY Pdate"
        da = New OleDbDataAdapter(sql, con)
        ' The parameters are added in ? order: property first, then the start and end dates.
        da.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        da.SelectCommand.Parameters.Add("@KetzooyDate", OleDbType.Date).Value = KetzooyDate
        da.SelectCommand.Parameters.Add("@GamarDate", OleDbType.Date).Value = GamarDate
        da.Fill(ds, "TakbulimList")

        MaxRows = ds.Tables("TakbulimList").Rows.Count

        HaatekTakbulimLeSikum()

    End Sub

    ''' <summary>
    ''' Inserts one tblBankSikum row per receipt in ds.Tables("TakbulimList"), which KraTakbulim
    ''' must have filled and counted into MaxRows first.
    ''' </summary>
    Private Sub HaatekTakbulimLeSikum()
        Dim cb As OleDbCommandBuilder
        Dim rowSk As DataRow

        For incDec = 0 To MaxRows - 1

            dsSK.Clear()
            sqlSK = "SELECT * FROM tblBankSikum"

            daSK = New OleDbDataAdapter(sqlSK, con)
            ' The whole table is refilled on each iteration only to give the new row its schema
            ' and to give the command builder a select to derive the INSERT from.
            daSK.Fill(dsSK, "HosefTakbulimLeSikum")
            cb = New OleDbCommandBuilder(daSK)

            rowSk = dsSK.Tables("HosefTakbulimLeSikum").NewRow

            rowSk.Item("SugNatun") = "Takbul"
            ' Mezahee keeps the receipt's TakbulId and Meet keeps the tenant's Lname, and the
            ' receipt amount Schum becomes Credit.
            rowSk.Item("Mezahee") = ds.Tables("TakbulimList").Rows(incDec)("TakbulId")
            rowSk.Item("Pdate") = ds.Tables("TakbulimList").Rows(incDec)("Pdate")
            rowSk.Item("Meet") = ds.Tables("TakbulimList").Rows(incDec)("Lname")
            rowSk.Item("SugPeula") = ds.Tables("TakbulimList").Rows(incDec)("SugTakbul")
            rowSk.Item("Perut") = ds.Tables("TakbulimList").Rows(incDec)("Perut")
            rowSk.Item("OfenTashlum") = ds.Tables("TakbulimList").Rows(incDec)("OfenTashlum")
            rowSk.Item("CheckNum") = ds.Tables("TakbulimList").Rows(incDec)("CheckNum")
            rowSk.Item("BankNum") = ds.Tables("TakbulimList").Rows(incDec)("BankNum")
            rowSk.Item("SnifNum") = ds.Tables("TakbulimList").Rows(incDec)("SnifNum")
            rowSk.Item("CheshbonNum") = ds.Tables("TakbulimList").Rows(incDec)("CheshbonNum")
            rowSk.Item("Nifra") = ds.Tables("TakbulimList").Rows(incDec)("Nifra")
            rowSk.Item("Debit") = "0"
            rowSk.Item("Credit") = ds.Tables("TakbulimList").Rows(incDec)("Schum")
            ' Debit and Balanace start at 0; HachnesNetunimLaTavla fills in the real running
            ' balance afterwards.
            rowSk.Item("Balanace") = "0"

            dsSK.Tables("HosefTakbulimLeSikum").Rows.Add(rowSk)
            ' Update sends only the newly added row as an INSERT, so each iteration writes exactly
            ' one receipt.
            daSK.Update(dsSK, "HosefTakbulimLeSikum")

        Next incDec
    End Sub

    Private Sub btnShow_MouseLeave(sender As Object, e As EventArgs) Handles btnShow.MouseLeave
        btnShow.BackgroundImage = My.Forms.frmNeches.btnLightBlueRound.BackgroundImage
        btnShow.Cursor = Cursors.Default
    End Sub

    Private Sub btnShow_MouseMove(sender As Object, e As MouseEventArgs) Handles btnShow.MouseMove
        btnShow.BackgroundImage = My.Forms.frmNeches.btnLightGreenRound.BackgroundImage
        btnShow.Cursor = Cursors.Hand
    End Sub

    Private Sub btnCheshbonBankDetailsUpdate_Click(sender As Object, e As EventArgs) Handles btnCheshbonBankDetailsUpdate.Click
        ' Refuses to save if any of the three boxes is empty; all three are checked before the
        ' database is touched.
        If String.IsNullOrEmpty(txtBankNum.Text) = True Or String.IsNullOrEmpty(txtSnifNum.Text) = True Or String.IsNullOrEmpty(txtCheshbonNum.Text) = True Then
            MsgBox("לא ניתן לבצע פעולה זו מאחר ואחד מפרטי הבנק ריק", MsgBoxStyle.Critical Or MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.MsgBoxRtlReading, "שגיאה בפרטי חשבון")
        Else
            If con.State = ConnectionState.Closed Then
                con.Open()
            End If

            dsBD.Clear()
            ' VcheshbonId is selected so that the command builder has the key it needs to generate
            ' the UPDATE; as on load, the edit goes to Rows(0) and throws if the property has no
            ' row.
            sqlBD = "SELECT VcheshbonId,NechesId,BankNum,SnifNum,CheshbonNum FROM tblVcheshbon WHERE NechesId = ?"
            daBD = New OleDbDataAdapter(sqlBD, con)
            daBD.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
            daBD.Fill(dsBD, "BankDetailsUpdate")

            Dim cb As New OleDbCommandBuilder(daBD)
            dsBD.Tables("BankDetailsUpdate").Rows(0)("BankNum") = txtBankNum.Text
            dsBD.Tables("BankDetailsUpdate").Rows(0)("SnifNum") = txtSnifNum.Text
            dsBD.Tables("BankDetailsUpdate").Rows(0)("CheshbonNum") = txtCheshbonNum.Text
            ' Writes the edited text of the three boxes back to tblVcheshbon before the connection
            ' is closed and success is reported.
            daBD.Update(dsBD, "BankDetailsUpdate")

            con.Close()

            MsgBox("פרטי חשבון בנק הועד עודכנו בהצלחה", MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.MsgBoxRtlReading, "עדכון פרטי חשבון")
        End If
    End Sub

End Class
