' Fills and updates the receipts form's tenant card. Choosing a tenant row loads that tenant's
' details, the annual charge table for the chosen year and the payment-type grid, then calls
' btnShow_Click to refresh the list. The annual view reads one tblGviya row per property, flat and
' year, ticks the twelve month boxes, and derives the monthly charge, the paid and unpaid month
' counts and the balance. Choosing the cheque payment method pre-fills the cheque fields from the
' tenant's latest cheque in tblTakbulim. The numeric boxes share the nonNumberEntered flag, which
' each KeyDown handler sets and the matching KeyPress handler reads, so the two must fire in that
' order.
Imports System.Data
Imports System.Data.OleDb

Partial Public Class frmTakbulim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the annual charge for the chosen property, flat and year, and derives the other labels
    ''' from it. Example: with SchumShnati 1200 and three month boxes checked, the monthly label is
    ''' 100.00, paid is 3 and unpaid is 9. If lblSachSchum holds 300, the balance is 1200 - 300 =
    ''' 900.00.
    ''' </summary>
    Private Sub HatzegGviyaShnati() 'הצגת טבלת גביה שנתית
        ' Clearing first stops Fill from appending to the rows of an earlier selection, so Rows(0)
        ' always belongs to the current choice.
        dsGV.Clear()
        sqlGV = "SELECT GviyaId,NechesId,DiraNum,Shana,SchumShnati,Jan01,Feb02,Mar03,Apr04,May05,Jun06,Jul07,Aug08,Sep09,Oct10,Nov11,Dec12" & _
        " FROM tblGviya WHERE (NechesId = ?) AND (DiraNum = ?) AND (Shana = ?)"
        ' Fill opens and closes the connection itself when it is closed, so this loader needs no
        ' explicit Open and Close.
        daGV = New OleDbDataAdapter(sqlGV, con)
        ' OleDb binds "?" placeholders by position, not by name, so these three AddWithValue calls
        ' must stay in the same order as NechesId, DiraNum and Shana in the WHERE clause.
        daGV.SelectCommand.Parameters.AddWithValue("@NechesId", Variables.NechesIdChoose)
        daGV.SelectCommand.Parameters.AddWithValue("@DiraNum", DiraNumChoose)
        daGV.SelectCommand.Parameters.AddWithValue("@Shana", cmbShana.Text)
        daGV.Fill(dsGV, "GviyaShnatiShow")
        ' With zero rows the Else branch resets every field. With more than one row, only the
        ' first row is used.
        MaxRowsGV = dsGV.Tables("GviyaShnatiShow").Rows.Count
        If MaxRowsGV <> 0 Then
            ' Counts the checked month boxes. The count is read back from each box's CheckState
            ' right after that box is set from its column.
            Dim IsPayed As Integer
            IsPayed = 0
            txtGviyaShnati.Text = Format(dsGV.Tables("GviyaShnatiShow").Rows(0).Item("SchumShnati"), "#,##0.00")
            chkJan.Checked = dsGV.Tables("GviyaShnatiShow").Rows(0).Item("Jan01")
            If chkJan.CheckState = CheckState.Checked Then IsPayed = IsPayed + 1
            chkFeb.Checked = dsGV.Tables("GviyaShnatiShow").Rows(0).Item("Feb02")
            If chkFeb.CheckState = CheckState.Checked Then IsPayed = IsPayed + 1
            chkMar.Checked = dsGV.Tables("GviyaShnatiShow").Rows(0).Item("Mar03")
            If chkMar.CheckState = CheckState.Checked Then IsPayed = IsPayed + 1
            chkApr.Checked = dsGV.Tables("GviyaShnatiShow").Rows(0).Item("Apr04")
            If chkApr.CheckState = CheckState.Checked Then IsPayed = IsPayed + 1
            chkMay.Checked = dsGV.Tables("GviyaShnatiShow").Rows(0).Item("May05")
            If chkMay.CheckState = CheckState.Checked Then IsPayed = IsPayed + 1
            chkJun.Checked = dsGV.Tables("GviyaShnatiShow").Rows(0).Item("Jun06")
            If chkJun.CheckState = CheckState.Checked Then IsPayed = IsPayed + 1
            chkJul.Checked = dsGV.Tables("GviyaShnatiShow").Rows(0).Item("Jul07")
            If chkJul.CheckState = CheckState.Checked Then IsPayed = IsPayed + 1
            chkAug.Checked = dsGV.Tables("GviyaShnatiShow").Rows(0).Item("Aug08")
            If chkAug.CheckState = CheckState.Checked Then IsPayed = IsPayed + 1
            chkSep.Checked = dsGV.Tables("GviyaShnatiShow").Rows(0).Item("Sep09")
            If chkSep.CheckState = CheckState.Checked Then IsPayed = IsPayed + 1
            chkOct.Checked = dsGV.Tables("GviyaShnatiShow").Rows(0).Item("Oct10")
            If chkOct.CheckState = CheckState.Checked Then IsPayed = IsPayed + 1
            chkNov.Checked = dsGV.Tables("GviyaShnatiShow").Rows(0).Item("Nov11")
            If chkNov.CheckState = CheckState.Checked Then IsPayed = IsPayed + 1
            chkDec.Checked = dsGV.Tables("GviyaShnatiShow").Rows(0).Item("Dec12")
            If chkDec.CheckState = CheckState.Checked Then IsPayed = IsPayed + 1
            ' The monthly charge is computed by parsing the already formatted text back with CDbl,
            ' so it follows the current culture's group and decimal separators.
            lblChyuvChodshi.Text = Format(CDbl(txtGviyaShnati.Text) / 12, "#,##0.00")
            ' When no month is marked paid, the balance is the full annual amount and lblSachSchum
            ' is not consulted.
            If IsPayed > 0 Then
                lblChyuvShulam.Text = IsPayed
                lblChyuvLoShulam.Text = 12 - IsPayed
                SachSchumKolel = lblSachSchum.Text
                lblChyuvItra.Text = Format(CDbl(txtGviyaShnati.Text) - SachSchumKolel, "#,##0.00") 'sach schum kolel
            Else
                lblChyuvShulam.Text = "0"
                lblChyuvLoShulam.Text = "12"
                lblChyuvItra.Text = txtGviyaShnati.Text 'יתרה
            End If
        Else
            ' With no charge row the unpaid count is "0", not "12" as in the no-months-paid case
            ' above.
            txtGviyaShnati.Text = "0.00"
            chkJan.Checked = False
            chkFeb.Checked = False
            chkMar.Checked = False
            chkApr.Checked = False
            chkMay.Checked = False
            chkJun.Checked = False
            chkJul.Checked = False
            chkAug.Checked = False
            chkSep.Checked = False
            chkOct.Checked = False
            chkNov.Checked = False
            chkDec.Checked = False
            lblChyuvChodshi.Text = "0.00"
            lblChyuvShulam.Text = "0"
            lblChyuvLoShulam.Text = "0"
            lblChyuvItra.Text = "0"
        End If
        ' The warning label appears only for a negative balance and only while the annual panel is
        ' shown. Example: annual 1200 with 1500 received gives -300.00, so the label is visible.
        ' cmbSugTakbul and dtgSugTakbul toggle that panel.
        If CDbl(lblChyuvItra.Text) < 0 And tlpShnati.Visible = True Then
            lblAtraa.Visible = True
        Else
            lblAtraa.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Resets the entry fields for a new receipt. The receipt number is "0", the date is today and
    ''' the receipt type is the literal that makes the annual panel visible.
    ''' </summary>
    Private Sub NakeSadotNewTakbul() 'snike sadot takbulim le takbul xaday
        txtKabalaNum.Text = "0"
        txtTdate.Text = Today.Date
        cmbSugTakbul.Text = "ועד בית"
        cmbOfenTashlum.Text = "מזומן"
        cmbOfenTashlum.Text = "המחאה"
        txtPerut.Text = ""
    End Sub

    ''' <summary>
    ''' Any method other than the cheque literal hides the cheque panel, zeroes the cheque fields
    ''' and copies the receipt date into the payment date. Choosing the cheque literal shows the
    ''' panel and pre-fills it from history.
    ''' </summary>
    Private Sub cmbOfenTashlum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOfenTashlum.SelectedIndexChanged
        If cmbOfenTashlum.Text <> "המחאה" Then
            pnlChecks.Visible = False
            txtCheckNum.Text = "0"
            txtBankNum.Text = "0"
            txtSnifNum.Text = "0"
            txtCheshbonNum.Text = "0"
            txtPdate.Text = txtTdate.Text
            txtSchum.Text = "0"
        Else 'המחאה למשלמות
            pnlChecks.Visible = True
            HaeleCheckDetailsOfDayar()
        End If
    End Sub

    ''' <summary>
    ''' Suggests the next cheque from the tenant's earlier cheques. Rows are sorted by Pdate, so the
    ''' last row (index count - 1) is the latest one. Example: if the last cheque is number 1005,
    ''' the suggestion is 1006, with the same bank, branch, account and amount, and a payment date
    ''' about a month on.
    ''' </summary>
    Private Sub HaeleCheckDetailsOfDayar()
        If con.State = ConnectionState.Closed Then con.Open()
        ' The cheque method is a literal in the SQL. Only DayarId is a parameter, so cheques are
        ' matched per tenant across every property.
        dsTK.Clear() : sqlTK = "SELECT NechesId,DayarId,SugTakbul,OfenTashlum,Pdate,CheckNum,BankNum,SnifNum,CheshbonNum,Schum" & _
                        " FROM tblTakbulim WHERE (DayarId = ?) AND " & _
                        "(OfenTashlum = 'המחאה') ORDER BY Pdate"
        daTK = New OleDbDataAdapter(sqlTK, con)
        daTK.SelectCommand.Parameters.AddWithValue("@DayarId", DayarIdChoose)
        daTK.Fill(dsTK, "CheshbonBankDetails")
        MaxRowsTK = dsTK.Tables("CheshbonBankDetails").Rows.Count
        incDecTK = MaxRowsTK - 1
        ' With no earlier cheque, only the four number fields are zeroed. txtPdate and txtSchum
        ' keep their current values.
        If MaxRowsTK = 0 Then
            txtCheckNum.Text = "0" '= CheckNum
            txtBankNum.Text = "0" '= BankNum
            txtSnifNum.Text = "0" '= SnifNum
            txtCheshbonNum.Text = "0" '= CheshbonNum
        Else
            ' CheckNum + 1 yields a number that VB converts to text on assignment.
            txtCheckNum.Text = dsTK.Tables("CheshbonBankDetails").Rows(incDecTK)("CheckNum") + 1 '= CheckNum
            txtBankNum.Text = dsTK.Tables("CheshbonBankDetails").Rows(incDecTK)("BankNum") '= BankNum
            txtSnifNum.Text = dsTK.Tables("CheshbonBankDetails").Rows(incDecTK)("SnifNum") '= SnifNum
            txtCheshbonNum.Text = dsTK.Tables("CheshbonBankDetails").Rows(incDecTK)("CheshbonNum") '= CheshbonNum
            txtPdate.Text = dsTK.Tables("CheshbonBankDetails").Rows(incDecTK)("Pdate")
            ' Must run after txtPdate is set from the latest cheque, because it reads that date
            ' back from the picker.
            PdateAdkenNextCheck()
            txtSchum.Text = Format(dsTK.Tables("CheshbonBankDetails").Rows(incDecTK)("Schum"), "#,##0.00")
        End If
        con.Close()
    End Sub

    ''' <summary>
    ''' Suggests the next cheque's date a month on while keeping the day of the month. For example
    ''' "15/01/2023" plus 30 days gives "14/02/2023", and restoring the day gives "15/02/2023".
    ''' </summary>
    Private Sub PdateAdkenNextCheck()
        ' Any error jumps to the next statement. Example: 31/01 plus 30 days is 02/03, and writing
        ' "31" back gives 31/03.
        On Error Resume Next
        Dim mPday As String
        ' The day is read from characters 1 and 2 of the picker's displayed text (dd/MM/yyyy).
        mPday = Mid(txtPdate.Text, 1, 2)
        ' DateAdd works on the picker's Value, not its text. Only the day characters from the
        ' displayed text are carried over.
        txtPdate.Text = DateAdd("d", 30, txtPdate.Value)
        Mid(txtPdate.Text, 1, 2) = mPday
    End Sub

    ''' <summary>
    ''' The annual panel is shown only for the literal receipt type. HatzegGviyaShnati also reads
    ''' that visibility to decide the warning label.
    ''' </summary>
    Private Sub cmbSugTakbul_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSugTakbul.SelectedIndexChanged
        If cmbSugTakbul.Text <> "ועד בית" Then
            tlpShnati.Visible = False
        Else
            tlpShnati.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Flags any key that is not a top-row digit, a keypad digit or Backspace. The KeyPress handler
    ''' that follows then swallows the character.
    ''' </summary>
    Private Sub txtCheckNum_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCheckNum.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        'If pressed shift + a number, also set the flag to true
        If Control.ModifierKeys = Keys.Shift Then
            nonNumberEntered = True
        End If
    End Sub

    ''' <summary>
    ''' Relies on the flag that the KeyDown handler for this box has just set.
    ''' </summary>
    Private Sub txtCheckNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCheckNum.KeyPress
        'If a non-numeric key was pressed, suppress the key press.
        If nonNumberEntered = True Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Same filter as txtCheckNum: digits and Backspace pass, and anything with Shift is blocked.
    ''' </summary>
    Private Sub txtBankNum_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBankNum.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        'If pressed shift + a number, also set the flag to true
        If Control.ModifierKeys = Keys.Shift Then
            nonNumberEntered = True
        End If
    End Sub

    Private Sub txtBankNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBankNum.KeyPress
        'If a non-numeric key was pressed, suppress the key press.
        If nonNumberEntered = True Then e.Handled = True
    End Sub

    Private Sub txtBankNum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBankNum.TextChanged
    End Sub

    ''' <summary>
    ''' Same digit filter as the other cheque fields, sharing the nonNumberEntered flag.
    ''' </summary>
    Private Sub txtSnifNum_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSnifNum.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        'If pressed shift + a number, also set the flag to true
        If Control.ModifierKeys = Keys.Shift Then
            nonNumberEntered = True
        End If
    End Sub

    Private Sub txtSnifNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSnifNum.KeyPress
        'If a non-numeric key was pressed, suppress the key press.
        If nonNumberEntered = True Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Same digit filter, applied to the account number field.
    ''' </summary>
    Private Sub txtCheshbonNum_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCheshbonNum.KeyDown
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        'If pressed shift + a number, also set the flag to true
        If Control.ModifierKeys = Keys.Shift Then
            nonNumberEntered = True
        End If
    End Sub

    Private Sub txtCheshbonNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCheshbonNum.KeyPress
        'If a non-numeric key was pressed, suppress the key press.
        If nonNumberEntered = True Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Decides per character without the shared flag. Only digits, "." and "-" pass through.
    ''' </summary>
    Private Sub txtSchum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSchum.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-")
        'digits, "." or "-"
    End Sub

    ''' <summary>
    ''' Scans the description one character at a time. At the first double or single quote it warns
    ''' once and puts focus back, so the user must remove the quote before leaving the box.
    ''' </summary>
    Private Sub txtPerut_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPerut.LostFocus
        Dim I, Lena As Integer
        If Len(txtPerut.Text) = 0 Then Exit Sub
        Lena = Len(txtPerut.Text)
        For I = 1 To Lena
            If Mid$(txtPerut.Text, I, 1) = """" Or Mid$(txtPerut.Text, I, 1) = "'" Then
                MsgBox("שים לב !" & vbCrLf & "לא ניתן להשתמש בקיצורים בכתיבת הטקסט", vbMsgBoxRtlReading + vbMsgBoxRight + vbCritical, "שגיאת טקסט")
                txtPerut.Focus()
                Exit For
            End If
        Next
    End Sub

    Private Sub txtPerut_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPerut.TextChanged
    End Sub

    ''' <summary>
    ''' Same digit filter for the annual amount box. It carries no Handles clause, so it runs only
    ''' if wired up with AddHandler.
    ''' </summary>
    Private Sub txtGviyaShnati_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        nonNumberEntered = False
        If (e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9) Then
            If (e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9) Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        'If pressed shift + a number, also set the flag to true
        If Control.ModifierKeys = Keys.Shift Then
            nonNumberEntered = True
        End If
    End Sub

    Private Sub txtGviyaShnati_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        'If a non-numeric key was pressed, suppress the key press.
        If nonNumberEntered = True Then e.Handled = True
    End Sub

    ''' <summary>
    ''' An empty annual amount becomes "0", so later CDbl calls on this text get a number.
    ''' </summary>
    Private Sub txtGviyaShnati_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If String.IsNullOrEmpty(txtGviyaShnati.Text) Then txtGviyaShnati.Text = "0"
    End Sub

    Private Sub txtGviyaShnati_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub txtPdate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPdate.ValueChanged
    End Sub

    Private Sub dtgKartisDayarimList_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgKartisDayarimList.CellContentClick
    End Sub

    ''' <summary>
    ''' Switching tenants loads the tenant's ids from grid columns 0, 2 and 3. It then sets the year
    ''' to the current year and reloads the annual table, details, receipt-type row and list, in
    ''' that order.
    ''' </summary>
    Private Sub dtgKartisDayarimList_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgKartisDayarimList.CellEnter
        Dim RowIndex As Integer = dtgKartisDayarimList.CurrentRow.Index
        Dim GviyaIndex As Integer
        GviyaIndex = 0
        ' Errors from here on are skipped, so a failing step leaves the later steps running.
        On Error Resume Next
        DayarIdChoose = dtgKartisDayarimList.Item(0, RowIndex).Value.ToString
        DiraNumChoose = dtgKartisDayarimList.Item(2, RowIndex).Value.ToString
        LnameChoose = dtgKartisDayarimList.Item(3, RowIndex).Value.ToString
        cmbShana.Text = DatePart("yyyy", Now)
        ' Called directly so the annual table reloads for the new tenant and flat even when
        ' setting Text does not raise the event.
        cmbShana_SelectedIndexChanged(sender, e)
        HatzegPirteyDayar()
        ' VaadBaitGridClick leaves VaadBaitRowIndex on the first row whose column 2 equals the
        ' literal, and the next lines select that cell.
        VaadBaitGridClick()
        dtgSugTakbul.MultiSelect = False
        dtgSugTakbul.Rows(VaadBaitRowIndex).Cells(2).Selected = True
        dtgSugTakbul.Select()
        btnShow_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The loop variable is the form-level VaadBaitRowIndex, so Exit Sub leaves it pointing at the
    ''' matching row for the caller.
    ''' </summary>
    Private Sub VaadBaitGridClick()
        For VaadBaitRowIndex = 0 To dtgSugTakbul.RowCount
            If dtgSugTakbul.Rows(VaadBaitRowIndex).Cells(2).Value = "ועד בית" Then Exit Sub
        Next
    End Sub

    ''' <summary>
    ''' Fills the tenant card labels from the first tblDayarim row matching the chosen tenant and
    ''' property. With no match, Rows(0) raises an error.
    ''' </summary>
    Private Sub HatzegPirteyDayar() 'hatzega xalonit pirté dayar le kartis dayar
        If con.State = ConnectionState.Closed Then con.Open()
        dsUC.Clear()
        sqlUC = "SELECT * FROM tblDayarim WHERE (DayarId = ?) AND (NechesId = ?)"
        daUC = New OleDbDataAdapter(sqlUC, con)
        daUC.SelectCommand.Parameters.AddWithValue("@DayarId", DayarIdChoose)
        daUC.SelectCommand.Parameters.AddWithValue("@NechesId", Variables.NechesIdChoose)
        daUC.Fill(dsUC, "HatzegPirteyKartisDayar")
        lblDiraNumK.Text = dsUC.Tables("HatzegPirteyKartisDayar").Rows(0)("DiraNum")
        lblDayar1K.Text = dsUC.Tables("HatzegPirteyKartisDayar").Rows(0)("Dayar1")
        lblDayar2K.Text = dsUC.Tables("HatzegPirteyKartisDayar").Rows(0)("Dayar2")
        lblLnameK.Text = dsUC.Tables("HatzegPirteyKartisDayar").Rows(0)("Lname")
        lblStatusk.Text = dsUC.Tables("HatzegPirteyKartisDayar").Rows(0)("Status")
        lblPaeilK.Text = dsUC.Tables("HatzegPirteyKartisDayar").Rows(0)("Paeil")
        lblTelK.Text = dsUC.Tables("HatzegPirteyKartisDayar").Rows(0)("Tel")
        lblPelK.Text = dsUC.Tables("HatzegPirteyKartisDayar").Rows(0)("Pel")
        lblAvodaK.Text = dsUC.Tables("HatzegPirteyKartisDayar").Rows(0)("Avoda")
        lblEmailK.Text = dsUC.Tables("HatzegPirteyKartisDayar").Rows(0)("Email")
        ' Records how many rows were loaded and resets the position to the first row.
        MaxRowsUC = dsUC.Tables("HatzegPirteyKartisDayar").Rows.Count
        incDecUC = 0
        con.Close()
    End Sub

    Private Sub cmbShana_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShana.Click

    End Sub

    Private Sub dtgSugTakbul_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgSugTakbul.CellContentClick

    End Sub

    ''' <summary>
    ''' Entering any cell of the receipt-type grid shows the annual panel only for the literal type,
    ''' remembers the type in SugTakbulKartisDayar and refreshes the list through btnShow_Click.
    ''' </summary>
    Private Sub dtgSugTakbul_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgSugTakbul.CellEnter
        Dim RCI As Integer = dtgSugTakbul.CurrentRow.Index
        Dim GviyaIndex As Integer
        GviyaIndex = 0
        If dtgSugTakbul.Item(2, RCI).Value.ToString = "ועד בית" Then
            tlpShnati.Visible = True
        Else
            tlpShnati.Visible = False
        End If
        SugTakbulKartisDayar = dtgSugTakbul.Item(2, RCI).Value.ToString
        btnShow_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Every year change reloads the annual table for the year in cmbShana.Text.
    ''' </summary>
    Private Sub cmbShana_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShana.SelectedIndexChanged
        HatzegGviyaShnati()
    End Sub

    ''' <summary>
    ''' Only updates the caption with the clicked column's header text. The grid itself does the
    ''' sorting.
    ''' </summary>
    Private Sub dtgTakbulim_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dtgTakbulim.ColumnHeaderMouseClick
        lblPeula.Text = "רשימת תקבולים ממויינת לפי " & dtgTakbulim.Columns(e.ColumnIndex).HeaderText
    End Sub

End Class
