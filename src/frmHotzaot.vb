Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Public Class frmHotzaot

    ''' <summary>
    ''' One connection serves every query on this form. Routines that open it themselves close it
    ''' again before returning, because OleDbConnection.Open throws if the connection is already
    ''' open. Adapter Fill and Update calls made while it is closed open and close it on their own.
    ''' </summary>
    Dim con As New OleDbConnection

    ''' <summary>
    ''' Holds the expense list shown in dtgHotzaot. LoadHotzaotList clears ds and refills its
    ''' "HotzaotList" table each time the list is shown, and MaxRows keeps that table's row count.
    ''' </summary>
    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql As String
    Dim MaxRows As Integer

    ''' <summary>
    ''' Used only by LoadSugHotzaa to fill cmbSugHotzaa with the property's expense types. incDecHO
    ''' is that loop's row index.
    ''' </summary>
    Dim dsHO As New DataSet
    Dim daHO As New OleDbDataAdapter
    Dim sqlHO As String
    Dim incDecHO As Integer
    Dim MaxRowsHO As Integer

    ''' <summary>
    ''' Used only by btnSave_Click, which adds one new row through a command builder.
    ''' </summary>
    Dim dsSV As New DataSet
    Dim daSV As New OleDbDataAdapter
    Dim sqlSV As String

    ''' <summary>
    ''' Shared by HatzegPirteyHotzaaForIdkun, which reads a row into the fields, and
    ''' btnUpdate_Click, which writes the fields back. Each clears dsHU and refills it under its own
    ''' table name.
    ''' </summary>
    Dim dsHU As New DataSet
    Dim daHU As New OleDbDataAdapter
    Dim sqlHU As String

    ''' <summary>
    ''' Used only by btnDelete_Click.
    ''' </summary>
    Dim dsDE As New DataSet
    Dim daDE As New OleDbDataAdapter
    Dim sqlDE As String

    ''' <summary>
    ''' Set by dtgHotzaot_CellEnter from the current grid row. Update and delete act on
    ''' HotzaaIdChoose, and the delete warning quotes PerutChoose and SchumChoose.
    ''' </summary>
    Dim HotzaaIdChoose As Long
    Dim PerutChoose As String
    Dim SchumChoose As Double

    Private Sub frmHotzaot_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Must be set before any routine below queries the database, and every mode's list load
        ' does.
        con.ConnectionString = DbProvider & DbSource

        ' Hides everything first, so each Case only has to switch on what its own mode uses.
        Hagdarot()

        ' HotzaotPeulaIndicator picks the mode: 1 new expense, 2 update, 3 delete, 4 list.
        Select Case HotzaotPeulaIndicator
            Case 1
                lblPeula.Text = "הוספת הוצאה חדשה"
                tlpHotzaaNew.Visible = True
                ' In the entry modes the grid sits below the entry panel, at y 190 and 300 pixels
                ' shorter than the form. Modes 3 and 4 have no entry panel, so their grid starts
                ' at y 70 and is 180 pixels shorter.
                With tlpHotzaot
                    .Visible = True
                    .Location = New Point(12, 190)
                    .Height = Me.Height - 300
                End With
                ' As for new payments, an expired licence (Matzav 1 or 2) leaves no save button.
                If Matzav = 1 Or Matzav = 2 Then
                    btnSave.Visible = False
                Else
                    btnSave.Visible = True
                End If
                ' The types are loaded before NakeSadotHotzaaChadasha sets the default type text.
                LoadSugHotzaa()
                NakeSadotHotzaaChadasha()
                ' Fills the grid for the default whole-year range set by Hagdarot.
                btnShow_Click(sender, e)

            Case 2
                lblPeula.Text = "בחר מהטבלה את ההוצאה הנדרשת לעדכון"
                tlpHotzaaNew.Visible = True
                With tlpHotzaot
                    .Visible = True
                    .Location = New Point(12, 190)
                    .Height = Me.Height - 300
                End With
                ' Update mode loads the types but leaves the fields empty. They fill when a row is
                ' entered, and btnUpdate appears only if LoadHotzaotList finds rows.
                LoadSugHotzaa()
                btnShow_Click(sender, e)

            Case 3
                lblPeula.Text = "בחר מהטבלה את ההוצאה למחיקה"
                With tlpHotzaot
                    .Visible = True
                    .Location = New Point(12, 70)
                    .Height = Me.Height - 180
                End With
                ' Only the delete and list modes get the search box. Typing in it reloads the list
                ' through txtSearch_TextChanged.
                btnDelete.Visible = True
                txtSearch.Visible = True
                lblSearch.Visible = True
                btnShow_Click(sender, e)

            Case 4
                lblPeula.Text = "רשימת הוצאות"
                With tlpHotzaot
                    .Visible = True
                    .Location = New Point(12, 70)
                    .Height = Me.Height - 180
                End With
                btnPrintHotzaotList.Visible = True
                txtSearch.Visible = True
                lblSearch.Visible = True
                btnShow_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' Puts the screen in its starting state, with every panel and action button hidden and the
    ''' range on the whole current year.
    ''' </summary>
    Private Sub Hagdarot()
        tlpHotzaaNew.Visible = False
        tlpHotzaot.Visible = False
        btnPrintHotzaotList.Visible = False
        btnUpdate.Visible = False
        btnDelete.Visible = False
        btnSave.Visible = False
        lblSearch.Visible = False
        txtSearch.Visible = False
        ' This runs while the box is hidden, so txtSearch_TextChanged skips its reload.
        txtSearch.Text = ""
        ' The list filters on payment date, so by default it shows every expense paid from 1
        ' January to 31 December of the current year.
        txtFrom.Value = New Date(Today.Year, 1, 1)
        txtTo.Value = New Date(Today.Year, 12, 31)
    End Sub

    ''' <summary>
    ''' Fills cmbSugHotzaa with the types defined for property NechesIdChoose, sorted by name. The
    ''' combo is cleared first so that repeated calls don't duplicate items.
    ''' </summary>
    Private Sub LoadSugHotzaa()
        cmbSugHotzaa.Items.Clear()
        con.Open()
        dsHO.Clear()
        sqlHO = "SELECT SugHotzaaId,NechesId,SugHotzaa FROM tblSugHotzaa WHERE NechesId = ? ORDER BY SugHotzaa"
        daHO = New OleDbDataAdapter(sqlHO, con)
        ' OleDb parameters are positional. The name is ignored, and the value binds to the query's
        ' single "?".
        daHO.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        daHO.Fill(dsHO, "SugHotzaaList")
        MaxRowsHO = dsHO.Tables("SugHotzaaList").Rows.Count
        For incDecHO = 0 To MaxRowsHO - 1
            cmbSugHotzaa.Items.Add(dsHO.Tables("SugHotzaaList").Rows(incDecHO).Item("SugHotzaa"))
        Next
        ' "שונות" is the type every new property gets (frmNeches).
        cmbSugHotzaa.Text = "שונות"
        con.Close()
    End Sub

    ''' <summary>
    ''' Resets the entry fields for the next new expense: both dates to today, the default type,
    ''' payment in cash, and the text fields empty.
    ''' </summary>
    Private Sub NakeSadotHotzaaChadasha()
        txtHdate.Value = Today.Date
        txtPdate.Value = Today.Date
        cmbSugHotzaa.Text = "שונות"
        cmbOfenTashlum.Text = "מזומן"
        txtPerut.Text = ""
        txtSapak.Text = ""
        txtKabala.Text = ""
        ' The amount is left empty, and BdokPirteyHotzaa refuses an empty amount, so one must be
        ' typed before saving.
        txtSchum.Text = ""
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        ' Only list mode rewrites the title with the dd/MM/yyyy range. That title becomes the
        ' printed report's title in HadpesHotzaotList.
        If HotzaotPeulaIndicator = 4 Then
            lblPeula.Text = "רשימת הוצאות מתאריך: " & txtFrom.Value.ToString("dd/MM/yyyy") & " עד " & _
                            txtTo.Value.ToString("dd/MM/yyyy") & " ממויין לפי תאריכי פרעון"
        End If
        LoadHotzaotList()
    End Sub

    ''' <summary>
    ''' The expenses of the chosen property whose payment date falls in the range, filtered by the
    ''' search text when there is one. The grid's columns follow the SELECT order.
    ''' </summary>
    Private Sub LoadHotzaotList()
        ' Total of the Schum column over the rows returned, shown in lblSachSchum and passed to
        ' the report.
        Dim sachSchum As Double
        ' This routine is reached from Load and again after each save, update and delete, so it
        ' opens the connection only if it is closed.
        If con.State = ConnectionState.Closed Then con.Open()

        ' Clear removes the old rows but keeps the table and its columns, so the grid's binding
        ' and column layout carry over to the refill.
        ds.Clear()
        sql = "SELECT HotzaaId,NechesId,Hdate,Pdate,SugHotzaa,Perut,Sapak,OfenTashlum,CheckNum,Kabala,Schum FROM tblHotzaot " & _
              "WHERE (NechesId = ?) AND (Pdate Between ? And ?)"
        ' Adds five LIKE conditions joined by OR. The parameters added below must match them in
        ' count and order.
        If Not String.IsNullOrEmpty(txtSearch.Text) Then
            sql = sql & " AND ((SugHotzaa LIKE ?) OR (Perut LIKE ?) OR (Sapak LIKE ?) OR (OfenTashlum LIKE ?) OR (Kabala LIKE ?))"
        End If
        ' ORDER BY is appended after the optional search clause so that it stays last in the
        ' statement.
        sql = sql & " ORDER BY Pdate"
        da = New OleDbDataAdapter(sql, con)
        da.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        da.SelectCommand.Parameters.AddWithValue("@FromDate", txtFrom.Value.Date)
        ' Bound in the same order as the "?" marks: property, then start date, then end date.
        ' .Date drops the pickers' time of day.
        da.SelectCommand.Parameters.AddWithValue("@ToDate", txtTo.Value.Date)
        If Not String.IsNullOrEmpty(txtSearch.Text) Then
            ' Each LIKE has its own positional "?", so the same pattern is bound five times. For
            ' example, typing gas gives "%gas%", which matches a row whose type, detail, supplier,
            ' payment method or receipt contains gas anywhere.
            For n As Integer = 1 To 5
                da.SelectCommand.Parameters.AddWithValue("?", "%" & txtSearch.Text & "%")
            Next
        End If
        da.Fill(ds, "HotzaotList")
        MaxRows = ds.Tables("HotzaotList").Rows.Count
        lblCount.Text = CStr(MaxRows)
        ' In update mode the button is shown only when there is a row to pick.
        If HotzaotPeulaIndicator = 2 Then btnUpdate.Visible = (MaxRows <> 0)

        ' On an empty result Compute returns DBNull, whose text is empty; Val of an empty string
        ' is 0, so the label shows 0.00. A total of 1234.5 shows as 1,234.50.
        sachSchum = CDbl(Val(ds.Tables("HotzaotList").Compute("SUM(Schum)", "").ToString()))
        lblSachSchum.Text = Format(sachSchum, "#,##0.00")

        ' Headers follow the SELECT column order. Entry n of Koterot and of Rochav applies to grid
        ' column n.
        Dim Koterot() As String = {"קוד הוצאה", "קוד נכס", "ת.הוצאה", "ת.פרעון", "סוג הוצאה", "פירוט", _
                                   "ספק", "א.תשלום", "מס.צק", "קבלה", "סכום"}
        With dtgHotzaot
            .DataSource = ds.Tables("HotzaotList")
            ' A width of 0 hides a column. HotzaaId and NechesId are hidden but stay in the grid,
            ' so CellEnter can still read column 0. The fixed widths add up to 590, so with Perut
            ' at .Width - 650 the columns fill the grid less 60 pixels; for example, a grid 1000
            ' wide gives Perut 350.
            Dim Rochav() As Integer = {0, 0, 70, 70, 90, .Width - 650, 100, 70, 60, 60, 70}
            For n As Integer = 0 To 10
                .Columns(n).HeaderText = Koterot(n)
                .Columns(n).ReadOnly = True
                If Rochav(n) = 0 Then .Columns(n).Visible = False Else .Columns(n).Width = Rochav(n)
            Next
            ' "##,0.00" and the label's "#,##0.00" give the same text, for example 1,500.00.
            .Columns(10).DefaultCellStyle.Format = "##,0.00"
            .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        End With
        con.Close()
    End Sub

    ''' <summary>
    ''' The checks shared by save and update. An empty amount, or exactly "0", is refused as a new
    ''' payment's is.
    ''' </summary>
    Private Function BdokPirteyHotzaa() As Boolean
        ' Defaults are written into the text boxes themselves, so the row gets them and the user
        ' sees them. Empty cheque fields become "0".
        If String.IsNullOrEmpty(txtPerut.Text) Then txtPerut.Text = "ללא פרוט"
        If String.IsNullOrEmpty(txtCheckNum.Text) Then txtCheckNum.Text = "0"
        If String.IsNullOrEmpty(txtBankNum.Text) Then txtBankNum.Text = "0"
        If String.IsNullOrEmpty(txtSnifNum.Text) Then txtSnifNum.Text = "0"
        If String.IsNullOrEmpty(txtCheshbonNum.Text) Then txtCheshbonNum.Text = "0"
        If String.IsNullOrEmpty(txtSchum.Text) Or txtSchum.Text = "0" Then
            MsgBox("לא הוגדר סכום לפעולה זו", vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "סכום שגוי")
            ' Returns False only for the amount. Only the exact text "0" is caught, so "0.00"
            ' passes.
            txtSchum.Text = "0"
            txtSchum.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Copies the entry fields into a row by column name. It serves both the new row from SELECT *
    ''' and the existing row from the update SELECT, so every name here must appear in both. Dates
    ''' go in as the pickers' text and the amount as text. The DataRow converts each to its column's
    ''' type and throws if it can't. NechesId and HotzaaId are not set here.
    ''' </summary>
    Private Sub HaavarSadotLeShura(ByVal dr As DataRow)
        dr.Item("Hdate") = txtHdate.Text
        dr.Item("SugHotzaa") = cmbSugHotzaa.Text
        dr.Item("Perut") = txtPerut.Text
        dr.Item("OfenTashlum") = cmbOfenTashlum.Text
        dr.Item("CheckNum") = txtCheckNum.Text
        dr.Item("BankNum") = txtBankNum.Text
        dr.Item("SnifNum") = txtSnifNum.Text
        dr.Item("CheshbonNum") = txtCheshbonNum.Text
        dr.Item("Pdate") = txtPdate.Text
        dr.Item("Sapak") = txtSapak.Text
        dr.Item("Kabala") = txtKabala.Text
        dr.Item("Schum") = txtSchum.Text
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If Not BdokPirteyHotzaa() Then Exit Sub

        dsSV.Clear()
        ' The command builder derives its INSERT from this SELECT, so the select brings every
        ' column of the table.
        sqlSV = "SELECT * FROM tblHotzaot"
        daSV = New OleDbDataAdapter(sqlSV, con)
        daSV.Fill(dsSV, "HotzaaChadasha")
        ' Creating the builder attaches it to daSV, which then supplies the INSERT that Update
        ' needs. The variable itself is not used again.
        Dim svBuilder = New OleDbCommandBuilder(daSV)
        Dim drNewSV As DataRow = dsSV.Tables("HotzaaChadasha").NewRow
        drNewSV.Item("NechesId") = NechesIdChoose
        HaavarSadotLeShura(drNewSV)
        dsSV.Tables("HotzaaChadasha").Rows.Add(drNewSV)
        ' Only the added row is sent, as one INSERT.
        daSV.Update(dsSV, "HotzaaChadasha")
        con.Close()
        MsgBox("הוספת ההוצאה החדשה בוצעה בהצלחה", vbInformation + vbMsgBoxRight + vbMsgBoxRtlReading, "הוצאה חדשה")

        ' The list is reloaded to include the new expense, and then the fields are cleared for the
        ' next one.
        btnShow_Click(sender, e)
        NakeSadotHotzaaChadasha()
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        If Not BdokPirteyHotzaa() Then Exit Sub

        ' With the connection already open, Fill and Update leave it open. The Finally closes it
        ' even if Rows(0) or Update throws, for example when no row has HotzaaIdChoose.
        con.Open()
        Try
        dsHU.Clear()
        sqlHU = "SELECT HotzaaId,Hdate,SugHotzaa,Perut,OfenTashlum,CheckNum,BankNum,SnifNum,CheshbonNum,Pdate,Sapak,Kabala,Schum " & _
                "FROM tblHotzaot WHERE HotzaaId = ?"
        daHU = New OleDbDataAdapter(sqlHU, con)
        daHU.SelectCommand.Parameters.AddWithValue("@HotzaaId", HotzaaIdChoose)
        daHU.Fill(dsHU, "IdkunHotzaaKayemet")
        ' The builder keys the UPDATE on HotzaaId, so it stays in the select list.
        Dim huBuilder = New OleDbCommandBuilder(daHU)
        HaavarSadotLeShura(dsHU.Tables("IdkunHotzaaKayemet").Rows(0))
        ' Sends an UPDATE for that single modified row.
        daHU.Update(dsHU, "IdkunHotzaaKayemet")
        Finally
            con.Close()
        End Try
        MsgBox("פרטי ההוצאה עודכנו בהצלחה", vbInformation, "עדכון פרטי הוצאה קיימת")

        btnShow_Click(sender, e)
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' The warning names the expense last entered in the grid. For example, an amount of 1500
        ' reads 1,500.00.
        Dim MSGC As String = ""

        MSGC += "אזהרה" & vbCrLf
        MSGC += vbCrLf
        MSGC += "פעולה זו תבצע מחיקה של ההוצאה" & vbCrLf
        MSGC += "עבור: " & PerutChoose & vbCrLf
        MSGC += "בסכום של: " & Format(SchumChoose, "#,##0.00") & vbCrLf
        MSGC += vbCrLf
        MSGC += "האם לבצע פעולה זו" & vbCrLf

        If MsgBox(MSGC, vbYesNo + vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "מחיקה") = MsgBoxResult.Yes Then
            dsDE.Clear()
            sqlDE = "DELETE FROM tblHotzaot WHERE HotzaaId = ?"
            daDE = New OleDbDataAdapter(sqlDE, con)
            ' On this adapter's SelectCommand, the id binds to the DELETE's single "?".
            daDE.SelectCommand.Parameters.AddWithValue("@HotzaaId", HotzaaIdChoose)
            ' Fill runs the DELETE and returns no rows.
            daDE.Fill(dsDE, "MechakHotzaa")
            MsgBox("המחיקה בוצעה בהצלחה", vbInformation, "מחיקה")
        Else
            MsgBox("פעולת מחיקת ההוצאה בוטלה", vbExclamation, "ביטול מחיקה")
        End If
        ' The connection is closed after either answer, and the list is reloaded so that a deleted
        ' row disappears from it.
        con.Close()
        btnShow_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Keeps the chosen expense; in update mode its details are brought into the entry fields.
    ''' </summary>
    Private Sub dtgHotzaot_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dtgHotzaot.CellEnter
        ' Runs each time the current cell moves, by mouse or keyboard, so the chosen expense
        ' follows the current row.
        Dim intr As Integer = e.RowIndex
        ' Columns 0, 5 and 10 are HotzaaId, Perut and Schum by the SELECT order in
        ' LoadHotzaotList. A change to that SELECT must change these indices too.
        HotzaaIdChoose = dtgHotzaot.Item(0, intr).Value.ToString
        PerutChoose = dtgHotzaot.Item(5, intr).Value.ToString
        SchumChoose = dtgHotzaot.Item(10, intr).Value.ToString
        ' Only update mode copies the row into the entry fields.
        If HotzaotPeulaIndicator = 2 Then
            HatzegPirteyHotzaaForIdkun()
        End If
    End Sub

    ''' <summary>
    ''' Reads the chosen expense by id and puts its values into the entry fields. The connection is
    ''' not opened here, so Fill opens and closes it itself.
    ''' </summary>
    Private Sub HatzegPirteyHotzaaForIdkun()
        dsHU.Clear()
        sqlHU = "SELECT HotzaaId,Hdate,SugHotzaa,Perut,OfenTashlum,CheckNum,BankNum,SnifNum,CheshbonNum,Pdate,Sapak,Kabala,Schum " & _
                "FROM tblHotzaot WHERE HotzaaId = ?"
        daHU = New OleDbDataAdapter(sqlHU, con)
        daHU.SelectCommand.Parameters.AddWithValue("@HotzaaId", HotzaaIdChoose)
        daHU.Fill(dsHU, "PirteyHotzaaForIdkun")
        With dsHU.Tables("PirteyHotzaaForIdkun").Rows(0)
            ' The id selects one row, and each column is put into its field as text, dates
            ' included.
            txtHdate.Text = .Item("Hdate")
            cmbSugHotzaa.Text = .Item("SugHotzaa")
            ' The payment method comes first: changing it resets the cheque fields and the
            ' payment date, which are then set from the row.
            cmbOfenTashlum.Text = .Item("OfenTashlum")
            txtPerut.Text = .Item("Perut")
            txtCheckNum.Text = .Item("CheckNum")
            txtBankNum.Text = .Item("BankNum")
            txtSnifNum.Text = .Item("SnifNum")
            txtCheshbonNum.Text = .Item("CheshbonNum")
            txtPdate.Text = .Item("Pdate")
            txtSapak.Text = .Item("Sapak")
            txtKabala.Text = .Item("Kabala")
            txtSchum.Text = .Item("Schum")
        End With
    End Sub

    ''' <summary>
    ''' Cheque details show only for a cheque; any other method zeroes them and is paid on the
    ''' expense date.
    ''' </summary>
    Private Sub cmbOfenTashlum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOfenTashlum.SelectedIndexChanged
        ' "המחאה" is the cheque method. For any other method the cheque numbers become "0", so
        ' they are saved as "0", and the payment date becomes the expense date.
        If cmbOfenTashlum.Text <> "המחאה" Then
            pnlChecks.Visible = False
            txtCheckNum.Text = "0"
            txtBankNum.Text = "0"
            txtSnifNum.Text = "0"
            txtCheshbonNum.Text = "0"
            ' A cash expense is therefore paid on the day it was spent, and the list, which
            ' filters on payment date, shows it under that day.
            txtPdate.Value = txtHdate.Value
        Else
            pnlChecks.Visible = True
        End If
    End Sub

    Private Sub txtSchum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSchum.KeyPress
        ' Lets through only digits, ".", "-" and Backspace. Any other typed key is dropped before
        ' it reaches the box.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or e.KeyChar = ControlChars.Back)
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        ' Each keystroke reruns the full query, so the list narrows as the user types.
        If txtSearch.Visible Then btnShow_Click(sender, e)
    End Sub

#Region "Hadpes Hotzaot List"

    ''' <summary>
    ''' Copies the grid's rows into a plain table and shows it as report 4, with the title, totals,
    ''' the building's address and the logo.
    ''' </summary>
    Private Sub HadpesHotzaotList()
        ' The wait cursor stays on until the preview dialog closes and is disposed.
        Me.Cursor = Cursors.WaitCursor

        ' All columns are plain strings. The amount is formatted here as text, so the report
        ' prints it as given.
        Dim dsReport As New DataTable
        With dsReport
            .Columns.Add("Hdate")
            .Columns.Add("Pdate")
            .Columns.Add("SugHotzaa")
            .Columns.Add("Perut")
            .Columns.Add("Sapak")
            .Columns.Add("OfenTashlum")
            .Columns.Add("CheckNum")
            .Columns.Add("Kabala")
            .Columns.Add("Schum")
        End With

        ' The grid's columns were generated from ds, so the cell names are the SELECT's column
        ' names. The rows go to the report in the grid's order: by payment date and filtered by
        ' any search.
        For Each r As DataGridViewRow In dtgHotzaot.Rows
            dsReport.Rows.Add(CStr(r.Cells("Hdate").Value), CStr(r.Cells("Pdate").Value), _
                              CStr(r.Cells("SugHotzaa").Value), CStr(r.Cells("Perut").Value), CStr(r.Cells("Sapak").Value), _
                              CStr(r.Cells("OfenTashlum").Value), CStr(r.Cells("CheckNum").Value), CStr(r.Cells("Kabala").Value), _
                              Format(CDbl(r.Cells("Schum").Value), "#,##0.00"))
        Next

        ' The report's first data source receives the copied table.
        frmReview.rpvHotzaot.LocalReport.DataSources(0).Value = dsReport

        ' param(6) declares seven elements, indexed 0 to 6, one for each parameter below.
        Dim param(6) As ReportParameter
        param(0) = New ReportParameter("Title", lblPeula.Text, True)
        param(1) = New ReportParameter("Address", frmMain.lblAddress.Text, True)
        param(2) = New ReportParameter("City", frmMain.lblCity.Text, True)
        param(3) = New ReportParameter("SachSchum", lblSachSchum.Text, True)
        param(4) = New ReportParameter("SachPeulot", lblCount.Text, True)
        param(5) = New ReportParameter("PrintDate", CStr(Today.Date.ToString("dd/MM/yyyy")), True)
        param(6) = New ReportParameter("Logo", LogoImage, True)

        ' External images are enabled so that the report can load the Logo parameter's image.
        frmReview.rpvHotzaot.LocalReport.EnableExternalImages = True
        frmReview.rpvHotzaot.LocalReport.SetParameters(param)

        ' ReviewIndicator is set to 4 before frmReview opens.
        ReviewIndicator = 4
        frmReview.ShowDialog()
        ' After Dispose, the default instance of frmReview is created afresh the next time it is
        ' referenced.
        frmReview.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnPrintHotzaotList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintHotzaotList.Click
        HadpesHotzaotList()
    End Sub

#End Region

#Region "Buttons & Mouse Control"

    Private Sub btnBitul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBitul.Click
        ' Closes without saving anything. Each save, update or delete was already written when its
        ' button was pressed.
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()
    End Sub

    Private Sub btnVideo_Click(sender As Object, e As EventArgs) Handles btnVideo.Click
        ' frmMain set VideoNativ and frmVideo's title for this mode before opening the form.
        frmVideo.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each button on this form gets the green round image and a hand cursor while the mouse moves
    ''' over it, and the blue round image and default cursor when the mouse leaves. Both images are
    ''' taken from buttons on frmNeches.
    ''' </summary>
    Private Sub btnBitul_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBitul.MouseLeave
        btnBitul.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub

    Private Sub btnBitul_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub

    Private Sub btnVideo_MouseLeave(sender As Object, e As EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub

    Private Sub btnVideo_MouseMove(sender As Object, e As MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub

    Private Sub btnPrintHotzaotList_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintHotzaotList.MouseLeave
        btnPrintHotzaotList.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnPrintHotzaotList.Cursor = Cursors.Default
    End Sub

    Private Sub btnPrintHotzaotList_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPrintHotzaotList.MouseMove
        btnPrintHotzaotList.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnPrintHotzaotList.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The same hover swap for the delete button, which is visible only in delete mode.
    ''' </summary>
    Private Sub btnDelete_MouseLeave(sender As Object, e As EventArgs) Handles btnDelete.MouseLeave
        btnDelete.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnDelete.Cursor = Cursors.Default
    End Sub

    Private Sub btnDelete_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDelete.MouseMove
        btnDelete.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnDelete.Cursor = Cursors.Hand
    End Sub

    Private Sub btnUpdate_MouseLeave(sender As Object, e As EventArgs) Handles btnUpdate.MouseLeave
        btnUpdate.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnUpdate.Cursor = Cursors.Default
    End Sub

    Private Sub btnUpdate_MouseMove(sender As Object, e As MouseEventArgs) Handles btnUpdate.MouseMove
        btnUpdate.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnUpdate.Cursor = Cursors.Hand
    End Sub

    Private Sub btnSave_MouseLeave(sender As Object, e As EventArgs) Handles btnSave.MouseLeave
        btnSave.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnSave.Cursor = Cursors.Default
    End Sub

    Private Sub btnSave_MouseMove(sender As Object, e As MouseEventArgs) Handles btnSave.MouseMove
        btnSave.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnSave.Cursor = Cursors.Hand
    End Sub

    Private Sub btnShow_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShow.MouseLeave
        btnShow.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnShow.Cursor = Cursors.Default
    End Sub

    Private Sub btnShow_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnShow.MouseMove
        btnShow.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnShow.Cursor = Cursors.Hand
    End Sub

#End Region

End Class
