Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
''' <summary>
''' Bank report. Each search rebuilds the shared tblBankSikum table, as frmHafkadot does, from this
''' property's receipts and its expenses paid from the bank (every method but cash), computes the
''' running balance from the account's opening balance in tblVcheshbon, and shows the chosen period
''' under an opening balance row.
''' </summary>
Public Class frmBank
    ''' <summary>
    ''' One connection serves every query in this form. btnShow_Click opens it once and its four
    ''' steps run on it without opening it again; LoadCheshbonBankDetails opens it only when closed,
    ''' and both close it at the end.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' ds and da are reused by each step, and every step clears ds before filling its own named
    ''' table. Clear empties every table in ds, including the SikumKolel table that dtgBankSikum is
    ''' bound to, so the grid is empty from NakeTavlatSikum until HatzgTotzaot binds it again.
    ''' </summary>
    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql As String

    ''' <summary>
    ''' MaxRows and Mone serve only as the row count and loop index of the balance pass in
    ''' HachnesNetunimLaTavla.
    ''' </summary>
    Dim MaxRows As Integer

    Dim dsBD As New DataSet
    Dim daBD As New OleDbDataAdapter
    Dim sqlBD As String

    Dim dsSK As New DataSet
    Dim daSK As New OleDbDataAdapter
    Dim sqlSK As String

    Dim Mone As Long

    ''' <summary>
    ''' ItratPticha and dtePtichaDate come from tblVcheshbon. ItratPtichaTkufa is the balance at the
    ''' start of the chosen period, computed by HachnesNetunimLaTavla and shown on the grid's first
    ''' row.
    ''' </summary>
    Dim ItratPticha As Double
    Dim ItratPtichaTkufa As Double
    Dim dtePtichaDate As Date

    ''' <summary>
    ''' The order matters. The connection string must be set before any query, and Hagdarot must set
    ''' the period before btnShow_Click reads it. LoadCheshbonBankDetails must run before the search
    ''' because the balance steps use ItratPticha and dtePtichaDate.
    ''' </summary>
    Private Sub frmBank_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        con.ConnectionString = DbProvider & DbSource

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

        'אתחול התקופה לשנה הנוכחית
        txtFrom.Value = DateSerial(Today.Year, 1, 1)
        txtTo.Value = DateSerial(Today.Year, 12, 31)
    End Sub

    ''' <summary>
    ''' Only the first row returned for NechesIdChoose is read, so the property must have a
    ''' tblVcheshbon row. With none, Rows(0) raises an error.
    ''' </summary>
    Private Sub LoadCheshbonBankDetails()
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        dsBD.Clear()
        sqlBD = "SELECT NechesId,ItratPticha,PtichaDate,BankNum,SnifNum,CheshbonNum FROM tblVcheshbon WHERE NechesId = ?"
        daBD = New OleDbDataAdapter(sqlBD, con)
        daBD.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        daBD.Fill(dsBD, "BankDetails")

        txtBankNum.Text = dsBD.Tables("BankDetails").Rows(0)("BankNum")
        txtSnifNum.Text = dsBD.Tables("BankDetails").Rows(0)("SnifNum")
        txtCheshbonNum.Text = dsBD.Tables("BankDetails").Rows(0)("CheshbonNum")
        ItratPticha = dsBD.Tables("BankDetails").Rows(0)("ItratPticha")
        ' The time part is dropped so KraTnuot compares whole days against the period start.
        dtePtichaDate = CDate(dsBD.Tables("BankDetails").Rows(0)("PtichaDate")).Date
        ' Shown with thousands separators and two decimals, so 1234.5 appears as 1,234.50.
        txtItratPticha.Text = Format(ItratPticha, "#,##0.00")
        txtPtichaDate.Text = dtePtichaDate.ToString("dd/MM/yyyy")

        con.Close()
    End Sub

    Private Sub btnBitul_Click(sender As Object, e As EventArgs) Handles btnBitul.Click
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()
    End Sub

    ''' <summary>
    ''' The hover look borrows the round button images from frmNeches. MouseMove shows the green
    ''' image and a hand cursor, and MouseLeave restores the blue one and the default cursor. The
    ''' other buttons repeat this pair.
    ''' </summary>
    Private Sub btnBitul_MouseLeave(sender As Object, e As EventArgs) Handles btnBitul.MouseLeave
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
    ''' The report gets a text copy of the grid, including the opening balance row at its top, so
    ''' what prints is what the last search put on screen.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor

        ' Columns added by name alone are String columns, so dates and amounts are formatted here
        ' and reach the report as text.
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
            ' Cells are read by column name, so hidden columns such as Nifra are copied too. A
            ' balance of 1350 becomes 1,350.00.
            DtReport.Rows.Add(Format(row.Cells("Pdate").Value, "dd/MM/yyyy"), row.Cells("Meet").Value, row.Cells("SugPeula").Value, row.Cells("Perut").Value, row.Cells("OfenTashlum").Value, row.Cells("CheckNum").Value, row.Cells("BankNum").Value, row.Cells("SnifNum").Value, row.Cells("CheshbonNum").Value, row.Cells("Nifra").Value, Format(row.Cells("Debit").Value, "#,##0.00"), Format(row.Cells("Credit").Value, "#,##0.00"), Format(row.Cells("Balanace").Value, "#,##0.00"))
        Next

        'נתוני הועד
        frmReview.rpvBank.LocalReport.DataSources.Item(0).Value = DtReport

        ' The array holds eight parameters, indexes 0 to 7, and each name has to match a parameter
        ' defined in the report. Title is the period text that btnShow_Click put in lblPeula.
        Dim parReviewArr(7) As ReportParameter
        parReviewArr(0) = New ReportParameter("Address", frmMain.lblAddress.Text, True)
        parReviewArr(1) = New ReportParameter("City", frmMain.lblCity.Text, True)
        parReviewArr(2) = New ReportParameter("PrintDate", Today.Date.ToString("dd/MM/yyyy"), True)
        parReviewArr(3) = New ReportParameter("Title", lblPeula.Text, True)

        parReviewArr(4) = New ReportParameter("BankNum", txtBankNum.Text, True)
        parReviewArr(5) = New ReportParameter("SnifNum", txtSnifNum.Text, True)
        parReviewArr(6) = New ReportParameter("CheshbonNum", txtCheshbonNum.Text, True)
        ' The logo is passed as a file path, which the report can load only because external
        ' images are enabled below before SetParameters.
        parReviewArr(7) = New ReportParameter("Logo", "File:\" & LogoImage, True)

        frmReview.rpvBank.LocalReport.EnableExternalImages = True
        frmReview.rpvBank.LocalReport.SetParameters(parReviewArr)
        ReviewIndicator = 7
        frmReview.ShowDialog()
        ' Disposing the default instance after the dialog closes makes the next print build a
        ' fresh frmReview.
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

    ''' <summary>
    ''' The four steps run in this order because each reads what the one before it wrote to
    ''' tblBankSikum. The table is cleared, filled with movements, given running balances, then read
    ''' back for the period.
    ''' </summary>
    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        Dim KetzooyDate As String = txtFrom.Value.ToString("dd/MM/yyyy")
        Dim GamarDate As String = txtTo.Value.ToString("dd/MM/yyyy")

        Me.Cursor = Cursors.WaitCursor

        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        NakeTavlatSikum()
        KraTnuot()
        HachnesNetunimLaTavla()
        HatzgTotzaot()

        lblPeula.Text = "דו""ח בנק מתאריך: " & KetzooyDate & " עד " & GamarDate

        con.Close()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Fill executes the DELETE as the adapter's select command. This empties tblBankSikum for
    ''' every property, so the table then holds only what this search inserts.
    ''' </summary>
    Private Sub NakeTavlatSikum()
        'ניקוי טבלת סיכום בכל חיפוש מחדש
        ds.Clear()
        sql = "DELETE FROM tblBankSikum"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "NikayonBankSikum")
    End Sub

    Private Sub KraTnuot()
        ' Picker values carry a time of day, so .Date keeps every comparison and query parameter
        ' at whole days.
        Dim KetzooyDate As Date = txtFrom.Value.Date
        Dim GamarDate As Date = txtTo.Value.Date
        Dim rowSk As DataRow
        Dim cb As OleDbCommandBuilder

        ' The movements are read from the opening balance date when it is earlier than the period,
        ' so the balance that opens the period carries them.
        If dtePtichaDate < KetzooyDate Then KetzooyDate = dtePtichaDate

        ' The whole table is loaded only to give the adapter its layout, and it is empty after
        ' NakeTavlatSikum. The command builder then supplies the INSERT that daSK.Update needs.
        dsSK.Clear()
        sqlSK = "SELECT * FROM tblBankSikum"
        daSK = New OleDbDataAdapter(sqlSK, con)
        daSK.Fill(dsSK, "HosefLeSikum")
        cb = New OleDbCommandBuilder(daSK)

        '*** הפקדות - כל התקבולים של הנכס ***
        ds.Clear()
        ' The inner join drops any receipt whose DayarId has no tblDayarim row. The three ?
        ' markers are bound by position, so the parameters must be added in the order NechesId,
        ' start, end. Between includes both end dates.
        sql = "SELECT tblTakbulim.TakbulId,tblTakbulim.Pdate,tblDayarim.Lname,tblTakbulim.SugTakbul,tblTakbulim.Perut,tblTakbulim.OfenTashlum,tblTakbulim.CheckNum,tblTakbulim.BankNum,tblTakbulim.SnifNum,tblTakbulim.CheshbonNum,tblTakbulim.Schum,tblTakbulim.Nifra FROM tblTakbulim INNER JOIN tblDayarim ON tblDayarim.DayarId = tblTakbulim.DayarId WHERE (tblTakbulim.NechesId = ?) AND (tblTakbulim.Pdate Between ? And ?) ORDER BY tblTakbulim.Pdate"
        da = New OleDbDataAdapter(sql, con)
        da.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        da.SelectCommand.Parameters.Add("@KetzooyDate", OleDbType.Date).Value = KetzooyDate
        da.SelectCommand.Parameters.Add("@GamarDate", OleDbType.Date).Value = GamarDate
        da.Fill(ds, "TakbulimList")

        For Each drTK As DataRow In ds.Tables("TakbulimList").Rows
            rowSk = dsSK.Tables("HosefLeSikum").NewRow
            ' SugNatun marks the row's source. The balance pass subtracts Debit only for Hotzaa
            ' rows and adds Credit for any other value.
            rowSk.Item("SugNatun") = "Takbul"
            rowSk.Item("Mezahee") = drTK("TakbulId")
            rowSk.Item("Pdate") = drTK("Pdate")
            rowSk.Item("Meet") = drTK("Lname")
            rowSk.Item("SugPeula") = drTK("SugTakbul")
            rowSk.Item("Perut") = drTK("Perut")
            rowSk.Item("OfenTashlum") = drTK("OfenTashlum")
            rowSk.Item("CheckNum") = drTK("CheckNum")
            rowSk.Item("BankNum") = drTK("BankNum")
            rowSk.Item("SnifNum") = drTK("SnifNum")
            rowSk.Item("CheshbonNum") = drTK("CheshbonNum")
            rowSk.Item("Nifra") = drTK("Nifra")
            ' Receipts only raise the balance, so Debit is zero. Balanace is a placeholder until
            ' HachnesNetunimLaTavla fills it.
            rowSk.Item("Debit") = "0"
            rowSk.Item("Credit") = drTK("Schum")
            rowSk.Item("Balanace") = "0"
            dsSK.Tables("HosefLeSikum").Rows.Add(rowSk)
        Next

        '*** הוצאות ששולמו מהבנק - כל אמצעי התשלום מלבד מזומן ***
        ds.Clear()
        sql = "SELECT HotzaaId,Pdate,Sapak,SugHotzaa,Perut,OfenTashlum,CheckNum,BankNum,SnifNum,CheshbonNum,Schum FROM tblHotzaot WHERE (NechesId = ?) AND (OfenTashlum <> 'מזומן') AND (Pdate Between ? And ?) ORDER BY Pdate"
        da = New OleDbDataAdapter(sql, con)
        da.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        da.SelectCommand.Parameters.Add("@KetzooyDate", OleDbType.Date).Value = KetzooyDate
        da.SelectCommand.Parameters.Add("@GamarDate", OleDbType.Date).Value = GamarDate
        da.Fill(ds, "HotzaotList")

        For Each drHO As DataRow In ds.Tables("HotzaotList").Rows
            rowSk = dsSK.Tables("HosefLeSikum").NewRow
            rowSk.Item("SugNatun") = "Hotzaa"
            rowSk.Item("Mezahee") = drHO("HotzaaId")
            rowSk.Item("Pdate") = drHO("Pdate")
            rowSk.Item("Meet") = drHO("Sapak")
            rowSk.Item("SugPeula") = drHO("SugHotzaa")
            rowSk.Item("Perut") = drHO("Perut")
            rowSk.Item("OfenTashlum") = drHO("OfenTashlum")
            rowSk.Item("CheckNum") = drHO("CheckNum")
            rowSk.Item("BankNum") = drHO("BankNum")
            rowSk.Item("SnifNum") = drHO("SnifNum")
            rowSk.Item("CheshbonNum") = drHO("CheshbonNum")
            ' The expense query has no Nifra field, so False is written. Credit is zero because
            ' expenses only lower the balance.
            rowSk.Item("Nifra") = False
            rowSk.Item("Debit") = drHO("Schum")
            rowSk.Item("Credit") = "0"
            rowSk.Item("Balanace") = "0"
            dsSK.Tables("HosefLeSikum").Rows.Add(rowSk)
        Next

        ' A single Update inserts every added row, receipts first and then expenses.
        daSK.Update(dsSK, "HosefLeSikum")
    End Sub

    Private Sub HachnesNetunimLaTavla()
        Dim cb As OleDbCommandBuilder
        ' Yitra starts at the account's opening balance, and each row that KraTnuot read adds to
        ' it or subtracts from it.
        Dim Yitra As Double = ItratPticha
        Dim KetzooyDate As Date = txtFrom.Value.Date

        ds.Clear()
        ' Rows are taken in Pdate order, and each balance builds on the one before it, starting
        ' from the opening balance. An opening balance of 1,000 with credits of 100 and 250 and a
        ' Hotzaa row with Debit 50 gives 1,100, 1,350 and 1,300.
        sql = "SELECT BankSikumId,SugNatun,Pdate,Debit,Credit,Balanace FROM tblBankSikum ORDER BY Pdate,BankSikumId"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "SikumList")
        ' The command builder supplies the UPDATE that da.Update uses to write the Balanace values
        ' back.
        cb = New OleDbCommandBuilder(da)

        MaxRows = ds.Tables("SikumList").Rows.Count
        ' With no rows before the period, the period opens at the account's opening balance. Take
        ' an opening balance of 1,000 dated before the period, a credit of 100 dated before the
        ' period start and a credit of 250 inside it. ItratPtichaTkufa ends as 1,100.
        ItratPtichaTkufa = ItratPticha

        ' With no rows, 0 To -1 runs no iterations, and both balances stay at ItratPticha.
        For Mone = 0 To MaxRows - 1
            If ds.Tables("SikumList").Rows(Mone)("SugNatun") = "Hotzaa" Then
                Yitra = Yitra - ds.Tables("SikumList").Rows(Mone)("Debit")
            Else
                Yitra = Yitra + ds.Tables("SikumList").Rows(Mone)("Credit")
            End If
            ds.Tables("SikumList").Rows(Mone)("Balanace") = Yitra

            'יתרת הפתיחה של התקופה כוללת את התנועות שלפניה
            If CDate(ds.Tables("SikumList").Rows(Mone)("Pdate")).Date < KetzooyDate Then
                ItratPtichaTkufa = Yitra
            End If
        Next Mone

        ' The balances must be saved because HatzgTotzaot reads them back from the table, not from
        ' ds.
        da.Update(ds, "SikumList")
    End Sub

    ''' <summary>
    ''' Only rows inside the period are shown. Their Balanace values already include the earlier
    ''' movements, so the running balance continues from the opening row.
    ''' </summary>
    Private Sub HatzgTotzaot()
        Dim KetzooyDate As Date = txtFrom.Value.Date
        Dim GamarDate As Date = txtTo.Value.Date
        Dim rowPticha As DataRow

        ds.Clear()
        sql = "SELECT Mezahee,Pdate,Meet,SugPeula,Perut,OfenTashlum,CheckNum,BankNum,SnifNum,CheshbonNum,Nifra,Debit,Credit,Balanace FROM tblBankSikum WHERE (Pdate Between ? And ?) ORDER BY Pdate,BankSikumId"
        da = New OleDbDataAdapter(sql, con)
        da.SelectCommand.Parameters.Add("@KetzooyDate", OleDbType.Date).Value = KetzooyDate
        da.SelectCommand.Parameters.Add("@GamarDate", OleDbType.Date).Value = GamarDate
        da.Fill(ds, "SikumKolel")

        'שורת יתרת פתיחה בראש הדו"ח
        rowPticha = ds.Tables("SikumKolel").NewRow
        ' The opening row is dated at the period start and leaves Mezahee and the text fields
        ' empty. InsertAt 0 keeps it above the rows ordered by Pdate.
        rowPticha.Item("Pdate") = KetzooyDate
        rowPticha.Item("Meet") = "יתרת פתיחה"
        rowPticha.Item("Nifra") = False
        rowPticha.Item("Debit") = 0
        rowPticha.Item("Credit") = 0
        rowPticha.Item("Balanace") = ItratPtichaTkufa
        ds.Tables("SikumKolel").Rows.InsertAt(rowPticha, 0)

        ' The columns below are set by position, so they must stay in the order of the SELECT list.
        With dtgBankSikum
            ' Binding generates the grid's columns from SikumKolel, and btnPrint_Click reads them
            ' by these field names. Renaming a field in the SELECT therefore breaks printing.
            .DataSource = ds.Tables("SikumKolel")
            .Columns(0).HeaderText = "מזהה פעולה"   'Mezahee
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "תאריך"        'Pdate
            .Columns(1).DefaultCellStyle.Format = "dd/MM/yyyy"
            .Columns(1).ReadOnly = True
            .Columns(2).HeaderText = "מאת / אל"     'Meet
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
            .Columns(10).Visible = False
            .Columns(11).HeaderText = "חובה"        'Debit
            ' This pattern shows 1300 as 1,300.00 and 0 as 0.00.
            .Columns(11).DefaultCellStyle.Format = "##,0.00"
            .Columns(11).ReadOnly = True
            .Columns(12).HeaderText = "זכות"        'Credit
            .Columns(12).DefaultCellStyle.Format = "##,0.00"
            .Columns(12).ReadOnly = True
            .Columns(13).HeaderText = "יתרה"        'Balanace
            .Columns(13).DefaultCellStyle.Format = "##,0.00"
            .Columns(13).ReadOnly = True
        End With
    End Sub

    Private Sub btnShow_MouseLeave(sender As Object, e As EventArgs) Handles btnShow.MouseLeave
        btnShow.BackgroundImage = My.Forms.frmNeches.btnLightBlueRound.BackgroundImage
        btnShow.Cursor = Cursors.Default
    End Sub

    Private Sub btnShow_MouseMove(sender As Object, e As MouseEventArgs) Handles btnShow.MouseMove
        btnShow.BackgroundImage = My.Forms.frmNeches.btnLightGreenRound.BackgroundImage
        btnShow.Cursor = Cursors.Hand
    End Sub

End Class
