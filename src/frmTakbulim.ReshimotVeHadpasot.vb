' Loads the selected property's lookup data (receipt types, residents, committee members) into
' grids and combo boxes, and prints a resident's receipt or receipt card through the report
' viewers on frmReview. Every query filters on NechesIdChoose and runs on the shared connection
' con, which each loader opens and closes itself, so con must be closed when a loader is called.
' The two resident loaders share dsNW, and the two receipt-type loaders share dsTK. The print
' button branches on TakbulimPeulaIndicator. Both report routines copy the rows of dtgTakbulim
' into a string-column DataTable, take parameters from labels on this form and frmMain, and show
' frmReview modally.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Partial Public Class frmTakbulim
    Inherits System.Windows.Forms.Form

#Region "Members"


#End Region


#Region "Methods"


    ''' <summary>
    ''' Puts the form in its starting state: all four panels and the action buttons are hidden, the
    ''' date pickers show day-first dates, and cmbShana is refilled with eleven years, from five
    ''' before the current year to five after it.
    ''' </summary>
    Private Sub Hagdarot()
        tlpTakbulNew.Visible = False
        tlpShnati.Visible = False
        tlpKartisDayar.Visible = False
        tlpTakbulim.Visible = False
        txtFrom.Format = DateTimePickerFormat.Custom
        txtFrom.CustomFormat = "dd/MM/yyyy"
        txtTo.Format = DateTimePickerFormat.Custom
        txtTo.CustomFormat = "dd/MM/yyyy"
        ' Clearing first keeps repeated calls from adding the same years twice.
        cmbShana.Items.Clear()
        Dim NowYear As Long = DatePart("yyyy", Now)
        Dim StartYear As Long = NowYear - 5
        Dim Endyear As Long = NowYear + 5
        Dim cont As Long
        For cont = StartYear To Endyear
            cmbShana.Items.Add(cont)
        Next

        btnPrintTakbulimList.Visible = False
        btnUpdate.Visible = False
        btnDelete.Visible = False
        btnSave.Visible = False
        lblSearch.Visible = False
        txtSearch.Visible = False
        ' The default range is the whole current calendar year. Visual Basic converts the built
        ' string to a Date under the current culture's date order.
        txtFrom.Value = "01/01/" & DatePart(DateInterval.Year, Today.Date)
        txtTo.Value = "31/12/" & DatePart(DateInterval.Year, Today.Date)
        lblAtraa.Visible = False
    End Sub

    ''' <summary>
    ''' Binds the property's receipt types to dtgSugTakbul, hides the two id columns, and stores the
    ''' first type's name in ShemSugTakbul. Under On Error Resume Next, any failing step after it is
    ''' skipped silently. With no rows, Rows(0) fails and ShemSugTakbul keeps its old value.
    ''' </summary>
    Private Sub LoadSugTakbulList()
        con.Open()
        On Error Resume Next
        ' Clear empties every table in dsTK, including the table LoadSugTakbul fills under the
        ' same name, before this fill reloads it.
        dsTK.Clear()
        sqlTK = "SELECT SugTakbulId,NechesId,SugTakbul FROM tblSugTakbul WHERE NechesId = ? ORDER BY SugTakbul"
        daTK = New OleDbDataAdapter(sqlTK, con)
        ' OleDb matches parameters by position, not by name, so this single value fills the single
        ' ? in the query.
        daTK.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        daTK.Fill(dsTK, "SugTakbulList")
        With dtgSugTakbul
            .DataSource = dsTK.Tables("SugTakbulList")
            .Columns(0).HeaderText = "קוד סוג תקבול"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "סוג תקבול"
            .Columns(2).Width = 130
            .Columns(2).ReadOnly = True
        End With
        ' Relies on the ORDER BY, so the first name in alphabetical order is the one stored.
        ShemSugTakbul = dsTK.Tables("SugTakbulList").Rows(0).Item("SugTakbul")
        con.Close()
    End Sub


    ''' <summary>
    ''' Binds the property's residents, ordered by apartment number, to the grid of the
    ''' resident-card panel and records the row count in MaxRowsNW.
    ''' </summary>
    Private Sub LoadDayarimListForKartisDayar()
        con.Open()
        On Error Resume Next
        ' dsNW also holds the table bound to dtgDayarListTakbulim, so this Clear empties that
        ' grid's rows as well.
        dsNW.Clear()
        sqlNW = "SELECT DayarId,NechesId,DiraNum,Lname FROM tblDayarim " & _
                "WHERE (NechesId = ?) ORDER BY DiraNum"
        daNW = New OleDbDataAdapter(sqlNW, con)
        daNW.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        daNW.Fill(dsNW, "DayarimListForKartisDayar")
        MaxRowsNW = dsNW.Tables("DayarimListForKartisDayar").Rows.Count
        With dtgKartisDayarimList
            .DataSource = dsNW.Tables("DayarimListForKartisDayar")
            .Columns(0).HeaderText = "קוד דייר"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "דירה"
            .Columns(2).Width = 40
            .Columns(2).ReadOnly = True
            .Columns(3).HeaderText = "שם משפחה"
            ' The surname column takes the grid width minus 100, leaving room for the 40-wide
            ' apartment column and the row header. For a 300-wide grid it gets 200.
            .Columns(3).Width = .Width - 100
            .Columns(3).ReadOnly = True
        End With
        con.Close()
    End Sub

    ''' <summary>
    ''' Fills cmbVMembers with the property's committee member names. Try/Finally closes the
    ''' connection even when the query throws, but the error itself still reaches the caller.
    ''' </summary>
    Private Sub LoadVMembers()
        cmbVMembers.Items.Clear()
        con.Open()
        Try
        dsVM.Clear()
        sqlVM = "SELECT VMemberNameId,NechesId,VMemberName FROM tblVaadMembers " & _
                "WHERE NechesId = ? ORDER BY VmemberName"
        daVM = New OleDbDataAdapter(sqlVM, con)
        daVM.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        daVM.Fill(dsVM, "VmemberList")
        MaxRowsVM = dsVM.Tables("VmemberList").Rows.Count
        ' The counter starts at -1 and is raised before each read, so it visits indexes 0 to
        ' MaxRowsVM-1. With 3 rows it reads 0, 1 and 2, then stops because 2 = 3-1. With 0 rows
        ' the exit test holds at once (-1 = -1), so no name is added.
        incDecVM = -1
        Do Until incDecVM = MaxRowsVM - 1

            incDecVM = incDecVM + 1
            cmbVMembers.Items.Add(dsVM.Tables("VmemberList").Rows(incDecVM).Item("VMemberName"))
        Loop
        ' Setting Text shows this default even if no list item matches it.
        cmbVMembers.Text = "הנהלה"
        Finally
            con.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Fills cmbSugTakbul with the property's receipt-type names, using the same -1 counter loop as
    ''' LoadVMembers and the same errors-ignored handling as LoadSugTakbulList.
    ''' </summary>
    Private Sub LoadSugTakbul()
        cmbSugTakbul.Items.Clear()
        con.Open()
        On Error Resume Next
        ' Shares dsTK and the SugTakbulList table name with LoadSugTakbulList, so whichever loader
        ' runs last decides the table's contents.
        dsTK.Clear()
        sqlTK = "SELECT SugTakbulId,NechesId,SugTakbul FROM tblSugTakbul " & _
                "WHERE NechesId = ? ORDER BY SugTakbul"
        daTK = New OleDbDataAdapter(sqlTK, con)
        daTK.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        daTK.Fill(dsTK, "SugTakbulList")
        MaxRowsTK = dsTK.Tables("SugTakbulList").Rows.Count
        incDecTK = -1
        ' Stops after index MaxRowsTK-1. With no rows, incDecTK is already -1 = 0-1, so the loop
        ' is skipped.
        Do Until incDecTK = MaxRowsTK - 1
            incDecTK = incDecTK + 1
            cmbSugTakbul.Items.Add(dsTK.Tables("SugTakbulList").Rows(incDecTK).Item("SugTakbul"))
        Loop
        cmbSugTakbul.Text = "ועד בית"
        con.Close()
    End Sub

    ''' <summary>
    ''' Same query and column layout as LoadDayarimListForKartisDayar, but the result is bound to
    ''' dtgDayarListTakbulim under its own table name in dsNW.
    ''' </summary>
    Private Sub LoadDayarimListForTakbulim()
        con.Open()
        On Error Resume Next
        dsNW.Clear()
        sqlNW = "SELECT DayarId,NechesId,DiraNum,Lname FROM tblDayarim " & _
                "WHERE (NechesId = ?) ORDER BY DiraNum"
        daNW = New OleDbDataAdapter(sqlNW, con)
        daNW.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        daNW.Fill(dsNW, "DayarimListForTakbulim")
        MaxRowsNW = dsNW.Tables("DayarimListForTakbulim").Rows.Count
        With dtgDayarListTakbulim
            .DataSource = dsNW.Tables("DayarimListForTakbulim")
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

