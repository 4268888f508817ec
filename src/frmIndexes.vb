' Maintains three lookup lists for the current NechesIdChoose, stored in tblVaadMembers,
' tblSugTakbul and tblSugHotzaa. Each list has its own grid and a textbox showing the selected
' name. On load the connection string is set and each list is read; entering a grid cell copies
' that row's id and name into form fields, which the update and delete buttons then act on. Add
' and update open the shared connection, run a parameterised duplicate query on it, then write
' through an OleDbCommandBuilder; delete asks for confirmation and runs a DELETE. Every write
' closes the connection and reloads its list, and each list has one reserved name that its three
' buttons refuse.
Imports System.Data.OleDb

Public Class frmIndexes
#Region "הכרזות"

    'DB1
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Holds the committee list table, the add's VMemberChadash table and the update's VMIdkun
    ''' table; ds.Clear in the add empties all of them, including the one bound to the grid.
    ''' </summary>
    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql As String
    Dim incDec As Integer
    Dim MaxRows As Integer

    'DB2
    Dim dsDB As New DataSet
    ''' <summary>
    ''' Used only by the three duplicate checks. Each check clears dsDB, refills it under its own
    ''' table name and leaves that table's row count in MaxRowsDB.
    ''' </summary>
    Dim daDB As New OleDbDataAdapter
    Dim sqlDB As String
    Dim incDecDB As Integer
    Dim MaxRowsDB As Integer

    'DB טבלת סוגי תקבולים
    Dim dsTK As New DataSet
    ''' <summary>
    ''' dsTK and daTK serve both the SugTakbul list load and its add, so the add's dsTK.Clear also
    ''' empties the bound list until LoadSugTakbulList refills it.
    ''' </summary>
    Dim daTK As New OleDbDataAdapter
    Dim sqlTK As String
    Dim incDecTK As Integer
    Dim MaxRowsTK As Integer

    'DB הכרזה 2 - עדכון
    Dim dsUC As New DataSet
    ''' <summary>
    ''' Used by the SugTakbul and SugHotzaa updates, each of which reads one row by id, edits it and
    ''' writes it back.
    ''' </summary>
    Dim daUC As New OleDbDataAdapter
    Dim sqlUC As String
    Dim incDecUC As Integer
    Dim MaxRowsUC As Integer

    'DB של מחיקה מחק הוספתי הכרזה3
    Dim dsDE As New DataSet
    ''' <summary>
    ''' Runs the DELETE of all three delete buttons; a DELETE returns no rows, so dsDE never
    ''' receives data.
    ''' </summary>
    Dim daDE As New OleDbDataAdapter
    Dim sqlDE As String
    Dim incDecDE As Integer
    Dim MaxRowsDE As Integer


    'DB טבלת סוגי הוצאות
    Dim dsHO As New DataSet
    ''' <summary>
    ''' Same double role as dsTK, for the SugHotzaa list load and its add.
    ''' </summary>
    Dim daHO As New OleDbDataAdapter
    Dim sqlHO As String
    Dim incDecHO As Integer
    Dim MaxRowsHO As Integer

    'Private Variables אינדקס חברי ועד
    Dim ShemChaverVaad As String
    ''' <summary>
    ''' These hold the name of the row last loaded or entered in each grid. Update and delete test
    ''' them against the reserved name alongside the textbox, and the delete prompt shows them.
    ''' </summary>
    Dim ShemSugTakbul As String
    Dim ShemSugHotzaa As String

    'These will be holding the id from the datagridview row of vmembers (kfilot tashloom)
    Dim VMemberIdChoose As Long
    ''' <summary>
    ''' Filled from column 0 of the entered grid row and used as the id in the WHERE of update and
    ''' delete. They change only on CellEnter, so editing the textbox does not change which row is
    ''' written or removed.
    ''' </summary>
    Dim SugTakbulIdChoose As Long
    Dim SugHotzaaIdChoose As Long

    'These will be holding data to whether premises or VMember have no duplicates (kfilot tashloom) 
    Dim VmemberKaful As Byte
    ''' <summary>
    ''' Set to 1 by the matching BdokKfilut sub when a row with the same NechesId and name exists,
    ''' and to 0 otherwise; callers read them right after the call.
    ''' </summary>
    Dim SugTakbulKaful As Byte
    Dim SugHotzaaKaful As Byte


