Partial Public Class frmDayarim
    Inherits System.Windows.Forms.Form

    ' #############################
    ' # Letter Tab  --------------#
    ' #############################

    '------------------------------------------
    Private Sub btnLetterPrint_Click(sender As Object, e As EventArgs) Handles btnLetterPrint.Click
        Dim LDate As String
        Dim ToDayar, Tochen As String

        Me.Cursor = Cursors.WaitCursor

        Dim dt As New DataTable
        With dt
            .Columns.Add("Ldate")
            .Columns.Add("To")
            .Columns.Add("Message")
        End With
        ' Value is a Date. Assigning it to a String formats it with the current culture, unlike
        ' PrintDate below, which is always dd/MM/yyyy.
        LDate = txtLdateHistory.Value
        ToDayar = txtToHistory.Text
        Tochen = txtTochenHistory.Text
        dt.Rows.Add(LDate, ToDayar, Tochen)
        ' The one-row table replaces the report's first data source. The column names must match
        ' the fields the report expects.
        frmReview.rpvLetter.LocalReport.DataSources(0).Value = dt

        ' In VB, para(5) means upper bound 5, so the array holds the six parameters 0 to 5.
        Dim para(5) As Microsoft.Reporting.WinForms.ReportParameter

        para(0) = New Microsoft.Reporting.WinForms.ReportParameter("PrintDate", Today.Date.ToString("dd/MM/yyyy"), True)
        para(1) = New Microsoft.Reporting.WinForms.ReportParameter("Address", frmMain.lblAddress.Text, True)
        para(2) = New Microsoft.Reporting.WinForms.ReportParameter("City", frmMain.lblCity.Text, True)
        para(3) = New Microsoft.Reporting.WinForms.ReportParameter("ToDayar", ToDayar, True)
        para(4) = New Microsoft.Reporting.WinForms.ReportParameter("LDate", LDate, True)
        para(5) = New Microsoft.Reporting.WinForms.ReportParameter("Logo", LogoImage, True)

        ' The logo is passed as an external image path or URL, which the report renders only when
        ' external images are enabled.
        frmReview.rpvLetter.LocalReport.EnableExternalImages = True

        frmReview.rpvLetter.LocalReport.SetParameters(para)

        ReviewIndicator = 2

        frmReview.ShowDialog()

        ' A form shown with ShowDialog is not disposed when it closes. Disposing the default
        ' instance makes the next print start with a fresh frmReview.
        frmReview.Dispose()
        ' The wait cursor stays on until the preview dialog closes.
        Me.Cursor = Cursors.Default
    End Sub

#Disable Warning BC42304 ' XML comment parameter 'sender' does not match any parameter on the corresponding 'Sub' statement
#Disable Warning BC42304 ' XML comment parameter 'e' does not match any parameter on the corresponding 'Sub' statement
    ''' <summary>
    ''' Hover images come from buttons on frmNeches. Touching its default instance creates that form
    ''' if none exists yet.
    ''' </summary>
    Private Sub btnLetterPrint_MouseLeave(sender As Object, e As EventArgs) Handles btnLetterPrint.MouseLeave       'Set the default button design when mouse leave
        btnLetterPrint.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnLetterPrint.Cursor = Cursors.Default
    End Sub
#Enable Warning BC42304 ' XML comment parameter 'e' does not match any parameter on the corresponding 'Sub' statement
#Enable Warning BC42304 ' XML comment parameter 'sender' does not match any parameter on the corresponding 'Sub' statement

    Private Sub btnLetterPrint_MouseMove(sender As Object, e As MouseEventArgs) Handles btnLetterPrint.MouseMove       'change default button design when mouse move
        btnLetterPrint.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnLetterPrint.Cursor = Cursors.Hand
    End Sub

    Private Sub btnLetterEmail_Click(sender As Object, e As EventArgs) Handles btnLetterEmail.Click     'Email Letter
        frmEmail.ShowDialog()
    End Sub

