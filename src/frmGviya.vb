' This form shows one year of tblGviya rows for the property in NechesIdChoose, with one row per
' apartment. The user ticks month columns, and each edit is written back at once. The grid can
' also be sent to a report viewer. On load it makes sure tblGviya has a ChyuvItra column, then
' fills the year combo. Choosing a year first recomputes each apartment's ChyuvItra from that
' year's tblTakbulim payments, then reloads the grid. dsGV, daGV and sqlGV are scratch objects
' that each step clears or replaces before use, and con is the one connection shared by every
' query.
Imports System.Data.OleDb

Public Class frmGviya
    ''' <summary>
    ''' The connection string is set in frmGviya_Load. LoadGviyaShnati and dtgGviya_CellEndEdit open
    ''' and close it explicitly. The other adapters rely on Fill and Update opening a closed
    ''' connection themselves.
    ''' </summary>
    Dim con As New OleDbConnection
    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql As String
    Dim incDec As Integer
    Dim MaxRows As Integer

    Dim dsGV As New DataSet
    Dim daGV As New OleDbDataAdapter
    Dim sqlGV As String
    Dim incDecGV As Integer
    Dim MaxRowsGV As Integer

    ''' <summary>
    ''' ShanaNow is the current calendar year, set by HaaleShanimLaCombo. ShanaUser is the year
    ''' picked in cmbShana, passed as the Shana parameter to every year-filtered query.
    ''' </summary>
    Private ShanaNow, ShanaUser As Long

    ''' <summary>
    ''' Closes without writing anything here. Month edits have already been saved one cell at a time
    ''' by dtgGviya_CellEndEdit.
    ''' </summary>
    Private Sub btnBitul_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBitul.Click
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Close()
    End Sub
    Private Sub btnBitul_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBitul.MouseLeave
        btnBitul.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' The hover look is borrowed from images on frmNeches buttons. The same pair of handlers is
    ''' repeated for btnPrint and btnVideo.
    ''' </summary>
    Private Sub btnBitul_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub
    Private Sub frmGviya_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con.ConnectionString = DbProvider & DbSource
        ' This has to run before any query that selects ChyuvItra, because it may be the step that
        ' creates that column.
        BdokEimSadeItratChovBeTblGviyaKayam()

        HaaleShanimLaCombo()
        ' ShanaNow is only set inside HaaleShanimLaCombo, so this line must follow that call.
        Me.cmbShana.Text = ShanaNow
    End Sub
    ''' <summary>
    ''' A probe SELECT on ChyuvItra tells whether the column exists. Any exception from it is
    ''' treated as a missing column, which is then added and set to 0 on every existing row.
    ''' </summary>
    Private Sub BdokEimSadeItratChovBeTblGviyaKayam()
        Try
            dsGV.Clear()
            sqlGV = "SELECT ChyuvItra FROM tblGviya"
            daGV = New OleDbDataAdapter(sqlGV, con)
            daGV.Fill(dsGV, "BodekGviyaChyuvSade")
        Catch ex As Exception
            dsGV.Clear()
            ' The DDL is sent through an adapter's Fill. It returns no rows, so the dataset gains
            ' nothing, but the statement still runs against the database.
            sqlGV = "ALTER TABLE tblGviya ADD COLUMN ChyuvItra MONEY"
            daGV = New OleDbDataAdapter(sqlGV, con)
            daGV.Fill(dsGV, "HosefGviyaChyuvSade")

            dsGV.Clear()
            sqlGV = "SELECT GviyaId,ChyuvItra FROM tblGviya"
            daGV = New OleDbDataAdapter(sqlGV, con)
            daGV.Fill(dsGV, "MeapesGviyaChyuvSade")
            MaxRowsGV = dsGV.Tables("MeapesGviyaChyuvSade").Rows.Count
            ' The command builder derives the UPDATE from the SELECT, which includes GviyaId, so
            ' each changed row is matched by that key.
            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(daGV)

            Dim incDec2 As Integer = 0
            ' Update is called inside the loop, so each pass writes the row just set to 0. For 3
            ' rows that means 3 Update calls.
            While incDec2 <> MaxRowsGV
                dsGV.Tables("MeapesGviyaChyuvSade").Rows(incDec2).Item("ChyuvItra") = 0
                daGV.Update(dsGV, "MeapesGviyaChyuvSade")
                incDec2 += 1
            End While
        End Try
    End Sub
    ''' <summary>
    ''' Uses NechesIdChoose and ShanaUser, so ShanaUser must already hold the chosen year. Because
    ''' of On Error Resume Next, a failing statement is skipped and the rest still run, including
    ''' con.Close.
    ''' </summary>
    Private Sub LoadGviyaShnati()
        con.Open()
        On Error Resume Next
        ds.Clear()
        ' When checked, only rows with at least one month still False are kept. Unchecked shows
        ' every apartment row for the property and year.
        If Me.chkChayavim.CheckState = CheckState.Checked Then
            sql = "SELECT tblGviya.GviyaId, tblGviya.NechesId, tblGviya.DiraNum, tblDayarim.Lname, tblGviya.Shana, tblGviya.SchumShnati, tblGviya.ChyuvItra, tblGviya.Jan01, tblGviya.Feb02, tblGviya.Mar03, tblGviya.Apr04, tblGviya.May05, tblGviya.Jun06, tblGviya.Jul07, tblGviya.Aug08, tblGviya.Sep09, tblGviya.Oct10, tblGviya.Nov11, tblGviya.Dec12 FROM (tblNeches INNER JOIN tblDayarim ON tblNeches.[NechesId] = tblDayarim.[NechesId]) INNER JOIN tblGviya ON (tblDayarim.DiraNum = tblGviya.DiraNum) AND (tblNeches.[NechesId] = tblGviya.[NechesId]) WHERE ((tblGviya.Jan01 = False) OR (tblGviya.Feb02 = False) OR (tblGviya.Mar03 = False) OR (tblGviya.Apr04 = False) OR (tblGviya.May05 = False) OR (tblGviya.Jun06 = False) OR (tblGviya.Jul07 = False) OR (tblGviya.Aug08 = False) OR (tblGviya.Sep09 = False) OR (tblGviya.Oct10 = False) OR (tblGviya.Nov11 = False) OR (tblGviya.Dec12 = False)) AND (((tblGviya.NechesId)=?) AND ((tblGviya.Shana)=?)) ORDER BY tblGviya.DiraNum;"
        Else
            sql = "SELECT tblGviya.GviyaId, tblGviya.NechesId, tblGviya.DiraNum, tblDayarim.Lname, tblGviya.Shana, tblGviya.SchumShnati, tblGviya.ChyuvItra, tblGviya.Jan01, tblGviya.Feb02, tblGviya.Mar03, tblGviya.Apr04, tblGviya.May05, tblGviya.Jun06, tblGviya.Jul07, tblGviya.Aug08, tblGviya.Sep09, tblGviya.Oct10, tblGviya.Nov11, tblGviya.Dec12 FROM (tblNeches INNER JOIN tblDayarim ON tblNeches.[NechesId] = tblDayarim.[NechesId]) INNER JOIN tblGviya ON (tblDayarim.DiraNum = tblGviya.DiraNum) AND (tblNeches.[NechesId] = tblGviya.[NechesId]) WHERE (((tblGviya.NechesId)=?) AND ((tblGviya.Shana)=?)) ORDER BY tblGviya.DiraNum;"
        End If

        da = New System.Data.OleDb.OleDbDataAdapter(sql, con)
        ' OleDb binds parameters by position, not by name. They must be added in the order the ?
        ' marks appear: NechesId, then Shana.
        da.SelectCommand.Parameters.Add("@NechesId", OleDbType.Integer).Value = NechesIdChoose
        da.SelectCommand.Parameters.Add("@Shana", OleDbType.Integer).Value = ShanaUser
        da.Fill(ds, "GviyaShnati")

        ' Column indexes follow the SELECT list order. Index 0 (GviyaId) is hidden but is read
        ' back as the update key in CellEndEdit, and 7 through 18 are the twelve editable month
        ' flags.
        With dtgGviya
            .DataSource = ds.Tables("GviyaShnati")
            .Columns.Item(0).HeaderText = "קוד גבייה"
            .Columns.Item(0).Visible = False
            .Columns.Item(1).HeaderText = "קוד נכס"
            .Columns.Item(1).Visible = False
            .Columns.Item(2).HeaderText = "דירה"
            .Columns.Item(2).ReadOnly = True
            .Columns.Item(3).HeaderText = "שם משפחה"
            .Columns.Item(3).ReadOnly = True
            .Columns.Item(4).HeaderText = "שנה"
            .Columns.Item(4).ReadOnly = True
            .Columns.Item(5).HeaderText = "סכום שנתי"
            .Columns.Item(5).DefaultCellStyle.Format = "##,0.00"
            .Columns.Item(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Item(6).HeaderText = "יתרת חוב"
            .Columns.Item(6).DefaultCellStyle.Format = "##,0.00"
            .Columns.Item(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            ' ChyuvItra is shown read-only because SikumChovDayar recomputes it from payments.
            ' SchumShnati stays editable in the grid, but CellEndEdit writes only the month
            ' columns.
            .Columns.Item(6).ReadOnly = True
            .Columns.Item(7).HeaderText = "01"
            .Columns.Item(7).ReadOnly = False
            .Columns.Item(8).HeaderText = "02"
            .Columns.Item(8).ReadOnly = False
            .Columns.Item(9).HeaderText = "03"
            .Columns.Item(9).ReadOnly = False
            .Columns.Item(10).HeaderText = "04"
            .Columns.Item(10).ReadOnly = False
            .Columns.Item(11).HeaderText = "05"
            .Columns.Item(11).ReadOnly = False
            .Columns.Item(12).HeaderText = "06"
            .Columns.Item(12).ReadOnly = False
            .Columns.Item(13).HeaderText = "07"
            .Columns.Item(13).ReadOnly = False
            .Columns.Item(14).HeaderText = "08"
            .Columns.Item(14).ReadOnly = False
            .Columns.Item(15).HeaderText = "09"
            .Columns.Item(15).ReadOnly = False
            .Columns.Item(16).HeaderText = "10"
            .Columns.Item(16).ReadOnly = False
            .Columns.Item(17).HeaderText = "11"
            .Columns.Item(17).ReadOnly = False
            .Columns.Item(18).HeaderText = "12"
            .Columns.Item(18).ReadOnly = False

        End With
        con.Close()
    End Sub
    Private Sub HaaleShanimLaCombo()
        Me.cmbShana.Items.Clear()
        ShanaNow = DatePart("yyyy", Now)
        ' This gives 17 entries, from ShanaNow - 8 through ShanaNow + 8.
        For i = ShanaNow - 8 To ShanaNow + 8
            cmbShana.Items.Add(i)
        Next
    End Sub
    Private Sub cmbShana_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShana.SelectedIndexChanged
        Me.Cursor = Cursors.WaitCursor
        ' The combo text is converted implicitly to Long.
        ShanaUser = Me.cmbShana.Text
        ' The balance is recomputed before the grid loads, so the ChyuvItra column shows values
        ' for the year just chosen.
        SikumChyuvItraLeDayarLefiShana()
        LoadGviyaShnati()
        btnPrint.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Works in three passes. First it gets the property's apartment numbers from tblDayarim. Next
    ''' it sums each apartment's tblTakbulim.Schum whose Pdate falls in ShanaUser. Last it stores
    ''' SchumShnati minus that sum as ChyuvItra on the apartment's tblGviya row for the year.
    ''' </summary>
    Private Sub SikumChyuvItraLeDayarLefiShana()
        dsGV.Clear()
        sqlGV = "SELECT NechesId, DiraNum FROM tblDayarim WHERE NechesId = ? ORDER BY DiraNum"
        daGV = New OleDbDataAdapter(sqlGV, con)
        daGV.SelectCommand.Parameters.Add("@NechesId", OleDbType.Integer).Value = NechesIdChoose
        daGV.Fill(dsGV, "MispareyDirot")
        MaxRowsGV = dsGV.Tables("MispareyDirot").Rows.Count

        ' VB array bounds are inclusive, so these arrays hold MaxRowsGV + 1 slots. The loops only
        ' use indexes 0 to MaxRowsGV - 1. With no apartments, every loop is skipped.
        Dim MispareyDirot(MaxRowsGV) As Integer
        Dim SikumChovDayar(MaxRowsGV) As Double

        Dim incDecGV As Integer = 0
        While incDecGV <> MaxRowsGV
            MispareyDirot(incDecGV) = dsGV.Tables("MispareyDirot").Rows(incDecGV).Item("DiraNum")
            incDecGV += 1
        End While

        Dim SikumChovDayarKol As Double = 0
        incDecGV = 0
        While incDecGV <> MaxRowsGV
            dsGV.Clear()
            ' Payments are linked to apartments through DayarId. They are filtered by property, by
            ' apartment number and by the year part of Pdate.
            sqlGV = "SELECT  tblTakbulim.NechesId, tblDayarim.DiraNum, tblTakbulim.Pdate, tblTakbulim.Schum FROM tblDayarim INNER JOIN tblTakbulim ON tblDayarim.DayarId = tblTakbulim.DayarId WHERE (tblTakbulim.NechesId = ?) AND (DiraNum = ?) AND (DATEPART('yyyy',Pdate) = ?)  ORDER BY DiraNum"
            daGV = New OleDbDataAdapter(sqlGV, con)
            daGV.SelectCommand.Parameters.Add("@NechesId", OleDbType.Integer).Value = NechesIdChoose
            daGV.SelectCommand.Parameters.Add("@DiraNum", OleDbType.Integer).Value = MispareyDirot(incDecGV)
            daGV.SelectCommand.Parameters.Add("@Shana", OleDbType.Integer).Value = ShanaUser
            daGV.Fill(dsGV, "SikumChovDayar")

            SikumChovDayarKol = 0
            ' SUM over no rows yields DBNull, whose ToString is empty, and Val of that is 0. So an
            ' apartment with no payments that year gets a sum of 0.
            SikumChovDayarKol = Val(dsGV.Tables("SikumChovDayar").Compute("SUM(Schum)", "").ToString)
            SikumChovDayar(incDecGV) = SikumChovDayarKol
            incDecGV += 1
        End While

        incDecGV = 0
        While incDecGV <> MaxRowsGV
            dsGV.Clear()
            ' Parameter order again matches the ? order: NechesId, DiraNum, then Shana.
            sqlGV = "SELECT GviyaId,NechesId,DiraNum,SchumShnati,ChyuvItra,Shana FROM tblGviya WHERE (NechesId = ?) AND (DiraNum = ?) AND (Shana = ?) ORDER BY DiraNum"
            daGV = New OleDbDataAdapter(sqlGV, con)
            daGV.SelectCommand.Parameters.Add("@NechesId", OleDbType.Integer).Value = NechesIdChoose
            daGV.SelectCommand.Parameters.Add("@DiraNum", OleDbType.Integer).Value = MispareyDirot(incDecGV)
            daGV.SelectCommand.Parameters.Add("@Shana", OleDbType.Integer).Value = ShanaUser
            daGV.Fill(dsGV, "MachnisItra")
            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(daGV)

            ' If the apartment has no tblGviya row for the year, Rows(0) throws and the catch
            ' skips that apartment. Only the first matching row is updated. For example,
            ' SchumShnati 1200 with payments of 300 and 200 gives ChyuvItra 700.
            Try
                If dsGV.Tables("MachnisItra").Rows(0).Item("DiraNum") = MispareyDirot(incDecGV) Then
                    dsGV.Tables("MachnisItra").Rows(0).Item("ChyuvItra") = dsGV.Tables("MachnisItra").Rows(0).Item("SchumShnati") - SikumChovDayar(incDecGV)
                    daGV.Update(dsGV, "MachnisItra")
                End If
            Catch ex As Exception
            End Try
            incDecGV += 1
        End While
    End Sub
    ''' <summary>
    ''' Copies every grid row, by column name, into an untyped DataTable bound to the report on
    ''' frmReview. The two amounts are pre-formatted as strings, so 1234.5 becomes "1,234.50".
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        Dim KabaltExcel As New DataTable

        Dim DiraNum, Lname As String
        Dim Jan, Feb, Mar, Apr, May, Jun, Jul, Aug, Sep, Oct, Nov, Dec As String
        Dim SchumShana, ChyuvItra As Double
        Dim ShanaUserRep As Integer

        With KabaltExcel
            .Columns.Add("DiraNum")
            .Columns.Add("Lname")
            .Columns.Add("Shana")

            .Columns.Add("SchumShnati")
            .Columns.Add("ChyuvItra")

            .Columns.Add("Jan01")
            .Columns.Add("Feb02")
            .Columns.Add("Mar03")
            .Columns.Add("Apr04")
            .Columns.Add("May05")
            .Columns.Add("Jun06")
            .Columns.Add("Jul07")
            .Columns.Add("Aug08")
            .Columns.Add("Sep09")
            .Columns.Add("Oct10")
            .Columns.Add("Nov11")
            .Columns.Add("Dec12")
        End With

        For Each theRow As DataGridViewRow In dtgGviya.Rows

            DiraNum = CStr(theRow.Cells("DiraNum").Value)
            Lname = CStr(theRow.Cells("Lname").Value)
            ShanaUserRep = CInt(theRow.Cells("Shana").Value)
            SchumShana = CDbl(theRow.Cells("SchumShnati").Value)
            ChyuvItra = CDbl(theRow.Cells("ChyuvItra").Value)

            Jan = CStr(theRow.Cells("Jan01").Value)
            Feb = CStr(theRow.Cells("Feb02").Value)
            Mar = CStr(theRow.Cells("Mar03").Value)
            Apr = CStr(theRow.Cells("Apr04").Value)
            May = CStr(theRow.Cells("May05").Value)
            Jun = CStr(theRow.Cells("Jun06").Value)
            Jul = CStr(theRow.Cells("Jul07").Value)
            Aug = CStr(theRow.Cells("Aug08").Value)
            Sep = CStr(theRow.Cells("Sep09").Value)
            Oct = CStr(theRow.Cells("Oct10").Value)
            Nov = CStr(theRow.Cells("Nov11").Value)
            Dec = CStr(theRow.Cells("Dec12").Value)

            With KabaltExcel
                .Rows.Add(DiraNum, Lname, ShanaUserRep, Format(SchumShana, "#,##0.00"), Format(ChyuvItra, "#,##0.00"), Jan, Feb, Mar, Apr, May, Jun, Jul, Aug, Sep, Oct, Nov, Dec)
            End With
        Next
        frmReview.rpvGviya.LocalReport.DataSources.Item(0).Value = KabaltExcel
        ' Rpar(4) declares five elements, indexes 0 through 4, one for each report parameter set
        ' below.
        Dim Rpar(4) As Microsoft.Reporting.WinForms.ReportParameter
        Rpar(0) = New Microsoft.Reporting.WinForms.ReportParameter("Address", frmMain.lblAddress.Text, True)
        Rpar(1) = New Microsoft.Reporting.WinForms.ReportParameter("City", frmMain.lblCity.Text, True)
        Rpar(2) = New Microsoft.Reporting.WinForms.ReportParameter("PrintDate", Today.Date.ToString("dd/MM/yyyy"), True)
        Rpar(3) = New Microsoft.Reporting.WinForms.ReportParameter("ShanaDoch", Me.cmbShana.Text, True)
        ' The logo is passed as a file path with a "File:\" prefix. EnableExternalImages is set so
        ' the local report is allowed to load that external image.
        Rpar(4) = New Microsoft.Reporting.WinForms.ReportParameter("Logo", "File:\" & LogoImage, True)
        frmReview.rpvGviya.LocalReport.EnableExternalImages = True
        frmReview.rpvGviya.LocalReport.SetParameters(Rpar)
        ' ReviewIndicator is a shared flag set just before the shared frmReview is shown.
        ReviewIndicator = 6
        frmReview.ShowDialog()
        ' Disposing after the modal dialog closes means the next reference to frmReview gets a
        ' fresh default instance.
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
    ''' <summary>
    ''' Moving focus off the grid ends the current edit. A clicked month checkbox is then committed
    ''' at once and CellEndEdit saves it, instead of waiting for the user to leave the cell.
    ''' </summary>
    Private Sub dtgGviya_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgGviya.CellContentClick
        txtGetOutFromGrid.Text = "ccc"
        btnBitul.Focus()
        txtGetOutFromGrid.Text = "ccc4"
    End Sub
    ''' <summary>
    ''' Writes all twelve month flags of the current row back to tblGviya, keyed by the hidden
    ''' GviyaId in column 0. It does not recompute ChyuvItra.
    ''' </summary>
    Private Sub dtgGviya_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgGviya.CellEndEdit
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        ' CardNum holds the GviyaId of the edited row and becomes the WHERE parameter below.
        Dim CardNum As Integer
        Dim CurrentRow As Integer = dtgGviya.CurrentRow.Index
        CardNum = dtgGviya.Item(0, CurrentRow).Value

        Dim Jan01 As Boolean = dtgGviya.Item(7, CurrentRow).Value
        Dim Feb02 As Boolean = dtgGviya.Item(8, CurrentRow).Value
        Dim Mar03 As Boolean = dtgGviya.Item(9, CurrentRow).Value
        Dim Apr04 As Boolean = dtgGviya.Item(10, CurrentRow).Value
        Dim May05 As Boolean = dtgGviya.Item(11, CurrentRow).Value
        Dim Jun06 As Boolean = dtgGviya.Item(12, CurrentRow).Value
        Dim Jul07 As Boolean = dtgGviya.Item(13, CurrentRow).Value
        Dim Aug08 As Boolean = dtgGviya.Item(14, CurrentRow).Value
        Dim Sep09 As Boolean = dtgGviya.Item(15, CurrentRow).Value
        Dim Oct10 As Boolean = dtgGviya.Item(16, CurrentRow).Value
        Dim Nov11 As Boolean = dtgGviya.Item(17, CurrentRow).Value
        Dim Dec12 As Boolean = dtgGviya.Item(18, CurrentRow).Value

        Dim sql5 As String
        ' The twelve SET placeholders come first and the WHERE placeholder last. The parameters
        ' below are added in exactly that positional order.
        sql5 = "UPDATE tblGviya SET Jan01 = ?, Feb02 = ?, Mar03 = ?, " & _
            "Apr04 = ?, May05 = ?, Jun06 = ?, Jul07 = ?, " & _
            "Aug08 = ?, Sep09 = ?, Oct10 = ?, Nov11 = ?, Dec12 = ?" & _
            " WHERE GviyaId = ?"

        With New OleDbCommand
            .CommandText = sql5
            .Connection = con
            .Parameters.Add("@Jan01", OleDbType.Boolean).Value = Jan01
            .Parameters.Add("@Feb02", OleDbType.Boolean).Value = Feb02
            .Parameters.Add("@Mar03", OleDbType.Boolean).Value = Mar03
            .Parameters.Add("@Apr04", OleDbType.Boolean).Value = Apr04
            .Parameters.Add("@May05", OleDbType.Boolean).Value = May05
            .Parameters.Add("@Jun06", OleDbType.Boolean).Value = Jun06
            .Parameters.Add("@Jul07", OleDbType.Boolean).Value = Jul07
            .Parameters.Add("@Aug08", OleDbType.Boolean).Value = Aug08
            .Parameters.Add("@Sep09", OleDbType.Boolean).Value = Sep09
            .Parameters.Add("@Oct10", OleDbType.Boolean).Value = Oct10
            .Parameters.Add("@Nov11", OleDbType.Boolean).Value = Nov11
            .Parameters.Add("@Dec12", OleDbType.Boolean).Value = Dec12
            .Parameters.Add("@GviyaId", OleDbType.Integer).Value = CardNum
            .ExecuteNonQuery()
        End With
        con.Close()
    End Sub

    Private Sub btnVideo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVideo.Click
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
    ''' Reloads the grid with the current ShanaUser, without recomputing ChyuvItra.
    ''' </summary>
    Private Sub chkChayavim_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkChayavim.CheckedChanged
        LoadGviyaShnati()
    End Sub
End Class
