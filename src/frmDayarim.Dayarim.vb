' Manages the tenant rows of the property whose id is in NechesIdChoose, along with that
' property's meetings and the tenant lists used for letters. Load hides every panel and button,
' then reads DayarimPeulaIndicator (1 to 6) to show one panel set and fill its grid or list. Each
' loader opens the connection, clears the dataset, fills a named table, binds it to a grid and
' closes the connection. Because the whole dataset is cleared, loading one table also empties the
' rows of every table filled earlier. Save, update and delete write through adapters, then clear
' the fields and reload the tenant grid, which recomputes the suggested next apartment number.
Imports System.Data.OleDb

Partial Public Class frmDayarim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores the idle look when the pointer leaves, borrowing the blue round image from a button
    ''' on frmNeches; MouseMove below switches to the green image and a hand cursor.
    ''' </summary>
    Private Sub btnDelete_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.MouseLeave
        btnDelete.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnDelete.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer is over the button, so the green image is
    ''' simply reassigned on each move.
    ''' </summary>
    Private Sub btnDelete_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnDelete.MouseMove
        btnDelete.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnDelete.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The connection string is set on every load, before any loader opens the connection.
    ''' </summary>
    Private Sub frmDayarim_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con.ConnectionString = DbProvider & DbSource
        ' Resetting every panel, button and field first lets each mode below switch on only its
        ' own controls.
        Hagdarot()
        ' 1 lists tenants, 2 adds one, 3 updates, 4 deletes, 5 handles meetings and 6 handles
        ' letters; any other value leaves the form blank after the reset.
        Select Case DayarimPeulaIndicator

            Case 1  'Dayarim List
                lblPeula.Text = "רשימת דיירים"
                btnPrint.Visible = True
                tlpDayarim.Visible = True
                LoadDayarimList()

            Case 2  'Dayarim New
                lblPeula.Text = "מלא את השדות הבאים להוספת דייר חדש"
                btnSave.Visible = True
                txtDiraNum.Enabled = True
                LoadDayarimList()
                txtDiraNum.Focus()
                ' This depends on LoadDayarimList having just run, since that call sets
                ' MisparDiraAcharon; for example, a highest apartment of 12 suggests 13.
                txtDiraNum.Text = MisparDiraAcharon + 1
                tlpDayarim.Visible = True
                tlpPirteyDayar.Visible = True

            Case 3  'Dayarim Update
                lblPeula.Text = "בחר את הדייר הנדרש מהטבלה ועדכן את הפרטים הרצויים בטבלה"
                btnUpdate.Visible = True
                txtDiraNum.Enabled = False
                LoadDayarimList()
                tlpDayarim.Visible = True
                tlpPirteyDayar.Visible = True

            Case 4  'Dayarim Delete
                lblPeula.Text = "בחר את הדייר הנדרש מהטבלה ובצע מחיקה ממסד הנתונים"
                btnDelete.Visible = True
                tlpDayarim.Visible = True
                LoadDayarimList()

            Case 5  'Asefot Dayarim
                ' Sets AsedaIndicator to 0 or 1, which decides between preparing a new meeting and
                ' listing the existing ones.
                BdokEimYeshAsefot()
                If AsedaIndicator = 0 Then  'Asefot Dayarim No Asefot Exist
                    lblPeula.Text = "בחר את הדיירים המשתתפים באסיפה ותעד את פרטי האסיפה"
                    lstDayarim.Items.Clear()
                    lstMishtatfim.Items.Clear()
                    HosefDayarimLaReshima()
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
                Else                        'Asefa Exist
                    lblPeula.Text = "בחר את האסיפה הרצויה מרשימת האסיפות שהתקיימו עד היום"
                    tlpAsefotDayarim.Visible = True
                    btnAsefaPrint.Visible = True
                    btnAsefaEmail.Visible = True
                    btnAsefaDelete.Visible = True
                    btnAsefaNew.Visible = True
                    HaaleReshimatAsefotKayamot()
                End If

            Case 6 'Letters
                lblPeula.Text = "מכתבים לדייר"
                tlpDayarimLetters.Visible = True
                LoadDayarimListForLetter()

        End Select
    End Sub

    Private Sub frmDayarim_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' ShowDialog only hides the form, so its grids would stay bound to the tables that the next
        ' Load fills again. Disposing the default instance makes each opening a new form.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the letters grid with the apartment and family name of each tenant in the property,
    ''' ordered by apartment number.
    ''' </summary>
    Private Sub LoadDayarimListForLetter()
        con.Open()
        On Error Resume Next
        ' DataAdapter.Fill appends to an existing table, so clearing first keeps a reload from
        ' doubling the rows.
        ds.Clear()
        sql = "SELECT DayarId,NechesId,DiraNum,Lname " & _
            "FROM tblDayarim " & _
            "WHERE (NechesId = " & NechesIdChoose & ") ORDER BY DiraNum"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "DayarimListForLetter")
        MaxRows = ds.Tables("DayarimListForLetter").Rows.Count

        With dtgDayarimLetter
            .DataSource = ds.Tables("DayarimListForLetter")
            .Columns(0).HeaderText = "קוד דייר"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "דירה"
            .Columns(2).Width = 40
            .Columns(2).ReadOnly = True
            .Columns(3).HeaderText = "שם משפחה"
            ' The hidden id columns take no space, so the family-name column gets the grid width
            ' minus 100; the apartment column is 40 of that.
            .Columns(3).Width = .Width - 100
            .Columns(3).ReadOnly = True
        End With

        con.Close()
    End Sub

    ''' <summary>
    ''' Runs the same query as LoadDayarimListForLetter but into a separately named table bound to
    ''' the new-letter grid.
    ''' </summary>
    Private Sub LoadDayarimForNewLetter()
        con.Open()
        ds.Clear()
        sql = "SELECT DayarId,NechesId,DiraNum,Lname FROM tblDayarim WHERE (NechesId = " & NechesIdChoose & ") ORDER BY DiraNum"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "DayarimForLetter")
        MaxRows = ds.Tables("DayarimForLetter").Rows.Count

        With dtgLetterNew
            .DataSource = ds.Tables("DayarimForLetter")
            .Columns(0).HeaderText = "קוד דייר"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "דירה"
            .Columns(2).Width = 40
            .Columns(2).ReadOnly = True
            .Columns(3).HeaderText = "שם משפחה"
            .Columns(3).Width = .Width - 100
            .Columns(3).ReadOnly = True
        End With

        con.Close()
    End Sub

    ''' <summary>
    ''' Lists the property's meetings newest first, showing only the date and subject, with both id
    ''' columns hidden.
    ''' </summary>
    Private Sub HaaleReshimatAsefotKayamot()
        con.Open()
        On Error Resume Next
        ds.Clear()
        sql = "SELECT AsefaId,NechesId,ADate,Subject FROM tblAsefa WHERE NechesId = " & NechesIdChoose & " ORDER BY ADate DESC"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "AsefotKayamot")
        With dtgAsefotDayarimList
            .DataSource = ds.Tables("AsefotKayamot")
            .Columns(0).HeaderText = "קוד אסיפה"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "תאריך"
            .Columns(2).Width = 70
            .Columns(2).ReadOnly = True
            .Columns(3).HeaderText = "נושא אסיפה"
            .Columns(3).Width = .Width - 140
            .Columns(3).ReadOnly = True
        End With
        con.Close()
    End Sub

    ''' <summary>
    ''' Sets AsedaIndicator to 1 when the property has at least one meeting row, and to 0 when it
    ''' has none.
    ''' </summary>
    Private Sub BdokEimYeshAsefot()
        AsedaIndicator = 0
        con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblAsefa WHERE NechesId = " & NechesIdChoose
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "BdokEimYeshAsefot")
        MaxRows = ds.Tables("BdokEimYeshAsefot").Rows.Count
        If MaxRows > 0 Then AsedaIndicator = 1
        con.Close()
    End Sub

    ''' <summary>
    ''' Loads the property's committee member names into the combo in alphabetical order, then sets
    ''' a fixed default text.
    ''' </summary>
    Private Sub HosefShemotVaadMembersToCombo()
        cmbYoshevRoshVaad.Items.Clear()
        con.Open()
        ds.Clear()
        sql = "SELECT NechesId,VMemberName FROM tblVaadMembers WHERE NechesId = " & NechesIdChoose & " ORDER BY VmemberName"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "VmemberListForCombo")
        MaxRows = ds.Tables("VmemberListForCombo").Rows.Count
        ' Starting at -1 and incrementing before each read means that with 3 rows indexes 0, 1 and
        ' 2 are added, and with 0 rows the loop never runs.
        incDec = -1
        Do Until incDec = MaxRows - 1
            incDec += 1
            cmbYoshevRoshVaad.Items.Add(ds.Tables("VmemberListForCombo").Rows(incDec).Item("VMemberName"))
        Loop
        ' The default text is set after the items are added, so it shows even when that text is
        ' not among them.
        cmbYoshevRoshVaad.Text = "הנהלה"
        con.Close()
    End Sub

    ''' <summary>
    ''' Sets the common starting state that each Load mode builds on.
    ''' </summary>
    Private Sub Hagdarot()
        btnSave.Visible = False
        btnDelete.Visible = False
        btnUpdate.Visible = False
        btnPrint.Visible = False
        NakeSadotDayar()
        btnAsefaDelete.Visible = False
        btnAsefaPrint.Visible = False
        btnAsefaSave.Visible = False
        btnAsefaNew.Visible = False
        btnAsefaEmail.Visible = False
        tlpDayarim.Visible = False
        tlpPirteyDayar.Visible = False
        tlpAsefotDayarim.Visible = False
        tlpAsefatDayarimNew.Visible = False
        tlpDayarimLetters.Visible = False
        tlpDayarNewLetter.Visible = False
        btnLetterPrint.Visible = False
        btnLetterEmail.Visible = False
        btnLetterNew.Visible = False
        btnLetterDelete.Visible = False
        btnLetterSave.Visible = False
    End Sub

    ''' <summary>
    ''' Restores the default values of the tenant fields; in new mode Load then replaces the
    ''' apartment number "0" with the suggested one.
    ''' </summary>
    Private Sub NakeSadotDayar()
        txtDiraNum.Text = "0"
        txtDayar1.Text = ""
        txtDayar2.Text = ""
        txtLname.Text = ""
        cmbStatus.Text = "בעל בית"
        cmbPaeil.Text = "כן"
        txtTel.Text = ""
        txtPel.Text = ""
        txtAvoda.Text = ""
        txtEmail.Text = "None"
        txtRemark.Text = "ללא הערות"
    End Sub

    ''' <summary>
    ''' Binds every tenant of the property to the main grid and records the last apartment number,
    ''' which new mode uses for its suggestion.
    ''' </summary>
    Private Sub LoadDayarimList()
        con.Open()

        On Error Resume Next
        ds.Clear()
        sql = "SELECT DayarId,NechesId,DiraNum,Dayar1,Dayar2,Lname,Status,Paeil,Tel,Pel,Avoda,Email " & _
            "FROM tblDayarim " & _
            "WHERE NechesId = " & NechesIdChoose & " ORDER BY DiraNum"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "DayarimList")

        With dtgDayarim
            .DataSource = ds.Tables("DayarimList")
            .Columns(0).HeaderText = "קוד דייר"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "דירה"
            .Columns(2).Width = 40
            .Columns(2).ReadOnly = True
            .Columns(3).HeaderText = "דייר 1"
            .Columns(3).Width = 80
            .Columns(3).ReadOnly = True
            .Columns(4).HeaderText = "דייר 2"
            .Columns(4).Width = 80
            .Columns(4).ReadOnly = True
            .Columns(5).HeaderText = "שם משפחה"
            .Columns(5).Width = 100
            .Columns(5).ReadOnly = True
            .Columns(6).HeaderText = "סטאטוס"
            .Columns(6).Width = 60
            .Columns(6).ReadOnly = True
            .Columns(7).HeaderText = "פעיל"
            .Columns(7).Width = 40
            .Columns(7).ReadOnly = True
            .Columns(8).HeaderText = "טלפון"
            .Columns(8).Width = 80
            .Columns(8).ReadOnly = True
            .Columns(9).HeaderText = "נייד"
            .Columns(9).Width = 80
            .Columns(9).ReadOnly = True
            .Columns(10).HeaderText = "עבודה"
            .Columns(10).Width = 80
            .Columns(10).ReadOnly = True
            .Columns(11).HeaderText = "דואר אלקטרוני"
            ' The nine visible fixed columns total 640, so on a grid 900 wide the email column
            ' gets 200.
            .Columns(11).Width = .Width - 700
            .Columns(11).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(11).ReadOnly = True

        End With

        MaxRows = ds.Tables("DayarimList").Rows.Count

        ' With no rows, MisparDiraAcharon is 0, so the next suggested number is 1.
        incDec = MaxRows - 1
        MisparDiraAcharon = 0
        ' Because the rows are ordered by DiraNum, the last row has the highest number; for
        ' apartments 1, 2 and 5, MaxRows is 3, incDec is 2 and MisparDiraAcharon is 5.
        If MaxRows > 0 Then MisparDiraAcharon = ds.Tables("DayarimList").Rows(incDec).Item("DiraNum")

        con.Close()

    End Sub

    ''' <summary>
    ''' Uses its own adapter and dataset so the main grid's table is not cleared by the pre-delete
    ''' check.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        con.Open()
        dsDE.Clear()
        sqlDE = "SELECT * FROM tblDayarim WHERE NechesId = " & NechesIdChoose
        daDE = New OleDbDataAdapter(sqlDE, con)
        daDE.Fill(dsDE, "CheckBforeDelete")
        MaxRowsDE = dsDE.Tables("CheckBforeDelete").Rows.Count
        ' When the property has exactly one tenant row, that row is never deleted; the user must
        ' add a replacement first.
        If MaxRowsDE = 1 Then
            MsgBox("לא ניתן לבצע מחיקה זו" & Chr(13) & Chr(10) & "יש להוסיף דייר חדש, ולאחר מכן למחוק את הדייר הקיים", MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Critical Or MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            con.Close()
            Exit Sub
        End If

        Dim StrMsg As String
        StrMsg = ""
        StrMsg &= "אזהרה" & Chr(13) & Chr(10)
        StrMsg &= Chr(13) & Chr(10)
        StrMsg &= "פעולה זו תבצע מחיקה של" & Chr(13) & Chr(10)
        StrMsg &= ("דירה: " & txtDiraNum.Text & " / משפחת " & txtLname.Text & Chr(13) & Chr(10))
        StrMsg &= "כולל פרטי הדייר, התקבולים, תקציב שנתי" & Chr(13) & Chr(10)
        StrMsg &= "וכל שאר הנתונים הקשורים לדייר זה" & Chr(13) & Chr(10)
        StrMsg &= Chr(13) & Chr(10)
        StrMsg &= "האם לבצע פעולה זו" & Chr(13) & Chr(10)
        StrMsg &= Chr(13) & Chr(10)

        Dim intMsg As Long = MsgBox(StrMsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.MsgBoxRtlReading, "מחיקה")

        ' MsgBox returns the pressed button, so only Yes goes on to delete.
        If intMsg = vbYes Then
            dsDE.Clear()
            sqlDE = "DELETE FROM tblDayarim WHERE DayarId = " & DayarIdChoose
            daDE = New OleDbDataAdapter(sqlDE, con)
            ' Fill is used here only to run the DELETE statement, which returns no rows.
            daDE.Fill(dsDE, "MechakDayar")

            dsDE.Clear()
            ' OLE DB binds "?" placeholders by position, so the parameter name is ignored and the
            ' order of AddWithValue calls must match the placeholders.
            sqlDE = "DELETE FROM tblGviya WHERE (NechesId = " & NechesIdChoose & ") AND (DiraNum = ?)"
            daDE = New OleDbDataAdapter(sqlDE, con)
            ' The apartment number is read from the text box, so the rows removed here are those
            ' of the apartment whose details are currently displayed.
            daDE.SelectCommand.Parameters.AddWithValue("@DiraNum", Val(txtDiraNum.Text))
            daDE.Fill(dsDE, "MechakGviyaDayar")

            MsgBox("המחיקה בוצעה בהצלחה", MsgBoxStyle.Information, "מחיקה")
        Else
            MsgBox("פעולת מחיקת הדייר בוטלה", MsgBoxStyle.Exclamation, "ביטול מחיקה")
        End If
        con.Close()
        ' Clearing the fields and reloading keeps the displayed details from pointing at a row
        ' that no longer exists.
        NakeSadotDayar()
        LoadDayarimList()
    End Sub

    ''' <summary>
    ''' Writes the edited fields back to the row chosen in the grid; DiraNum is never written,
    ''' matching the disabled apartment box in update mode.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        If String.IsNullOrEmpty(txtLname.Text) Then
            MsgBox("שם משפחה הוא שדה חובה", MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Critical Or MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtLname.Focus()
            Exit Sub
        End If
        con.Open()
        Try
        dsUC.Clear()
        ' Filtering on both ids limits the update to a tenant of the current property.
        sqlUC = "SELECT * FROM tblDayarim WHERE (DayarId = " & DayarIdChoose & ") AND (NechesId = " & NechesIdChoose & ")"
        daUC = New OleDbDataAdapter(sqlUC, con)
        daUC.Fill(dsUC, "Idkun")
        Dim CB As OleDbCommandBuilder
        ' The command builder generates the UPDATE command from this SELECT when Update is called.
        CB = New OleDbCommandBuilder(daUC)
        dsUC.Tables("Idkun").Rows(0).Item("Dayar1") = txtDayar1.Text
        dsUC.Tables("Idkun").Rows(0).Item("Dayar2") = txtDayar2.Text
        dsUC.Tables("Idkun").Rows(0).Item("Lname") = txtLname.Text
        dsUC.Tables("Idkun").Rows(0).Item("Status") = cmbStatus.Text
        dsUC.Tables("Idkun").Rows(0).Item("Paeil") = cmbPaeil.Text
        dsUC.Tables("Idkun").Rows(0).Item("Tel") = txtTel.Text
        dsUC.Tables("Idkun").Rows(0).Item("Pel") = txtPel.Text
        dsUC.Tables("Idkun").Rows(0).Item("Avoda") = txtAvoda.Text
        dsUC.Tables("Idkun").Rows(0).Item("Email") = txtEmail.Text
        dsUC.Tables("Idkun").Rows(0).Item("Remark") = txtRemark.Text
        ' Only the row whose values were changed is sent, so this writes one row.
        daUC.Update(dsUC, "Idkun")
        Catch ex As Exception
            ' If no row matches, for example when nothing was chosen in the grid, Rows(0) throws;
            ' closing here keeps the next Open from failing on an already open connection.
            con.Close()
            Throw
        End Try

        MsgBox("פרטי הדייר עודכנו בהצלחה", MsgBoxStyle.Information, "עדכון פרטים")
        con.Close()
        NakeSadotDayar()
        LoadDayarimList()
    End Sub

    Private Sub btnUpdate_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.MouseLeave
        btnUpdate.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnUpdate.Cursor = Cursors.Default
    End Sub

    Private Sub btnUpdate_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnUpdate.MouseMove
        btnUpdate.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnUpdate.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Validates the apartment number, rejects one that already exists, requires a family name,
    ''' then inserts a new tenant row and suggests the next number.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Len(txtDiraNum.Text) = 0 Then
            MsgBox("מספר דירה חסר", MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Critical Or MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtDiraNum.Focus()
            Exit Sub
        End If

        ' Val reads only the leading number, so "12a" passes this range check; the character loop
        ' below then rejects it.
        If Val(txtDiraNum.Text) <= 0 Or Val(txtDiraNum.Text) > 99999 Then
            MsgBox("מספר דירה שגוי", MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Critical Or MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtDiraNum.Focus()
            Exit Sub
        End If
        'Check for Non Numeric Value
        For incNW As Long = 1 To Len(txtDiraNum.Text)
            ' Any character outside "0" to "9", including a space or a decimal point, rejects the
            ' entry; for example "1.5" passes the range check but fails here.
            If Mid(txtDiraNum.Text, incNW, 1) < "0" Or Mid(txtDiraNum.Text, incNW, 1) > "9" Then
                MsgBox("מספר דירה שגוי", MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Critical Or MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
                txtDiraNum.Focus()
                Exit Sub
            End If
        Next incNW

        con.Open()
        ' Val returns a Double, which this assignment converts to Long; the checks above ensure it
        ' is a whole number from 1 to 99999.
        Dim DiraNumNW As Long = Val(txtDiraNum.Text)
        dsNW.Clear()
        ' The number is concatenated into the query as a plain integer, which the digit check
        ' above guarantees.
        sqlNW = "SELECT NechesId,DiraNum FROM tblDayarim " & _
                "WHERE (NechesId = " & NechesIdChoose & ") AND (DiraNum = " & DiraNumNW & ")"
        daNW = New OleDbDataAdapter(sqlNW, con)
        daNW.Fill(dsNW, "DiraNumCheck")
        MaxRowsNW = dsNW.Tables("DiraNumCheck").Rows.Count

        ' A single matching row means the apartment is already in use, and the user is told to
        ' update the existing tenant instead.
        If MaxRowsNW = 1 Then
            'DiraNum is Exist
            MsgBox("שים לב" & Chr(13) & Chr(10) & _
                   Chr(13) & Chr(10) & _
                   "דירה זו כבר קיימת במאגר הנתונים" & Chr(13) & Chr(10) & _
                   Chr(13) & Chr(10) & _
                   "אם זה דייר חדש, שמחליף דייר קודם" & Chr(13) & Chr(10) & _
                   "עליך להיכנס לכרטיס הדייר הקודם דרך מצב של עדכון" & Chr(13) & Chr(10) & _
                   "ואז לשנות את הפרטים לשם הדייר החדש שבמקומו", MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Critical Or MsgBoxStyle.MsgBoxRtlReading, "מספר דירה קיים")
            txtDiraNum.Focus()
            con.Close()
            Exit Sub
        End If

        ' The family name is checked after the connection is opened, so this branch must close the
        ' connection before leaving.
        If String.IsNullOrEmpty(txtLname.Text) Then
            MsgBox("שם משפחה הוא שדה חובה", MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Critical Or MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtLname.Focus()
            con.Close()
            Exit Sub
        End If

        dsNW.Clear()
        ' The SELECT reads the whole table only to give NewRow its schema and the command builder
        ' a query to build an INSERT from.
        sqlNW = "SELECT DayarId,NechesId,DiraNum,Dayar1,Dayar2,Lname,Status,Paeil,Tel,Pel,Avoda,Email,Remark " & _
                "FROM tblDayarim "
        daNW = New OleDbDataAdapter(sqlNW, con)
        daNW.Fill(dsNW, "DayarChadash")
        Dim CB As OleDbCommandBuilder
        CB = New OleDbCommandBuilder(daNW)
        Dim drNW As DataRow
        ' DayarId is left unset in the new row.
        drNW = dsNW.Tables("DayarChadash").NewRow
        drNW("NechesId") = NechesIdChoose
        drNW("DiraNum") = DiraNumNW
        drNW("Dayar1") = txtDayar1.Text
        drNW("Dayar2") = txtDayar2.Text
        drNW("Lname") = txtLname.Text
        drNW("Status") = cmbStatus.Text
        drNW("Paeil") = cmbPaeil.Text
        drNW("Tel") = txtTel.Text
        drNW("Pel") = txtPel.Text
        drNW("Avoda") = txtAvoda.Text
        drNW("Email") = txtEmail.Text
        drNW("Remark") = txtRemark.Text
        dsNW.Tables("DayarChadash").Rows.Add(drNW)
        ' Sends the single added row as an INSERT through the generated command.
        daNW.Update(dsNW, "DayarChadash")
        con.Close()

        MsgBox("הוספת הדייר החדש בוצעה בהצלחה", MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRtlReading, "דייר חדש")
        NakeSadotDayar()
        LoadDayarimList()
        ' Reloading first sets MisparDiraAcharon from the updated table, so after adding apartment
        ' 13 the box suggests 14.
        txtDiraNum.Text = MisparDiraAcharon + 1

    End Sub

    Private Sub dtgDayarim_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgDayarim.CellContentClick

    End Sub

    ''' <summary>
    ''' CurrentRow is used rather than e.RowIndex, so the selected row decides which tenant is read.
    ''' </summary>
    Private Sub dtgDayarim_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgDayarim.CellEnter
        Dim rowIndex As Integer = dtgDayarim.CurrentRow.Index

        If DayarimPeulaIndicator = 3 Or DayarimPeulaIndicator = 4 Then
            ' Column 0 is the hidden DayarId, which update and delete later use as their key.
            DayarIdChoose = dtgDayarim(0, rowIndex).Value.ToString()
            HatzegPirteyDayar()
        End If

        ' In meeting mode, entering a cell rebuilds the participant list from the database.
        If DayarimPeulaIndicator = 5 Then
            'Hosef Dayar LaReshima
            HosefDayarimLaReshima()
        End If

    End Sub

    ''' <summary>
    ''' Builds one list entry per named occupant of each apartment; a row with Dayar1 "A", an empty
    ''' Dayar2 and Lname "L" in apartment 3 gives the single entry "דירה 3 - A L".
    ''' </summary>
    Private Sub HosefDayarimLaReshima()
        ' The check allows this method to be called whether or not the connection is already open.
        If con.State = ConnectionState.Closed Then con.Open()
        dsUC.Clear()
        sqlUC = "SELECT * FROM tblDayarim WHERE (NechesId = " & NechesIdChoose & ") ORDER BY DiraNum"
        daUC = New OleDbDataAdapter(sqlUC, con)
        daUC.Fill(dsUC, "HosefDayarAsefa")
        MaxRowsUC = dsUC.Tables("HosefDayarAsefa").Rows.Count
        incDecUC = 0
        lstDayarim.Items.Clear()
        For LCasefa As Integer = 0 To MaxRowsUC - 1
            DiraNumMishtatef = dsUC.Tables("HosefDayarAsefa").Rows(LCasefa).Item("DiraNum")
            If Len(dsUC.Tables("HosefDayarAsefa").Rows(LCasefa).Item("Dayar1")) > 0 Then
                LnameMishtatef = dsUC.Tables("HosefDayarAsefa").Rows(LCasefa).Item("Dayar1") & " " & dsUC.Tables("HosefDayarAsefa").Rows(LCasefa).Item("Lname")
                lstDayarim.Items.Add("דירה " & DiraNumMishtatef & " - " & LnameMishtatef)
            End If

            If Len(dsUC.Tables("HosefDayarAsefa").Rows(LCasefa).Item("Dayar2")) > 0 Then
                LnameMishtatef = dsUC.Tables("HosefDayarAsefa").Rows(LCasefa).Item("Dayar2") & " " & dsUC.Tables("HosefDayarAsefa").Rows(LCasefa).Item("Lname")
                lstDayarim.Items.Add("דירה " & DiraNumMishtatef & " - " & LnameMishtatef)
            End If

            ' A row with neither occupant name still gets one entry, built from the family name
            ' alone.
            If Len(dsUC.Tables("HosefDayarAsefa").Rows(LCasefa).Item("Dayar1")) = 0 And _
               Len(dsUC.Tables("HosefDayarAsefa").Rows(LCasefa).Item("Dayar2")) = 0 Then
                LnameMishtatef = dsUC.Tables("HosefDayarAsefa").Rows(LCasefa).Item("Lname")
                lstDayarim.Items.Add("דירה " & DiraNumMishtatef & " - " & LnameMishtatef)
            End If
        Next
        ' Index 0 is selected only when the list has at least one item.
        If lstDayarim.Items.Count > 0 Then lstDayarim.SelectedIndex = 0
        con.Close()
    End Sub

End Class