#End Region

    Private Sub btnBitul_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBitul.Click

        ' Every add, update and delete commits as soon as its own button runs, so closing here
        ' only discards text typed but not saved.
        MsgBox("לא בוצעה אף פעולה", vbInformation + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()

    End Sub
    Private Sub btnBitul_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles btnBitul.MouseLeave

        ' Hover feedback borrows the background images of two buttons on frmNeches: leaving
        ' restores the blue image, moving over sets the green one.
        Me.btnBitul.BackgroundImage = My.Forms.frmNeches.btnLightBlueRound.BackgroundImage
        Me.btnBitul.Cursor = Cursors.Default

    End Sub
    Private Sub btnBitul_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnBitul.MouseMove

        Me.btnBitul.BackgroundImage = My.Forms.frmNeches.btnLightGreenRound.BackgroundImage
        Me.btnBitul.Cursor = Cursors.Hand

    End Sub

#Region "טעינות בעת עלית המסך ופונקצייות"
    Private Sub frmIndexes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Must be set before any Load sub runs, since each of them opens con; every later Open on
        ' this form reuses this string.
        con.ConnectionString = DbProvider & DbSource

        ' Each list opens and closes con on its own, so the three calls are independent of one
        ' another.
        LoadVaadMembersList()
        LoadSugTakbulList()
        LoadSugHotzaaList()

    End Sub

    '----------------------------------------------------------------------------------------------------------------------
    ' Function that will load sug takbul list from the data base to the datagridview
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub LoadSugTakbulList()

        txtSugTakbul.Text = ""
        ' con must be closed on entry; every caller closes it before reloading. The Open sits
        ' above On Error Resume Next, so a failed Open still raises, while any later error moves
        ' on to the next statement and lets con.Close at the end run.
        con.Open()
        On Error Resume Next

        ' Clear empties every table in dsTK, including one left by an add, so the list is rebuilt
        ' from nothing.
        dsTK.Clear()

        ' Only rows of the current NechesIdChoose are listed, sorted by name.
        sqlTK = "SELECT SugTakbulId,NechesId,SugTakbul FROM tblSugTakbul WHERE NechesId = " & NechesIdChoose & " ORDER BY SugTakbul"
        daTK = New OleDbDataAdapter(sqlTK, con)
        daTK.Fill(dsTK, "SugTakbulList")

        With dtgSugTakbul

            .DataSource = dsTK.Tables("SugTakbulList")

            ' The two id columns stay in the table for CellEnter to read but are hidden. The name
            ' column takes the grid width less 70 pixels, e.g. a 300-pixel grid gives a 230-pixel
            ' column.
            .Columns(0).HeaderText = "קוד סוג תקבול"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "סוג תקבול"
            .Columns(2).Width = .Width - 70
            .Columns(2).ReadOnly = True

        End With

        'Reading the first sug takbul and updating the relevant textbox
        ShemSugTakbul = dsTK.Tables("SugTakbulList").Rows(0).Item("SugTakbul")
        ' When the list has no rows, the Rows(0) read above fails and execution resumes here, so
        ' the textbox receives whatever name ShemSugTakbul held before.
        txtSugTakbul.Text = ShemSugTakbul



        con.Close()

    End Sub

    '----------------------------------------------------------------------------------------------------------------------
    ' Function that will load sug hotzaa list from the data base to the datagridview
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub LoadSugHotzaaList()

        txtSugHotzaa.Text = ""
        con.Open()
        On Error Resume Next

        dsHO.Clear()

        ' Same shape as the SugTakbul load: filtered by NechesIdChoose, sorted by name, with the
        ' two id columns hidden further down.
        sqlHO = "SELECT SugHotzaaId,NechesId,SugHotzaa FROM tblSugHotzaa WHERE NechesId = " & NechesIdChoose & " ORDER BY SugHotzaa"
        daHO = New OleDbDataAdapter(sqlHO, con)
        daHO.Fill(dsHO, "SugHotzaaList")

        With dtgSugHotzaa

            .DataSource = dsHO.Tables("SugHotzaaList")

            .Columns(0).HeaderText = "קוד סוג הוצאה"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "סוג הוצאה"
            .Columns(2).Width = .Width - 70
            .Columns(2).ReadOnly = True

        End With

        'Reading the first sug hotzaa and updating the relevant textbox
        ShemSugHotzaa = dsHO.Tables("SugHotzaaList").Rows(0).Item("SugHotzaa")
        ' On an empty list the read above fails and this line shows the previous ShemSugHotzaa.
        txtSugHotzaa.Text = ShemSugHotzaa


        con.Close()

    End Sub

    '----------------------------------------------------------------------------------------------------------------------
    ' Function that will load the Vaad Members list (indications)
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub LoadVaadMembersList()

        txtShemChaverVaad.Text = ""
        con.Open()
        On Error Resume Next

        ds.Clear()

        ' Filtered by NechesIdChoose and ordered by name, so Rows(0) below is the alphabetically
        ' first member.
        sql = "SELECT VMemberNameId,NechesId,VMemberName FROM tblVaadMembers WHERE NechesId = " & NechesIdChoose & " ORDER BY VmemberName"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "VmemberList")

        With dtgVMembers

            .DataSource = ds.Tables("VmemberList")

            .Columns(0).HeaderText = "קוד חבר"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "שם חבר ועד"
            .Columns(2).Width = .Width - 70
            .Columns(2).ReadOnly = True

        End With

        'Reading data of vmembername and dbase and updating the relevant textboxes
        ShemChaverVaad = ds.Tables("VmemberList").Rows(0).Item("VmemberName")
        ' Seeds the textbox and ShemChaverVaad from the first row; with no rows the read above
        ' fails and the earlier ShemChaverVaad is shown instead.
        txtShemChaverVaad.Text = ShemChaverVaad


        con.Close()

    End Sub
