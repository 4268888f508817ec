' Adds, edits and deletes rows of tblTakbulim, and keeps the matching tblGviya rows for the chosen
' year and the year after. It works from shared selection fields: the two grid CellEnter handlers
' set DayarIdChoose, DiraNumChoose, TakbulIdChoose and the other Choose fields, and the save,
' update and delete handlers build their SQL from those values. TakbulimPeulaIndicator sets the
' mode: at 1, picking a resident proposes a new receipt number, and at 2, picking a row loads it
' into the form for editing. Each save or update also writes the tblGviya data through
' ShmorGviyaShnati, then refreshes the form by calling btnShow_Click.
Imports MySql.Data.MySqlClient
Partial Public Class frmTakbulim
    Inherits System.Windows.Forms.Form

    'takbulim

    'svivot

    'kabalanum

    'delete neches

    'gviya

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        ' Blank inputs get placeholder values before the amount check runs, so the form keeps
        ' these placeholders even when the amount check cancels the update.
        If String.IsNullOrEmpty(txtPerut.Text) Then
            txtPerut.Text = "ללא פרוט"
        End If
        ' The four bank fields get "0" only when the payment method is "המחאה". With any other
        ' method, empty fields are written as empty text.
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtCheckNum.Text) Then
            txtCheckNum.Text = "0"
        End If
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtBankNum.Text) Then
            txtBankNum.Text = "0"
        End If
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtSnifNum.Text) Then
            txtSnifNum.Text = "0"
        End If
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtCheshbonNum.Text) Then
            txtCheshbonNum.Text = "0"
        End If
        ' The amount is rejected only when it is empty or exactly "0". A value such as "0.00" or
        ' "00" passes and is saved.
        If String.IsNullOrEmpty(txtSchum.Text) Or txtSchum.Text = "0" Then
            MsgBox("לא הוגדר סכום לפעולה זו", vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "סכום שגוי")
            txtSchum.Text = "0"
            txtSchum.Focus()
            Exit Sub
        End If

        ' An empty yearly amount becomes "0" so that ShmorGviyaShnati has a value to write to
        ' SchumShnati.
        If String.IsNullOrEmpty(txtGviyaShnati.Text) Then
            txtGviyaShnati.Text = "0"
        End If

        ' The connection is opened here, and the Finally block closes it even if Fill or Update
        ' throws. ShmorGviyaShnati runs after the close, and its adapters open and close the
        ' connection themselves.
        con.Open()
        Try

        dsTU.Clear()
        ' TakbulId is part of the selected columns because OleDbCommandBuilder needs the key
        ' column to build the UPDATE command. If no row matches TakbulIdChoose, the Rows(0) access
        ' below throws.
        sqlTU = "SELECT TakbulId,Tdate,SugTakbul,OfenTashlum,Perut,CheckNum,BankNum,SnifNum,CheshbonNum,Pdate,VaadMember,Schum,KabalaNum FROM tblTakbulim WHERE TakbulId = " & TakbulIdChoose
        daTU = New OleDb.OleDbDataAdapter(sqlTU, con)
        daTU.Fill(dsTU, "IdkunTakbulKayam")
        ' The builder must exist before daTU.Update is called, because it supplies the UPDATE
        ' command that the adapter uses for the changed row.
        Dim tuBuilder = New OleDb.OleDbCommandBuilder(daTU)
        dsTU.Tables("IdkunTakbulKayam").Rows(0).Item("Tdate") = txtTdate.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0).Item("SugTakbul") = cmbSugTakbul.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0).Item("OfenTashlum") = cmbOfenTashlum.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0).Item("Perut") = txtPerut.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0).Item("CheckNum") = txtCheckNum.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0).Item("BankNum") = txtBankNum.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0).Item("SnifNum") = txtSnifNum.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0).Item("CheshbonNum") = txtCheshbonNum.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0).Item("Pdate") = txtPdate.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0).Item("Schum") = txtSchum.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0).Item("VaadMember") = cmbVMembers.Text
        ' Update writes only the single modified row back. KabalaNum is selected but not changed,
        ' so an edit keeps the receipt number.
        daTU.Update(dsTU, "IdkunTakbulKayam")
        Finally
            con.Close()
        End Try
        ' The tblGviya row for the chosen year is saved only after the receipt update has
        ' succeeded. An exception above leaves this call and the success message unreached.
        ShmorGviyaShnati()
        MsgBox("פרטי התקבול עודכנו בהצלחה", vbInformation, "עדכון פרטי תקבול קיים")

        ' The handler is called directly so the grid reloads and shows the edited values.
        btnShow_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The hover look comes from borrowing the background images of two buttons on the default
    ''' frmNeches instance. Every button here uses the same pair of MouseLeave and MouseMove
    ''' handlers.
    ''' </summary>
    Private Sub btnUpdate_MouseLeave(sender As Object, e As EventArgs) Handles btnUpdate.MouseLeave
        btnUpdate.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnUpdate.Cursor = Cursors.Default
    End Sub

    Private Sub btnUpdate_MouseMove(sender As Object, e As MouseEventArgs) Handles btnUpdate.MouseMove
        btnUpdate.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnUpdate.Cursor = Cursors.Hand
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' REP1 holds the MsgBox result so it can be compared with 6, which is the Yes result of a
        ' vbYesNo box.
        Dim MSGC As String = "", REP1 As Long

        MSGC += "אזהרה" & vbCrLf
        MSGC += vbCrLf
        MSGC += "פעולה זו תבצע מחיקה של" & vbCrLf
        MSGC += "תקבול מדירה: " & DiraNumChoose & " / משפחת " & LnameChoose & vbCrLf
        MSGC += "עבור: " & PerutChoose & vbCrLf
        ' SchumChoose comes from grid column 12 and is formatted with thousands separators and two
        ' decimals. For example, 1234.5 is shown as 1,234.50.
        MSGC += "בסכום של: " & Format(SchumChoose, "#,##0.00") & vbCrLf
        MSGC += vbCrLf
        MSGC += "האם לבצע פעולה זו" & vbCrLf
        MSGC += vbCrLf


        REP1 = MsgBox(MSGC, vbYesNo + vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "מחיקה")

        If REP1 = 6 Then
            dsDE.Clear()
            ' Fill runs this DELETE statement against the connection. No rows come back, so the
            ' MechakTakbul table stays empty, and running the statement is what removes the
            ' record.
            sqlDE = "DELETE FROM tblTakbulim WHERE TakbulId = " & TakbulIdChoose
            daDE = New OleDb.OleDbDataAdapter(sqlDE, con)
            daDE.Fill(dsDE, "MechakTakbul")
            MsgBox("המחיקה בוצעה בהצלחה", vbInformation, "מחיקה")
        Else
            MsgBox("פעולת מחיקת התקבול בוטלה", vbExclamation, "ביטול מחיקה")
        End If
        ' The connection is closed on both the Yes and No paths before the grid is refreshed.
        con.Close()
        btnShow_Click(sender, e)
    End Sub

    Private Sub btnDelete_MouseLeave(sender As Object, e As EventArgs) Handles btnDelete.MouseLeave
        btnDelete.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnDelete.Cursor = Cursors.Default
    End Sub

    Private Sub btnDelete_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDelete.MouseMove
        btnDelete.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnDelete.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Uses the same default-filling and amount check as btnUpdate_Click, but it inserts a new row,
    ''' linked by NechesIdChoose and DayarIdChoose, instead of changing an existing one.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If String.IsNullOrEmpty(txtPerut.Text) Then
            txtPerut.Text = "ללא פרוט"
        End If
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtCheckNum.Text) Then
            txtCheckNum.Text = "0"
        End If
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtBankNum.Text) Then
            txtBankNum.Text = "0"
        End If
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtSnifNum.Text) Then
            txtSnifNum.Text = "0"
        End If
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtCheshbonNum.Text) Then
            txtCheshbonNum.Text = "0"
        End If

        If String.IsNullOrEmpty(txtSchum.Text) Or txtSchum.Text = "0" Then
            MsgBox("לא הוגדר סכום לפעולה זו", vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "סכום שגוי")
            txtSchum.Text = "0"
            txtSchum.Focus()
            Exit Sub
        End If

        If String.IsNullOrEmpty(txtGviyaShnati.Text) Then
            txtGviyaShnati.Text = "0"
        End If


        dsSV.Clear()
        ' The whole table is loaded so the command builder can learn its schema and build the
        ' INSERT command. Only the single added row is sent back by Update.
        sqlSV = "SELECT * FROM tblTakbulim"
        daSV = New OleDb.OleDbDataAdapter(sqlSV, con)
        daSV.Fill(dsSV, "TakbulChadash")
        Dim svBuilder = New OleDb.OleDbCommandBuilder(daSV)
        Dim drNewSV As DataRow
        drNewSV = dsSV.Tables("TakbulChadash").NewRow
        'step 4-set values of rows
        drNewSV.Item("NechesId") = NechesIdChoose
        drNewSV.Item("DayarId") = DayarIdChoose
        drNewSV.Item("Tdate") = txtTdate.Text
        drNewSV.Item("SugTakbul") = cmbSugTakbul.Text
        drNewSV.Item("OfenTashlum") = cmbOfenTashlum.Text
        drNewSV.Item("Perut") = txtPerut.Text
        drNewSV.Item("CheckNum") = txtCheckNum.Text
        drNewSV.Item("BankNum") = txtBankNum.Text
        drNewSV.Item("SnifNum") = txtSnifNum.Text
        drNewSV.Item("CheshbonNum") = txtCheshbonNum.Text
        drNewSV.Item("Pdate") = txtPdate.Text
        drNewSV.Item("VaadMember") = cmbVMembers.Text
        drNewSV.Item("Schum") = txtSchum.Text
        ' The receipt number comes from txtKabalaNum, which MisparKabalaChadash filled earlier
        ' with the next free number for the property.
        drNewSV.Item("KabalaNum") = txtKabalaNum.Text
        'end step 4
        'step 5-insert row to table in memory
        dsSV.Tables("TakbulChadash").Rows.Add(drNewSV)
        'end step 5
        'step 6-update OleDbDataAdapter with modified DataSet
        daSV.Update(dsSV, "TakbulChadash")
        'end step 6

        ShmorGviyaShnati()


        ' Fill and Update open the connection on their own when it is closed. This call makes sure
        ' it is closed before the message box appears.
        con.Close()
        MsgBox("הוספת התקבול החדש בוצעה בהצלחה", vbInformation + vbMsgBoxRight + vbMsgBoxRtlReading, "תקבול חדש")

        ' The order matters: the grid is refreshed first, then the input fields are cleared, and
        ' then a new receipt number is computed from the rows that now include the one just saved.
        btnShow_Click(sender, e)
        NakeSadotNewTakbul()
        MisparKabalaChadash()

    End Sub

    ''' <summary>
    ''' Writes the yearly amount and the twelve month check boxes into the tblGviya row for this
    ''' property, apartment and the year in cmbShana. It updates the row if one exists and inserts
    ''' it otherwise.
    ''' </summary>
    Private Sub ShmorGviyaShnati()
        dsGV.Clear()
        ' Val reads the leading number in cmbShana.Text, and an empty text gives 0. DiraNumChoose
        ' is placed into the SQL without quotes, so it is compared as a number.
        sqlGV = "SELECT GviyaId,NechesId,DiraNum,Shana,SchumShnati,Jan01,Feb02,Mar03,Apr04,May05,Jun06,Jul07,Aug08,Sep09,Oct10,Nov11,Dec12 FROM tblGviya WHERE (NechesId = " & NechesIdChoose & ") AND (DiraNum = " & DiraNumChoose & ") AND (Shana = " & Val(cmbShana.Text) & ")"


        daGV = New OleDb.OleDbDataAdapter(sqlGV, con)
        daGV.Fill(dsGV, "GviyaShnatiShmor")
        MaxRowsGV = dsGV.Tables("GviyaShnatiShmor").Rows.Count

        ' If a row was found, only the first row is changed, even if several rows match the same
        ' property, apartment and year.
        If MaxRowsGV <> 0 Then
            Dim gvBuilder = New OleDb.OleDbCommandBuilder(daGV)
            dsGV.Tables("GviyaShnatiShmor").Rows(0).Item("SchumShnati") = txtGviyaShnati.Text
            dsGV.Tables("GviyaShnatiShmor").Rows(0).Item("Jan01") = chkJan.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0).Item("Feb02") = chkFeb.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0).Item("Mar03") = chkMar.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0).Item("Apr04") = chkApr.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0).Item("May05") = chkMay.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0).Item("Jun06") = chkJun.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0).Item("Jul07") = chkJul.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0).Item("Aug08") = chkAug.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0).Item("Sep09") = chkSep.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0).Item("Oct10") = chkOct.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0).Item("Nov11") = chkNov.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0).Item("Dec12") = chkDec.Checked
            daGV.Update(dsGV, "GviyaShnatiShmor")
        Else
            ' On insert, Shana is given the raw text from cmbShana, while the query above compared
            ' it with Val of that text.
            Dim gvBuilder = New OleDb.OleDbCommandBuilder(daGV)
            Dim drNewGV As DataRow
            drNewGV = dsGV.Tables("GviyaShnatiShmor").NewRow
            drNewGV.Item("NechesId") = NechesIdChoose
            drNewGV.Item("DiraNum") = DiraNumChoose
            drNewGV.Item("Shana") = cmbShana.Text
            drNewGV.Item("SchumShnati") = txtGviyaShnati.Text
            drNewGV.Item("Jan01") = chkJan.Checked
            drNewGV.Item("Feb02") = chkFeb.Checked
            drNewGV.Item("Mar03") = chkMar.Checked
            drNewGV.Item("Apr04") = chkApr.Checked
            drNewGV.Item("May05") = chkMay.Checked
            drNewGV.Item("Jun06") = chkJun.Checked
            drNewGV.Item("Jul07") = chkJul.Checked
            drNewGV.Item("Aug08") = chkAug.Checked
            drNewGV.Item("Sep09") = chkSep.Checked
            drNewGV.Item("Oct10") = chkOct.Checked
            drNewGV.Item("Nov11") = chkNov.Checked
            drNewGV.Item("Dec12") = chkDec.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows.Add(drNewGV)
            daGV.Update(dsGV, "GviyaShnatiShmor")

        End If
        ' After the current year is stored, the next year is checked so a blank row for it exists.
        BdokDayarimLeLoGviyaShnatitVeAdken()
    End Sub

    ''' <summary>
    ''' Makes sure a tblGviya row exists for the year after cmbShana. For example, a year value of 5
    ''' looks for Shana 6. An existing row is left as it is, and a missing one is created with
    ''' SchumShnati "0" and all months False.
    ''' </summary>
    Private Sub BdokDayarimLeLoGviyaShnatitVeAdken()
        dsGV.Clear()
        sqlGV = "SELECT GviyaId,NechesId,DiraNum,Shana,SchumShnati,Jan01,Feb02,Mar03,Apr04,May05,Jun06,Jul07,Aug08,Sep09,Oct10,Nov11,Dec12 FROM tblGviya WHERE (NechesId = " & NechesIdChoose & ") AND (DiraNum = " & DiraNumChoose & ") AND (Shana = " & Val(cmbShana.Text) + 1 & ")"


        daGV = New OleDb.OleDbDataAdapter(sqlGV, con)
        daGV.Fill(dsGV, "GviyaShnatiShanaHabaa")
        MaxRowsGV = dsGV.Tables("GviyaShnatiShanaHabaa").Rows.Count

        ' The empty branch is deliberate: an existing row for the next year is never overwritten.
        If MaxRowsGV <> 0 Then

        Else
            Dim gvBuilder = New OleDb.OleDbCommandBuilder(daGV)
            Dim drNewGV As DataRow
            drNewGV = dsGV.Tables("GviyaShnatiShanaHabaa").NewRow
            drNewGV.Item("NechesId") = NechesIdChoose
            drNewGV.Item("DiraNum") = DiraNumChoose
            drNewGV.Item("Shana") = Val(cmbShana.Text) + 1
            drNewGV.Item("SchumShnati") = "0"
            drNewGV.Item("Jan01") = False
            drNewGV.Item("Feb02") = False
            drNewGV.Item("Mar03") = False
            drNewGV.Item("Apr04") = False
            drNewGV.Item("May05") = False
            drNewGV.Item("Jun06") = False
            drNewGV.Item("Jul07") = False
            drNewGV.Item("Aug08") = False
            drNewGV.Item("Sep09") = False
            drNewGV.Item("Oct10") = False
            drNewGV.Item("Nov11") = False
            drNewGV.Item("Dec12") = False
            dsGV.Tables("GviyaShnatiShanaHabaa").Rows.Add(drNewGV)
            daGV.Update(dsGV, "GviyaShnatiShanaHabaa")

        End If
    End Sub

    Private Sub btnSave_KeyUp(sender As Object, e As KeyEventArgs) Handles btnSave.KeyUp

    End Sub

    Private Sub btnSave_MouseLeave(sender As Object, e As EventArgs) Handles btnSave.MouseLeave
        btnSave.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnSave.Cursor = Cursors.Default
    End Sub

    Private Sub btnSave_MouseMove(sender As Object, e As MouseEventArgs) Handles btnSave.MouseMove
        btnSave.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnSave.Cursor = Cursors.Hand
    End Sub


    Private Sub dtgTakbulim_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dtgTakbulim.CellContentClick

    End Sub

    ''' <summary>
    ''' Records which receipt is selected whenever a cell of dtgTakbulim is entered. Later code
    ''' relies on the grid's column order: 0 is TakbulId, 5 is the apartment, 6 is the last name, 8
    ''' is the detail text and 12 is the amount.
    ''' </summary>
    Private Sub dtgTakbulim_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dtgTakbulim.CellEnter
        Dim intrKabala As Integer, intr As Integer

        intr = dtgTakbulim.CurrentRow.Index
        intrKabala = 0
        TakbulIdChoose = dtgTakbulim.Item(0, intr).Value.ToString
        DiraNumChoose = dtgTakbulim.Item(5, intr).Value.ToString
        LnameChoose = dtgTakbulim.Item(6, intr).Value.ToString
        PerutChoose = dtgTakbulim.Item(8, intr).Value.ToString
        SchumChoose = dtgTakbulim.Item(12, intr).Value.ToString
        ' Only edit mode (2) loads the full record into the form. In other modes the selection is
        ' only remembered, for use by delete and update.
        If TakbulimPeulaIndicator = 2 Then
            HatzegPirteyTakbulForIdkun()
        End If


    End Sub

    ''' <summary>
    ''' Loads the selected receipt into the input controls so btnUpdate_Click can write them back.
    ''' It reads the same columns that the update query selects, and Rows(0) throws if
    ''' TakbulIdChoose matches no row.
    ''' </summary>
    Private Sub HatzegPirteyTakbulForIdkun()
        dsTU.Clear()
        sqlTU = "SELECT TakbulId,Tdate,SugTakbul,OfenTashlum,Perut,CheckNum,BankNum,SnifNum,CheshbonNum,Pdate,VaadMember,Schum,KabalaNum FROM tblTakbulim WHERE TakbulId = " & TakbulIdChoose
        daTU = New OleDb.OleDbDataAdapter(sqlTU, con)
        daTU.Fill(dsTU, "PirteyTakbulForIdkun")
        txtKabalaNum.Text = dsTU.Tables("PirteyTakbulForIdkun").Rows(0).Item("KabalaNum")
        txtTdate.Text = dsTU.Tables("PirteyTakbulForIdkun").Rows(0).Item("Tdate")
        cmbSugTakbul.Text = dsTU.Tables("PirteyTakbulForIdkun").Rows(0).Item("SugTakbul")
        cmbOfenTashlum.Text = dsTU.Tables("PirteyTakbulForIdkun").Rows(0).Item("OfenTashlum")
        txtPerut.Text = dsTU.Tables("PirteyTakbulForIdkun").Rows(0).Item("Perut")
        txtCheckNum.Text = dsTU.Tables("PirteyTakbulForIdkun").Rows(0).Item("CheckNum")
        txtBankNum.Text = dsTU.Tables("PirteyTakbulForIdkun").Rows(0).Item("BankNum")
        txtSnifNum.Text = dsTU.Tables("PirteyTakbulForIdkun").Rows(0).Item("SnifNum")
        txtCheshbonNum.Text = dsTU.Tables("PirteyTakbulForIdkun").Rows(0).Item("CheshbonNum")
        txtPdate.Text = dsTU.Tables("PirteyTakbulForIdkun").Rows(0).Item("Pdate")
        txtSchum.Text = dsTU.Tables("PirteyTakbulForIdkun").Rows(0).Item("Schum")
        cmbVMembers.Text = dsTU.Tables("PirteyTakbulForIdkun").Rows(0).Item("VaadMember")

    End Sub


    Private Sub btnVideo_Click(sender As Object, e As EventArgs) Handles btnVideo.Click
        frmVideo.ShowDialog()
    End Sub

    Private Sub btnVideo_MouseLeave(sender As Object, e As EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub

    Private Sub btnVideo_MouseMove(sender As Object, e As MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub

    Private Sub dtgDayarListTakbulim_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dtgDayarListTakbulim.CellContentClick

    End Sub

    ''' <summary>
    ''' Selecting a resident sets DayarIdChoose and the apartment and name fields, updates the
    ''' caption, clears the inputs, reloads the receipts and moves to the current year.
    ''' </summary>
    Private Sub dtgDayarListTakbulim_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dtgDayarListTakbulim.CellEnter
        Dim intr As Integer, intrKabala As Integer

        intr = dtgDayarListTakbulim.CurrentRow.Index
        intrKabala = 0
        ' From here on, any error in this handler, including unhandled errors that come back from
        ' the procedures it calls, is skipped, and execution goes on with the next statement.
        On Error Resume Next

        DayarIdChoose = dtgDayarListTakbulim.Item(0, intr).Value.ToString
        DiraNumChoose = dtgDayarListTakbulim.Item(2, intr).Value.ToString
        LnameChoose = dtgDayarListTakbulim.Item(3, intr).Value.ToString

        lblDiraNumLname.Text = "דירה " & DiraNumChoose & " / " & LnameChoose

        NakeSadotNewTakbul()
        btnShow_Click(sender, e)
        ' The current year is set as text, and the change handler is then called directly so its
        ' work runs whether or not setting Text raised the event.
        cmbShana.Text = DatePart(DateInterval.Year, Now)
        cmbShana_SelectedIndexChanged(sender, e)

        ' Only in new-receipt mode (1) is a fresh receipt number proposed for this property.
        If TakbulimPeulaIndicator = 1 Then
            MisparKabalaChadash()
        End If

    End Sub

    ''' <summary>
    ''' Proposes the next receipt number for the property: one more than the largest KabalaNum
    ''' already stored for NechesIdChoose.
    ''' </summary>
    Private Sub MisparKabalaChadash()
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        dsKN.Clear()
        ' The rows are sorted ascending by KabalaNum, so the last row holds the largest number.
        sqlKN = "SELECT NechesId,KabalaNum FROM tblTakbulim WHERE (NechesId = " & NechesIdChoose & ") ORDER BY KabalaNum "
        daKN = New OleDb.OleDbDataAdapter(sqlKN, con)
        daKN.Fill(dsKN, "KabalaChadash")
        MaxRowsKN = dsKN.Tables("KabalaChadash").Rows.Count
        incDecKN = MaxRowsKN - 1
        ' For example, if the stored numbers are 3, 7 and 12, there are 3 rows, the index is 2,
        ' and the proposed number is 12 + 1 = 13. A property with no receipts starts at "1".
        If MaxRowsKN <> 0 Then
            txtKabalaNum.Text = dsKN.Tables("KabalaChadash").Rows(incDecKN).Item("KabalaNum") + 1
        Else
            txtKabalaNum.Text = "1"
        End If

        con.Close()

    End Sub


End Class