#Disable Warning BC42304 ' XML comment parameter 'sender' does not match any parameter on the corresponding 'Sub' statement
#Disable Warning BC42304 ' XML comment parameter 'e' does not match any parameter on the corresponding 'Sub' statement
    Private Sub btnLetterEmail_MouseLeave(sender As Object, e As EventArgs) Handles btnLetterEmail.MouseLeave  'Set the default button design when mouse leave
        btnLetterEmail.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnLetterEmail.Cursor = Cursors.Default
    End Sub
#Enable Warning BC42304 ' XML comment parameter 'e' does not match any parameter on the corresponding 'Sub' statement
#Enable Warning BC42304 ' XML comment parameter 'sender' does not match any parameter on the corresponding 'Sub' statement

    Private Sub btnLetterEmail_MouseMove(sender As Object, e As MouseEventArgs) Handles btnLetterEmail.MouseMove       'change default button design when mouse move
        btnLetterEmail.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnLetterEmail.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' This switches to new-letter mode: the history panel and its buttons are hidden, and Save is
    ''' shown only here.
    ''' </summary>
    Private Sub btnLetterNew_Click(sender As Object, e As EventArgs) Handles btnLetterNew.Click   'New Letter to Dayar
        Me.tlpDayarimLetters.Visible = False
        Me.btnLetterPrint.Visible = False
        Me.btnLetterEmail.Visible = False
        Me.btnLetterNew.Visible = False
        Me.btnLetterDelete.Visible = False

        Me.tlpDayarNewLetter.Visible = True

        LoadDayarimForNewLetter()

        Me.btnLetterSave.Visible = True
    End Sub

#Disable Warning BC42304 ' XML comment parameter 'sender' does not match any parameter on the corresponding 'Sub' statement
#Disable Warning BC42304 ' XML comment parameter 'e' does not match any parameter on the corresponding 'Sub' statement
    Private Sub btnLetterNew_MouseLeave(sender As Object, e As EventArgs) Handles btnLetterNew.MouseLeave    'Set the default button design when mouse leave
        btnLetterNew.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnLetterNew.Cursor = Cursors.Default
    End Sub
#Enable Warning BC42304 ' XML comment parameter 'e' does not match any parameter on the corresponding 'Sub' statement
#Enable Warning BC42304 ' XML comment parameter 'sender' does not match any parameter on the corresponding 'Sub' statement
    Private Sub btnLetterNew_MouseMove(sender As Object, e As MouseEventArgs) Handles btnLetterNew.MouseMove    'change default button design when mouse move
        btnLetterNew.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnLetterNew.Cursor = Cursors.Hand
    End Sub

    Private Sub btnLetterDelete_Click(sender As Object, e As EventArgs) Handles btnLetterDelete.Click   'Delete Letter
        Dim msg As String
        Dim Response As Long
        msg = ""
        msg = msg & "אזהרה" & vbCrLf
        msg = msg & vbCrLf
        msg = msg & "פעולה זו תבצע מחיקה של" & vbCrLf
        msg = msg & "מכתב לדייר מתאריך: " & txtLdateHistory.Text & vbCrLf
        msg = msg & vbCrLf
        msg = msg & "האם לבצע פעולה זו" & vbCrLf
        msg = msg & vbCrLf

        Response = MsgBox(msg, MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight, "מחיקה")
        ' MsgBox returns a MsgBoxResult, which is compared here as a number through Response.
        If Response = MsgBoxResult.Yes Then
            con.Open()
            dsDE.Clear()
            sqlDE = "DELETE FROM tblLetter WHERE letterId = " & CType(LetterIdChoose, String)
            daDE = New OleDb.OleDbDataAdapter(sqlDE, con)
            ' Fill runs this DELETE as its select command, so the row is removed in the database
            ' and no rows come back into dsDE.
            daDE.Fill(dsDE, "MechakLetter")
            con.Close()
            MsgBox("המחיקה בוצעה בהצלחה", MsgBoxStyle.Information, "מחיקה")
            ' The form closes right after the delete, so the history grid is never shown with the
            ' deleted letter still listed.
            Me.Close()
        Else
            MsgBox("פעולת מחיקת המכתב בוטלה", MsgBoxStyle.Exclamation, "ביטול מחיקה")
        End If
    End Sub

