Option Explicit On

Imports Microsoft
Imports System.IO

Public Class frmGibuy


    ''' <summary>
    ''' ביטול פעולת הגיבוי וסגירת הטופס
    ''' </summary>
    Private Sub btnBitul_Click(sender As System.Object, e As System.EventArgs) Handles btnBitul.Click

        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()

    End Sub

    ''' <summary>
    ''' חזרה על צבעי הרקע של הכפתור במצב רגיל
    ''' </summary>
    Private Sub btnBitul_MouseLeave(sender As Object, e As System.EventArgs) Handles btnBitul.MouseLeave

        ' Reuses the background images of frmNeches buttons so the hover look matches that form.
        btnBitul.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' ביצוע אפקט הצביעה והלחיצה על כפתור הביטול
    ''' </summary>
    Private Sub btnBitul_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnBitul.MouseMove

        btnBitul.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand

    End Sub

    ''' <summary>
    ''' פתיחת קובץ הסרטון המסביר את דרך הגיבוי
    ''' </summary>
    Private Sub btnVideo_Click(sender As System.Object, e As System.EventArgs) Handles btnVideo.Click

        ' The address and caption are set before ShowDialog, which blocks until the video form
        ' closes.
        VideoNativ = "http://videos.example/webfiles/novprogrun/videosguide/misc/gibuynetunim.htm"
        frmVideo.lblPeula.Text = "כיצד לבצע גיבוי לתוכנה"
        frmVideo.ShowDialog()

    End Sub

    ''' <summary>
    ''' החזרת מראה"ץ של הכפתור במצב רגיל
    ''' </summary>
    Private Sub btnVideo_MouseLeave(sender As Object, e As System.EventArgs) Handles btnVideo.MouseLeave

        btnVideo.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' ביצוע אפקטים של רקע לכפתור בעת הצבעה ולחיצה
    ''' </summary>
    Private Sub btnVideo_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnVideo.MouseMove

        btnVideo.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand

    End Sub

    ''' <summary>
    ''' בחירת תיקיית יעד לביצוע הגיבוי
    ''' </summary>
    Private Sub btnDirectoryChoose_Click(sender As System.Object, e As System.EventArgs) Handles btnDirectoryChoose.Click

        Dim fbdGibuy As New FolderBrowserDialog  'הגדרת משתנה עבור תיבת הדיאלוג

        Dim dlgResultGibuy As Windows.Forms.DialogResult  'הגדרת משתנה עבור
        'תשובה לבחירה אשר תרחש בתיבת הדיאלוג של בחירת התיקייה


        fbdGibuy.Description = "בחר תיקיית יעד לגיבוי" 'קביעת כותרת לתיבת דיאלוג בחירת התיקייה
        ' No new-folder button is shown, because the dated backup folder is created by the code
        ' itself.
        fbdGibuy.ShowNewFolderButton = False  'לא לאפשר ליצור תיקייה חדשה

        dlgResultGibuy = fbdGibuy.ShowDialog  'הצגת תיבת דיאלוג בחירת התיקייה
        'לבחירת תיקיית יעד לביצוע הגיבוי

        If dlgResultGibuy = Windows.Forms.DialogResult.OK Then  'אם המשתמש בחר באישור

            txtDirectoryDestination.Text = fbdGibuy.SelectedPath  'להראות בתיבת
            'הטקסט של המיקום שנבחר של תיקיית העבודה

        End If

    End Sub

    ''' <summary>
    ''' איפוס מצב הטופס בעת הטעינה
    ''' </summary>
    Private Sub frmGibuy_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The text box is disabled, so only the folder dialog can fill it. Clearing it raises
        ' TextChanged, which keeps btnGibuy disabled.
        btnGibuy.Enabled = False
        txtDirectoryDestination.Enabled = False
        txtDirectoryDestination.Text = ""

    End Sub

    ''' <summary>
    ''' אפשור כפתור הגיבוי רק כאשר יש טקסט בתיבת הטקסט
    ''' </summary>
    Private Sub txtDirectoryDestination_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtDirectoryDestination.TextChanged

        ' Only an empty path is rejected here. The folder's existence is not checked before the
        ' backup.
        If Len(txtDirectoryDestination.Text) = 0 Then

            btnGibuy.Enabled = False

        Else

            btnGibuy.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' ביצוע תחילת הגיבוי
    ''' </summary>
    Private Sub btnGibuy_Click(sender As System.Object, e As System.EventArgs) Handles btnGibuy.Click

        Me.Cursor = Cursors.WaitCursor


        ' HH is the 24-hour field of the format, so a backup taken at 14:05:09 gets the suffix
        ' 14-05-09.
        Dim DateAndHour As String = Format(Now, "HH-mm-ss")
        Dim BefFlNm, PathBackUp, ThisPathBackUp, SourcePath As String

        ' Folder name is GibuyNov-d-m-yyyy-time, with no leading zeros on day or month. For
        ' example, 3 July at 14:05:09 gives GibuyNov-3-7-<year>-14-05-09.
        PathBackUp = txtDirectoryDestination.Text & "\" & "GibuyNov-" & _
        DatePart("d", Now) & "-" & DatePart("m", Now) & "-" & DatePart("yyyy", Now) & "-" & DateAndHour

        ' CreateDirectory also creates missing parent folders and does nothing if the folder
        ' already exists.
        Try
        Directory.CreateDirectory(PathBackUp)

        BefFlNm = "\" & "NovDb.mdb"
        SourcePath = App_Path() & "\" & "NovDb.mdb"

        ThisPathBackUp = PathBackUp & BefFlNm

        FileCopy(SourcePath, ThisPathBackUp)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("הגיבוי נכשל" & vbCrLf & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRtlReading, "גיבוי")
            Exit Sub
        End Try

        Me.Cursor = Cursors.Default


        MsgBox("הגיבוי בוצע בהצלחה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "גיבוי")

        Me.Close()

    End Sub

End Class
