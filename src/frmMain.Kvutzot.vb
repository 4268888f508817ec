' The main form's code for this part wires its menu buttons to modal dialogs, swaps the visible
' button group inside the tlpMain layout, and fills the date, clock, message and version labels.
' Each action button sets shared globals before calling ShowDialog: a per-area PeulaIndicator
' code, the VideoNativ guide address, and frmVideo's lblPeula caption. The opened form can then
' read them. Each group button hides every group through HaserGroupim, then shows its own panel in
' row 2 and moves wbrInternet below it. Adding a property first counts tblNeches rows against
' NihulNechesMax. Deleting one calls NechesRishoni afterwards, but only when the dialog reports a
' deletion through NechesNimchak.
Imports System.IO.File
Imports System.IO.StringReader
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.ControlChars
Imports System.Net

Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Each round action button uses the same hover pair: MouseLeave restores the blue round image
    ''' and the default cursor, and MouseMove applies the highlighted round image and a hand cursor.
    ''' Both images are taken from the template buttons btnBlueRound and btnBedgeRound, so changing
    ''' a template's image changes every button's look.
    ''' </summary>
    Private Sub btnDayarNew_MouseLeave(sender As Object, e As EventArgs) Handles btnDayarNew.MouseLeave
        btnDayarNew.BackgroundImage = btnBlueRound.BackgroundImage
        btnDayarNew.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer moves over the button, so the same image and
    ''' cursor are simply reassigned each time. Nothing is toggled, so repeated calls are harmless.
    ''' </summary>
    Private Sub btnDayarNew_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDayarNew.MouseMove
        btnDayarNew.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDayarNew.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Every area action button follows this order: set the area's PeulaIndicator, set VideoNativ,
    ''' set frmVideo's caption, then open the area form modally. For the tenants area the codes are
    ''' 1 for list, 2 for new, 3 for update, 4 for delete, 5 for meetings and 6 for letters.
    ''' </summary>
    Private Sub btnDayarNew_Click(sender As System.Object, e As System.EventArgs) Handles btnDayarNew.Click
        DayarimPeulaIndicator = 2
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/dayarim/dayarnew.htm"
        frmVideo.lblPeula.Text = "סרטון הדרכה להוספת דייר חדש"
        ' ShowDialog blocks until frmDayarim closes, so the three globals must be assigned before
        ' this call for the dialog to see this button's values. frmVideo here is the form's
        ' default instance, so the caption set above stays on that instance for whenever it is
        ' shown.
        frmDayarim.ShowDialog()

    End Sub

    ''' <summary>
    ''' Code 1 selects the list mode of frmDayarim; the caption is a list title rather than a guide
    ''' title, unlike the other tenant buttons.
    ''' </summary>
    Private Sub btnDayarimList_Click(sender As System.Object, e As System.EventArgs) Handles btnDayarimList.Click
        DayarimPeulaIndicator = 1
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/dayarim/dayarimklali.htm"
        frmVideo.lblPeula.Text = "רשימת דיירים"
        frmDayarim.ShowDialog()

    End Sub

    Private Sub btnDayarimList_MouseLeave(sender As Object, e As EventArgs) Handles btnDayarimList.MouseLeave
        btnDayarimList.BackgroundImage = btnBlueRound.BackgroundImage
        btnDayarimList.Cursor = Cursors.Default
    End Sub

    Private Sub btnDayarimList_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDayarimList.MouseMove
        btnDayarimList.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDayarimList.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 3 selects the update mode of frmDayarim.
    ''' </summary>
    Private Sub btnDayarUpdate_Click(sender As System.Object, e As System.EventArgs) Handles btnDayarUpdate.Click
        DayarimPeulaIndicator = 3
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/dayarim/dayarupdate.htm"
        frmVideo.lblPeula.Text = "סרטון הדרכה לעדכון פרטי דייר קיים"
        frmDayarim.ShowDialog()

    End Sub

    Private Sub btnDayarUpdate_MouseLeave(sender As Object, e As EventArgs) Handles btnDayarUpdate.MouseLeave
        btnDayarUpdate.BackgroundImage = btnBlueRound.BackgroundImage
        btnDayarUpdate.Cursor = Cursors.Default
    End Sub

    Private Sub btnDayarUpdate_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDayarUpdate.MouseMove
        btnDayarUpdate.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDayarUpdate.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 4 selects the delete mode of frmDayarim.
    ''' </summary>
    Private Sub btnDayarDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDayarDelete.Click
        DayarimPeulaIndicator = 4
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/dayarim/dayardelete.htm"
        frmVideo.lblPeula.Text = "סרטון הדרכה למחיקת דייר קיים"
        frmDayarim.ShowDialog()

    End Sub

    Private Sub btnDayarDelete_MouseLeave(sender As Object, e As EventArgs) Handles btnDayarDelete.MouseLeave
        btnDayarDelete.BackgroundImage = btnBlueRound.BackgroundImage
        btnDayarDelete.Cursor = Cursors.Default
    End Sub

    Private Sub btnDayarDelete_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDayarDelete.MouseMove
        btnDayarDelete.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDayarDelete.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 5 selects the meetings mode of frmDayarim.
    ''' </summary>
    Private Sub btnAsefa_Click(sender As System.Object, e As System.EventArgs) Handles btnAsefa.Click
        DayarimPeulaIndicator = 5
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/dayarim/dayarimasefa.htm"
        frmVideo.lblPeula.Text = "סרטון הדרכה לאסיפות דיירים"
        frmDayarim.ShowDialog()

    End Sub

    Private Sub btnAsefa_MouseLeave(sender As Object, e As EventArgs) Handles btnAsefa.MouseLeave
        btnAsefa.BackgroundImage = btnBlueRound.BackgroundImage
        btnAsefa.Cursor = Cursors.Default
    End Sub

    Private Sub btnAsefa_MouseMove(sender As Object, e As MouseEventArgs) Handles btnAsefa.MouseMove
        btnAsefa.BackgroundImage = btnBedgeRound.BackgroundImage
        btnAsefa.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 6 selects the letter mode of frmDayarim.
    ''' </summary>
    Private Sub btnDayarLetter_Click(sender As System.Object, e As System.EventArgs) Handles btnDayarLetter.Click
        DayarimPeulaIndicator = 6
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/dayarim/dayarletter.htm"
        frmVideo.lblPeula.Text = "סרטון הדרכה להפקת מכתב לדייר"
        frmDayarim.ShowDialog()

    End Sub

    Private Sub btnDayarLetter_MouseLeave(sender As Object, e As EventArgs) Handles btnDayarLetter.MouseLeave
        btnDayarLetter.BackgroundImage = btnBlueRound.BackgroundImage
        btnDayarLetter.Cursor = Cursors.Default
    End Sub

    Private Sub btnDayarLetter_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDayarLetter.MouseMove
        btnDayarLetter.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDayarLetter.Cursor = Cursors.Hand
    End Sub


    ''' <summary>
    ''' Group buttons count clicks in the shared MoneClicks and call MasachRashi when the count
    ''' reaches exactly 3. After that the counter keeps growing past 3, so later clicks do not call
    ''' it again unless other code resets MoneClicks.
    ''' </summary>
    Private Sub btnDayarim_Click(sender As System.Object, e As System.EventArgs) Handles btnDayarim.Click
        'Disable side spanning of main table
        MoneClicks = MoneClicks + 1
        If MoneClicks = 3 Then MasachRashi()
        'to dont make open 2 children group
        HaserGroupim()
        ' This must follow HaserGroupim, which hides all six groups, or the panel shown here would
        ' be hidden again.
        tlpDayarim.Visible = True
        tlpMain.SetRow(tlpDayarim, 2)
        tlpMain.SetRowSpan(tlpDayarim, 1)
        ' The group panel takes one row (row 2) and the browser starts right under it. Starting at
        ' row 3 with span 9, the browser covers rows 3 through 11.
        tlpMain.SetRow(wbrInternet, 3)
        tlpMain.SetRowSpan(wbrInternet, 9)
    End Sub

    ''' <summary>
    ''' Square group buttons use their own template pair, btnBlueSqr at rest and btnGreenSqr on
    ''' hover, instead of the round images of the action buttons.
    ''' </summary>
    Private Sub btnDayarim_MouseLeave(sender As Object, e As EventArgs) Handles btnDayarim.MouseLeave
        btnDayarim.BackgroundImage = btnBlueSqr.BackgroundImage
        btnDayarim.Cursor = Cursors.Default
    End Sub

    Private Sub btnDayarim_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDayarim.MouseMove
        btnDayarim.BackgroundImage = btnGreenSqr.BackgroundImage
        btnDayarim.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Same steps as btnDayarim_Click, but for the receipts panel: it counts toward MoneClicks,
    ''' clears all groups, and places tlpTakbulim in row 2 with the browser in rows 3 to 11.
    ''' </summary>
    Private Sub btnTakbulim_Click(sender As System.Object, e As System.EventArgs) Handles btnTakbulim.Click
        'Disable side spanning of main table
        MoneClicks = MoneClicks + 1
        If MoneClicks = 3 Then MasachRashi()
        'to dont make open 2 children group
        HaserGroupim()
        tlpTakbulim.Visible = True
        tlpMain.SetRow(tlpTakbulim, 2)
        tlpMain.SetRowSpan(tlpTakbulim, 1)
        tlpMain.SetRow(wbrInternet, 3)
        tlpMain.SetRowSpan(wbrInternet, 9)
    End Sub
    Private Sub btnTakbulim_MouseLeave(sender As Object, e As EventArgs) Handles btnTakbulim.MouseLeave
        btnTakbulim.BackgroundImage = btnBlueSqr.BackgroundImage
        btnTakbulim.Cursor = Cursors.Default
    End Sub

    Private Sub btnTakbulim_MouseMove(sender As Object, e As MouseEventArgs) Handles btnTakbulim.MouseMove
        btnTakbulim.BackgroundImage = btnGreenSqr.BackgroundImage
        btnTakbulim.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' In the receipts area the codes do not follow button order: 1 is new, 2 is update, 3 is
    ''' delete, 4 is list and 5 is a tenant's receipt card.
    ''' </summary>
    Private Sub btnTakbulimList_Click(sender As System.Object, e As System.EventArgs) Handles btnTakbulimList.Click
        TakbulimPeulaIndicator = 4
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/takbulim/novtakbulimlist.htm"
        frmVideo.lblPeula.Text = "רשימת תקבולים"
        frmTakbulim.ShowDialog()

    End Sub

    Private Sub btnTakbulimList_MouseLeave(sender As Object, e As EventArgs) Handles btnTakbulimList.MouseLeave
        btnTakbulimList.BackgroundImage = btnBlueRound.BackgroundImage
        btnTakbulimList.Cursor = Cursors.Default
    End Sub

    Private Sub btnTakbulimList_MouseMove(sender As Object, e As MouseEventArgs) Handles btnTakbulimList.MouseMove
        btnTakbulimList.BackgroundImage = btnBedgeRound.BackgroundImage
        btnTakbulimList.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 5 opens frmTakbulim on one tenant's receipts; the caption is a card title rather than a
    ''' guide title.
    ''' </summary>
    Private Sub btnDayarTakbulim_Click(sender As System.Object, e As System.EventArgs) Handles btnDayarTakbulim.Click
        TakbulimPeulaIndicator = 5
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/takbulim/novtakbuldayar.htm"
        frmVideo.lblPeula.Text = "כרטיס תקבולי דייר"
        frmTakbulim.ShowDialog()

    End Sub

    Private Sub btnDayarTakbulim_MouseLeave(sender As Object, e As EventArgs) Handles btnDayarTakbulim.MouseLeave
        btnDayarTakbulim.BackgroundImage = btnBlueRound.BackgroundImage
        btnDayarTakbulim.Cursor = Cursors.Default
    End Sub

    Private Sub btnDayarTakbulim_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDayarTakbulim.MouseMove
        btnDayarTakbulim.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDayarTakbulim.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 1 selects the add mode of frmTakbulim.
    ''' </summary>
    Private Sub btnTakbulNew_Click(sender As System.Object, e As System.EventArgs) Handles btnTakbulNew.Click
        TakbulimPeulaIndicator = 1
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/takbulim/novtakbuladdnew.htm"
        frmVideo.lblPeula.Text = "סרטון הדרכה להוספת תקבול חדש"
        frmTakbulim.ShowDialog()

    End Sub

    Private Sub btnTakbulNew_MouseLeave(sender As Object, e As EventArgs) Handles btnTakbulNew.MouseLeave
        btnTakbulNew.BackgroundImage = btnBlueRound.BackgroundImage
        btnTakbulNew.Cursor = Cursors.Default
    End Sub

    Private Sub btnTakbulNew_MouseMove(sender As Object, e As MouseEventArgs) Handles btnTakbulNew.MouseMove
        btnTakbulNew.BackgroundImage = btnBedgeRound.BackgroundImage
        btnTakbulNew.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 3 selects the delete mode of frmTakbulim.
    ''' </summary>
    Private Sub btnTakbulDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnTakbulDelete.Click
        TakbulimPeulaIndicator = 3
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/takbulim/novtakbuldelete.htm"
        frmVideo.lblPeula.Text = "סרטון הדרכה למחיקת תקבול קיים"
        frmTakbulim.ShowDialog()

    End Sub

    Private Sub btnTakbulDelete_MouseLeave(sender As Object, e As EventArgs) Handles btnTakbulDelete.MouseLeave
        btnTakbulDelete.BackgroundImage = btnBlueRound.BackgroundImage
        btnTakbulDelete.Cursor = Cursors.Default
    End Sub

    Private Sub btnTakbulDelete_MouseMove(sender As Object, e As MouseEventArgs) Handles btnTakbulDelete.MouseMove
        btnTakbulDelete.BackgroundImage = btnBedgeRound.BackgroundImage
        btnTakbulDelete.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 2 selects the update mode of frmTakbulim.
    ''' </summary>
    Private Sub btnTakbulUpdate_Click(sender As System.Object, e As System.EventArgs) Handles btnTakbulUpdate.Click
        TakbulimPeulaIndicator = 2
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/takbulim/novtakbulupdate.htm"
        frmVideo.lblPeula.Text = "סרטון הדרכה לעדכון תקבול קיים"
        frmTakbulim.ShowDialog()

    End Sub

    Private Sub btnTakbulUpdate_MouseLeave(sender As Object, e As EventArgs) Handles btnTakbulUpdate.MouseLeave
        btnTakbulUpdate.BackgroundImage = btnBlueRound.BackgroundImage
        btnTakbulUpdate.Cursor = Cursors.Default
    End Sub

    Private Sub btnTakbulUpdate_MouseMove(sender As Object, e As MouseEventArgs) Handles btnTakbulUpdate.MouseMove
        btnTakbulUpdate.BackgroundImage = btnBedgeRound.BackgroundImage
        btnTakbulUpdate.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Same group switch as the other one-row groups, this time for the expenses panel tlpHotzaot.
    ''' </summary>
    Private Sub btnHotzaot_Click(sender As System.Object, e As System.EventArgs) Handles btnHotzaot.Click
        'Disable side spanning of main table
        MoneClicks = MoneClicks + 1
        If MoneClicks = 3 Then MasachRashi()
        'to dont make open 2 children group
        HaserGroupim()
        tlpHotzaot.Visible = True
        tlpMain.SetRow(tlpHotzaot, 2)
        tlpMain.SetRowSpan(tlpHotzaot, 1)
        tlpMain.SetRow(wbrInternet, 3)
        tlpMain.SetRowSpan(wbrInternet, 9)
    End Sub

    ''' <summary>
    ''' Resets the group area so that the caller can show exactly one panel afterwards. It hides all
    ''' six group panels, including the one about to be shown, and clears each one's row assignment.
    ''' </summary>
    Private Sub HaserGroupim()
        tlpDayarim.Visible = False
        tlpTakbulim.Visible = False
        tlpHotzaot.Visible = False
        tlpNeches.Visible = False
        tlpShonot.Visible = False
        tlpMaazan.Visible = False
        ' Mono's table layout keeps a hidden panel's cell, so the hidden groups give up row 2.
        For Each tlpGroup As Control In {tlpDayarim, tlpTakbulim, tlpHotzaot, tlpNeches, tlpShonot, tlpMaazan}
            ' A row of -1 removes the explicit row setting, so no hidden panel keeps a claim on
            ' row 2 when the caller places its own panel there.
            tlpMain.SetRow(tlpGroup, -1)
        Next
    End Sub

    Private Sub btnHotzaot_MouseLeave(sender As Object, e As EventArgs) Handles btnHotzaot.MouseLeave
        btnHotzaot.BackgroundImage = btnBlueSqr.BackgroundImage
        btnHotzaot.Cursor = Cursors.Default
    End Sub

    Private Sub btnHotzaot_MouseMove(sender As Object, e As MouseEventArgs) Handles btnHotzaot.MouseMove
        btnHotzaot.BackgroundImage = btnGreenSqr.BackgroundImage
        btnHotzaot.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Expenses codes are 1 for add, 2 for update, 3 for delete and 4 for list; this button uses
    ''' the list code.
    ''' </summary>
    Private Sub btnHotzaotList_Click(sender As System.Object, e As System.EventArgs) Handles btnHotzaotList.Click
        HotzaotPeulaIndicator = 4
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/hotzaot/hotzaalist.htm"
        frmVideo.lblPeula.Text = "רשימת הוצאות"
        frmHotzaot.ShowDialog()

    End Sub

    Private Sub btnHotzaotList_MouseLeave(sender As Object, e As EventArgs) Handles btnHotzaotList.MouseLeave
        btnHotzaotList.BackgroundImage = btnBlueRound.BackgroundImage
        btnHotzaotList.Cursor = Cursors.Default
    End Sub

    Private Sub btnHotzaotList_MouseMove(sender As Object, e As MouseEventArgs) Handles btnHotzaotList.MouseMove
        btnHotzaotList.BackgroundImage = btnBedgeRound.BackgroundImage
        btnHotzaotList.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 1 selects the add mode of frmHotzaot.
    ''' </summary>
    Private Sub btnHotzaaAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnHotzaaAdd.Click
        HotzaotPeulaIndicator = 1
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/hotzaot/hotzaanew.htm"
        frmVideo.lblPeula.Text = "הוספת הוצאה חדשה"
        frmHotzaot.ShowDialog()

    End Sub

    Private Sub btnHotzaaAdd_MouseLeave(sender As Object, e As EventArgs) Handles btnHotzaaAdd.MouseLeave
        btnHotzaaAdd.BackgroundImage = btnBlueRound.BackgroundImage
        btnHotzaaAdd.Cursor = Cursors.Default
    End Sub

    Private Sub btnHotzaaAdd_MouseMove(sender As Object, e As MouseEventArgs) Handles btnHotzaaAdd.MouseMove
        btnHotzaaAdd.BackgroundImage = btnBedgeRound.BackgroundImage
        btnHotzaaAdd.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 3 selects the delete mode of frmHotzaot.
    ''' </summary>
    Private Sub btnHotzaaDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnHotzaaDelete.Click
        HotzaotPeulaIndicator = 3
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/hotzaot/hotzaadelete.htm"
        frmVideo.lblPeula.Text = "מחיקת הוצאה קיימת"
        frmHotzaot.ShowDialog()

    End Sub

    Private Sub btnHotzaaDelete_MouseLeave(sender As Object, e As EventArgs) Handles btnHotzaaDelete.MouseLeave
        btnHotzaaDelete.BackgroundImage = btnBlueRound.BackgroundImage
        btnHotzaaDelete.Cursor = Cursors.Default
    End Sub

    Private Sub btnHotzaaDelete_MouseMove(sender As Object, e As MouseEventArgs) Handles btnHotzaaDelete.MouseMove
        btnHotzaaDelete.BackgroundImage = btnBedgeRound.BackgroundImage
        btnHotzaaDelete.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Unlike the other group buttons, this one does not touch MoneClicks, so opening the
    ''' properties group never counts toward the MasachRashi call.
    ''' </summary>
    Private Sub btnNeches_Click(sender As System.Object, e As System.EventArgs) Handles btnNeches.Click
        'to dont make open 2 children group
        HaserGroupim()
        tlpNeches.Visible = True
        tlpMain.SetRow(tlpNeches, 2)
        tlpMain.SetRowSpan(tlpNeches, 1)
        tlpMain.SetRow(wbrInternet, 3)
        tlpMain.SetRowSpan(wbrInternet, 9)
    End Sub

    Private Sub btnNeches_MouseLeave(sender As Object, e As EventArgs) Handles btnNeches.MouseLeave
        btnNeches.BackgroundImage = btnBlueSqr.BackgroundImage
        btnNeches.Cursor = Cursors.Default
    End Sub

    Private Sub btnNeches_MouseMove(sender As Object, e As MouseEventArgs) Handles btnNeches.MouseMove
        btnNeches.BackgroundImage = btnGreenSqr.BackgroundImage
        btnNeches.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Properties codes are 1 for choosing an existing property, 2 for adding one and 3 for
    ''' deleting one; the global's spelling differs from the other areas' indicators.
    ''' </summary>
    Private Sub btnNechesKayam_Click(sender As System.Object, e As System.EventArgs) Handles btnNechesKayam.Click
        NechesPeulaIndikator = 1
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/nechasim/necheschange.htm"
        'Show form Neches to view neches info
        frmVideo.lblPeula.Text = "סרטון הדרכה לבחירת נכס קיים"
        frmNeches.ShowDialog()

    End Sub

    Private Sub btnNechesKayam_MouseLeave(sender As Object, e As EventArgs) Handles btnNechesKayam.MouseLeave
        btnNechesKayam.BackgroundImage = btnBlueRound.BackgroundImage
        btnNechesKayam.Cursor = Cursors.Default
    End Sub

    Private Sub btnNechesKayam_MouseMove(sender As Object, e As MouseEventArgs) Handles btnNechesKayam.MouseMove
        btnNechesKayam.BackgroundImage = btnBedgeRound.BackgroundImage
        btnNechesKayam.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Checks the property limit before allowing an add. All tblNeches rows are loaded into the
    ''' shared dataset and counted. If the count equals NihulNechesMax, a right-to-left message box
    ''' with contact details is shown and no form opens. For any other count, frmNeches opens in add
    ''' mode.
    ''' </summary>
    Private Sub btnNechesAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnNechesAdd.Click
        Dim MessageMissVisik As String

        'Insert new property to AccessDB
        'First verify indicetor to prevent second neches adding
        If con.State = ConnectionState.Closed Then con.Open()

        ' Fill adds rows to an existing table instead of replacing them, so without this Clear a
        ' second click would count the same rows twice. Clear empties every table in the shared
        ' ds, not just this one.
        ds.Clear()
        sql = "SELECT * FROM tblNeches"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "BdokKamutNechasim")
        ' Example: with NihulNechesMax 3 and three rows in tblNeches, MaxRows is 3 and the limit
        ' message appears; with two rows the add form opens.
        MaxRows = ds.Tables("BdokKamutNechasim").Rows.Count
        If NihulNechesMax = MaxRows Then
            MessageMissVisik = ""
            MessageMissVisik = MessageMissVisik & "שלום" & vbNewLine
            MessageMissVisik = MessageMissVisik & vbNewLine
            MessageMissVisik = MessageMissVisik & "לניהול נכסים מרובה יש לבצע" & vbNewLine
            MessageMissVisik = MessageMissVisik & "התקשרות להגדלת כמות הנכסים שברצונך לנהל" & vbNewLine
            MessageMissVisik = MessageMissVisik & vbNewLine
            MessageMissVisik = MessageMissVisik & "ניתן כרגע לנהל עד: " & NihulNechesMax & " נכסים בלבד" & vbNewLine
            MessageMissVisik = MessageMissVisik & vbNewLine
            MessageMissVisik = MessageMissVisik & "ניהול נכסים נוספים כרוך בתשלום" & vbNewLine
            MessageMissVisik = MessageMissVisik & "צור קשר לקבלת פרטים נוספים" & vbNewLine
            MessageMissVisik = MessageMissVisik & vbNewLine
            ' When SochenFullName holds a name other than the fixed placeholder name, the message
            ' shows the Sochen phone, name and email; otherwise fixed contact lines are used.
            If SochenFullName <> "ישראל ישראלי" Then
                MessageMissVisik = MessageMissVisik & SochenPel & vbNewLine
                MessageMissVisik = MessageMissVisik & SochenFullName & vbNewLine
                MessageMissVisik = MessageMissVisik & vbNewLine
                MessageMissVisik = MessageMissVisik & "לשליחת אי-מייל" & vbNewLine
                MessageMissVisik = MessageMissVisik & SochenEmail & vbNewLine
            Else
                MessageMissVisik = MessageMissVisik & "050-1234567 / 052-7654321" & vbNewLine
                MessageMissVisik = MessageMissVisik & "ישראל ישראלי" & vbNewLine
                MessageMissVisik = MessageMissVisik & vbNewLine
                MessageMissVisik = MessageMissVisik & "לשליחת אי-מייל" & vbNewLine
                MessageMissVisik = MessageMissVisik & "office@mail.example" & vbNewLine
            End If
            MessageMissVisik = MessageMissVisik & vbNewLine
            MessageMissVisik = MessageMissVisik & "בהצלחה"
            ' The MsgBoxRight and MsgBoxRtlReading flags align the Hebrew text to the right and
            ' lay it out right-to-left.
            MsgBox(MessageMissVisik, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "הוספת נכס חדש")
        Else
            ' Code 2 is set only on this branch, so when the limit is reached the indicator keeps
            ' whatever value it had before.
            NechesPeulaIndikator = 2
            VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/nechasim/nechesnew.htm"
            'Show form Neches to view neches info
            frmVideo.lblPeula.Text = "סרטון הדרכה להוספת נכס חדש"
            frmNeches.ShowDialog()
        End If
    End Sub

    Private Sub btnNechesAdd_MouseLeave(sender As Object, e As EventArgs) Handles btnNechesAdd.MouseLeave
        btnNechesAdd.BackgroundImage = btnBlueRound.BackgroundImage
        btnNechesAdd.Cursor = Cursors.Default
    End Sub

    Private Sub btnNechesAdd_MouseMove(sender As Object, e As MouseEventArgs) Handles btnNechesAdd.MouseMove
        btnNechesAdd.BackgroundImage = btnBedgeRound.BackgroundImage
        btnNechesAdd.Cursor = Cursors.Hand
    End Sub

    Private Sub btnNechesDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnNechesDelete.Click
        ' NechesNimchak is reset before the dialog so that a flag left over from an earlier
        ' deletion cannot trigger NechesRishoni. The dialog is expected to set it to 1 when it
        ' actually deletes a property.
        NechesNimchak = 0
        NechesPeulaIndikator = 3
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/nechasim/nechesdelete.htm"
        'Show form Neches to view neches info
        frmVideo.lblPeula.Text = "סרטון הדרכה למחיקת נכס קיים"
        frmNeches.ShowDialog()
        ' This check runs only after the modal frmNeches closes, so NechesRishoni sees the table
        ' after the deletion.
        If NechesNimchak = 1 Then NechesRishoni()
    End Sub

    Private Sub btnNechesDelete_MouseLeave(sender As Object, e As EventArgs) Handles btnNechesDelete.MouseLeave
        btnNechesDelete.BackgroundImage = btnBlueRound.BackgroundImage
        btnNechesDelete.Cursor = Cursors.Default
    End Sub

    Private Sub btnNechesDelete_MouseMove(sender As Object, e As MouseEventArgs) Handles btnNechesDelete.MouseMove
        btnNechesDelete.BackgroundImage = btnBedgeRound.BackgroundImage
        btnNechesDelete.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The misc group needs two rows, so tlpShonot spans rows 2 and 3. With the browser starting at
    ''' row 4 and spanning 8, it still ends at row 11, the same last row the one-row groups use.
    ''' </summary>
    Private Sub btnShonot_Click(sender As System.Object, e As System.EventArgs) Handles btnShonot.Click
        'Disable side spanning of main table
        MoneClicks = MoneClicks + 1
        If MoneClicks = 3 Then MasachRashi()
        'to dont make open 2 children group
        HaserGroupim()
        tlpShonot.Visible = True
        tlpMain.SetRow(tlpShonot, 2)
        tlpMain.SetRowSpan(tlpShonot, 2)
        tlpMain.SetRow(wbrInternet, 4)
        tlpMain.SetRowSpan(wbrInternet, 8)
    End Sub

    Private Sub btnShonot_MouseLeave(sender As Object, e As EventArgs) Handles btnShonot.MouseLeave
        btnShonot.BackgroundImage = btnBlueSqr.BackgroundImage
        btnShonot.Cursor = Cursors.Default
    End Sub

    Private Sub btnShonot_MouseMove(sender As Object, e As MouseEventArgs) Handles btnShonot.MouseMove
        btnShonot.BackgroundImage = btnGreenSqr.BackgroundImage
        btnShonot.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Opens frmSismaUpdate modally; no indicator or guide global is set first.
    ''' </summary>
    Private Sub btnSisma_Click(sender As System.Object, e As System.EventArgs) Handles btnSisma.Click
        frmSismaUpdate.ShowDialog()
    End Sub

    Private Sub btnSisma_MouseLeave(sender As Object, e As EventArgs) Handles btnSisma.MouseLeave
        btnSisma.BackgroundImage = btnBlueRound.BackgroundImage
        btnSisma.Cursor = Cursors.Default
    End Sub

    Private Sub btnSisma_MouseMove(sender As Object, e As MouseEventArgs) Handles btnSisma.MouseMove
        btnSisma.BackgroundImage = btnBedgeRound.BackgroundImage
        btnSisma.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Fills lblDate with today's date and lblDay with the Hebrew weekday name. Weekday with its
    ''' default first day returns 1 for Sunday through 7 for Saturday, and subtracting 1 maps that
    ''' onto cases 0 to 6.
    ''' </summary>
    Private Sub HatzegYomDate()
        ' The custom format pads day and month to two digits. Because "/" in a .NET date format is
        ' the culture's date separator, another culture may show a different separator.
        lblDate.Text = Format(Today.Date, "dd/MM/yyyy")
        Dim hatzegyom_now_name As Integer
        ' Example: on a Wednesday Weekday returns 4, so the value is 3 and the fourth case label
        ' is used; Saturday gives 7 - 1 = 6, the last case.
        hatzegyom_now_name = Weekday(Today) - 1
        Select Case hatzegyom_now_name
            Case 0
                lblDay.Text = "יום ראשון"
            Case 1
                lblDay.Text = "יום שני"
            Case 2
                lblDay.Text = "יום שלישי"
            Case 3
                lblDay.Text = "יום רביעי"
            Case 4
                lblDay.Text = "יום חמישי"
            Case 5
                lblDay.Text = "יום שישי"
            Case 6
                lblDay.Text = "יום שבת"
        End Select

    End Sub

    ''' <summary>
    ''' Redraws the clock on every timer tick in 24-hour form, so a quarter past two in the
    ''' afternoon shows as 14:15:00. Its accuracy depends on the timer interval set elsewhere.
    ''' </summary>
    Private Sub tmrNow_Tick(sender As System.Object, e As System.EventArgs) Handles tmrNow.Tick
        lblTime.Text = Format(Now, "HH:mm:ss")
    End Sub

    ''' <summary>
    ''' Opens frmIndexes modally with no globals prepared.
    ''' </summary>
    Private Sub btnIndexes_Click(sender As System.Object, e As System.EventArgs) Handles btnIndexes.Click
        frmIndexes.ShowDialog()

    End Sub

    Private Sub btnIndexes_MouseLeave(sender As Object, e As EventArgs) Handles btnIndexes.MouseLeave
        btnIndexes.BackgroundImage = btnBlueRound.BackgroundImage
        btnIndexes.Cursor = Cursors.Default
    End Sub

    Private Sub btnIndexes_MouseMove(sender As Object, e As MouseEventArgs) Handles btnIndexes.MouseMove
        btnIndexes.BackgroundImage = btnBedgeRound.BackgroundImage
        btnIndexes.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Opens frmNov modally with no globals prepared.
    ''' </summary>
    Private Sub btnNov_Click(sender As System.Object, e As System.EventArgs) Handles btnNov.Click
        frmNov.ShowDialog()

    End Sub

    Private Sub btnNov_MouseLeave(sender As Object, e As EventArgs) Handles btnNov.MouseLeave
        btnNov.BackgroundImage = btnBlueRound.BackgroundImage
        btnNov.Cursor = Cursors.Default
    End Sub

    Private Sub btnNov_MouseMove(sender As Object, e As MouseEventArgs) Handles btnNov.MouseMove
        btnNov.BackgroundImage = btnBedgeRound.BackgroundImage
        btnNov.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Unlike the area buttons, this one shows frmVideo itself, after setting the general guide
    ''' address and caption it will use.
    ''' </summary>
    Private Sub btnVideo_Click(sender As System.Object, e As System.EventArgs) Handles btnVideo.Click
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/nov.htm"
        frmVideo.lblPeula.Text = "הדרכה כללית לשימוש בתוכנה נ.ו.ב"
        frmVideo.ShowDialog()
    End Sub

    Private Sub btnVideo_MouseLeave(sender As Object, e As EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = btnBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub

    Private Sub btnVideo_MouseMove(sender As Object, e As MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = btnBedgeRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 2 selects the update mode of frmHotzaot.
    ''' </summary>
    Private Sub btnHotzaaUpdate_Click(sender As System.Object, e As System.EventArgs) Handles btnHotzaaUpdate.Click
        HotzaotPeulaIndicator = 2
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/hotzaot/hotzaaupdate.htm"
        frmVideo.lblPeula.Text = "עדכון הוצאה קיימת"
        frmHotzaot.ShowDialog()
    End Sub

    Private Sub btnHotzaaUpdate_MouseLeave(sender As Object, e As EventArgs) Handles btnHotzaaUpdate.MouseLeave
        btnHotzaaUpdate.BackgroundImage = btnBlueRound.BackgroundImage
        btnHotzaaUpdate.Cursor = Cursors.Default
    End Sub

    Private Sub btnHotzaaUpdate_MouseMove(sender As Object, e As MouseEventArgs) Handles btnHotzaaUpdate.MouseMove
        btnHotzaaUpdate.BackgroundImage = btnBedgeRound.BackgroundImage
        btnHotzaaUpdate.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Same one-row group switch for the balance panel tlpMaazan, counted toward MoneClicks like
    ''' the others.
    ''' </summary>
    Private Sub btnMaazan_Click(sender As System.Object, e As System.EventArgs) Handles btnMaazan.Click
        'Disable side spanning of main table
        MoneClicks = MoneClicks + 1
        If MoneClicks = 3 Then MasachRashi()
        'to dont make open 2 children group
        HaserGroupim()
        tlpMaazan.Visible = True
        tlpMain.SetRow(tlpMaazan, 2)
        tlpMain.SetRowSpan(tlpMaazan, 1)
        tlpMain.SetRow(wbrInternet, 3)
        tlpMain.SetRowSpan(wbrInternet, 9)
    End Sub
    Private Sub btnMaazan_MouseLeave(sender As Object, e As EventArgs) Handles btnMaazan.MouseLeave
        btnMaazan.BackgroundImage = btnBlueSqr.BackgroundImage
        btnMaazan.Cursor = Cursors.Default
    End Sub

    Private Sub btnMaazan_MouseMove(sender As Object, e As MouseEventArgs) Handles btnMaazan.MouseMove
        btnMaazan.BackgroundImage = btnGreenSqr.BackgroundImage
        btnMaazan.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Loads the opening message text from a web file into txtMessages, then shows the application
    ''' version in both version labels.
    ''' </summary>
    Private Sub HodaatPticha()
        Dim MainVersion As String
        Try

            Dim hodaatptichaInternet = "http://guides.example/webfiles/vaadview/hodaa-dayar.txt"
            ' Both Using blocks dispose the reader and the web client even when reading throws,
            ' before control reaches the Catch.
            Using objClientHodaat As New WebClient
            'Open connection and read from the internet file
            Using objReaderHodaat As New System.IO.StreamReader(objClientHodaat.OpenRead(hodaatptichaInternet))
            ' ReadToEnd puts the whole downloaded text into the message box as one string, line
            ' breaks included.
            txtMessages.Text = objReaderHodaat.ReadToEnd
            End Using
            End Using
        Catch ex As Exception

            ' Any failure, such as no network, a bad response or a read error, leaves this fixed
            ' greeting in place of the downloaded message, so startup continues.
            txtMessages.Text = "עבודה נעימה"
        End Try
        ' This runs after the Try block whatever its outcome, so the version labels are filled
        ' even when the download fails. Both labels get the same ProductVersion value here.
        MainVersion = Application.ProductVersion
        lblSoftwareVersion.Text = MainVersion
        lblSoftwareVersionLast.Text = MainVersion
    End Sub

End Class
