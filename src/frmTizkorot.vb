' Lists, adds, marks and deletes reminders in tblTizkoret for the one record whose id is
' Variables.NechesIdChoose. All handlers share one OleDb connection, which each opens if closed
' and closes when done. LoadTizkorot rebuilds the grid from a query chosen by ButzaIndex, which
' the three option buttons set, or from a LIKE search when txtSearch has text. Each of those
' triggers reloads the grid. Editing a grid cell writes the Butza flag back at once, the Delete
' key removes the selected rows, and the save button appends a row through a command builder, then
' clears the form and reloads.
Imports System.Data.OleDb

Public Class frmTizkorot
    Dim con As New OleDbConnection

    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql As String
    Dim incDec As Integer
    Dim MaxRows As Integer

    Dim dsSV As New DataSet
    Dim daSV As New OleDbDataAdapter
    Dim sqlSV As String
    Dim incDecSV As Integer
    Dim MaxRowsSV As Integer

    Dim dsTZ As New DataSet
    Dim daTZ As New OleDbDataAdapter
    Dim sqlTZ As String
    Dim incDecTZ As Integer
    Dim MaxRowsTZ As Integer


    ''' <summary>
    ''' Holds the id of the grid row last entered, set in dtgTizkoret_CellEnter.
    ''' </summary>
    Dim TizkoretIdChoose As Integer
    ''' <summary>
    ''' Picks the filter in LoadTizkorot: 1 for done only, 2 for not done only, 3 for all. Any other
    ''' value leaves sqlTZ as the previous query.
    ''' </summary>
    Dim ButzaIndex As Byte

    Private Sub frmTizkorot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con.ConnectionString = Variables.DbProvider & Variables.DbSource
        ' Starts on not-done reminders, to match optLoButza, which is checked two lines later; if
        ' that changes the button's state, its handler loads the grid again.
        ButzaIndex = 2
        LoadTizkorot()
        optLoButza.Checked = True
        NakeTofes()
        ' In states 1 and 2 of Matzav no reminder can be saved, and the Delete handler blocks on
        ' the same two states.
        If Matzav = 1 Or Matzav = 2 Then
            btnSaveTizkoret.Visible = False
        Else
            btnSaveTizkoret.Visible = True
        End If
    End Sub
    Private Sub LoadTizkorot()
        If con.State = ConnectionState.Closed Then con.Open()

        ' Clears the old rows before Fill, so the results replace the last load rather than add to
        ' it.
        dsTZ.Clear()
        Select Case ButzaIndex
            Case 1
                sqlTZ = "SELECT TizkoretId,NechesId,TDate,TTime,Butza,Tizkoret FROM tblTizkoret WHERE (NechesId = " & Variables.NechesIdChoose & ") AND (Butza = True) ORDER BY TDate DESC,TTime DESC"
            Case 2
                sqlTZ = "SELECT TizkoretId,NechesId,TDate,TTime,Butza,Tizkoret FROM tblTizkoret WHERE (NechesId = " & Variables.NechesIdChoose & ") AND (Butza = False) ORDER BY TDate DESC,TTime DESC"
            Case 3
                sqlTZ = "SELECT TizkoretId,NechesId,TDate,TTime,Butza,Tizkoret FROM tblTizkoret WHERE (NechesId = " & Variables.NechesIdChoose & ") ORDER BY TDate DESC,TTime DESC"
        End Select
        ' A non-empty search overrides the option buttons: the Butza condition is dropped and the
        ' text is matched against date, time and reminder text.
        If String.IsNullOrEmpty(txtSearch.Text) = True Then
            sqlTZ = sqlTZ
        Else
            sqlTZ = "SELECT TizkoretId,NechesId,TDate,TTime,Butza,Tizkoret FROM tblTizkoret WHERE (NechesId = " & Variables.NechesIdChoose & ") AND ((TDate  LIKE ?) OR (TTime  LIKE ?) OR (Tizkoret  LIKE ?))ORDER BY TDate DESC,TTime DESC"
        End If
        daTZ = New OleDbDataAdapter(sqlTZ, con)
        ' OleDb binds ? placeholders by position, so the three values are added in the order of
        ' the three LIKE tests. Wrapping the text in % matches it anywhere, e.g. "ab" matches
        ' "xabz".
        If Not String.IsNullOrEmpty(txtSearch.Text) Then
            With daTZ.SelectCommand.Parameters
                .AddWithValue("?", "%" & txtSearch.Text & "%")
                .AddWithValue("?", "%" & txtSearch.Text & "%")
                .AddWithValue("?", "%" & txtSearch.Text & "%")
            End With
        End If
        daTZ.Fill(dsTZ, "TizkoretList")

        ' Column indexes follow the SELECT list: 0 is the id, 1 the record id, then date, time,
        ' done flag and text. Only the done flag is editable, and that is the value CellEndEdit
        ' writes back.
        With dtgTizkoret
            .DataSource = dsTZ.Tables("TizkoretList")
            .Columns(0).HeaderText = "קוד תזכורת"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False

            .Columns(2).HeaderText = "תאריך"
            .Columns(2).Width = 70
            .Columns(2).DefaultCellStyle.Format = "dd/MM/yyyy"
            .Columns(2).ReadOnly = True

            .Columns(3).HeaderText = "שעה"
            .Columns(3).Width = 40
            .Columns(3).DefaultCellStyle.Format = "t"
            .Columns(3).ReadOnly = True

            .Columns(4).HeaderText = "בוצע"
            .Columns(4).Width = 40
            .Columns(4).ReadOnly = False

            .Columns(5).HeaderText = "תזכורת"
            ' The text column gets the grid width less 220, which is the 150 of the other visible
            ' columns plus 70 more; e.g. a 600-wide grid gives 380.
            .Columns(5).Width = .Width - 220
            .Columns(5).ReadOnly = True
        End With

        con.Close()
    End Sub
    Private Sub dtgTizkoret_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgTizkoret.CellContentClick
        ' Moving focus out of the grid ends the pending edit, so clicking the checkbox makes
        ' CellEndEdit run at once.
        txtGetOutFromGrid.Text = "ccc"
        btnSaveTizkoret.Focus()
        txtGetOutFromGrid.Text = "ccc4"
    End Sub
    Private Sub dtgTizkoret_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgTizkoret.CellEndEdit
        If con.State = ConnectionState.Closed Then con.Open()

        Dim chosenRow As Integer
        ' Reads the current row rather than e.RowIndex, so the id and flag come from the row that
        ' has focus.
        chosenRow = dtgTizkoret.CurrentRow.Index
        Dim tidId As Integer = dtgTizkoret.Item(0, chosenRow).Value
        Dim tButza As Boolean = dtgTizkoret.Item(4, chosenRow).Value

        If tidId = Nothing Then
            Exit Sub
        End If

        Dim strSQLEnd As String
        ' The Boolean joins the text as True or False, the same literal form the SELECT filters
        ' use, e.g. UPDATE tblTizkoret SET Butza = True WHERE TizkoretId = 7.
        strSQLEnd = "UPDATE tblTizkoret SET Butza = " & tButza & " WHERE TizkoretId = " & tidId

        Dim cmd As New OleDbCommand
        With cmd
            .CommandText = strSQLEnd
            .Connection = con
            .ExecuteNonQuery()
        End With
        con.Close()


    End Sub
    Private Sub dtgTizkoret_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgTizkoret.KeyDown
        ' The Delete key takes the selected rows out of the grid, and here out of the table too. A
        ' finished Demo or Rent period allows no deleting, as it allows no saving.
        If e.KeyCode <> Keys.Delete Then Exit Sub
        e.Handled = (Matzav = 1 Or Matzav = 2)
        If e.Handled Then Exit Sub
        If con.State = ConnectionState.Closed Then con.Open()
        ' Sends one DELETE per selected row, keyed by the id in column 0; e.Handled stays False
        ' here, so the grid's own row removal still follows.
        For Each drTizkoret As DataGridViewRow In dtgTizkoret.SelectedRows
            Dim cmd As New OleDbCommand("DELETE FROM tblTizkoret WHERE TizkoretId = ?", con)
            cmd.Parameters.AddWithValue("@TizkoretId", drTizkoret.Cells(0).Value)
            cmd.ExecuteNonQuery()
        Next
        con.Close()
    End Sub
    Private Sub dtgTizkoret_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgTizkoret.CellEnter
        Dim chosenRow As Integer
        Dim chosenCol As Integer = 0

        chosenRow = dtgTizkoret.CurrentRow.Index
        On Error Resume Next
        ' The column 0 value is turned into a string and then implicitly back into an Integer.
        ' Under On Error Resume Next, a row with no id leaves TizkoretIdChoose unchanged.
        TizkoretIdChoose = dtgTizkoret.Item(0, chosenRow).Value.ToString

    End Sub
    Private Sub optButza_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optButza.CheckedChanged
        ' Each option button sets the filter and reloads. CheckedChanged fires on uncheck as well
        ' as check, so switching buttons reloads more than once.
        ButzaIndex = 1
        LoadTizkorot()
    End Sub
    Private Sub optLoButza_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLoButza.CheckedChanged
        ButzaIndex = 2
        LoadTizkorot()
    End Sub
    Private Sub optHakol_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optHakol.CheckedChanged
        ButzaIndex = 3
        LoadTizkorot()
    End Sub
    Private Sub txtTizkoret_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTizkoret.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the text box saves exactly as the button does, including the empty-text
            ' check.
            btnSaveTizkoret_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Resets the fields to empty text, today's date and the current time as hours:minutes, e.g.
    ''' 14:05. Clearing txtSearch fires its TextChanged, which reloads the grid if the box had text.
    ''' </summary>
    Private Sub NakeTofes()
        txtSearch.Text = ""
        txtTDate.Value = Today.Date
        txtTTime.Text = Format(Now, "HH:mm")
        txtTizkoret.Text = ""
        txtTizkoret.Focus()
    End Sub
    Private Sub txtTizkoret_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTizkoret.KeyPress
    End Sub
    Private Sub txtTizkoret_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTizkoret.TextChanged

    End Sub
    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        ' Every keystroke reruns the query.
        LoadTizkorot()
    End Sub
    Private Sub btnSaveTizkoret_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveTizkoret.Click

        If String.IsNullOrEmpty(txtTizkoret.Text) Then
            MsgBox("נא הקלד משימה חדשה", vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "לא הוקלדה משימה")
            txtTizkoret.Focus()
            Exit Sub
        End If


        If con.State = ConnectionState.Closed Then con.Open()

        ' Loads the whole table so the command builder has a schema to derive the INSERT that
        ' Update runs for the added row. The builder must exist before Update is called.
        dsSV.Clear()
        sqlSV = "SELECT *FROM tblTizkoret"
        daSV = New OleDbDataAdapter(sqlSV, con)
        daSV.Fill(dsSV, "NewTizkoret")


        Dim cbSV As New OleDbCommandBuilder(daSV)
        'Create new row and add to DataTable
        Dim drSV As DataRow
        ' Only these four columns are set; the others go in as the new DataRow leaves them.
        drSV = dsSV.Tables("NewTizkoret").NewRow
        With drSV
            .Item("NechesId") = Variables.NechesIdChoose
            .Item("TDate") = txtTDate.Text
            .Item("TTime") = txtTTime.Text
            .Item("Tizkoret") = txtTizkoret.Text
        End With
        dsSV.Tables("NewTizkoret").Rows.Add(drSV)

        daSV.Update(dsSV, "NewTizkoret")

        con.Close()
        ' The form is reset before the reload, so the cleared search leaves the list under the
        ' current option filter.
        NakeTofes()
        LoadTizkorot()
    End Sub
    Private Sub txtTTime_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTTime.KeyPress
        ' Only digits and the colon are let through; other characters are dropped.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ":")
    End Sub
    Private Sub txtTTime_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTTime.LostFocus
        ' Compares text, not numbers: characters 1–2 must sort between 00 and 23, and the text
        ' from position 4 between 00 and 59. For example, 09:30 passes, while 24:10 fails on the
        ' hour.
        If (Mid(txtTTime.Text, 1, 2) < "00") Or (Mid(txtTTime.Text, 1, 2) > "23") Or (Mid(txtTTime.Text, 4) < "00") Or (Mid(txtTTime.Text, 4) > "59") Then
            MsgBox("השעה לא הוקלדה כראוי, נא בדוק שוב", vbCritical + vbMsgBoxRight, "שגיאת שעה")
            txtTTime.Focus()
        End If
    End Sub
    Private Sub btnSaveTizkoret_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveTizkoret.MouseLeave
        ' Borrows images from frmNeches's buttons for a hover effect: green while the pointer
        ' moves over the button, light blue once it leaves.
        btnSaveTizkoret.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnSaveTizkoret.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub btnSaveTizkoret_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSaveTizkoret.MouseMove
        btnSaveTizkoret.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnSaveTizkoret.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
End Class