#End Region

    '+++  DataCridView Vaad Members Kfilot Tashloom +++
    '-------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub dtgVMembers_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgVMembers.CellContentClick

    End Sub
    Private Sub dtgVMembers_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgVMembers.CellEnter

        Dim row, col As Integer
        ' The row comes from CurrentRow rather than from e, so the values belong to whichever row
        ' holds the current cell when the event fires.
        row = dtgVMembers.CurrentRow.Index
        col = 0
        ' The id cell's text is converted to Long on assignment. This id, not the textbox text,
        ' decides which row update and delete act on.
        VMemberIdChoose = dtgVMembers.Item(0, row).Value.ToString
        ShemChaverVaad = dtgVMembers.Item(2, row).Value.ToString
        txtShemChaverVaad.Text = ShemChaverVaad

    End Sub
    '+++  END DataCridView Vaad Members Kfilot Tashloom +++
    '-------------------------------------------------------------------------------------------------------------------------------------------------

#Region "כפתורים אינדקס חברי ועד"

    Private Sub btnVMAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVMAddNew.Click


        ' Add tests only the typed text, since no existing row is changed.
        If txtShemChaverVaad.Text = "הנהלה" Then

            MsgBox("לא ניתן לשנות להוסיף או למחוק את הנהלה", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub

        End If

        'this will check that screen is not with empty fields
        If String.IsNullOrEmpty(txtShemChaverVaad.Text) Then

            MsgBox("יש להקליד שם חבר ועד", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtShemChaverVaad.Focus()
            Exit Sub

        End If

        'this will check for duplicate
        con.Open()
        ' The check runs on the connection opened just above and leaves it open, so the duplicate
        ' exit below and the normal path both close it.
        Call BdokKfilutShemVmember()
        If VmemberKaful = 1 Then

            MsgBox("שם חבר ועד זה כבר קיים, נסה שם אחר", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "כפילות")
            con.Close()
            txtShemChaverVaad.Focus()
            Exit Sub

        End If

        ' Also empties VmemberList, so the grid shows no rows until LoadVaadMembersList runs at
        ' the end.
        ds.Clear()

        ' The unfiltered SELECT gives the command builder the column layout it needs to build an
        ' INSERT. Only NechesId and VMemberName are written; the id column is not part of the
        ' insert.
        sql = "SELECT NechesId,VMemberName FROM tblVaadMembers"

        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "VMemberChadash")
        ' The builder attaches to da and supplies the INSERT when Update runs, so it must exist
        ' before da.Update.
        Dim cb As New OleDbCommandBuilder(da)

        Dim NewRow As DataRow
        NewRow = ds.Tables("VMemberChadash").NewRow
        NewRow("NechesId") = NechesIdChoose
        NewRow("VMemberName") = txtShemChaverVaad.Text

        ds.Tables("VMemberChadash").Rows.Add(NewRow)

        ' Only the one Added row produces a command, a single INSERT; the rows loaded by Fill are
        ' unchanged and send nothing.
        da.Update(ds, "VMemberChadash")

        con.Close()

        LoadVaadMembersList()

        MsgBox("הוספת חבר ועד חדש בוצעה בהצלחה", vbInformation + MsgBoxStyle.MsgBoxRtlReading, "חבר ועד חדש")

    End Sub
    '---------------------------------------------------------------------------------------------------------------------------------------
    'This sub will check that there are no duplicates of the Vaad Member Name
    '---------------------------------------------------------------------------------------------------------------------------------------
    Private Sub BdokKfilutShemVmember()

        ' Reset first so a positive result from an earlier call cannot carry over.
        VmemberKaful = 0
        dsDB.Clear()
        ' The name goes in as a positional OleDb parameter (?), bound by order rather than by the
        ' @ name. The match is limited to the current NechesIdChoose, so the same name under
        ' another NechesId is allowed.
        sqlDB = "SELECT NechesId,VMemberName FROM tblVaadMembers WHERE (NechesId = " & NechesIdChoose & ") AND (VMemberName = ?)"

        ' con must already be open (each caller opens it); Fill then leaves it open for the
        ' caller's write.
        daDB = New OleDbDataAdapter(sqlDB, con)
        daDB.SelectCommand.Parameters.AddWithValue("@VMemberName", txtShemChaverVaad.Text)
        daDB.Fill(dsDB, "VMemberKaful")

        MaxRowsDB = dsDB.Tables("VMemberKaful").Rows.Count

        ' Any match count above zero sets the flag; e.g. one existing row gives MaxRowsDB = 1 and
        ' VmemberKaful = 1.
        If Not MaxRowsDB = 0 Then

            VmemberKaful = 1

        End If

    End Sub
    '----------------------------------------------------------------------------------------------------------------------

    Private Sub btnVMUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVMUpdate.Click


        ' Testing both the typed text and the selected row's stored name means the reserved row
        ' cannot be renamed and no other row can be renamed to it.
        If txtShemChaverVaad.Text = "הנהלה" Or ShemChaverVaad = "הנהלה" Then

            MsgBox("לא ניתן לשנות להוסיף או למחוק את הנהלה", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub

        End If

        'this will check that screen is not with empty fields
        If String.IsNullOrEmpty(txtShemChaverVaad.Text) Then

            MsgBox("יש להקליד שם חבר ועד", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtShemChaverVaad.Focus()
            Exit Sub

        End If

        'this will check for duplicate
        con.Open()
        ' The query also matches the selected row itself, so saving a row under its unchanged name
        ' is reported as a duplicate.
        Call BdokKfilutShemVmember()
        If VmemberKaful = 1 Then

            MsgBox("שם חבר ועד זה כבר קיים, נסה שם אחר", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "כפילות")
            con.Close()
            txtShemChaverVaad.Focus()
            Exit Sub

        End If


        ' The row is found by VMemberIdChoose from the last CellEnter. The id column is selected
        ' so the command builder has a key for the WHERE of its UPDATE.
        sql = "SELECT VMemberNameId,NechesId,VMemberName FROM tblVaadMembers WHERE VMemberNameId = " & VMemberIdChoose
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "VMIdkun")

        Dim cb As New OleDbCommandBuilder(da)

        ' Only Rows(0) of VMIdkun is edited; Update then sends an UPDATE for each Modified row.
        ds.Tables("VMIdkun").Rows(0).Item("VMemberName") = txtShemChaverVaad.Text

        da.Update(ds, "VMIdkun")
        MsgBox("פרטי שם חבר הועד עודכנו בהצלחה", vbInformation + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "עדכון פרטים")
        con.Close()


        LoadVaadMembersList()


    End Sub

    Private Sub btnVMDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVMDelete.Click

        ' Same two-sided reserved check as the update, so the reserved row cannot be deleted while
        ' it is selected.
        If txtShemChaverVaad.Text = "הנהלה" Or ShemChaverVaad = "הנהלה" Then

            MsgBox("לא ניתן לשנות להוסיף או למחוק את הנהלה", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub

        End If

        'this will check that screen is not empty
        If String.IsNullOrEmpty(txtShemChaverVaad.Text) Then

            MsgBox("יש לבחור חבר ועד למחיקה מהטבלה", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtShemChaverVaad.Focus()
            Exit Sub

        End If


        ' The connection opens before the prompt and closes after the If whatever the answer, so
        ' the No branch closes it too.
        con.Open()
        Dim msg As String
        msg = ""
        msg = msg & vbCrLf
        msg = msg & "פעולה זו תבצע מחיקה של" & vbCrLf
        ' The prompt names ShemChaverVaad, the stored name of the selected row, which may differ
        ' from edited textbox text.
        msg = msg & "חבר הועד: " & ShemChaverVaad & vbCrLf
        msg = msg & vbCrLf
        msg = msg & "האם לבצע פעולה זו" & vbCrLf
        msg = msg & vbCrLf

        Dim MyAns As Long
        MyAns = MsgBox(msg, MsgBoxStyle.YesNo + vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מחיקה")

        ' MsgBox returns the pressed button; only Yes runs the delete.
        If MyAns = vbYes Then

            dsDE.Clear()

            sqlDE = "DELETE FROM tblVaadMembers WHERE VMemberNameId = " & VMemberIdChoose
            daDE = New OleDbDataAdapter(sqlDE, con)
            ' Fill runs the DELETE text as its select command; the statement removes the row with
            ' the id last taken from the grid and returns nothing to dsDE.
            daDE.Fill(dsDE, "MechakChaverVaad")

            MsgBox("המחיקה בוצעה בהצלחה", vbInformation, "מחיקה")

        Else

            MsgBox("פעולת מחיקת הדייר בוטלה", vbExclamation, "ביטול מחיקה")

        End If

        con.Close()

        ' Reloading resets ShemChaverVaad and the textbox to the first remaining name, or keeps
        ' the old name if no rows remain.
        LoadVaadMembersList()

    End Sub
#End Region

#Region "כפתורים אינדקס תקבולים"

    Private Sub btnVideo_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles btnVideo.MouseLeave

        ' Same hover swap as the cancel button, using the frmNeches images.
        Me.btnVideo.BackgroundImage = My.Forms.frmNeches.btnLightBlueRound.BackgroundImage
        Me.btnVideo.Cursor = Cursors.Default

    End Sub
    Private Sub btnVideo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnVideo.MouseMove

        Me.btnVideo.BackgroundImage = My.Forms.frmNeches.btnLightGreenRound.BackgroundImage
        Me.btnVideo.Cursor = Cursors.Hand

    End Sub
    Private Sub dtgSugTakbul_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgSugTakbul.CellContentClick

    End Sub
    Private Sub dtgSugTakbul_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgSugTakbul.CellEnter

        Dim row, col As Integer
        row = dtgSugTakbul.CurrentRow.Index
        col = 0
        ' The same CellEnter pattern as the member grid, feeding SugTakbulIdChoose and
        ' ShemSugTakbul.
        SugTakbulIdChoose = dtgSugTakbul.Item(0, row).Value.ToString
        ShemSugTakbul = dtgSugTakbul.Item(2, row).Value.ToString
        txtSugTakbul.Text = ShemSugTakbul

    End Sub
    Private Sub btnSugTakbulAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSugTakbulAddNew.Click

        ' Reserved name for this list; on add only the typed text is checked.
        If txtSugTakbul.Text = "ועד בית" Then

            MsgBox("לא ניתן לשנות להוסיף או למחוק את ועד בית", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub

        End If

        'this will check that screen is not with empty fields
        If String.IsNullOrEmpty(txtSugTakbul.Text) Then

            MsgBox("יש להקליד סוג תקבול", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtSugTakbul.Focus()
            Exit Sub

        End If

        'this will check for duplicate
        con.Open()
        ' Runs on the connection opened above; the duplicate branch closes it before leaving.
        Call BdokKfilutSugTakbul()
        If SugTakbulKaful = 1 Then

            MsgBox("סוג תקבול זה כבר קיים, נסה שם אחר", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "כפילות")
            con.Close()
            txtSugTakbul.Focus()
            Exit Sub

        End If

        dsTK.Clear()

        ' As in the member add, this SELECT only gives the command builder columns for its INSERT;
        ' its rows are not used.
        sqlTK = "SELECT NechesId,SugTakbul FROM tblSugTakbul"

        daTK = New OleDbDataAdapter(sqlTK, con)
        daTK.Fill(dsTK, "SugTakbulChadash")
        Dim cb As New OleDbCommandBuilder(daTK)

        Dim NewRow As DataRow
        NewRow = dsTK.Tables("SugTakbulChadash").NewRow
        NewRow("NechesId") = NechesIdChoose
        NewRow("SugTakbul") = txtSugTakbul.Text

        dsTK.Tables("SugTakbulChadash").Rows.Add(NewRow)

        ' Sends one INSERT for the Added row carrying NechesIdChoose and the typed name.
        daTK.Update(dsTK, "SugTakbulChadash")

        con.Close()

        LoadSugTakbulList()

        MsgBox("הוספת סוג תקבול חדש בוצעה בהצלחה", vbInformation + MsgBoxStyle.MsgBoxRtlReading, "סוג תקבול חדש")
    End Sub
    '---------------------------------------------------------------------------------------------------------------------------------------
    'This sub will check that there are no duplicates of the Sug Takbul
    '---------------------------------------------------------------------------------------------------------------------------------------
    Private Sub BdokKfilutSugTakbul()

        ' Shares dsDB, daDB and MaxRowsDB with the other two checks; the Clear below drops the
        ' previous check's rows first.
        SugTakbulKaful = 0
        dsDB.Clear()
        sqlDB = "SELECT NechesId,SugTakbul FROM tblSugTakbul WHERE (NechesId = " & NechesIdChoose & ") AND (SugTakbul = ?)"

        daDB = New OleDbDataAdapter(sqlDB, con)
        ' Positional parameter bound to the typed SugTakbul text; the match is limited to the
        ' current NechesIdChoose.
        daDB.SelectCommand.Parameters.AddWithValue("@SugTakbul", txtSugTakbul.Text)
        daDB.Fill(dsDB, "SugTakbulKaful")

        MaxRowsDB = dsDB.Tables("SugTakbulKaful").Rows.Count

        If Not MaxRowsDB = 0 Then

            SugTakbulKaful = 1

        End If

    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------------------------------
    'This sub will check that there are no duplicates of the Sug Hotzaa
    '---------------------------------------------------------------------------------------------------------------------------------------
    Private Sub BdokKfilutSugHotzaa()

        SugHotzaaKaful = 0
        dsDB.Clear()
        ' Same check against tblSugHotzaa, reading txtSugHotzaa and setting SugHotzaaKaful.
        sqlDB = "SELECT NechesId,SugHotzaa FROM tblSugHotzaa WHERE (NechesId = " & NechesIdChoose & ") AND (SugHotzaa = ?)"

        daDB = New OleDbDataAdapter(sqlDB, con)
        daDB.SelectCommand.Parameters.AddWithValue("@SugHotzaa", txtSugHotzaa.Text)
        daDB.Fill(dsDB, "SugHotzaaKaful")

        MaxRowsDB = dsDB.Tables("SugHotzaaKaful").Rows.Count

        If Not MaxRowsDB = 0 Then

            SugHotzaaKaful = 1

        End If

    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub btnSugTakbulUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSugTakbulUpdate.Click


        ' Checking the stored ShemSugTakbul as well stops the reserved row from being renamed
        ' while it is selected.
        If txtSugTakbul.Text = "ועד בית" Or ShemSugTakbul = "ועד בית" Then

            MsgBox("לא ניתן לשנות להוסיף או למחוק את ועד בית", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub

        End If

        'this will check that screen is not with empty fields
        If String.IsNullOrEmpty(txtSugTakbul.Text) Then

            MsgBox("יש להקליד סוג תקבול", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtSugTakbul.Focus()
            Exit Sub

        End If

        con.Open()
        ' The selected row also matches its own name, so an unchanged name is reported as a
        ' duplicate.
        Call BdokKfilutSugTakbul()
        If SugTakbulKaful = 1 Then

            MsgBox("סוג תקבול זה כבר קיים, נסה שם אחר", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "כפילות")
            con.Close()
            txtSugTakbul.Focus()
            Exit Sub

        End If

        ' Clearing first keeps the one row just read at Rows(0); otherwise a row from an earlier
        ' update could remain in SugTakbulIdkun.
        dsUC.Clear()
        ' SugTakbulIdChoose from the last CellEnter picks the row; the id column is selected so
        ' the builder can form the UPDATE's WHERE.
        sqlUC = "SELECT SugTakbulId,NechesId,SugTakbul FROM tblSugTakbul WHERE SugTakbulId = " & SugTakbulIdChoose
        daUC = New OleDbDataAdapter(sqlUC, con)
        daUC.Fill(dsUC, "SugTakbulIdkun")

        Dim cb As New OleDbCommandBuilder(daUC)

        dsUC.Tables("SugTakbulIdkun").Rows(0).Item("SugTakbul") = txtSugTakbul.Text

        ' Writes the single modified row back; the list reload below shows the new name in sorted
        ' position.
        daUC.Update(dsUC, "SugTakbulIdkun")
        MsgBox("פרטי סוג תקבול עודכנו בהצלחה", vbInformation + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "עדכון פרטים")
        con.Close()

        LoadSugTakbulList()


    End Sub
    Private Sub btnSugTakbulDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSugTakbulDelete.Click

        ' The reserved row is refused whether it is typed or selected.
        If txtSugTakbul.Text = "ועד בית" Or ShemSugTakbul = "ועד בית" Then

            MsgBox("לא ניתן לשנות להוסיף או למחוק את ועד בית", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub

        End If

        'this will check that screen is not empty
        If String.IsNullOrEmpty(txtSugTakbul.Text) Then

            MsgBox("יש להקליד סוג תקבול", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtSugTakbul.Focus()
            Exit Sub

        End If

        ' Opened before the prompt and closed after the If on both branches.
        con.Open()
        Dim msg As String
        msg = ""
        msg = msg & vbCrLf
        msg = msg & "פעולה זו תבצע מחיקה של" & vbCrLf
        msg = msg & "סוג תקבול: " & ShemSugTakbul & vbCrLf
        msg = msg & vbCrLf
        msg = msg & "האם לבצע פעולה זו" & vbCrLf
        msg = msg & vbCrLf

        Dim MyAns As Long
        MyAns = MsgBox(msg, MsgBoxStyle.YesNo + vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מחיקה")

        If MyAns = vbYes Then

            dsDE.Clear()

            ' The row removed is the one whose id was last taken from the grid, even if the
            ' textbox was edited since.
            sqlDE = "DELETE FROM tblSugTakbul WHERE SugTakbulId = " & SugTakbulIdChoose
            daDE = New OleDbDataAdapter(sqlDE, con)
            daDE.Fill(dsDE, "MechakSugTakbul")

            MsgBox("המחיקה בוצעה בהצלחה", vbInformation, "מחיקה")

        Else

            MsgBox("פעולת מחיקת סוג התקבול בוטלה", vbExclamation, "ביטול מחיקה")

        End If

        con.Close()

        ' Reloading resets ShemSugTakbul and the textbox to the first remaining type.
        LoadSugTakbulList()

    End Sub

#End Region

#Region "כפתורים אינדקס הוצאות"

    Private Sub dtgSugHotzaa_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgSugHotzaa.CellContentClick

    End Sub
    Private Sub dtgSugHotzaa_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgSugHotzaa.CellEnter

        Dim row, col As Integer
        row = dtgSugHotzaa.CurrentRow.Index
        col = 0
        ' Feeds SugHotzaaIdChoose and ShemSugHotzaa, which the SugHotzaa update and delete read.
        SugHotzaaIdChoose = dtgSugHotzaa.Item(0, row).Value.ToString
        ShemSugHotzaa = dtgSugHotzaa.Item(2, row).Value.ToString
        txtSugHotzaa.Text = ShemSugHotzaa

    End Sub
    Private Sub btnSugHotzaaAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSugHotzaaAddNew.Click
        ' Reserved name for this list; add tests only the typed text.
        If txtSugHotzaa.Text = "שונות" Then

            MsgBox("לא ניתן לשנות להוסיף או למחוק את שונות", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub

        End If

        'this will check that screen is not with empty fields
        If String.IsNullOrEmpty(txtSugHotzaa.Text) Then

            MsgBox("יש להקליד סוג הוצאה", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtSugHotzaa.Focus()
            Exit Sub

        End If

        'this will check for duplicate
        con.Open()
        ' Leaves con open on return; the duplicate branch below closes it before leaving.
        Call BdokKfilutSugHotzaa()
        If SugHotzaaKaful = 1 Then

            MsgBox("סוג הוצאה זה כבר קיים, נסה שם אחר", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "כפילות")
            con.Close()
            txtSugHotzaa.Focus()
            Exit Sub

        End If

        dsHO.Clear()

        ' The unfiltered SELECT only provides the columns from which the builder forms the INSERT.
        sqlHO = "SELECT NechesId,SugHotzaa FROM tblSugHotzaa"

        daHO = New OleDbDataAdapter(sqlHO, con)
        daHO.Fill(dsHO, "SugHotzaaChadash")
        Dim cb As New OleDbCommandBuilder(daHO)

        Dim NewRow As DataRow
        NewRow = dsHO.Tables("SugHotzaaChadash").NewRow
        NewRow("NechesId") = NechesIdChoose
        NewRow("SugHotzaa") = txtSugHotzaa.Text

        dsHO.Tables("SugHotzaaChadash").Rows.Add(NewRow)

        ' One INSERT for the single Added row; NechesIdChoose ties the new type to the current
        ' list.
        daHO.Update(dsHO, "SugHotzaaChadash")

        con.Close()

        LoadSugHotzaaList()

        MsgBox("הוספת סוג הוצאה חדש בוצעה בהצלחה", vbInformation + MsgBoxStyle.MsgBoxRtlReading, "סוג הוצאה חדש")
    End Sub
    Private Sub btnSugHotzaaUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSugHotzaaUpdate.Click

        ' Both the typed text and the stored name are tested, covering renames from and to the
        ' reserved name.
        If txtSugHotzaa.Text = "שונות" Or ShemSugHotzaa = "שונות" Then

            MsgBox("לא ניתן לשנות להוסיף או למחוק את שונות", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub

        End If

        'this will check that screen is not with empty fields
        If String.IsNullOrEmpty(txtSugHotzaa.Text) Then

            MsgBox("יש להקליד סוג הוצאה", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtSugHotzaa.Focus()
            Exit Sub

        End If

        con.Open()
        Call BdokKfilutSugHotzaa()
        ' Because the selected row matches its own name, an update must change the text to pass
        ' this check.
        If SugHotzaaKaful = 1 Then

            MsgBox("סוג הוצאה זה כבר קיים, נסה שם אחר", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "כפילות")
            con.Close()
            txtSugHotzaa.Focus()
            Exit Sub

        End If

        ' Clearing keeps the freshly read row at Rows(0) of SugHotzaaIdkun.
        dsUC.Clear()
        ' SugHotzaaIdChoose from the last CellEnter decides which row is updated; the id column
        ' gives the builder its key.
        sqlUC = "SELECT SugHotzaaId,NechesId,SugHotzaa FROM tblSugHotzaa WHERE SugHotzaaId = " & SugHotzaaIdChoose
        daUC = New OleDbDataAdapter(sqlUC, con)
        daUC.Fill(dsUC, "SugHotzaaIdkun")

        Dim cb As New OleDbCommandBuilder(daUC)

        dsUC.Tables("SugHotzaaIdkun").Rows(0).Item("SugHotzaa") = txtSugHotzaa.Text

        daUC.Update(dsUC, "SugHotzaaIdkun")
        MsgBox("פרטי סוג הוצאה עודכנו בהצלחה", vbInformation + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "עדכון פרטים")
        con.Close()

        LoadSugHotzaaList()


    End Sub


    Private Sub btnSugHotzaaDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSugHotzaaDelete.Click

        ' The same two-sided reserved check guards the delete.
        If txtSugHotzaa.Text = "שונות" Or ShemSugHotzaa = "שונות" Then

            MsgBox("לא ניתן לשנות להוסיף או למחוק את שונות", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub

        End If

        'this will check that screen is not empty
        If String.IsNullOrEmpty(txtSugHotzaa.Text) Then

            MsgBox("יש להקליד סוג הוצאה", vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtSugHotzaa.Focus()
            Exit Sub

        End If

        ' The connection stays open across the prompt and closes after the If on either branch.
        con.Open()
        Dim msg As String
        msg = ""
        msg = msg & vbCrLf
        msg = msg & "פעולה זו תבצע מחיקה של" & vbCrLf
        msg = msg & "סוג הוצאה: " & ShemSugHotzaa & vbCrLf
        msg = msg & vbCrLf
        msg = msg & "האם לבצע פעולה זו" & vbCrLf
        msg = msg & vbCrLf

        Dim MyAns As Long
        MyAns = MsgBox(msg, MsgBoxStyle.YesNo + vbCritical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מחיקה")

        If MyAns = vbYes Then

            dsDE.Clear()

            ' Executed through Fill like the other deletes; the id comes from the last grid row
            ' entered.
            sqlDE = "DELETE FROM tblSugHotzaa WHERE SugHotzaaId = " & SugHotzaaIdChoose
            daDE = New OleDbDataAdapter(sqlDE, con)
            daDE.Fill(dsDE, "MechakSugHotzaa")

            MsgBox("המחיקה בוצעה בהצלחה", vbInformation, "מחיקה")

        Else

            MsgBox("פעולת מחיקת סוג ההוצאה בוטלה", vbExclamation, "ביטול מחיקה")

        End If

        con.Close()

        ' Reloading resets ShemSugHotzaa and the textbox to the first remaining type.
        LoadSugHotzaaList()

    End Sub

#End Region

    Private Sub btnVideo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVideo.Click

        ' VideoNativ receives the guide page address for this form before frmVideo opens.
        VideoNativ = "http://videos.example/webfiles/novprogrun/videosguide/misc/indexes.htm"
        frmVideo.lblPeula.Text = "סרטון הדרכה ללשימוש באינדקסים"
        ' Shown modally, so this form waits until the video form is closed.
        frmVideo.ShowDialog()

    End Sub

End Class
