' Covers two areas of frmDayarim: tenant details and a printable tenant list, and asefa records.
' For asefa records it moves names between lstDayarim and lstMishtatfim, saves a tblAsefa row with
' one tblAsefaMishtatfim row per participant, shows a chosen asefa with its participants, deletes
' one, prints it and opens the email form. Database work goes through the shared connection con
' and shared adapters and datasets, which are reused across calls and cleared before each fill.
' The ids NechesIdChoose, DayarIdChoose and AsefaIdChoose must be set before the methods that
' query with them run. Saving has a fixed order: insert the tblAsefa row, read its AsefaId back,
' then insert the participants.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Partial Public Class frmDayarim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the tenant row matching DayarIdChoose and NechesIdChoose into the edit controls. The
    ''' connection is opened only when closed, so an already open con is reused, but it is always
    ''' closed at the end.
    ''' </summary>
    Private Sub HatzegPirteyDayar()

        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        ' Clearing drops rows from an earlier load, so Rows(0) below is the row from this query
        ' and not a leftover.
        dsUC.Clear()

        sqlUC = "SELECT * FROM tblDayarim WHERE (DayarId = ?) AND (NechesId = ?)"
        daUC = New OleDbDataAdapter(sqlUC, con)
        ' OleDb binds ? placeholders by position, not by name, so DayarId must be added before
        ' NechesId to match the order in the SQL.
        daUC.SelectCommand.Parameters.Add("DayarId", OleDbType.Integer).Value = DayarIdChoose
        daUC.SelectCommand.Parameters.Add("NechesId", OleDbType.Integer).Value = NechesIdChoose
        daUC.Fill(dsUC, "IdkunDayar")

        ' Only the first matching row is read. If nothing matches, Rows(0) throws before any
        ' control is filled.
        txtDiraNum.Text = dsUC.Tables("IdkunDayar").Rows(0)("DiraNum")
        txtDayar1.Text = dsUC.Tables("IdkunDayar").Rows(0)("Dayar1")
        txtDayar2.Text = dsUC.Tables("IdkunDayar").Rows(0)("Dayar2")
        txtLname.Text = dsUC.Tables("IdkunDayar").Rows(0)("Lname")
        cmbStatus.Text = dsUC.Tables("IdkunDayar").Rows(0)("Status")
        cmbPaeil.Text = dsUC.Tables("IdkunDayar").Rows(0)("Paeil")
        txtTel.Text = dsUC.Tables("IdkunDayar").Rows(0)("Tel")
        txtPel.Text = dsUC.Tables("IdkunDayar").Rows(0)("Pel")
        txtAvoda.Text = dsUC.Tables("IdkunDayar").Rows(0)("Avoda")
        txtEmail.Text = dsUC.Tables("IdkunDayar").Rows(0)("Email")
        txtRemark.Text = dsUC.Tables("IdkunDayar").Rows(0)("Remark")

        ' Stores the row count and resets the position to 0 in shared state for other code that
        ' steps through dsUC.
        MaxRowsUC = dsUC.Tables("IdkunDayar").Rows.Count
        incDecUC = 0

        con.Close()



    End Sub

    ''' <summary>
    ''' Copies every row of dtgDayarim into a new table, binds it to the first data source of
    ''' rpvDayarim, and shows the preview modally with a wait cursor while it builds.
    ''' </summary>
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click

        Me.Cursor = Cursors.WaitCursor

        Dim Email As String
        Dim Dayar1 As String
        Dim Dayar2 As String
        Dim DiraNum As String
        Dim Lname As String
        Dim Status As String
        Dim Paeil As String
        Dim Tel As String
        Dim Pel As String
        Dim Avoda As String
        Dim dataGridResultTable As DataTable
        Dim dataGridRow As DataGridViewRow

        ' The columns are added without a type, so they hold strings. Their order must match the
        ' argument order of Rows.Add in the loop.
        dataGridResultTable = New DataTable()

        With dataGridResultTable
            .Columns.Add("DiraNum")
            .Columns.Add("Dayar1")
            .Columns.Add("Dayar2")
            .Columns.Add("Lname")
            .Columns.Add("Status")
            .Columns.Add("Paeil")
            .Columns.Add("Tel")
            .Columns.Add("Pel")
            .Columns.Add("Avoda")
            .Columns.Add("Email")


        End With

        ' Loop through All the rows
        For Each dataGridRow In dtgDayarim.Rows

            ' Build each cell's values
            DiraNum = dataGridRow.Cells("DiraNum").Value
            Dayar1 = dataGridRow.Cells("Dayar1").Value
            Dayar2 = dataGridRow.Cells("Dayar2").Value
            Lname = dataGridRow.Cells("Lname").Value
            Status = dataGridRow.Cells("Status").Value
            Paeil = dataGridRow.Cells("Paeil").Value
            Tel = dataGridRow.Cells("Tel").Value
            Pel = dataGridRow.Cells("Pel").Value
            Avoda = dataGridRow.Cells("Avoda").Value
            Email = dataGridRow.Cells("Email").Value


            ' Add the row values
            dataGridResultTable.Rows.Add(DiraNum, Dayar1, Dayar2, Lname, Status, Paeil, Tel, Pel, Avoda, Email)
        Next


        With frmReview.rpvDayarim
            ' Replaces the data of the report's first data source. The report reads the ten column
            ' names added above.
            CType(.LocalReport.DataSources, System.Collections.ObjectModel.Collection(Of Microsoft.Reporting.WinForms.ReportDataSource))(0).Value() = dataGridResultTable
            ' Dim parameters(2) makes three elements, indices 0 to 2.
            Dim parameters(2) As ReportParameter
            parameters(0) = New ReportParameter("Address", frmMain.lblAddress.Text, True)
            parameters(1) = New ReportParameter("City", frmMain.lblCity.Text, True)
            parameters(2) = New ReportParameter("Logo", LogoImage, True)
            ' Lets the report load images from outside the report file, which the Logo parameter
            ' built from LogoImage needs.
            frmReview.rpvDayarim.LocalReport.EnableExternalImages = True
            frmReview.rpvDayarim.LocalReport.SetParameters(parameters)
        End With

        ' Set before ShowDialog so frmReview can read it while opening. This handler sets 1 and
        ' btnAsefaPrint_Click sets 3.
        ReviewIndicator = 1

        frmReview.ShowDialog()
        ' Disposing the default instance means the next reference to frmReview creates a fresh
        ' form, so report bindings don't carry into the next preview.
        frmReview.Dispose()

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Each button has a hover pair. MouseMove shows the green image copied from frmNeches with a
    ''' hand cursor, and MouseLeave restores the blue image and the default cursor.
    ''' </summary>
    Private Sub btnPrint_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnPrint.MouseLeave

        btnPrint.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnPrint.Cursor = Cursors.Default

    End Sub

    Private Sub btnPrint_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnPrint.MouseMove

        btnPrint.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnPrint.Cursor = Cursors.Hand

    End Sub

    ''' <summary>
    ''' Moves the selected name from lstDayarim into lstMishtatfim and updates the participant
    ''' count.
    ''' </summary>
    Private Sub btnDown_Click(sender As System.Object, e As System.EventArgs) Handles btnDown.Click

        If lstDayarim.Items.Count = 0 Then
            MsgBox("אין יותר דיירים להוספה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight, "אין נתונים נוספים")
            Exit Sub
        End If

        ' The Text check also rejects an item whose text is empty, even when an index is selected.
        If lstDayarim.Text = "" Or lstDayarim.SelectedIndex < 0 Then
            MsgBox("נא בחר את הדייר אותו הינך מעונין להוסיף כמשתתף", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight, "לא נבחר דייר")
            Exit Sub
        End If

        ' Add runs before Remove because lstDayarim.Text follows the selection, which removing the
        ' item clears.
        lstMishtatfim.Items.Add(lstDayarim.Text)
        lstDayarim.Items.Remove(lstDayarim.SelectedItem)
        ' Index 0 always exists here because lstMishtatfim has just received an item. After three
        ' moves, lblSachMishtatfim shows 3, which is later saved as SachMishtatfim.
        lstMishtatfim.SelectedIndex = 0
        lblSachMishtatfim.Text = lstMishtatfim.Items.Count

    End Sub

    Private Sub btnDown_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnDown.MouseLeave

        btnDown.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnDown.Cursor = Cursors.Default

    End Sub

    Private Sub btnDown_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnDown.MouseMove

        btnDown.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnDown.Cursor = Cursors.Hand

    End Sub

    ''' <summary>
    ''' Mirror of btnDown_Click: moves the selected participant back into lstDayarim.
    ''' </summary>
    Private Sub btnUp_Click(sender As System.Object, e As System.EventArgs) Handles btnUp.Click

        If lstMishtatfim.Items.Count = 0 Then
            MsgBox("אין יותר דיירים להסרה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight, "אין נתונים נוספים")
            Exit Sub
        End If

        If lstMishtatfim.Text = "" Or lstMishtatfim.SelectedIndex < 0 Then
            MsgBox("נא בחר את הדייר אותו הינך מעונין להסיר מרשימת המשתתפים", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight, "לא נבחר דייר")
            Exit Sub
        End If

        lstDayarim.Items.Add(lstMishtatfim.Text)
        lstMishtatfim.Items.Remove(lstMishtatfim.SelectedItem)
        ' lstDayarim has just received an item, so index 0 exists.
        lstDayarim.SelectedIndex = 0
        lblSachMishtatfim.Text = lstMishtatfim.Items.Count

    End Sub

    Private Sub btnUp_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnUp.MouseLeave

        btnUp.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnUp.Cursor = Cursors.Default

    End Sub

    Private Sub btnUp_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnUp.MouseMove

        btnUp.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnUp.Cursor = Cursors.Hand

    End Sub

    ''' <summary>
    ''' Validation runs in this order: participants, then subject, then message. The first failure
    ''' shows a message, focuses the field where there is one, and saves nothing.
    ''' </summary>
    Private Sub btnAsefaSave_Click(sender As System.Object, e As System.EventArgs) Handles btnAsefaSave.Click

        If lstMishtatfim.Items.Count = 0 Then
            MsgBox("עדיין לא נבחרו משתתפים באסיפה. נא להוסיף משתתפים חדשים", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight, "רשימת משתתפים ריקה")
            Exit Sub
        ElseIf String.IsNullOrEmpty(txtSubject.Text) Then
            MsgBox("יש לציין נושא אסיפה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight, "שגיאה")
            txtSubject.Focus()
            Exit Sub
        ElseIf String.IsNullOrEmpty(txtMessage.Text) Then
            MsgBox("תוכן האסיפה ריק, נא להוסיף", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight, "שגיאה")
            txtMessage.Focus()
            Exit Sub
        End If

        Dim oboCommandBuilder As OleDbCommandBuilder
        Dim oblrow As DataRow

        ' Empty Bead, Neged and Nidcha boxes are written as "0" rather than an empty string, and
        ' the box itself shows the 0 afterwards.
        If String.IsNullOrEmpty(txtBead.Text) Then
            txtBead.Text = "0"
        End If
        If String.IsNullOrEmpty(txtNeged.Text) Then
            txtNeged.Text = "0"
        End If
        If String.IsNullOrEmpty(txtNidcha.Text) Then
            txtNidcha.Text = "0"
        End If

        dsNW.Clear()
        ' Loads every existing tblAsefa row, but only these columns, so the command builder
        ' generates an INSERT for exactly these columns. AsefaId is not among them, so the insert
        ' leaves it to the database and KodAsefaChadasha reads it back.
        sqlNW = "SELECT NechesId,ADate,Subject,Message,SachMishtatfim,Bead,Neged,Nidcha,Huskam,YoshevRoshVaad FROM tblAsefa"
        daNW = New OleDbDataAdapter(sqlNW, con)
        daNW.Fill(dsNW, "AsefaChadasha")
        ' The builder attaches to daNW and supplies the INSERT command when Update runs, so it
        ' must exist before Update.
        oboCommandBuilder = New OleDbCommandBuilder(daNW)

        ' The new row takes the column types from the filled schema. Assigning control text
        ' converts it to those types and throws if the text can't convert.
        oblrow = dsNW.Tables("AsefaChadasha").NewRow()

        oblrow("NechesId") = NechesIdChoose
        oblrow("ADate") = txtAdate.Text
        oblrow("Subject") = txtSubject.Text
        oblrow("Message") = txtMessage.Text
        oblrow("SachMishtatfim") = lblSachMishtatfim.Text
        oblrow("Bead") = txtBead.Text
        oblrow("Neged") = txtNeged.Text
        oblrow("Nidcha") = txtNidcha.Text
        oblrow("Huskam") = cmbHuskam.Text
        oblrow("YoshevRoshVaad") = cmbYoshevRoshVaad.Text

        dsNW.Tables("AsefaChadasha").Rows.Add(oblrow)
        ' Update sends only the row added above, as a single INSERT.
        daNW.Update(dsNW, "AsefaChadasha")
        ' Order matters: the new AsefaId must be read after the insert and before the participants
        ' are written, because each participant row carries it.
        KodAsefaChadasha()
        HosefMishtatfimBaAsefa()


        ' The adapters open and close con themselves when it is closed. This call makes sure it is
        ' closed before the form closes.
        con.Close()

        MsgBox("הוספת האסיפה החדשה בוצעה בהצלחה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight, "אסיפה חדשה")
        Close()


    End Sub

    ''' <summary>
    ''' Reloads all of tblAsefa and stores the AsefaId of the last row returned in AsefaIdChadasha.
    ''' With 5 rows, MaxRows is 5, incDec is 4, and Rows(4) is read.
    ''' </summary>
    Private Sub KodAsefaChadasha()

        ds.Clear()
        sql = "SELECT * FROM tblAsefa"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "KodAsefaChadasha")

        MaxRows = ds.Tables("KodAsefaChadasha").Rows.Count
        incDec = MaxRows - 1

        AsefaIdChadasha = ds.Tables("KodAsefaChadasha").Rows(incDec)("AsefaId")

    End Sub

    ''' <summary>
    ''' Inserts one tblAsefaMishtatfim row for each lstMishtatfim item, tagged with NechesIdChoose
    ''' and AsefaIdChadasha.
    ''' </summary>
    Private Sub HosefMishtatfimBaAsefa()

        Dim oboCommandBuilder As OleDbCommandBuilder
        Dim oblrow As DataRow

        ' ds is shared with KodAsefaChadasha, so clearing it here discards the table that method
        ' loaded.
        ds.Clear()
        sql = "SELECT NechesId, AsefaId, MishtatefName FROM tblAsefaMishtatfim"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "HosefMishtatfimBaAsefa")
        oboCommandBuilder = New OleDbCommandBuilder(da)

        For i As Integer = 0 To lstMishtatfim.Items.Count - 1

            oblrow = ds.Tables("HosefMishtatfimBaAsefa").NewRow
            oblrow("NechesId") = NechesIdChoose
            oblrow("AsefaId") = AsefaIdChadasha
            oblrow("MishtatefName") = lstMishtatfim.Items(i).ToString

            ds.Tables("HosefMishtatfimBaAsefa").Rows.Add(oblrow)
            ' Update sends only the rows added since its last call, so each pass inserts just the
            ' new row. Four participants mean four Update calls, each inserting one row.
            da.Update(ds, "HosefMishtatfimBaAsefa")

        Next


    End Sub

    Private Sub btnAsefaSave_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnAsefaSave.MouseLeave

        btnAsefaSave.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnAsefaSave.Cursor = Cursors.Default

    End Sub

    Private Sub btnAsefaSave_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnAsefaSave.MouseMove

        btnAsefaSave.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnAsefaSave.Cursor = Cursors.Hand

    End Sub

    ''' <summary>
    ''' Builds a confirmation message from the chosen asefa's date and subject. On Yes it deletes
    ''' the participant rows and then the asefa row, both matched by AsefaIdChoose.
    ''' </summary>
    Private Sub btnAsefaDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnAsefaDelete.Click


        Dim str As String = ""

        str += "אזהרה" & vbCrLf
        str += vbCrLf
        str += "פעולה זו תבצע מחיקה של" & vbCrLf
        str += "אסיפת דיירים מתאריך: " & txtAdateChoose.Text & vbCrLf
        str += "בנושא: " & txtSubjectCoose.Text & vbCrLf
        str += vbCrLf
        str += "האם לבצע פעולה זו" & vbCrLf
        str += vbCrLf

        ' MsgBox returns a MsgBoxResult, which is compared with vbYes.
        Dim Ischur As Long = MsgBox(str, MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight, "מחיקה")

        If Ischur = vbYes Then

            con.Open()

            'מחיקת המשתתפים באסיפה מהטבלה

            dsDE.Clear()
            ' Participant rows are deleted first, so no tblAsefaMishtatfim row is left pointing at
            ' a removed asefa.
            sqlDE = "DELETE FROM tblAsefaMishtatfim WHERE AsefaId = ?"
            daDE = New OleDbDataAdapter(sqlDE, con)
            daDE.SelectCommand.Parameters.Add("AsefaId", OleDbType.Integer).Value = AsefaIdChoose
            ' Fill runs whatever text is in the select command, so the DELETE is executed. It
            ' returns no rows, so the named table stays empty.
            daDE.Fill(dsDE, "MechakMishtatfim")

            'מחיקת האסיפה מטבלת האסיפות

            dsDE.Clear()
            sqlDE = "DELETE FROM tblAsefa WHERE AsefaId = ?"
            daDE = New OleDbDataAdapter(sqlDE, con)
            daDE.SelectCommand.Parameters.Add("AsefaId", OleDbType.Integer).Value = AsefaIdChoose
            daDE.Fill(dsDE, "MechakAsefa")



            con.Close()

            MsgBox("המחיקה בוצעה בהצלחה", MsgBoxStyle.Information, "מחיקה")
            ' The form closes only after both deletes finish. Choosing No leaves the database
            ' untouched.
            Close()

        Else

            MsgBox("פעולת מחיקת האסיפה בוטלה", MsgBoxStyle.Exclamation, "ביטול מחיקה")

        End If


    End Sub

    Private Sub btnAsefaDelete_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnAsefaDelete.MouseLeave

        btnAsefaDelete.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnAsefaDelete.Cursor = Cursors.Default

    End Sub

    Private Sub btnAsefaDelete_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnAsefaDelete.MouseMove

        btnAsefaDelete.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnAsefaDelete.Cursor = Cursors.Hand

    End Sub

    ''' <summary>
    ''' Builds a one-row table holding the message and the participant text block, binds it to
    ''' rpvAsefa, and passes the displayed details as twelve report parameters.
    ''' </summary>
    Private Sub btnAsefaPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnAsefaPrint.Click

        Me.Cursor = Cursors.WaitCursor

        Dim Message As String
        Dim Mishtatfim As String

        Dim dataResultTable As DataTable
        dataResultTable = New DataTable()

        With dataResultTable
            .Columns.Add("Message")
            .Columns.Add("Mishtatfim")

        End With

        ' Build each cell's values
        Message = txtMessageChoose.Text
        ' txtMishtatfim already holds the participant names, one per line, built by
        ' HatzegPirteyAsefa.
        Mishtatfim = txtMishtatfim.Text


        ' Add the row values
        dataResultTable.Rows.Add(Message, Mishtatfim)



        With frmReview.rpvAsefa
            CType(.LocalReport.DataSources, System.Collections.ObjectModel.Collection(Of Microsoft.Reporting.WinForms.ReportDataSource))(0).Value() = dataResultTable
            ' Dim parameters(11) makes twelve elements, indices 0 to 11. Each one must be filled
            ' before SetParameters.
            Dim parameters(11) As ReportParameter
            parameters(0) = New ReportParameter("PrintDate", Today.Date.ToString("dd/MM/yyyy"), True)
            parameters(1) = New ReportParameter("Address", frmMain.lblAddress.Text, True)
            parameters(2) = New ReportParameter("City", frmMain.lblCity.Text, True)
            parameters(3) = New ReportParameter("Subject", txtSubjectCoose.Text, True)
            ' The date comes from the picker's Value rather than its Text, so it is always
            ' formatted as dd/MM/yyyy.
            parameters(4) = New ReportParameter("ADate", txtAdateChoose.Value.ToString("dd/MM/yyyy"), True)
            parameters(5) = New ReportParameter("Bead", lblBead.Text, True)
            parameters(6) = New ReportParameter("Neged", lblNeged.Text, True)
            parameters(7) = New ReportParameter("Nidcha", lblNidcha.Text, True)
            parameters(8) = New ReportParameter("Huskam", lblHuskamChoose.Text, True)
            parameters(9) = New ReportParameter("SachMishtatfim", lblSachMishtatfimChoose.Text, True)
            parameters(10) = New ReportParameter("VaadMember", lblVaadMemberChoose.Text, True)
            parameters(11) = New ReportParameter("Logo", LogoImage, True)
            frmReview.rpvAsefa.LocalReport.EnableExternalImages = True
            frmReview.rpvAsefa.LocalReport.SetParameters(parameters)
        End With


        ' Set before ShowDialog so frmReview can read it while opening, and the form is disposed
        ' afterwards as in btnPrint_Click.
        ReviewIndicator = 3

        frmReview.ShowDialog()
        frmReview.Dispose()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnAsefaPrint_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnAsefaPrint.MouseLeave

        btnAsefaPrint.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnAsefaPrint.Cursor = Cursors.Default

    End Sub

    Private Sub btnAsefaPrint_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnAsefaPrint.MouseMove

        btnAsefaPrint.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnAsefaPrint.Cursor = Cursors.Hand

    End Sub

    ''' <summary>
    ''' Switches the form from viewing an asefa to entering a new one. It hides the view table and
    ''' its buttons, resets the entry fields, refills the tenant list and the committee combo, then
    ''' shows the entry table and the save button.
    ''' </summary>
    Private Sub btnAsefaNew_Click(sender As System.Object, e As System.EventArgs) Handles btnAsefaNew.Click

        tlpAsefotDayarim.Visible = False
        btnAsefaNew.Visible = False
        btnAsefaPrint.Visible = False
        btnAsefaEmail.Visible = False
        btnAsefaDelete.Visible = False

        lblPeula.Text = "בחר את הדיירים המשתתפים באסיפה ותעד את פרטי האסיפה"

        ' Both lists are emptied before HosefDayarimLaReshima refills them, so names moved during
        ' an earlier entry don't appear twice.
        lstDayarim.Items.Clear()
        lstMishtatfim.Items.Clear()

        HosefDayarimLaReshima()

        ' The date starts at today and the counts start at "0", matching the defaults
        ' btnAsefaSave_Click applies to empty boxes.
        txtAdate.Value = Today.Date
        txtSubject.Text = ""
        txtMessage.Text = ""
        lblSachMishtatfim.Text = "0"
        txtBead.Text = "0"
        txtNeged.Text = "0"
        txtNidcha.Text = "0"
        cmbHuskam.Text = "כן"

        HosefShemotVaadMembersToCombo()

        tlpAsefatDayarimNew.Visible = True
        btnAsefaSave.Visible = True

    End Sub

    Private Sub btnAsefaNew_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnAsefaNew.MouseLeave

        btnAsefaNew.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnAsefaNew.Cursor = Cursors.Default

    End Sub

    Private Sub btnAsefaNew_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnAsefaNew.MouseMove

        btnAsefaNew.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnAsefaNew.Cursor = Cursors.Hand

    End Sub

    ''' <summary>
    ''' Runs two queries keyed by AsefaIdChoose. The first fills the detail controls from Rows(0)
    ''' and throws if no row matches. The second joins the participant names into txtMishtatfim.
    ''' </summary>
    Private Sub HatzegPirteyAsefa()

        Dim str_tmp As String

        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        dsSH.Clear()

        sqlSH = "SELECT AsefaId,NechesId,ADate,Subject,Message,SachMishtatfim,Bead,Neged,Nidcha,Huskam,YoshevRoshVaad FROM tblAsefa WHERE AsefaId = ?"
        daSH = New OleDbDataAdapter(sqlSH, con)
        daSH.SelectCommand.Parameters.Add("AsefaId", OleDbType.Integer).Value = AsefaIdChoose
        daSH.Fill(dsSH, "HatzegPirteyAsefa")

        txtAdateChoose.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("ADate")
        txtSubjectCoose.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("Subject")
        txtMessageChoose.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("Message")
        lblSachMishtatfimChoose.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("SachMishtatfim")
        lblBead.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("Bead")
        lblNeged.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("Neged")
        lblNidcha.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("Nidcha")
        lblHuskamChoose.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("Huskam")
        lblVaadMemberChoose.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("YoshevRoshVaad")



        str_tmp = ""

        ' Clearing dsSH also empties the detail table read above. Its values are already in the
        ' controls.
        dsSH.Clear()
        sqlSH = "SELECT AsefaId,MishtatefName FROM tblAsefaMishtatfim WHERE AsefaId = ?"
        daSH = New OleDbDataAdapter(sqlSH, con)
        daSH.SelectCommand.Parameters.Add("AsefaId", OleDbType.Integer).Value = AsefaIdChoose
        daSH.Fill(dsSH, "HatzegMishtatfim")

        MaxRowsSH = dsSH.Tables("HatzegMishtatfim").Rows.Count
        ' incDecSH starts at -1 and is raised before each read, so the loop visits rows 0 to
        ' MaxRowsSH-1. With 3 rows it reads 0, 1 and 2, then stops at 2. With 0 rows, -1 equals -1
        ' at once and the body never runs.
        incDecSH = -1

        Do Until incDecSH = MaxRowsSH - 1

            incDecSH += 1
            ' Every name, the last included, is followed by vbCrLf.
            str_tmp &= dsSH.Tables("HatzegMishtatfim").Rows(incDecSH)("MishtatefName") & vbCrLf

        Loop

        txtMishtatfim.Text = str_tmp

        con.Close()

    End Sub


    ''' <summary>
    ''' Opens frmEmail modally. This handler passes it nothing directly.
    ''' </summary>
    Private Sub btnAsefaEmail_Click(sender As System.Object, e As System.EventArgs) Handles btnAsefaEmail.Click
        frmEmail.ShowDialog()
    End Sub

    Private Sub btnAsefaEmail_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnAsefaEmail.MouseLeave

        btnAsefaEmail.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnAsefaEmail.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Same hover swap as the other buttons, using the images from frmNeches.
    ''' </summary>
    Private Sub btnAsefaEmail_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnAsefaEmail.MouseMove

        btnAsefaEmail.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnAsefaEmail.Cursor = Cursors.Hand

    End Sub


End Class