#Disable Warning BC42304 ' XML comment parameter 'sender' does not match any parameter on the corresponding 'Sub' statement
#Disable Warning BC42304 ' XML comment parameter 'e' does not match any parameter on the corresponding 'Sub' statement
    Private Sub btnLetterDelete_MouseLeave(sender As Object, e As EventArgs) Handles btnLetterDelete.MouseLeave  'Set the default button design when mouse leave
        btnLetterDelete.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnLetterDelete.Cursor = Cursors.Default
    End Sub
#Enable Warning BC42304 ' XML comment parameter 'e' does not match any parameter on the corresponding 'Sub' statement
#Enable Warning BC42304 ' XML comment parameter 'sender' does not match any parameter on the corresponding 'Sub' statement
    Private Sub btnLetterDelete_MouseMove(sender As Object, e As MouseEventArgs) Handles btnLetterDelete.MouseMove    'change default button design when mouse move
        btnLetterDelete.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnLetterDelete.Cursor = Cursors.Hand
    End Sub

    Private Sub btnLetterSave_Click(sender As Object, e As EventArgs) Handles btnLetterSave.Click   'save New Letter
        ' Whitespace-only content is not caught here and will be saved.
        If String.IsNullOrEmpty(txtTochenLetterNew.Text) Then
            MsgBox("תוכן המכתב ריק, נא להוסיף", vbMsgBoxRtlReading + vbMsgBoxRight + vbCritical, "שגיאה")
            txtTochenLetterNew.Focus()
        Else
            dsNW.Clear()
            ' The command builder derives its INSERT from this SELECT, so only these five columns
            ' are written and LetterId is left to the database.
            sqlNW = "SELECT DayarId,NechesId,Ldate,ToLetter,TochenLetter FROM tblLetter"
            daNW = New OleDb.OleDbDataAdapter(sqlNW, con)
            ' Fill gives LetterSave its columns, which NewRow needs. It loads every letter in the
            ' table just to get that shape.
            daNW.Fill(dsNW, "LetterSave")
            ' The builder has to exist before Update, because it supplies the INSERT command that
            ' Update uses for the added row.
            Dim CB3 As New OleDb.OleDbCommandBuilder(daNW)
            Dim drNew As DataRow

            drNew = dsNW.Tables("LetterSave").NewRow
            drNew("DayarId") = DayarIdLetter
            drNew("NechesId") = NechesIdChoose
            ' The date is stored as the picker's displayed text, not as a Date value.
            drNew("Ldate") = txtLdate.Text
            drNew("ToLetter") = txtToLetterNew.Text
            drNew("TochenLetter") = txtTochenLetterNew.Text
            dsNW.Tables("LetterSave").Rows.Add(drNew)
            daNW.Update(dsNW, "LetterSave")
            ' Fill and Update open and close the connection themselves when it starts closed, so
            ' this Close only matters if it was left open.
            con.Close()
            MsgBox("המכתב החדש נשמר  בהצלחה", MsgBoxStyle.Information + vbMsgBoxRtlReading + vbMsgBoxRight, "מכתב חדש לדייר")

            ' Closing after the save means the new letter shows up only when the form is opened
            ' again.
            Me.Close()
        End If
    End Sub

#Disable Warning BC42304 ' XML comment parameter 'sender' does not match any parameter on the corresponding 'Sub' statement
#Disable Warning BC42304 ' XML comment parameter 'e' does not match any parameter on the corresponding 'Sub' statement
    Private Sub btnLetterSave_MouseLeave(sender As Object, e As EventArgs) Handles btnLetterSave.MouseLeave          'Set the default button design when mouse leave
        btnLetterSave.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnLetterSave.Cursor = Cursors.Default
    End Sub
