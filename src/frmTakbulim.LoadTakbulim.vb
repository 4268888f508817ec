' Lists payment records from tblTakbulim joined to tblDayarim for the chosen property and date
' range, shows them in dtgTakbulim with a row count and a total, and prints the shown rows as a
' report. btnShow_Click runs on a button click and again on every change to the search box. It
' rejects quote characters, then uses TakbulimPeulaIndicator to pick one of four loaders. Each
' loader opens the shared con if it is closed, clears the shared ds, fills a named table through
' da, updates MaxRows, lblCount and lblSachSchum, binds the grid, sets its headers by column
' index, and closes con. HadpesTakbulimList reads the bound grid's rows back by column name, so it
' only works after a load whose columns carry those names.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Partial Public Class frmTakbulim
    Inherits System.Windows.Forms.Form

    'Declare Variables---------------------------------------------

#Region "Hadpes Takbulim List"

    ''' <summary>
    ''' Copies every grid row into a new table and hands it to frmReview's report as its first data
    ''' source, with header and summary values taken from labels on this form and on frmMain. Cells
    ''' are read by column name, so the grid must be bound to a table that has Tdate, Pdate,
    ''' DiraNum, Lname, SugTakbul, Perut, OfenTashlum, VaadMember, KabalaNum and Schum. Of the
    ''' loaders here, only LoadTakbulimList selects Lname.
    ''' </summary>
    Private Sub HadpesTakbulimList()
        Me.Cursor = Cursors.WaitCursor

        Dim dsReport As New DataTable
        Dim DiraNumHadpes As String
        Dim schumHadpes As Double

        Dim TO_pdate As String
        Dim FROM_pdate As String
        Dim SugTakbulHadpes As String
        Dim PerutHadpes As String
        Dim OfenTashlumHadpes As String
        Dim VaadMemberHadpes As String
        Dim KabalaNumHadpes As String
        Dim LnameHadpes As String

        ' Columns.Add with only a name creates String columns, so every value, the amount
        ' included, reaches the report as text.
        With dsReport
            .Columns.Add("Tdate")
            .Columns.Add("Pdate")
            .Columns.Add("DiraNum")
            .Columns.Add("Lname")

            .Columns.Add("SugTakbul")
            .Columns.Add("Perut")
            .Columns.Add("OfenTashlum")
            .Columns.Add("VaadMember")
            .Columns.Add("KabalaNum")
            .Columns.Add("Schum")

        End With

        For Each r As DataGridViewRow In dtgTakbulim.Rows
            TO_pdate = CStr(r.Cells("Tdate").Value)
            FROM_pdate = CStr(r.Cells("Pdate").Value)
            DiraNumHadpes = CStr(r.Cells("DiraNum").Value)
            LnameHadpes = CStr(r.Cells("Lname").Value)
            SugTakbulHadpes = CStr(r.Cells("SugTakbul").Value)
            PerutHadpes = CStr(r.Cells("Perut").Value)
            OfenTashlumHadpes = CStr(r.Cells("OfenTashlum").Value)
            VaadMemberHadpes = CStr(r.Cells("VaadMember").Value)
            KabalaNumHadpes = CStr(r.Cells("KabalaNum").Value)
            ' CDbl throws if a Schum cell holds DBNull or text that does not convert. The value is
            ' then formatted with thousands separators and two decimals, so 1234.5 becomes
            ' "1,234.50".
            schumHadpes = CDbl(r.Cells("Schum").Value)
            dsReport.Rows.Add(TO_pdate, FROM_pdate, DiraNumHadpes, LnameHadpes, SugTakbulHadpes, PerutHadpes, OfenTashlumHadpes, VaadMemberHadpes,
                              KabalaNumHadpes, Format(schumHadpes, "#,##0.00"))
        Next


        ' Replaces the value of the report's first data source, so the report definition must
        ' already declare at least one data source.
        frmReview.rpvTakbulim.LocalReport.DataSources(0).Value = dsReport

        'Variables---------------------------------------------
        Dim Title As String = lblPeula.Text
        Dim Address As String = frmMain.lblAddress.Text
        Dim City As String = frmMain.lblCity.Text
        Dim SachSchum As String = lblSachSchum.Text
        Dim SachPeulot As String = lblCount.Text

        ' In Visual Basic an array declared with bound 6 has seven slots, 0 to 6, one for each
        ' parameter set below.
        Dim param(6) As ReportParameter
        param(0) = New ReportParameter("Title", Title, True)
        param(1) = New ReportParameter("Address", Address, True)
        param(2) = New ReportParameter("City", City, True)
        param(3) = New ReportParameter("SachSchum", SachSchum, True)
        param(4) = New ReportParameter("SachPeulot", SachPeulot, True)
        param(5) = New ReportParameter("PrintDate", CStr(Today.Date.ToString("dd/MM/yyyy")), True)
        ' Logo is passed as a string parameter. The external image setting on the next line must
        ' be on for the report to load an image from outside the report.
        param(6) = New ReportParameter("Logo", LogoImage, True)

        frmReview.rpvTakbulim.LocalReport.EnableExternalImages = True
        frmReview.rpvTakbulim.LocalReport.SetParameters(param)

        ' Set before ShowDialog, so anything in frmReview that reads ReviewIndicator while the
        ' dialog is open sees 9.
        ReviewIndicator = 9
        frmReview.ShowDialog()
        ' Disposing the default instance after the modal dialog closes means the next use of
        ' frmReview gets a fresh form, with a report that holds no data or parameters from this
        ' run.
        frmReview.Dispose()
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Hover effect: the button borrows its background images from buttons on frmNeches, light blue
    ''' when the mouse is away and light green when it is over the button.
    ''' </summary>
    Private Sub btnPrintTakbulimList_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintTakbulimList.MouseLeave

        btnPrintTakbulimList.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnPrintTakbulimList.Cursor = Cursors.Default
    End Sub
    Private Sub btnPrintTakbulimList_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPrintTakbulimList.MouseMove

        btnPrintTakbulimList.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnPrintTakbulimList.Cursor = Cursors.Hand
    End Sub
#End Region

    ''' <summary>
    ''' Entry point for every listing mode. It also runs on each txtSearch text change, so a listing
    ''' reloads from the database on every keystroke.
    ''' </summary>
    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        'SQl injection control---------------------------------------------
        Dim i, InputTextLeng As Integer
        InputTextLeng = Len(txtSearch.Text)

        ' Mid is 1-based, so the scan runs from 1 to the length. An empty search box skips the
        ' loop. The first double or single quote found shows a warning, puts focus back on the
        ' search box and stops before any query runs.
        For i = 1 To InputTextLeng Step 1
            If Mid(txtSearch.Text, i, 1) = """" Or Mid(txtSearch.Text, i, 1) = "'" Then
                MsgBox("שים לב !" & vbCrLf & "לא ניתן להשתמש בקיצורים בכתיבת הטקסט", vbCritical + vbOKOnly + vbMsgBoxRtlReading + vbMsgBoxRight, "שגיאת טקסט")
                txtSearch.Focus()
                Exit Sub
            End If
        Next

        'Find all----------------------------------------------------------
        Dim FromDate As Date = txtFrom.Value
        Dim ToDate As Date = txtTo.Value

        Dim From_Date As String = FromDate.ToString("dd/MM/yyyy")
        Dim To_Date As String = ToDate.ToString("dd/MM/yyyy")
        ' To_Date is a dd/MM/yyyy string, and DatePart converts it back to a Date using the
        ' current culture before taking the year. For example, 05/03/2024 gives 2024 only when the
        ' culture reads day before month.
        cmbShana.Text = DatePart("yyyy", To_Date)

        ' Modes 1, 2 and 5 load one tenant's payments and then call HatzegGviyaShnati. Modes 3 and
        ' 4 load the whole property's list, and mode 4 first sets the title to the date range. Any
        ' other value leaves the grid and labels unchanged.
        Select Case TakbulimPeulaIndicator
            Case 1 'Nivraut
                LoadTakbulimListNewTakbul()
                HatzegGviyaShnati()
            Case 2 'Edkun Takbul
                LoadTakbulimListIdkunTakbul()
                HatzegGviyaShnati()
            Case 3 'Hitsagot
                LoadTakbulimList()
            Case 4 'Hitsagot Periut
                lblPeula.Text = "רשימת תקבולים מתאריך: " & From_Date & " עד " & To_Date & " ממויין לפי תאריכי פרעון"
                LoadTakbulimList()
            Case 5 'Kartis Dayar
                LoadTakbulimListKartisDayar()
                HatzegGviyaShnati()
        End Select
    End Sub

#Region "LoadTakbulim"

    ''' <summary>
    ''' Loads one tenant's payments of a single payment type, with DayarIdChoose as the tenant and
    ''' SugTakbulKartisDayar as the type, inside the picker date range, ordered by due date.
    ''' </summary>
    Private Sub LoadTakbulimListKartisDayar()

        'Declare Variables---------------------------------------------
        Dim sachSchum As Double
        ' Dates are written as MM/dd/yyyy because the #...# date literals in the query are read
        ' month first. For example, 5 March 2024 becomes #03/05/2024#. Between includes both end
        ' dates.
        Dim From_pdate As String = txtFrom.Value.ToString("MM/dd/yyyy")
        Dim To_pdate As String = txtTo.Value.ToString("MM/dd/yyyy")


        'Open Connection---------------------------------------------
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        ' Clear removes the rows of every table in the shared dataset but keeps the tables.
        ' Without it, Fill would append to the rows that an earlier load left in a table with the
        ' same name.
        ds.Clear() 'Clears The Dataset
        sql = "SELECT tblTakbulim.TakbulId,tblDayarim.NechesId,tblDayarim.DayarId,Tdate,tblTakbulim.Pdate,tblDayarim.DiraNum," &
            "tblTakbulim.VaadMember,tblTakbulim.SugTakbul,tblTakbulim.Perut,tblTakbulim.OfenTashlum,tblTakbulim.CheckNum," &
              "tblTakbulim.KabalaNum,tblTakbulim.Schum FROM tblTakbulim INNER JOIN tblDayarim ON tblDayarim.DayarId = tblTakbulim.DayarId " &
              "WHERE (tblTakbulim.NechesId = " & CStr(NechesIdChoose) & ") AND (tblDayarim.DayarId = " & CStr(DayarIdChoose) & ") AND (tblTakbulim.SugTakbul = ?) AND (tblTakbulim.Pdate Between #" &
              From_pdate & "# And #" & To_pdate & "#) ORDER BY Pdate"

        da = New OleDb.OleDbDataAdapter(sql, con)
        ' The payment type is bound to the single ? placeholder, and OleDb binds by position. A
        ' Nothing value is replaced by an empty string so the parameter always has a value, and
        ' then only records whose SugTakbul equals the empty string match.
        da.SelectCommand.Parameters.AddWithValue("?", If(SugTakbulKartisDayar, ""))
        da.Fill(ds, "TakbulimListKartisDayar")
        MaxRows = ds.Tables("TakbulimListKartisDayar").Rows.Count
        lblCount.Text = CStr(MaxRows)

        'Sach schum ---------------------------------------------
        sachSchum = 0
        ' Compute returns DBNull when the table has no rows. Its ToString is "", and Val("") is 0,
        ' so an empty result shows 0.00 instead of failing.
        sachSchum = CDbl(Val(ds.Tables("TakbulimListKartisDayar").Compute("SUM(Schum)", "").ToString()))
        lblSachSchum.Text = Format(sachSchum, "#,##0.00")

        'Set Cellstyle---------------------------------------------
        With dtgTakbulim
            ' Grid columns follow the SELECT order: 0 TakbulId, 1 NechesId, 2 DayarId, 3 Tdate, 4
            ' Pdate, 5 DiraNum, 6 VaadMember, 7 SugTakbul, 8 Perut, 9 OfenTashlum, 10 CheckNum, 11
            ' KabalaNum, 12 Schum. Changing the SELECT list moves these headers and widths onto
            ' other data. The three key columns stay in the table but are hidden.
            .DataSource = ds.Tables("TakbulimListKartisDayar")

            .Columns(0).HeaderText = "קוד תקבול"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "קוד דייר"
            .Columns(2).Visible = False
            .Columns(3).HeaderText = "ת.תשלום"
            .Columns(3).Width = 70
            .Columns(3).ReadOnly = True
            .Columns(4).HeaderText = "ת.פרעון"
            .Columns(4).Width = 70
            .Columns(4).ReadOnly = True
            .Columns(5).HeaderText = "דירה"
            .Columns(5).Width = 40
            .Columns(5).ReadOnly = True
            .Columns(6).HeaderText = "שם מקבל"
            .Columns(6).Width = 80
            .Columns(6).ReadOnly = True
            .Columns(7).HeaderText = "סוג תקבול"
            .Columns(7).Width = 80
            .Columns(7).ReadOnly = True
            .Columns(8).HeaderText = "פירוט"
            ' The other visible columns take 570 pixels, and Perut fills the rest of the grid
            ' width less 650. On a 1000-pixel grid Perut is 350 wide.
            .Columns(8).Width = .Width - 650
            .Columns(8).ReadOnly = True
            .Columns(9).HeaderText = "א.תשלום"
            .Columns(9).Width = 60
            .Columns(9).ReadOnly = True
            .Columns(10).HeaderText = "מס.צק"
            .Columns(10).Width = 60
            .Columns(10).ReadOnly = True
            .Columns(11).HeaderText = "קבלה"
            .Columns(11).Width = 50
            .Columns(11).ReadOnly = True
            .Columns(12).HeaderText = "סכום"
            .Columns(12).Width = 60
            ' Because Schum comes from the database as a number and not as text, this display
            ' format adds thousands separators and two decimals.
            .Columns(12).DefaultCellStyle.Format = "##,0.00"
            .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(12).ReadOnly = True
        End With
        con.Close()
    End Sub

    ''' <summary>
    ''' Same query as LoadTakbulimListNewTakbul, with no payment type filter, filled into its own
    ''' table name. It also shows btnUpdate only when at least one row came back.
    ''' </summary>
    Private Sub LoadTakbulimListIdkunTakbul()

        'Declare Variables---------------------------------------------
        Dim sachSchum As Double

        Dim From_Pdate As String = txtFrom.Value.ToString("MM/dd/yyyy")
        Dim To_Pdate As String = txtTo.Value.ToString("MM/dd/yyyy")

        'Open Connection---------------------------------------------
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        ' The error handler is armed only after the connection has been opened, so a failure in
        ' con.Open is not handled here. Errors in the query, the sum or the grid setup jump to
        ' LoadError.
        On Error GoTo LoadError

        ds.Clear() 'Clears The Dataset
        sql = "SELECT tblTakbulim.TakbulId,tblDayarim.NechesId,tblDayarim.DayarId,Tdate,tblTakbulim.Pdate,tblDayarim.DiraNum," &
            "tblTakbulim.VaadMember,tblTakbulim.SugTakbul,tblTakbulim.Perut,tblTakbulim.OfenTashlum,tblTakbulim.CheckNum," &
              "tblTakbulim.KabalaNum,tblTakbulim.Schum FROM tblTakbulim INNER JOIN tblDayarim ON tblDayarim.DayarId = tblTakbulim.DayarId " &
              "WHERE (tblTakbulim.NechesId = " & CStr(NechesIdChoose) & ") AND (tblDayarim.DayarId = " & CStr(DayarIdChoose) & ") AND " &
              "(tblTakbulim.Pdate Between #" & From_Pdate & "# And #" & To_Pdate & "#) ORDER BY Pdate"

        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "TakbulimListIdkunTakbul")
        MaxRows = ds.Tables("TakbulimListIdkunTakbul").Rows.Count

        ' With no rows, btnUpdate is hidden, so there is nothing selectable to update.
        If MaxRows = 0 Then btnUpdate.Visible = False Else btnUpdate.Visible = True

        lblCount.Text = CStr(MaxRows)

        'Sach schum ---------------------------------------------
        sachSchum = 0
        sachSchum = CDbl(Val(ds.Tables("TakbulimListIdkunTakbul").Compute("SUM(Schum)", "").ToString()))
        lblSachSchum.Text = Format(sachSchum, "#,##0.00")

        'Set Cellstyle---------------------------------------------
        With dtgTakbulim
            .DataSource = ds.Tables("TakbulimListIdkunTakbul")

            .Columns(0).HeaderText = "קוד תקבול"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "קוד דייר"
            .Columns(2).Visible = False
            .Columns(3).HeaderText = "ת.תשלום"
            .Columns(3).Width = 70
            .Columns(3).ReadOnly = True
            .Columns(4).HeaderText = "ת.פרעון"
            .Columns(4).Width = 70
            .Columns(4).ReadOnly = True
            .Columns(5).HeaderText = "דירה"
            .Columns(5).Width = 40
            .Columns(5).ReadOnly = True
            .Columns(6).HeaderText = "שם מקבל"
            .Columns(6).Width = 80
            .Columns(6).ReadOnly = True
            .Columns(7).HeaderText = "סוג תקבול"
            .Columns(7).Width = 80
            .Columns(7).ReadOnly = True
            .Columns(8).HeaderText = "פירוט"
            .Columns(8).Width = .Width - 650
            .Columns(8).ReadOnly = True
            .Columns(9).HeaderText = "א.תשלום"
            .Columns(9).Width = 60
            .Columns(9).ReadOnly = True
            .Columns(10).HeaderText = "מס.צק"
            .Columns(10).Width = 60
            .Columns(10).ReadOnly = True
            .Columns(11).HeaderText = "קבלה"
            .Columns(11).Width = 50
            .Columns(11).ReadOnly = True
            .Columns(12).HeaderText = "סכום"
            .Columns(12).Width = 60
            .Columns(12).DefaultCellStyle.Format = "##,0.00"
            .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(12).ReadOnly = True
        End With
        con.Close()
        ' Exit Sub keeps the normal path from falling through into the error handler below.
        Exit Sub
LoadError:
        ' Shows the runtime error text and closes the connection, leaving the grid and labels as
        ' far as they got before the error.
        MsgBox(Err.Description, vbCritical + vbOKOnly + vbMsgBoxRtlReading + vbMsgBoxRight, "שגיאה")
        con.Close()
    End Sub

    ''' <summary>
    ''' Loads every payment of the chosen tenant within the picker date range, ordered by due date,
    ''' into the TakbulimListNewTakbul table.
    ''' </summary>
    Private Sub LoadTakbulimListNewTakbul()

        'Declare Variables---------------------------------------------
        Dim sachSchum As Double

        Dim From_Pdate As String = txtFrom.Value.ToString("MM/dd/yyyy")
        Dim To_Pdate As String = txtTo.Value.ToString("MM/dd/yyyy")

        'Open Connection---------------------------------------------
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        ds.Clear() 'Clears The Dataset
        sql = "SELECT tblTakbulim.TakbulId,tblDayarim.NechesId,tblDayarim.DayarId,Tdate,tblTakbulim.Pdate,tblDayarim.DiraNum," &
            "tblTakbulim.VaadMember,tblTakbulim.SugTakbul,tblTakbulim.Perut,tblTakbulim.OfenTashlum,tblTakbulim.CheckNum," &
              "tblTakbulim.KabalaNum,tblTakbulim.Schum FROM tblTakbulim INNER JOIN tblDayarim ON tblDayarim.DayarId = tblTakbulim.DayarId " &
              "WHERE (tblTakbulim.NechesId = " & CStr(NechesIdChoose) & ") AND (tblDayarim.DayarId = " & CStr(DayarIdChoose) & ") AND " &
              "(tblTakbulim.Pdate Between #" & From_Pdate & "# And #" & To_Pdate & "#) ORDER BY Pdate"

        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "TakbulimListNewTakbul")
        MaxRows = ds.Tables("TakbulimListNewTakbul").Rows.Count
        lblCount.Text = CStr(MaxRows)

        'Sach schum ---------------------------------------------
        sachSchum = 0
        sachSchum = CDbl(Val(ds.Tables("TakbulimListNewTakbul").Compute("SUM(Schum)", "").ToString()))
        lblSachSchum.Text = Format(sachSchum, "#,##0.00")

        'Set Cellstyle---------------------------------------------
        With dtgTakbulim
            .DataSource = ds.Tables("TakbulimListNewTakbul")

            .Columns(0).HeaderText = "קוד תקבול"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "קוד דייר"
            .Columns(2).Visible = False
            .Columns(3).HeaderText = "ת.תשלום"
            .Columns(3).Width = 70
            .Columns(3).ReadOnly = True
            .Columns(4).HeaderText = "ת.פרעון"
            .Columns(4).Width = 70
            .Columns(4).ReadOnly = True
            .Columns(5).HeaderText = "דירה"
            .Columns(5).Width = 40
            .Columns(5).ReadOnly = True
            .Columns(6).HeaderText = "שם מקבל"
            .Columns(6).Width = 80
            .Columns(6).ReadOnly = True
            .Columns(7).HeaderText = "סוג תקבול"
            .Columns(7).Width = 80
            .Columns(7).ReadOnly = True
            .Columns(8).HeaderText = "פירוט"
            .Columns(8).Width = .Width - 650
            .Columns(8).ReadOnly = True
            .Columns(9).HeaderText = "א.תשלום"
            .Columns(9).Width = 60
            .Columns(9).ReadOnly = True
            .Columns(10).HeaderText = "מס.צק"
            .Columns(10).Width = 60
            .Columns(10).ReadOnly = True
            .Columns(11).HeaderText = "קבלה"
            .Columns(11).Width = 50
            .Columns(11).ReadOnly = True
            .Columns(12).HeaderText = "סכום"
            .Columns(12).Width = 60
            .Columns(12).DefaultCellStyle.Format = "##,0.00"
            .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(12).ReadOnly = True
        End With
        con.Close()
    End Sub

    ''' <summary>
    ''' Loads every payment of the whole property, across all its tenants, within the date range. A
    ''' non-empty search box narrows the rows to those where any of eight columns contains the
    ''' search text.
    ''' </summary>
    Private Sub LoadTakbulimList()

        'Declare Variables---------------------------------------------
        Dim sachSchum As Double
        Dim From_pdate As String = txtFrom.Value.ToString("MM/dd/yyyy")
        Dim To_pdate As String = txtTo.Value.ToString("MM/dd/yyyy")

        'Open Connection---------------------------------------------
        If con.State = ConnectionState.Closed Then con.Open()

        ds.Clear() 'Clears The Dataset
        ' Only this query selects Lname. Column 6 shows the tenant's surname and column 10 shows
        ' VaadMember, in place of the CheckNum selected by the other loaders. That is why the
        ' header of column 6 differs and column 10 is 80 pixels wide here.
        If String.IsNullOrEmpty(txtSearch.Text) Then
            sql = "SELECT tblTakbulim.TakbulId,tblDayarim.NechesId,tblDayarim.DayarId,Tdate,tblTakbulim.Pdate,tblDayarim.DiraNum," &
                  "tblDayarim.Lname,tblTakbulim.SugTakbul,tblTakbulim.Perut,tblTakbulim.OfenTashlum,tblTakbulim.VaadMember," &
                  "tblTakbulim.KabalaNum,tblTakbulim.Schum FROM tblTakbulim INNER JOIN tblDayarim ON tblDayarim.DayarId = tblTakbulim.DayarId " &
                  "WHERE (tblTakbulim.NechesId = " & CStr(NechesIdChoose) & ") AND (tblTakbulim.Pdate Between #" &
                  From_pdate & "# And #" & To_pdate & "#) ORDER BY Pdate"
        Else
            ' The eight LIKE conditions are ORed together, so one matching column is enough. Schum
            ' is a number, so LIKE compares it as text, and a search for "50" matches 150 and
            ' 50.25.
            sql = "SELECT tblTakbulim.TakbulId,tblDayarim.NechesId,tblDayarim.DayarId,Tdate,tblTakbulim.Pdate,tblDayarim.DiraNum," &
                  "tblDayarim.Lname,tblTakbulim.SugTakbul,tblTakbulim.Perut,tblTakbulim.OfenTashlum,tblTakbulim.VaadMember," &
                  "tblTakbulim.KabalaNum,tblTakbulim.Schum FROM tblTakbulim INNER JOIN tblDayarim ON tblDayarim.DayarId = tblTakbulim.DayarId " &
                  "WHERE (tblTakbulim.NechesId = " & CStr(NechesIdChoose) & ") AND (tblTakbulim.Pdate Between #" & From_pdate & "# And #" & To_pdate & "#) AND " &
                  "((Lname  LIKE ?) OR (SugTakbul  LIKE ?) OR (DiraNum  LIKE ?) OR (Perut  LIKE ?) OR " &
                  "(OfenTashlum  LIKE ?) OR (VaadMember  LIKE ?) OR (Schum  LIKE ?) OR " &
                  "(KabalaNum  LIKE ?))ORDER BY Pdate"
        End If

        da = New OleDb.OleDbDataAdapter(sql, con)
        If Not String.IsNullOrEmpty(txtSearch.Text) Then
            ' OleDb ignores parameter names and fills the ? marks in order, so exactly eight
            ' values are added, one for each LIKE. The % signs on both sides turn each LIKE into a
            ' "contains" match. For example, the search text abc becomes %abc%.
            For n As Integer = 1 To 8
                da.SelectCommand.Parameters.AddWithValue("?", "%" & txtSearch.Text & "%")
            Next
        End If
        da.Fill(ds, "TakbulimList")
        MaxRows = ds.Tables("TakbulimList").Rows.Count
        lblCount.Text = CStr(MaxRows)

        'Sach schum ---------------------------------------------
        sachSchum = 0
        ' An empty result, including a search with no matches, sums to DBNull and shows 0.00, the
        ' same as in the other loaders.
        sachSchum = CDbl(Val(ds.Tables("TakbulimList").Compute("SUM(Schum)", "").ToString()))
        lblSachSchum.Text = Format(sachSchum, "#,##0.00")

        'Set Cellstyle---------------------------------------------
        With dtgTakbulim
            .DataSource = ds.Tables("TakbulimList")

            .Columns(0).HeaderText = "קוד תקבול"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "קוד דייר"
            .Columns(2).Visible = False
            .Columns(3).HeaderText = "ת.תשלום"
            .Columns(3).Width = 70
            .Columns(3).ReadOnly = True
            .Columns(4).HeaderText = "ת.פרעון"
            .Columns(4).Width = 70
            .Columns(4).ReadOnly = True
            .Columns(5).HeaderText = "דירה"
            .Columns(5).Width = 40
            .Columns(5).ReadOnly = True
            .Columns(6).HeaderText = "שם משפחה"
            .Columns(6).Width = 80
            .Columns(6).ReadOnly = True
            .Columns(7).HeaderText = "סוג תקבול"
            .Columns(7).Width = 80
            .Columns(7).ReadOnly = True
            .Columns(8).HeaderText = "פירוט"
            .Columns(8).Width = .Width - 650
            .Columns(8).ReadOnly = True
            .Columns(9).HeaderText = "א.תשלום"
            .Columns(9).Width = 60
            .Columns(9).ReadOnly = True
            .Columns(10).HeaderText = "שם מקבל"
            .Columns(10).Width = 80
            .Columns(10).ReadOnly = True
            .Columns(11).HeaderText = "קבלה"
            .Columns(11).Width = 50
            .Columns(11).ReadOnly = True
            .Columns(12).HeaderText = "סכום"
            .Columns(12).Width = 60
            .Columns(12).DefaultCellStyle.Format = "##,0.00"
            .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(12).ReadOnly = True
        End With
        con.Close()
    End Sub
