' Loads the chosen asset's bank-account details and then builds an income-versus-expense summary
' for a date range. Loading the form sets default dates, reads the bank details, and then runs the
' same path as the Show button. That path clears the shared RecValues grid, fills its income
' columns (3 and 4) from grouped tblTakbulim sums, and computes the overall total, adding the
' opening balance when its date falls in the range. It then copies RecValues into dtgSikum.
' Printing reads dtgSikum and the on-screen labels into the rpvMaazan report on frmReview, so it
' relies on Show having run first.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Partial Public Class frmDochIncomeExpense
    Inherits System.Windows.Forms.Form

    Private Sub frmDochIncomeExpense_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before any query, because LoadCheshbonBankDetails
        ' opens the connection right after Hagdarot.
        con.ConnectionString = DbProvider & DbSource
        Hagdarot()
        LoadCheshbonBankDetails()

        ' Running the Show handler here means the form opens already showing the default range,
        ' which is the whole current year.
        btnShow_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Sets the display format of the three date pickers and resets the inputs to defaults. The
    ''' bank fields are cleared here and then overwritten by LoadCheshbonBankDetails during Load.
    ''' </summary>
    Private Sub Hagdarot()
        txtPtichaDate.Format = DateTimePickerFormat.Custom
        txtPtichaDate.CustomFormat = "dd/MM/yyyy"
        txtFrom.Format = DateTimePickerFormat.Custom
        txtFrom.CustomFormat = "dd/MM/yyyy"
        txtTo.Format = DateTimePickerFormat.Custom
        txtTo.CustomFormat = "dd/MM/yyyy"
        ' These build the first and last day of the current year. For example, the year 2030 gives
        ' the range 01/01/2030 to 31/12/2030.
        txtFrom.Value = CDate("01/01/" & DatePart(DateInterval.Year, Today.Date))
        txtTo.Value = CDate("31/12/" & DatePart(DateInterval.Year, Today.Date))
        txtBankNum.Text = ""
        txtSnifNum.Text = ""
        txtCheshbonNum.Text = ""
        txtPtichaDate.Text = Date.Today.Date
        txtItratPticha.Text = "0"

        lblRemarkDoch.Visible = False
    End Sub

    ''' <summary>
    ''' Reads one account row for NechesIdChoose and copies it into the text boxes. It also caches
    ''' the opening balance and its date in ItratPtichaBank and ItratPtichaDateTemp.
    ''' </summary>
    Private Sub LoadCheshbonBankDetails()
        ' The connection is opened only when it is closed, so calling this while it is already
        ' open does not throw.
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        ' The DataSet is cleared first so that rows from an earlier load do not stay in
        ' BankDetails.
        dsBD.Clear()
        sqlBD = "SELECT NechesId,ItratPticha,PtichaDate,BankNum,SnifNum,CheshbonNum " & _
                    "FROM tblVcheshbon WHERE NechesId = ?"

        daBD = New OleDbDataAdapter(sqlBD, con)
        daBD.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        daBD.Fill(dsBD, "BankDetails")

        ' Only the first returned row is used, so the code expects tblVcheshbon to hold a row for
        ' the selected NechesId.
        txtPtichaDate.Text = dsBD.Tables("BankDetails").Rows(0).Item("PtichaDate")
        ' The balance is shown with a thousands separator and two decimals. For example, 12500 is
        ' shown as 12,500.00.
        txtItratPticha.Text = Format(dsBD.Tables("BankDetails").Rows(0).Item("ItratPticha"), "#,##0.00")
        txtBankNum.Text = dsBD.Tables("BankDetails").Rows(0).Item("BankNum")
        txtSnifNum.Text = dsBD.Tables("BankDetails").Rows(0).Item("SnifNum")
        txtCheshbonNum.Text = dsBD.Tables("BankDetails").Rows(0).Item("CheshbonNum")
        con.Close()
        ' ItratPtichaBank is taken from the formatted text, not the raw column value. HatzegSikum
        ' later adds it to the income-minus-expense total.
        ItratPtichaBank = txtItratPticha.Text
        ItratPtichaDateTemp = txtPtichaDate.Value.ToString("dd/MM/yyyy")
    End Sub

    Private Sub btnBitul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBitul.Click
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()
    End Sub

    ''' <summary>
    ''' The hover handlers on each button swap its background between two images taken from
    ''' frmNeches buttons and switch to a hand cursor while the pointer is over it.
    ''' </summary>
    Private Sub btnBitul_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBitul.MouseLeave
        btnBitul.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub

    Private Sub btnBitul_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub


    Private Sub btnVideo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVideo.Click
        frmVideo.ShowDialog()
    End Sub

    Private Sub btnVideo_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub

    Private Sub btnVideo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Copies the four summary columns of dtgSikum into a new DataTable that becomes the report's
    ''' first data source. It then passes 32 named parameters, filled mostly from label texts, and
    ''' shows the report modally.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        Dim dtbMaazan As New DataTable
        With dtbMaazan
            .Columns.Add("DescOut")
            .Columns.Add("SchumOut")
            .Columns.Add("DescIn")
            .Columns.Add("SchumIn")
        End With
        Dim _DescOut, _DescIn As String
        Dim _SchumOut, _SchumIn As Double

        For Each row As DataGridViewRow In dtgSikum.Rows
            _DescOut = row.Cells("DescOut").Value
            ' A cell holding "0" is a leftover slot in RecValues with no entry, so the description
            ' prints blank instead of "0". Its amount still prints as 0.00.
            If _DescOut = "0" Then _DescOut = ""
            _SchumOut = row.Cells("SchumOut").Value
            _DescIn = row.Cells("DescIn").Value
            If _DescIn = "0" Then _DescIn = ""
            _SchumIn = row.Cells("SchumIn").Value

            dtbMaazan.Rows.Add(_DescOut, Format(_SchumOut, "#,##0.00"), _DescIn, Format(_SchumIn, "#,##0.00"))
        Next row

        Dim ReportDataSource2 As ReportDataSource = frmReview.rpvMaazan.LocalReport.DataSources.Item(0)
        ReportDataSource2.Value = dtbMaazan

        ' The bound 31 gives 32 slots, indices 0 to 31, and each slot is filled below before
        ' SetParameters is called.
        Dim parameters(31) As ReportParameter
        parameters(0) = New ReportParameter("Title", lblPeula.Text, True)
        parameters(1) = New ReportParameter("Address", frmMain.lblAddress.Text, True)
        parameters(2) = New ReportParameter("City", frmMain.lblCity.Text, True)
        parameters(3) = New ReportParameter("PrintDate", Date.Today.Date.ToString("dd/MM/yyyy"), True)
        parameters(4) = New ReportParameter("FromDate", txtFrom.Value.ToString("dd/MM/yyyy"), True)
        parameters(5) = New ReportParameter("ToDate", txtTo.Value.ToString("dd/MM/yyyy"), True)
        parameters(6) = New ReportParameter("SachSchumIn", lblSachSchumTakbulim.Text, True)
        parameters(7) = New ReportParameter("SachSchumOut", lblSachSchumHotzaa.Text, True)
        parameters(8) = New ReportParameter("OutSachMezuman", lblOutSachMezuman.Text, True)
        parameters(9) = New ReportParameter("OutKamutChecks", lblOutKamutChecks.Text, True)
        parameters(10) = New ReportParameter("OutKamutAshray", lblOutKamutAshray.Text, True)
        parameters(11) = New ReportParameter("OutKamutKeva", lblOutKamutKeva.Text, True)
        parameters(12) = New ReportParameter("OutKamutTcheshbon", lblOutKamutTcheshbon.Text, True)
        parameters(13) = New ReportParameter("OutSachChecks", lblOutSachChecks.Text, True)
        parameters(14) = New ReportParameter("OutSachAshray", lblOutSachAshray.Text, True)
        parameters(15) = New ReportParameter("OutSachKeva", lblOutSachKeva.Text, True)
        parameters(16) = New ReportParameter("OutSachTcheshbon", lblOutSachTcheshbon.Text, True)
        parameters(17) = New ReportParameter("IncomeSachMezuman", lblIncomeSachMezuman.Text, True)
        parameters(18) = New ReportParameter("IncomeKamutChecks", lblIncomeKamutChecks.Text, True)
        parameters(19) = New ReportParameter("IncomeKamutAshray", lblIncomeKamutAshray.Text, True)
        parameters(20) = New ReportParameter("IncomeKamutKeva", lblIncomeKamutKeva.Text, True)
        parameters(21) = New ReportParameter("IncomeSachChecks", lblIncomeSachChecks.Text, True)
        parameters(22) = New ReportParameter("IncomeSachAshray", lblIncomeSachAshray.Text, True)
        parameters(23) = New ReportParameter("IncomeSachKeva", lblIncomeSachKeva.Text, True)
        ' The opening-balance lines appear only when HatzegSikum made lblRemarkDoch visible,
        ' meaning the opening date lies inside the range. Otherwise both parameters are sent as
        ' empty strings.
        If lblRemarkDoch.Visible = False Then
            parameters(24) = New ReportParameter("PtichaDate", "", True)
            parameters(25) = New ReportParameter("ItratPticha", "", True)
        Else
            parameters(24) = New ReportParameter("PtichaDate", "הדוח כולל יתרת פתיחה מתאריך " & txtPtichaDate.Value.ToString("dd/MM/yyyy"), True)
            parameters(25) = New ReportParameter("ItratPticha", "בסך של " & txtItratPticha.Text, True)
        End If
        parameters(26) = New ReportParameter("SikumKolel", lblSikumKolel.Text, True)
        parameters(27) = New ReportParameter("Logo", "File:\" & LogoImage, True)
        ' The Logo parameter is a file path, so the local report must allow external images or the
        ' logo will not render.
        frmReview.rpvMaazan.LocalReport.EnableExternalImages = True

        parameters(28) = New ReportParameter("IncomeKamutHbankait", lblIncomeKamutHbankait.Text, True)
        parameters(29) = New ReportParameter("IncomeSachHbankait", lblIncomeSachHbankait.Text, True)
        parameters(30) = New ReportParameter("OutKamutHbankait", lblOutKamutHbankait.Text, True)
        parameters(31) = New ReportParameter("OutSachHbankait", lblOutSachHbankait.Text, True)

        frmReview.rpvMaazan.LocalReport.SetParameters(parameters)

        ReviewIndicator = 5
        frmReview.ShowDialog()
        ' Disposing the default frmReview instance after it closes means the next print works with
        ' a fresh form.
        frmReview.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnPrint_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.MouseLeave
        btnPrint.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnPrint.Cursor = Cursors.Default
    End Sub

    Private Sub btnPrint_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPrint.MouseMove
        btnPrint.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnPrint.Cursor = Cursors.Hand
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        ' Formatting the dates to text drops the time of day. LoadTakbulimList parses the text
        ' back with the same pattern.
        FromTemp = txtFrom.Value.ToString("MM/dd/yyyy")
        ToTemp = txtTo.Value.ToString("MM/dd/yyyy")
        ' Every slot in columns 1 to 4 is reset to "0" for rows 0 to 1000.
        ' PrepareSikumTableForPrint treats a row where all four columns are "0" as the end of the
        ' data.
        For Mone = 0 To 1000
            For MoneIn = 1 To 4
                RecValues(MoneIn, Mone) = "0"
            Next MoneIn
        Next Mone

        ' The order matters: both lists must fill RecValues and set their totals before
        ' HatzegSikum sums them and PrepareSikumTableForPrint copies them.
        LoadHotzaotList()
        LoadTakbulimList()
        HatzegSikum()
        PrepareSikumTableForPrint()
        btnPrint.Enabled = True
    End Sub

    ''' <summary>
    ''' RecCountBigger becomes the index of the first row whose four columns are all "0". For
    ''' example, with 5 expense rows and 3 income rows, row 5 is the first empty row, so the grid
    ''' gets 5 rows and rows 3 and 4 hold "0" in the income columns. If no row in 0 to 1000 is all
    ''' "0", RecCountBigger keeps its previous value.
    ''' </summary>
    Private Sub PrepareSikumTableForPrint()
        For Mone = 0 To 1000
            If RecValues(1, Mone) = "0" And
                    RecValues(2, Mone) = "0" And
                    RecValues(3, Mone) = "0" And
                    RecValues(4, Mone) = "0" Then
                RecCountBigger = Mone
                Exit For
            End If
        Next Mone
        ' The columns are created only on the first run, and later runs just clear and refill the
        ' rows.
        If Not dtgSikum.Columns.Contains("DescOut") Then
            With dtgSikum
                .Columns.Add("DescOut", "סוג הוצאה")
                .Columns.Add("SchumOut", "סך הוצאה")
                .Columns.Add("DescIn", "סוג תקבול")
                .Columns.Add("SchumIn", "סך תקבול")
            End With
        End If
        dtgSikum.Rows.Clear()
        For Mone = 0 To RecCountBigger - 1
            dtgSikum.Rows.Add()
            With dtgSikum.Rows(Mone)
                .Cells("DescOut").Value = RecValues(1, Mone)
                .Cells("SchumOut").Value = RecValues(2, Mone)
                .Cells("DescIn").Value = RecValues(3, Mone)
                .Cells("SchumIn").Value = RecValues(4, Mone)
            End With
        Next Mone
    End Sub

    ''' <summary>
    ''' The opening balance counts only when its date falls between From and To, with both ends
    ''' included. For example, income 10,000, expenses 4,000 and an opening balance of 2,500 give
    ''' 8,500 when the date is inside the range and 6,000 when it is outside.
    ''' </summary>
    Private Sub HatzegSikum()
        dteFromTemp = txtFrom.Text
        dteToTemp = txtTo.Text
        dteItratPtichaDateTemp = txtPtichaDate.Text

        If dteItratPtichaDateTemp >= dteFromTemp And dteItratPtichaDateTemp <= dteToTemp Then
            lblRemarkDoch.Visible = True
            SachSikumKolel = SachSchumTakbulim - SachSchumHotzaot + ItratPtichaBank
        Else
            lblRemarkDoch.Visible = False
            SachSikumKolel = SachSchumTakbulim - SachSchumHotzaot
        End If

        lblSikumKolel.Text = Format(SachSikumKolel, "#,##0.00")
        ' A total of zero or more is shown in blue, and a negative total in red.
        If SachSikumKolel >= 0 Then
            lblSikumKolel.ForeColor = Color.Blue
        Else
            lblSikumKolel.ForeColor = Color.Red
        End If
    End Sub


    Private Sub LoadTakbulimList()
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        dsTK.Clear()

        ' The income rows are grouped by SugTakbul, giving one summed row per type within the date
        ' range.
        sqlTK = "SELECT DISTINCTROW SugTakbul,SUM(Schum) AS [SachSchum] FROM tblTakbulim " & _
                "WHERE (NechesId = ?) AND " & _
                "(Pdate Between ? And ?) " & _
                "GROUP BY SugTakbul"

        daTK = New OleDbDataAdapter(sqlTK, con)
        ' OleDb binds the ? markers by position, so parameters must be added in the order
        ' NechesId, from-date, to-date.
        daTK.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        daTK.SelectCommand.Parameters.Add("@FromDate", OleDbType.Date).Value = Date.ParseExact(FromTemp, "MM/dd/yyyy", Nothing)
        daTK.SelectCommand.Parameters.Add("@ToDate", OleDbType.Date).Value = Date.ParseExact(ToTemp, "MM/dd/yyyy", Nothing)
        daTK.Fill(dsTK, "TakbulimList")

        MaxRowsTK = dsTK.Tables("TakbulimList").Rows.Count
        SachSchumTakbulim = 0
        ' When no rows match, Compute returns DBNull, its text is empty, and Val turns that into
        ' 0, so the total falls back to zero.
        SachSchumTakbulim = Val(dsTK.Tables("TakbulimList").Compute("SUM(SachSchum)", "").ToString)
        lblSachSchumTakbulim.Text = Format(SachSchumTakbulim, "#,##0.00")

        ' Income types fill columns 3 and 4 of RecValues from row 0 onward. This sits beside the
        ' expense columns 1 and 2, so the two sides can have different lengths.
        For Mone = 0 To MaxRowsTK - 1
            RecValues(3, Mone) = dsTK.Tables("TakbulimList").Rows(Mone).Item("SugTakbul")
            RecValues(4, Mone) = dsTK.Tables("TakbulimList").Rows(Mone).Item("SachSchum")
        Next Mone


        With dtgTakbulim
            .DataSource = dsTK.Tables("TakbulimList")
            .DefaultCellStyle.BackColor = Color.LightBlue
            .Columns(0).HeaderText = "סוג תקבול"
            ' The type column takes the grid width minus 170, and the amount column is fixed at
            ' 100.
            .Columns(0).Width = .Width - 170
            .Columns(0).ReadOnly = True
            .Columns(1).HeaderText = "סכום"
            .Columns(1).Width = 100
            .Columns(1).DefaultCellStyle.Format = "##,0.00"
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(1).ReadOnly = True

        End With
        con.Close()

        SikumTakbulim()
    End Sub

End Class