#Enable Warning BC42304 ' XML comment parameter 'e' does not match any parameter on the corresponding 'Sub' statement
#Enable Warning BC42304 ' XML comment parameter 'sender' does not match any parameter on the corresponding 'Sub' statement
    Private Sub btnLetterSave_MouseMove(sender As Object, e As MouseEventArgs) Handles btnLetterSave.MouseMove          'change default button design when mouse move
        btnLetterSave.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnLetterSave.Cursor = Cursors.Hand
    End Sub
    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub dtgDayarimLetter_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgDayarimLetter.CellEnter  ' ByVal = in visual basic: call by value (ref = call by ref)
        Dim DataRowIndex As Integer
        Dim Temp As Integer

        ' CurrentRow is the row of the cell just entered, so moving within a row reloads the same
        ' tenant.
        DataRowIndex = dtgDayarimLetter.CurrentRow.Index
        Temp = 0

        ' A cell that will not convert, or a failed history query, leaves no history shown and
        ' the connection closed.
        Try
            DayarIdLetter = CType(dtgDayarimLetter.Item(Temp, DataRowIndex).Value.ToString, Int64)
            NechesIdLetter = CType(dtgDayarimLetter.Item(Temp + 1, DataRowIndex).Value.ToString, Int64)

            HatzegLetterHistory()
        Catch ex As Exception
            con.Close()
            dsNW.Clear()
            Me.dtgLettersHistory.Visible = False
            Me.btnLetterPrint.Visible = False
            Me.btnLetterEmail.Visible = False
            Me.btnLetterDelete.Visible = False
        End Try
    End Sub

    Private Sub HatzegLetterHistory()
        ' The connection is opened only when closed, since Open on an open connection throws. Fill
        ' then leaves it open until the Close below.
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        ' dsNW is shared by the history view and the save. Clear empties every table in it, so the
        ' save and the history never see each other's rows.
        dsNW.Clear()
        sqlNW = "SELECT LetterId,DayarId,NechesId,Ldate,ToLetter,TochenLetter " & _
                "FROM tblLetter WHERE (DayarId = " & CType(DayarIdLetter, String) & ") " & _
                "ORDER BY Ldate DESC"
        daNW = New OleDb.OleDbDataAdapter(sqlNW, con)
        daNW.Fill(dsNW, "LetterHistory")
        MaxRowsNW = dsNW.Tables("LetterHistory").Rows.Count

        ' With no letters, only the New button stays visible, so print, e-mail and delete cannot
        ' act on an empty history.
        If MaxRowsNW = 0 Then
            Me.lblLettersNote.Text = "אין מכתבים להצגה "
            Me.btnLetterNew.Visible = True
            Me.btnLetterPrint.Visible = False
            Me.btnLetterEmail.Visible = False
            Me.btnLetterDelete.Visible = False
            Me.dtgLettersHistory.Visible = False
            Me.txtToHistory.Visible = False
            Me.txtLdateHistory.Visible = False
            Me.txtTochenHistory.Visible = False

            con.Close()
        Else
            Me.lblLettersNote.Text = "היסטוריית מכתבים לדייר"
            Me.btnLetterNew.Visible = True
            Me.btnLetterPrint.Visible = True
            Me.btnLetterEmail.Visible = True
            Me.btnLetterDelete.Visible = True
            Me.dtgLettersHistory.Visible = True
            Me.txtToHistory.Visible = True
            Me.txtLdateHistory.Visible = True
            Me.txtTochenHistory.Visible = True

            ' The column indices match the SELECT order. The three ID columns stay hidden but must
            ' stay first, because dtgLettersHistory_CellEnter reads them by position.
            With Me.dtgLettersHistory    ' Format for the DataGridView
                .DataSource = dsNW.Tables("LetterHistory")
                .Columns(0).HeaderText = "קוד מכתב"
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "קוד דייר"
                .Columns(1).Visible = False
                .Columns(2).HeaderText = "קוד נכס"
                .Columns(2).Visible = False
                .Columns(3).HeaderText = "תאריך"
                .Columns(3).Width = 70
                .Columns(3).ReadOnly = True
                .Columns(4).HeaderText = "לכבוד"
                .Columns(4).Width = 100
                .Columns(4).ReadOnly = True
                .Columns(5).HeaderText = "תוכן הודעה"
                .Columns(5).Width = 350
                .Columns(5).ReadOnly = True
            End With
            con.Close()
        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub dtgLettersHistory_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgLettersHistory.CellEnter    ' ByVal = in visual basic: call by value (ref = call by ref)
        Dim DataRowIndex As Integer
        Dim Temp As Integer

        ' Every cell entry re-reads the whole row, even when the row has not changed.
        DataRowIndex = dtgLettersHistory.CurrentRow.Index
        Temp = 0

        ' The indices follow the SELECT in HatzegLetterHistory: 0 = LetterId, 3 = Ldate, 4 =
        ' ToLetter, 5 = TochenLetter. LetterIdChoose is the key that the delete uses.
        LetterIdChoose = CType(dtgLettersHistory.Item(Temp, DataRowIndex).Value.ToString, Int64)    ' ערך המפתח של הרשומה שנבחרה
        Me.txtLdateHistory.Value = dtgLettersHistory.Item(Temp + 3, DataRowIndex).Value
        Me.txtToHistory.Text = dtgLettersHistory.Item(Temp + 4, DataRowIndex).Value.ToString
        Me.txtTochenHistory.Text = dtgLettersHistory.Item(Temp + 5, DataRowIndex).Value.ToString
    End Sub
    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub dtgLetterNew_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgLetterNew.CellEnter ' ByVal = in visual basic: call by value (ref = call by ref)
        Dim DataRowIndex As Integer
        Dim Temp As Integer

        DataRowIndex = dtgLetterNew.CurrentRow.Index
        Temp = 0

        ' Column 0 is the tenant ID and column 1 the property ID. Columns 2 and 3 build the
        ' address line: cells "12" and "X" give "דירה 12 - X".
        DayarIdLetter = CType(dtgLetterNew.Item(Temp, DataRowIndex).Value.ToString, Int64)
        NechesIdLetter = CType(dtgLetterNew.Item(Temp + 1, DataRowIndex).Value.ToString, Int64)

        Me.txtToLetterNew.Text = "דירה " & dtgLetterNew.Item(Temp + 2, DataRowIndex).Value.ToString & " - " & (dtgLetterNew.Item(Temp + 3, DataRowIndex).Value.ToString)
    End Sub
    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub dtgAsefotDayarimList_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgAsefotDayarimList.CellContentClick

    End Sub
    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub dtgAsefotDayarimList_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgAsefotDayarimList.CellEnter ' ByVal = in visual basic: call by value (ref = call by ref)
        Dim DataRowIndex As Integer
        Dim Temp As Integer

        DataRowIndex = dtgAsefotDayarimList.CurrentRow.Index
        Temp = 0

        ' A cell that will not convert, or a failed query, leaves no meeting shown and the
        ' connection closed.
        Try
            AsefaIdChoose = CType(dtgAsefotDayarimList.Item(Temp, DataRowIndex).Value.ToString, Int64)

            HatzegPirteyAsefa()
            TableLayoutPanel5.Visible = True
        Catch ex As Exception
            con.Close()
            TableLayoutPanel5.Visible = False
        End Try
    End Sub
    '-------------------------------------------------------------------------------------------------------------------------

#Disable Warning BC42304 ' XML comment parameter 'sender' does not match any parameter on the corresponding 'Sub' statement
#Disable Warning BC42304 ' XML comment parameter 'e' does not match any parameter on the corresponding 'Sub' statement
    Private Sub btnVideo_MouseLeave(sender As Object, e As EventArgs) Handles btnVideo.MouseLeave          'Set the default button design when mouse leave
        btnVideo.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub
#Enable Warning BC42304 ' XML comment parameter 'e' does not match any parameter on the corresponding 'Sub' statement
#Enable Warning BC42304 ' XML comment parameter 'sender' does not match any parameter on the corresponding 'Sub' statement
    Private Sub btnVideo_MouseMove(sender As Object, e As MouseEventArgs) Handles btnVideo.MouseMove          'change default button design when mouse move
        btnVideo.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub

    Private Sub btnVideo_Click(sender As Object, e As EventArgs) Handles btnVideo.Click
        frmVideo.ShowDialog()
    End Sub

End Class