#End Region

#Region "Buttons & Mouse Control"
    ''' <summary>
    ''' Same hover effect as the print button, using the same two images borrowed from frmNeches.
    ''' </summary>
    Private Sub btnShow_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShow.MouseLeave

        btnShow.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnShow.Cursor = Cursors.Default
    End Sub
    Private Sub btnShow_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnShow.MouseMove

        btnShow.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnShow.Cursor = Cursors.Hand
    End Sub
#End Region

    'Search----------------------------------------------------------
    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown

    End Sub

    ''' <summary>
    ''' Repeats the quote check from btnShow_Click when the search box loses focus. Text with a
    ''' quote brings up the warning and takes the focus back.
    ''' </summary>
    Private Sub txtSearch_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.LostFocus

        ' An empty box has nothing to check. The loop below would not run either, so this only
        ' skips the setup.
        If Len(txtSearch.Text) = 0 Then Exit Sub
        Dim i, InputTextLeng As Integer
        InputTextLeng = Len(txtSearch.Text)
        'SQl injection control-------------------------------
        For i = 1 To InputTextLeng Step 1
            If Mid(txtSearch.Text, i, 1) = """" Or Mid(txtSearch.Text, i, 1) = "'" Then
                MsgBox("שים לב !" & vbCrLf & "לא ניתן להשתמש בקיצורים בכתיבת הטקסט", vbCritical + vbOKOnly + vbMsgBoxRtlReading + vbMsgBoxRight, "שגיאת טקסט")
                txtSearch.Focus()
                Exit Sub
            End If
        Next
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        ' Reruns the full Show path on every change, so the quote check and the database query
        ' both run per keystroke. Typing a quote brings up the warning at once.
        btnShow_Click(sender, e)
    End Sub
End Class