#End Region


    ''' <summary>
    ''' Cancelling tells the user nothing was done and closes the form without saving.
    ''' </summary>
    Private Sub btnBitul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBitul.Click
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hover styling borrows button images from frmNeches's default instance: light blue when the
    ''' pointer leaves, light green with a hand cursor while it is over the button.
    ''' </summary>
    Private Sub btnBitul_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBitul.MouseLeave
        btnBitul.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub

    Private Sub btnBitul_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub


    ''' <summary>
    ''' The button's action depends on the current mode. Mode 4 prints the receipt list and mode 5
    ''' offers a resident card or a receipt. Any other value, including 6 set by
    ''' HadpesKabalaLaDayar, does nothing.
    ''' </summary>
    Private Sub btnPrintTakbulimList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintTakbulimList.Click
        Select Case TakbulimPeulaIndicator
            Case 4
                Call HadpesTakbulimList()
            Case 5
                Call KabalaOrKartis()
        End Select
    End Sub

    ''' <summary>
    ''' Builds a two-choice prompt. Yes leads to the resident card and No to a single receipt.
    ''' </summary>
    Private Sub KabalaOrKartis()
        Dim ans As New System.Text.StringBuilder
        ans.Append(vbNewLine)
        ans.Append(vbNewLine)
        ans.Append("להפקת כרטיס תקבולים לדייר" & vbNewLine)
        ans.Append("לחץ על - כן" & vbNewLine)
        ans.Append(vbNewLine)
        ans.Append("להפקת קבלה לדייר" & vbNewLine)
        ans.Append("לחץ על - לא" & vbNewLine)

        Select Case MsgBox(ans.ToString, MsgBoxStyle.YesNo + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, "הפקת כרטיס דייר / הפקת קבלה")
            Case MsgBoxResult.No
                Call HadpesKabalaLaDayar()
            ' Any answer other than No, in practice Yes, prints the card.
            Case Else
                Call HadpesKartisDayar()
        End Select
    End Sub

    ''' <summary>
    ''' Prints a receipt from the rows now in dtgTakbulim and the resident details in the K-suffixed
    ''' labels, through rpvKabala on frmReview. It shows the wait cursor until the dialog is closed.
    ''' </summary>
    Private Sub HadpesKabalaLaDayar()
        Me.Cursor = Cursors.WaitCursor
        ' Switching to mode 6 means later clicks on the print button match no case in
        ' btnPrintTakbulimList_Click until the mode is set again.
        TakbulimPeulaIndicator = 6
        Dim DiraNum, Pradim, SachPeulot, SachSchum As String
        ' Every column is untyped, so the DataTable stores strings. That lets the amount arrive
        ' already formatted.
        Dim tempDt As New DataTable
        With tempDt
            .Columns.Add("Tdate")
            .Columns.Add("Pdate")
            .Columns.Add("DiraNum")
            .Columns.Add("VaadMember")
            .Columns.Add("SugTakbul")
            .Columns.Add("Perut")
            .Columns.Add("OfenTashlum")
            .Columns.Add("CheckNum")
            .Columns.Add("KabalaNum")
            .Columns.Add("Schum")
        End With

        ' Cells are read by column name, so dtgTakbulim must have columns with these exact names,
        ' or the lookup throws.
        For Each dr As DataGridViewRow In dtgTakbulim.Rows
            Dim Tdate As String = dr.Cells("Tdate").Value
            Dim Pdate As String = dr.Cells("Pdate").Value
            DiraNum = dr.Cells("DiraNum").Value
            Dim VaadMember As String = dr.Cells("VaadMember").Value
            Dim SugTakbul As String = dr.Cells("SugTakbul").Value
            Dim Perut As String = dr.Cells("Perut").Value
            Dim OfenTashlum As String = dr.Cells("OfenTashlum").Value
            Dim CheckNum As String = dr.Cells("CheckNum").Value
            Dim KabalaNum As String = dr.Cells("KabalaNum").Value
            ' The cell value is converted to Double and then formatted with thousands separators
            ' and two decimals, for example 1234.5 becomes "1,234.50".
            Dim Schum As Double = dr.Cells("Schum").Value
            tempDt.Rows.Add(Tdate, Pdate, DiraNum, VaadMember, SugTakbul, Perut, _
                              OfenTashlum, CheckNum, KabalaNum, Format(Schum, "#,##0.00"))
        Next


        ' Replaces the value of the report's first data source only, so the report definition must
        ' have its data set in that slot.
        frmReview.rpvKabala.LocalReport.DataSources(0).Value = tempDt

        ' Declares 14 slots, indexes 0 to 13, and each one is filled below before SetParameters is
        ' called.
        Dim paramKabala(13) As ReportParameter
        paramKabala(0) = New ReportParameter("PrintDate", Today.Date.ToString("dd/MM/yyyy"), True)
        paramKabala(1) = New ReportParameter("Address", frmMain.lblAddress.Text, True)
        paramKabala(2) = New ReportParameter("City", frmMain.lblCity.Text, True)
        paramKabala(3) = New ReportParameter("DiraNum", lblDiraNumK.Text, True)

        ' Builds the name line from the surname and up to two first names. With both first names
        ' it reads "surname first1 ו first2". If only the second first name is filled, none of the
        ' three cases match and the line stays empty.
        Pradim = ""
        If Len(lblDayar1K.Text) = 0 And Len(lblDayar2K.Text) = 0 Then
            Pradim = lblLnameK.Text
        End If
        If Len(lblDayar1K.Text) > 0 And Len(lblDayar2K.Text) = 0 Then
            Pradim = lblLnameK.Text & " " & lblDayar1K.Text
        End If
        If Len(lblDayar1K.Text) > 0 And Len(lblDayar2K.Text) > 0 Then
            Pradim = lblLnameK.Text & " " & lblDayar1K.Text & " ו" & lblDayar2K.Text
        End If
        paramKabala(4) = New ReportParameter("Pratim", Pradim, True)
        paramKabala(5) = New ReportParameter("Tel", lblTelK.Text, True)
        paramKabala(6) = New ReportParameter("Pel", lblPelK.Text, True)
        paramKabala(7) = New ReportParameter("Status", lblStatusk.Text, True)
        paramKabala(8) = New ReportParameter("Avoda", lblAvodaK.Text, True)
        paramKabala(9) = New ReportParameter("Paeil", lblPaeilK.Text, True)
        paramKabala(10) = New ReportParameter("Email", lblEmailK.Text, True)
        paramKabala(11) = New ReportParameter("SachPeulot", lblCount.Text, True)
        paramKabala(12) = New ReportParameter("SachSchum", lblSachSchum.Text, True)
        ' The logo is passed as a file path with a File: prefix. The report can load it only
        ' because external images are enabled on the next line.
        paramKabala(13) = New ReportParameter("Logo", "File:\" & LogoImage, True)

        frmReview.rpvKabala.LocalReport.EnableExternalImages = True


        frmReview.rpvKabala.LocalReport.SetParameters(paramKabala)
        ' ReviewIndicator is set before the modal dialog opens.
        ReviewIndicator = 11

        ' ShowDialog blocks until the preview closes. Dispose then releases the default instance,
        ' so the next use of frmReview gets a fresh form and its data source must be set again.
        frmReview.ShowDialog()
        frmReview.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Prints the resident's receipt card through rpvKartisDayar on frmReview. It uses the same row
    ''' copy as the receipt, plus the date range, year, annual budget, charge labels and the checked
    ''' months.
    ''' </summary>
    Private Sub HadpesKartisDayar()
        Me.Cursor = Cursors.WaitCursor
        Dim DiraNum As String
        Dim SachPeulot As String
        Dim SachSchum As String
        Dim tempDt As New DataTable

        With tempDt
            .Columns.Add("Tdate")
            .Columns.Add("Pdate")
            .Columns.Add("DiraNum")
            .Columns.Add("VaadMember")
            .Columns.Add("SugTakbul")
            .Columns.Add("Perut")
            .Columns.Add("OfenTashlum")
            .Columns.Add("CheckNum")
            .Columns.Add("KabalaNum")
            .Columns.Add("Schum")
        End With

        For Each dr As DataGridViewRow In dtgTakbulim.Rows
            Dim Tdate As String = dr.Cells("Tdate").Value
            Dim Pdate As String = dr.Cells("Pdate").Value
            DiraNum = dr.Cells("DiraNum").Value
            Dim VaadMember As String = dr.Cells("VaadMember").Value
            Dim SugTakbul As String = dr.Cells("SugTakbul").Value
            Dim Perut As String = dr.Cells("Perut").Value
            Dim OfenTashlum As String = dr.Cells("OfenTashlum").Value
            Dim CheckNum As String = dr.Cells("CheckNum").Value
            Dim KabalaNum As String = dr.Cells("KabalaNum").Value
            Dim Schum As Double = dr.Cells("Schum").Value
            tempDt.Rows.Add(Tdate, Pdate, DiraNum, VaadMember, SugTakbul, Perut, _
                              OfenTashlum, CheckNum, KabalaNum, Format(Schum, "#,##0.00"))
        Next


        frmReview.rpvKartisDayar.LocalReport.DataSources(0).Value = tempDt

        ' Declares 34 slots, indexes 0 to 33, all filled before SetParameters is called.
        Dim paramKartis(33) As ReportParameter
        ' The date pickers are formatted day-first here, matching the custom format set in
        ' Hagdarot.
        paramKartis(0) = New ReportParameter("FromDate", txtFrom.Value.ToString("dd/MM/yyyy"), True)
        paramKartis(1) = New ReportParameter("Address", frmMain.lblAddress.Text, True)
        paramKartis(2) = New ReportParameter("City", frmMain.lblCity.Text, True)
        paramKartis(3) = New ReportParameter("SachSchum", lblSachSchum.Text, True)
        paramKartis(4) = New ReportParameter("SachPeulot", lblCount.Text, True)
        Dim Pradim As String = ""
        If Len(lblDayar1K.Text) = 0 And Len(lblDayar2K.Text) = 0 Then
            Pradim = lblLnameK.Text
        End If
        If Len(lblDayar1K.Text) > 0 And Len(lblDayar2K.Text) = 0 Then
            Pradim = lblLnameK.Text & " " & lblDayar1K.Text
        End If
        If Len(lblDayar1K.Text) > 0 And Len(lblDayar2K.Text) > 0 Then
            Pradim = lblLnameK.Text & " " & lblDayar1K.Text & " ו" & lblDayar2K.Text
        End If
        paramKartis(5) = New ReportParameter("Pratim", Pradim, True)
        paramKartis(6) = New ReportParameter("Tel", lblTelK.Text, True)
        paramKartis(7) = New ReportParameter("Pel", lblPelK.Text, True)
        paramKartis(8) = New ReportParameter("Avoda", lblAvodaK.Text, True)
        paramKartis(9) = New ReportParameter("Email", lblEmailK.Text, True)
        paramKartis(10) = New ReportParameter("Paeil", lblPaeilK.Text, True)
        paramKartis(11) = New ReportParameter("Status", lblStatusk.Text, True)
        paramKartis(12) = New ReportParameter("ToDate", txtTo.Value.ToString("dd/MM/yyyy"), True)
        paramKartis(13) = New ReportParameter("Shana", cmbShana.Text, True)
        paramKartis(14) = New ReportParameter("TaktzivShnati", txtGviyaShnati.Text, True)
        paramKartis(15) = New ReportParameter("DiraNum", lblDiraNumK.Text, True)
        paramKartis(16) = New ReportParameter("ChyuvChodshi", lblChyuvChodshi.Text, True)
        paramKartis(17) = New ReportParameter("ChyuvItra", lblChyuvItra.Text, True)

        ' Overwrites slot 17 after it is filled, so answering No sends an empty balance and the
        ' card prints without the outstanding balance.
        If MsgBox("האם להציג יתרת חוב בדוח זה", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.MsgBoxRight, "אפשרויות תצוגת דוח") = MsgBoxResult.No Then
            paramKartis(17) = New ReportParameter("ChyuvItra", "", True)
        End If

        paramKartis(18) = New ReportParameter("ChyuvShulam", lblChyuvShulam.Text, True)
        paramKartis(19) = New ReportParameter("ChyuvLoShulam", lblChyuvLoShulam.Text, True)
        ' Each month checkbox sends that month's Hebrew name when checked and an empty string
        ' otherwise, so the report gets all twelve Month parameters every time.
        If chkJan.Checked = True Then
            paramKartis(20) = New ReportParameter("Month1", "ינואר", True)
        Else
            paramKartis(20) = New ReportParameter("Month1", "", True)
        End If
        If chkFeb.Checked = True Then
            paramKartis(21) = New ReportParameter("Month2", "פברואר", True)
        Else
            paramKartis(21) = New ReportParameter("Month2", "", True)
        End If
        If chkMar.Checked = True Then
            paramKartis(22) = New ReportParameter("Month3", "מרץ", True)
        Else
            paramKartis(22) = New ReportParameter("Month3", "", True)
        End If
        If chkApr.Checked = True Then
            paramKartis(23) = New ReportParameter("Month4", "אפריל", True)
        Else
            paramKartis(23) = New ReportParameter("Month4", "", True)
        End If
        If chkMay.Checked = True Then
            paramKartis(24) = New ReportParameter("Month5", "מאי", True)
        Else
            paramKartis(24) = New ReportParameter("Month5", "", True)
        End If
        If chkJun.Checked = True Then
            paramKartis(25) = New ReportParameter("Month6", "יוני", True)
        Else
            paramKartis(25) = New ReportParameter("Month6", "", True)
        End If
        If chkJul.Checked = True Then
            paramKartis(26) = New ReportParameter("Month7", "יולי", True)
        Else
            paramKartis(26) = New ReportParameter("Month7", "", True)
        End If
        If chkAug.Checked = True Then
            paramKartis(27) = New ReportParameter("Month8", "אוגוסט", True)
        Else
            paramKartis(27) = New ReportParameter("Month8", "", True)
        End If
        If chkSep.Checked = True Then
            paramKartis(28) = New ReportParameter("Month9", "ספטמבר", True)
        Else
            paramKartis(28) = New ReportParameter("Month9", "", True)
        End If
        If chkOct.Checked = True Then
            paramKartis(29) = New ReportParameter("Month10", "אוקטובר", True)
        Else
            paramKartis(29) = New ReportParameter("Month10", "", True)
        End If
        If chkNov.Checked = True Then
            paramKartis(30) = New ReportParameter("Month11", "נובמבר", True)
        Else
            paramKartis(30) = New ReportParameter("Month11", "", True)
        End If
        If chkDec.Checked = True Then
            paramKartis(31) = New ReportParameter("Month12", "דצמבר", True)
        Else
            paramKartis(31) = New ReportParameter("Month12", "", True)
        End If

        paramKartis(32) = New ReportParameter("PrintDate", Today.Date.ToString("dd/MM/yyyy"), True)
        ' Unlike the receipt, the logo path is passed here as it is, without the File: prefix.
        paramKartis(33) = New ReportParameter("Logo", LogoImage, True)

        frmReview.rpvKartisDayar.LocalReport.EnableExternalImages = True

        frmReview.rpvKartisDayar.LocalReport.SetParameters(paramKartis)
        ' ReviewIndicator is 10 for the card, against 11 for the receipt, and is set before the
        ' dialog is shown.
        ReviewIndicator = 10

        frmReview.ShowDialog()
        frmReview.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

End Class
