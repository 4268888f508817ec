' Builds a summary of one property's income and expense records for a date range, shows it on the
' form, and lets the user edit the property's bank account details. SikumTakbulim and SikumHotzaot
' each query their table by NechesIdChoose and FromTemp/ToTemp, tally amounts per payment method
' into the shared Out* fields, and write them to their own label set. LoadHotzaotList groups
' expenses by type into a grid and then calls SikumHotzaot. Each routine opens the shared
' connection only if it is closed and closes it when done. The key handlers keep the bank-number
' boxes to digits through the shared nonNumberEntered flag.
Imports System.Data.OleDb

Partial Public Class frmDochIncomeExpense
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Totals the income rows for the chosen property and period by payment method and shows them
    ''' in the lblIncome labels.
    ''' </summary>
    Private Sub SikumTakbulim()
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        dsTS.Clear()
        ' FromTemp and ToTemp go between # delimiters as Access date literals, and Between
        ' includes both end dates.
        sqlTS = "SELECT * From tblTakbulim WHERE (((tblTakbulim.PDate) Between #" & FromTemp _
              & "# And #" & ToTemp _
              & "#)) AND (NechesId = " & CStr(NechesIdChoose) & ")"
        daTS = New OleDbDataAdapter(sqlTS, con)
        daTS.Fill(dsTS, "TakbulimSikum")
        MaxRowsTS = dsTS.Tables("TakbulimSikum").Rows.Count
        ' The Out* totals are shared with SikumHotzaot, so they are zeroed here before summing,
        ' and shown before that method can overwrite them.
        OutSachMezuman = 0
        OutSachChecks = 0
        OutKamutChecks = 0
        OutSachAshray = 0
        OutKamutAshray = 0
        OutSachKeva = 0
        OutKamutKeva = 0
        OutSachHbankait = 0
        OutKamutHbankait = 0
        dtTS = dsTS.Tables(0)
        ' Each row is matched by exact text against the payment-method labels. A row whose
        ' OfenTashlum matches none of them adds to no total. Cash rows add only to a sum, with no
        ' count. For example, checks of 100 and 250 give OutKamutChecks 2 and OutSachChecks 350.
        For Each drTS In dtTS.Rows
            If drTS("OfenTashlum") = "מזומן" Then
                OutSachMezuman += drTS("Schum")
            End If
            If drTS("OfenTashlum") = "המחאה" Then
                OutKamutChecks += 1
                OutSachChecks += drTS("Schum")
            End If
            If drTS("OfenTashlum") = "אשראי" Then
                OutKamutAshray += 1
                OutSachAshray += drTS("Schum")
            End If
            If drTS("OfenTashlum") = "הוראת קבע" Then
                OutKamutKeva += 1
                OutSachKeva += drTS("Schum")
            End If
            If drTS("OfenTashlum") = "ה.בנקאית" Then
                OutKamutHbankait += 1
                OutSachHbankait += drTS("Schum")
            End If
        Next
        dsTS.Dispose()

        con.Close()

        ' Sums use thousands separators and two decimals, so 1234.5 shows as 1,234.50, while
        ' counts are shown as plain integers.
        lblIncomeSachMezuman.Text = Format(OutSachMezuman, "#,##0.00")
        lblIncomeKamutChecks.Text = OutKamutChecks
        lblIncomeSachChecks.Text = Format(OutSachChecks, "#,##0.00")
        lblIncomeKamutAshray.Text = OutKamutAshray
        lblIncomeSachAshray.Text = Format(OutSachAshray, "#,##0.00")
        lblIncomeKamutKeva.Text = OutKamutKeva
        lblIncomeSachKeva.Text = Format(OutSachKeva, "#,##0.00")
        lblIncomeKamutHbankait.Text = OutKamutHbankait
        lblIncomeSachHbankait.Text = Format(OutSachHbankait, "#,##0.00")
    End Sub
    ''' <summary>
    ''' Fills the expense grid with one row per expense type and its summed amount, shows the grand
    ''' total, and then runs the per-payment-method expense summary.
    ''' </summary>
    Private Sub LoadHotzaotList()
        If con.State = ConnectionState.Closed Then con.Open()
        dsHO.Clear()
        ' GROUP BY SugHotzaa with SUM(Schum) collapses rows: expenses (A,100), (A,50) and (B,30)
        ' become A=150 and B=30.
        sqlHO = "SELECT DISTINCTROW SugHotzaa,SUM(Schum) AS [SachSchum] FROM tblHotzaot WHERE (NechesId = " & CStr(NechesIdChoose) _
             & ") AND (Pdate Between #" & FromTemp & "# And #" & ToTemp & "#) GROUP BY SugHotzaa"
        daHO = New OleDbDataAdapter(sqlHO, con)
        daHO.Fill(dsHO, "HotzaotList")
        MaxRowsHO = dsHO.Tables("HotzaotList").Rows.Count
        SachSchumHotzaot = 0
        ' Compute adds up the grouped sums, giving 180 in the example above. With no rows, Compute
        ' yields DBNull, its text is empty, and Val turns that into 0.
        SachSchumHotzaot = Val(dsHO.Tables("HotzaotList").Compute("SUM(SachSchum)", "").ToString)
        lblSachSchumHotzaa.Text = Format(SachSchumHotzaot, "#,##0.00")

        'conveting records to string values
        For Mone = 0 To MaxRowsHO - 1
            RecValues(1, Mone) = dsHO.Tables("HotzaotList").Rows(Mone)("SugHotzaa")
            RecValues(2, Mone) = dsHO.Tables("HotzaotList").Rows(Mone)("SachSchum")
        Next
        With dtgHotzaot
            .DataSource = dsHO.Tables("HotzaotList")
            .DefaultCellStyle.BackColor = Color.LightPink
            .Columns(0).HeaderText = "סוג הוצאה"
            ' The type column takes the grid width minus 170, leaving 100 for the amount column
            ' plus room for the row header and scroll bar.
            .Columns(0).Width = .Width - 170
            .Columns(0).ReadOnly = True
            .Columns(1).HeaderText = "סכום"
            .Columns(1).Width = 100
            .Columns(1).DefaultCellStyle.Format = "##,0.00"
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(1).ReadOnly = True
        End With
        ' The connection is closed before SikumHotzaot because that method opens it again only
        ' when it finds it closed.
        con.Close()
        SikumHotzaot()
    End Sub
    ''' <summary>
    ''' Same tally as SikumTakbulim, but over expense rows, with an extra payment method counted
    ''' into the Tcheshbon totals and results written to the lblOut labels.
    ''' </summary>
    Private Sub SikumHotzaot()
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        dsHS.Clear()
        sqlHS = "SELECT * From tblHotzaot WHERE (((tblHotzaot.PDate) Between #" & FromTemp _
              & "# And #" & ToTemp _
              & "#)) AND (NechesId = " & CStr(NechesIdChoose) & ")"
        daHS = New OleDbDataAdapter(sqlHS, con)
        daHS.Fill(dsHS, "HotzaotSikum")
        MaxRowsHS = dsHS.Tables("HotzaotSikum").Rows.Count
        OutSachMezuman = 0
        OutSachChecks = 0
        OutKamutChecks = 0
        OutSachAshray = 0
        OutKamutAshray = 0
        OutSachKeva = 0
        OutKamutKeva = 0
        OutSachTcheshbon = 0
        OutKamutTcheshbon = 0
        OutSachHbankait = 0
        OutKamutHbankait = 0
        dtHS = dsHS.Tables(0)
        ' A row adds to at most one total, since each label is tested for exact equality.
        ' Unmatched methods are ignored, and cash again gets only a sum.
        For Each drHS In dtHS.Rows
            If drHS("OfenTashlum") = "מזומן" Then
                OutSachMezuman += drHS("Schum")
            End If
            If drHS("OfenTashlum") = "המחאה" Then
                OutKamutChecks += 1
                OutSachChecks += drHS("Schum")
            End If
            If drHS("OfenTashlum") = "אשראי" Then
                OutKamutAshray += 1
                OutSachAshray += drHS("Schum")
            End If
            If drHS("OfenTashlum") = "הוראת קבע" Then
                OutKamutKeva += 1
                OutSachKeva += drHS("Schum")
            End If
            If drHS("OfenTashlum") = "תשלום מחשבון" Then
                OutKamutTcheshbon += 1
                OutSachTcheshbon += drHS("Schum")
            End If
            If drHS("OfenTashlum") = "ה.בנקאית" Then
                OutKamutHbankait += 1
                OutSachHbankait += drHS("Schum")
            End If
        Next
        dsHS.Dispose()

        con.Close()

        lblOutSachMezuman.Text = Format(OutSachMezuman, "#,##0.00")
        lblOutKamutChecks.Text = OutKamutChecks
        lblOutSachChecks.Text = Format(OutSachChecks, "#,##0.00")
        lblOutKamutAshray.Text = OutKamutAshray
        lblOutSachAshray.Text = Format(OutSachAshray, "#,##0.00")
        lblOutKamutKeva.Text = OutKamutKeva
        lblOutSachKeva.Text = Format(OutSachKeva, "#,##0.00")
        lblOutKamutTcheshbon.Text = OutKamutTcheshbon
        lblOutSachTcheshbon.Text = Format(OutSachTcheshbon, "#,##0.00")
        lblOutKamutHbankait.Text = OutKamutHbankait
        lblOutSachHbankait.Text = Format(OutSachHbankait, "#,##0.00")
    End Sub
    ''' <summary>
    ''' Restores the normal round-button image borrowed from frmNeches when the pointer leaves the
    ''' button.
    ''' </summary>
    Private Sub btnShow_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShow.MouseLeave
        btnShow.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnShow.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Shows the highlighted image and a hand cursor while the pointer is over the button.
    ''' </summary>
    Private Sub btnShow_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnShow.MouseMove
        btnShow.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnShow.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Saves the edited bank details and opening balance into the property's tblVcheshbon record,
    ''' then rebuilds the report.
    ''' </summary>
    Private Sub btnCheshbonBankDetailsUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheshbonBankDetailsUpdate.Click

        ' All three account numbers must be filled before anything is written. Or evaluates every
        ' test, which costs nothing here.
        If String.IsNullOrEmpty(txtBankNum.Text) Or String.IsNullOrEmpty(txtSnifNum.Text) Or String.IsNullOrEmpty(txtCheshbonNum.Text) Then
            MsgBox("לא ניתן לבצע פעולה זו מאחר ואחד מפרטי הבנק ריק", MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Critical, "שגיאה בפרטי חשבון")
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtItratPticha.Text) Then
            MsgBox("לא ניתן לבצע פעולה זו מאחר ולא צויין סכום יתרת פתיחה", MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Critical, "סכום שגוי")
            Exit Sub
        End If

        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        dsBD.Clear()
        ' VcheshbonId is selected so that OleDbCommandBuilder has a key column to build the UPDATE
        ' statement from.
        sqlBD = "SELECT VcheshbonId,NechesId,ItratPticha,PtichaDate,BankNum,SnifNum,CheshbonNum FROM tblVcheshbon WHERE NechesId = " _
                & CStr(NechesIdChoose)
        daBD = New OleDbDataAdapter(sqlBD, con)
        daBD.Fill(dsBD, "BankDetailsUpdate")
        Dim icbBank As New OleDbCommandBuilder(daBD)
        ' Only the first returned row is edited, so the property must already have a record. With
        ' none, Rows(0) raises an error before anything is saved. The text values are converted by
        ' each column's type, so text that cannot be converted raises an error here.
        dsBD.Tables("BankDetailsUpdate").Rows(0)("ItratPticha") = txtItratPticha.Text
        dsBD.Tables("BankDetailsUpdate").Rows(0)("PtichaDate") = txtPtichaDate.Text
        dsBD.Tables("BankDetailsUpdate").Rows(0)("BankNum") = txtBankNum.Text
        dsBD.Tables("BankDetailsUpdate").Rows(0)("SnifNum") = txtSnifNum.Text
        dsBD.Tables("BankDetailsUpdate").Rows(0)("CheshbonNum") = txtCheshbonNum.Text
        daBD.Update(dsBD, "BankDetailsUpdate")
        con.Close()
        MsgBox("פרטי חשבון בנק הועד עודכנו בהצלחה", MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, "עדכון פרטי חשבון")

        ' The new opening balance is stored before btnShow_Click re-runs the report, so the
        ' refreshed figures start from it.
        ItratPtichaBank = txtItratPticha.Text
        btnShow_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Blocks the character when the KeyDown handler for the same keystroke marked it as
    ''' non-numeric. KeyDown always fires before KeyPress.
    ''' </summary>
    Private Sub txtBankNum_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBankNum.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Decides for each keystroke whether it may enter the box: top-row digits, keypad digits and
    ''' Backspace pass. The flag is reset first, so an earlier rejected key cannot block this one.
    ''' </summary>
    Private Sub txtBankNum_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBankNum.KeyDown
        ' Initialize the flag to false.
        nonNumberEntered = False

        ' Determine whether the keystroke is a number from the top of the keyboard.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            ' Determine whether the keystroke is a number from the keypad.
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                ' Determine whether the keystroke is a backspace.
                If e.KeyCode <> Keys.Back Then
                    ' A key other than 0-9 was pressed.
                    nonNumberEntered = True
                End If
            End If
        End If

        ' If shift key was pressed, it's not a number.
        If Control.ModifierKeys = Keys.Shift Then
            ' With Shift held, the top-row keys produce symbols, not digits, so they are rejected
            ' even though their key codes are in range.
            nonNumberEntered = True
        End If
    End Sub
    Private Sub txtBankNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBankNum.TextChanged

    End Sub
    ''' <summary>
    ''' Uses the same nonNumberEntered flag as the other account-number boxes. Sharing it works
    ''' because each KeyDown resets it before KeyPress reads it.
    ''' </summary>
    Private Sub txtSnifNum_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSnifNum.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub
    Private Sub txtSnifNum_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSnifNum.KeyDown
        ' Initialize the flag to false.
        nonNumberEntered = False

        ' Determine whether the keystroke is a number from the top of the keyboard.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            ' Determine whether the keystroke is a number from the keypad.
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                ' Determine whether the keystroke is a backspace.
                If e.KeyCode <> Keys.Back Then
                    ' A key other than 0-9 was pressed.
                    nonNumberEntered = True
                End If
            End If
        End If

        ' If shift key was pressed, it's not a number.
        If Control.ModifierKeys = Keys.Shift Then
            nonNumberEntered = True
        End If
    End Sub
    Private Sub txtSnifNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSnifNum.TextChanged

    End Sub
    ''' <summary>
    ''' Same digit-only rule as the bank and branch boxes, so the three account fields accept the
    ''' same keys.
    ''' </summary>
    Private Sub txtCheshbonNum_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCheshbonNum.KeyDown
        ' Initialize the flag to false.
        nonNumberEntered = False

        ' Determine whether the keystroke is a number from the top of the keyboard.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            ' Determine whether the keystroke is a number from the keypad.
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                ' Determine whether the keystroke is a backspace.
                If e.KeyCode <> Keys.Back Then
                    ' A key other than 0-9 was pressed.
                    nonNumberEntered = True
                End If
            End If
        End If

        ' If shift key was pressed, it's not a number.
        If Control.ModifierKeys = Keys.Shift Then
            nonNumberEntered = True
        End If
    End Sub
    Private Sub txtCheshbonNum_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCheshbonNum.KeyPress
        If (nonNumberEntered = True) Then
            ' Stop the character from being entered into the control.
            e.Handled = True
        End If
    End Sub
    Private Sub txtCheshbonNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCheshbonNum.TextChanged

    End Sub
    ''' <summary>
    ''' Lets a character through only if it is a digit, a period or a minus sign. Every other
    ''' character, including control characters such as Backspace, is suppressed.
    ''' </summary>
    Private Sub txtItratPticha_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-")
    End Sub
    Private Sub txtItratPticha_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Does nothing. Filtering for the opening balance happens only per keystroke, in the KeyPress
    ''' method above.
    ''' </summary>
    Private Sub txtItratPticha_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItratPticha.TextChanged

    End Sub
End Class
