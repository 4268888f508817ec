Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes a blank line, a word and a blank line to shalom2.txt in the program's folder, through
    ''' the stream that WebClient.OpenWrite returns. The inner Using disposes the writer, which
    ''' flushes the text before the outer Using closes the stream.
    ''' </summary>
    Private Sub KtivaLeTextSample()
        Dim toCreate As String = App_Path() & "\" & "shalom2.txt"
        Dim client As Net.WebClient = New Net.WebClient()
        Using stream As IO.Stream = client.OpenWrite(toCreate)
            Using writer = New IO.StreamWriter(stream)
                writer.WriteLine()
                writer.WriteLine("בילבי")
                writer.WriteLine()
            End Using
        End Using
    End Sub
#Region "Dor Shelishi"

    ''' <summary>
    ''' Each report button sets VideoNativ and frmVideo's title before it opens its form, so that
    ''' form's video button shows the guide for that report.
    ''' </summary>
    Private Sub btnDochIncomeExpense_Click(sender As Object, e As EventArgs) Handles btnDochIncomeExpense.Click
        VideoNativ = "http://updates.example/webfiles/novprogrun/videosguide/maazan/incomeexpense.htm"
        frmVideo.lblPeula.Text = "הכנסות והוצאות"
        frmDochIncomeExpense.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each button in this file shows the blue round image and default cursor when the mouse
    ''' leaves, and the beige round image and a hand cursor while the mouse moves over it. Both
    ''' images come from other buttons on this form.
    ''' </summary>
    Private Sub btnDochIncomeExpense_MouseLeave(sender As Object, e As EventArgs) Handles btnDochIncomeExpense.MouseLeave
        btnDochIncomeExpense.BackgroundImage = btnBlueRound.BackgroundImage
        btnDochIncomeExpense.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub btnDochIncomeExpense_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnDochIncomeExpense.MouseMove
        btnDochIncomeExpense.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDochIncomeExpense.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub btnDochGviyaShnati_Click(sender As Object, e As EventArgs) Handles btnDochGviyaShnati.Click
        VideoNativ = "http://updates.example/webfiles/novprogrun/videosguide/maazan/gviyashnati.htm"
        frmVideo.lblPeula.Text = "גבייה שנתי"
        frmGviya.ShowDialog()
    End Sub

    Private Sub btnDochGviyaShnati_MouseLeave(sender As Object, e As EventArgs) Handles btnDochGviyaShnati.MouseLeave
        btnDochGviyaShnati.BackgroundImage = btnBlueRound.BackgroundImage
        btnDochGviyaShnati.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub btnDochGviyaShnati_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnDochGviyaShnati.MouseMove
        btnDochGviyaShnati.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDochGviyaShnati.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub btnDochBank_Click(sender As Object, e As EventArgs) Handles btnDochBank.Click
        VideoNativ = "http://updates.example/webfiles/novprogrun/videosguide/maazan/bank.htm"
        frmVideo.lblPeula.Text = "בנק"
        frmBank.ShowDialog()
    End Sub

    Private Sub btnDochBank_MouseLeave(sender As Object, e As EventArgs) Handles btnDochBank.MouseLeave
        btnDochBank.BackgroundImage = btnBlueRound.BackgroundImage
        btnDochBank.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub btnDochBank_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnDochBank.MouseMove
        btnDochBank.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDochBank.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub btnGibuy_Click(sender As Object, e As EventArgs) Handles btnGibuy.Click
        ' No VideoNativ or video title is set here, so frmVideo keeps whatever values an earlier
        ' button gave them.
        frmGibuy.ShowDialog()
    End Sub

    Private Sub btnGibuy_MouseLeave(sender As Object, e As EventArgs) Handles btnGibuy.MouseLeave
        btnGibuy.BackgroundImage = btnBlueRound.BackgroundImage
        btnGibuy.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub btnGibuy_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnGibuy.MouseMove
        btnGibuy.BackgroundImage = btnBedgeRound.BackgroundImage
        btnGibuy.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub btnRemote_Click(sender As Object, e As EventArgs) Handles btnRemote.Click
        ' Starts the remote-help program from the program's folder. Any exception from
        ' Process.Start leads to the offer to download it, not only a missing file.
        Try
            Process.Start(App_Path() & "\showmypc.exe")
        Catch ex As Exception
            Dim RealesLine As String = ""
            RealesLine &= "קובץ הפעלת סיוע מרחוק" & vbCrLf
            RealesLine &= "ShowMyPcNow" & vbCrLf
            RealesLine &= "אינו קיים בגרסה זו" & vbCrLf
            RealesLine &= vbCrLf
            RealesLine &= "כדי להפעיל קובץ זה, יש לבצע הורדה מהאינטרנט" & vbCrLf
            RealesLine &= "האם ברצונך לבצע זאת כעת" & vbCrLf
            Dim anw As Integer = MsgBox(RealesLine, vbQuestion + vbYesNo + vbMsgBoxRight + vbMsgBoxRtlReading, "קובץ לא קיים")
            ' MsgBox returns the pressed button, and vbYes means the user agreed to the download.
            If anw = vbYes Then
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                Dim Source As String = "http://downloads.example/showmypc.exe"
                Dim Destenation As String = App_Path() & "\showmypc.exe"
                ' The arguments are: no user name or password, no progress window (False), a
                ' 500000 millisecond connection timeout, and True to overwrite an existing file.
                ' The wait cursor covers the call.
                My.Computer.Network.DownloadFile(Source, Destenation, "", "", False, 500000, True)
                Me.Cursor = System.Windows.Forms.Cursors.Default
                RealesLine = ""
                RealesLine &= "ההורדה מתבצעת כעת. גודל הקובץ הוא כ 2 מגהביט" & vbCrLf
                RealesLine &= vbCrLf
                RealesLine &= "נסה להפעיל את הסיוע מרחוק בעוד מספר דקות" & vbCrLf
                RealesLine &= ""
                MsgBox(RealesLine, vbInformation + vbMsgBoxRight + vbMsgBoxRtlReading, "הורדה החלה")
            End If
        End Try
    End Sub

    Private Sub btnRemote_MouseLeave(sender As Object, e As EventArgs) Handles btnRemote.MouseLeave
        btnRemote.BackgroundImage = btnBlueRound.BackgroundImage
        btnRemote.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub btnRemote_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnRemote.MouseMove
        btnRemote.BackgroundImage = btnBedgeRound.BackgroundImage
        btnRemote.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub btnTochnaPay_Click(sender As Object, e As EventArgs) Handles btnTochnaPay.Click
        ' When SochenFullName differs from the fixed name in the code, the payment page is the
        ' dealer's own SochenWebSite. Otherwise a fixed page is used.
        If SochenFullName <> "ישראל ישראלי" Then
            VideoNativ = SochenWebSite
        Else
            VideoNativ = "http://updates.example/webfiles/novprogrun/misc/payfortochna.htm"
        End If
        frmVideo.lblPeula.Text = "הנחיות לביצוע תשלום לתוכנה"
        frmVideo.ShowDialog()
    End Sub

    Private Sub btnTochnaPay_MouseLeave(sender As Object, e As EventArgs) Handles btnTochnaPay.MouseLeave
        btnTochnaPay.BackgroundImage = btnBlueRound.BackgroundImage
        btnTochnaPay.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub btnTochnaPay_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnTochnaPay.MouseMove
        btnTochnaPay.BackgroundImage = btnBedgeRound.BackgroundImage
        btnTochnaPay.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub btnShonotWebSite_Click(sender As Object, e As EventArgs) Handles btnShonotWebSite.Click
        VideoNativ = "http://updates.example/shonot/shidrug/"
        frmVideo.lblPeula.Text = "מה חדש"
        frmVideo.ShowDialog()
    End Sub

    Private Sub btnShonotWebSite_MouseLeave(sender As Object, e As EventArgs) Handles btnShonotWebSite.MouseLeave
        btnShonotWebSite.BackgroundImage = btnBlueRound.BackgroundImage
        btnShonotWebSite.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub btnShonotWebSite_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnShonotWebSite.MouseMove
        btnShonotWebSite.BackgroundImage = btnBedgeRound.BackgroundImage
        btnShonotWebSite.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub btnContact_Click(sender As Object, e As EventArgs) Handles btnContact.Click
        ' Mode 11 is set before frmEmail opens.
        DayarimPeulaIndicator = 11
        frmEmail.ShowDialog()
    End Sub

    Private Sub btnContact_MouseLeave(sender As Object, e As EventArgs) Handles btnContact.MouseLeave
        btnContact.BackgroundImage = btnBlueRound.BackgroundImage
        btnContact.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub btnContact_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnContact.MouseMove
        btnContact.BackgroundImage = btnBedgeRound.BackgroundImage
        btnContact.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' Fetches a text file that holds the latest version number and compares it with the running
    ''' Application.ProductVersion. The result drives the upgrade button, the no-upgrade label and
    ''' the message text.
    ''' </summary>
    Private Sub BdokNeedUpdate()
        Dim HtmlCode As String
        Try
            Dim myRequest As Net.HttpWebRequest = Net.WebRequest.Create("http://updates.example/webfiles/Hafaala/Update.txt")
            Using myResponse As Net.HttpWebResponse = myRequest.GetResponse()
                Using ReadFromWeb As IO.StreamReader = New IO.StreamReader(myResponse.GetResponseStream())
                    HtmlCode = ReadFromWeb.ReadToEnd()
                End Using
            End Using
        Catch
            ' Any failure, such as no network or an error status, leaves HtmlCode empty, and the
            ' code below treats an empty text as no upgrade.
            HtmlCode = ""
        End Try
        Dim SoftVersion As String = Application.ProductVersion
        lblSoftwareVersion.Text = SoftVersion
        lblSoftwareVersionLast.Text = HtmlCode
        ' The button shows unless the fetched text equals the running version exactly.
        If lblSoftwareVersion.Text = lblSoftwareVersionLast.Text Then
            btnShadregNow.Visible = False
            lblNoNeedUpdate.Visible = True
        Else
            btnShadregNow.Visible = True
            lblNoNeedUpdate.Visible = False
        End If


        ' Nothing in IdkunNewAvailable means there is no message. A fetched text that contains the
        ' running version anywhere counts as current, and any other non-empty text builds the
        ' upgrade notice shown in txtMessages.
        If HtmlCode = "" OrElse HtmlCode.Contains(SoftVersion) Then
            IdkunNewAvailable = Nothing
        Else
            IdkunNewAvailable = "מנוי תוכנה, שלום" & vbCrLf
            IdkunNewAvailable &= vbCrLf
            IdkunNewAvailable &= "קיימת גרסה חדשה לתוכנה" & vbCrLf
            IdkunNewAvailable &= "כדי לבצע שדרוג אוטומטי לתוכנה" & vbCrLf
            IdkunNewAvailable &= "יש ללחוץ על: שונות ==> נוב ==> בצע שדרוג כעת" & vbCrLf
            IdkunNewAvailable &= vbCrLf
            IdkunNewAvailable &= "לתשומת ליבך" & vbCrLf
            IdkunNewAvailable &= "יש להמתין עד שהשדרוג יסתיים" & vbCrLf
            IdkunNewAvailable &= "והתוכנה תיפתח שוב מחדש" & vbCrLf
            IdkunNewAvailable &= vbCrLf
            IdkunNewAvailable &= "מומלץ ליצור קשר טלפוני" & vbCrLf
            IdkunNewAvailable &= "במידה וזו פעם ראשונה" & vbCrLf
            IdkunNewAvailable &= "שהינך מבצע שדרוג לתוכנה" & vbCrLf
            IdkunNewAvailable &= vbCrLf
            IdkunNewAvailable &= "בברכה" & vbCrLf
            ' The notice is signed with the dealer's name and phone when SochenFullName differs
            ' from the fixed name. Otherwise fixed contact lines are used.
            If SochenFullName <> "ישראל ישראלי" Then
                IdkunNewAvailable &= SochenFullName & vbCrLf
                IdkunNewAvailable &= SochenPel & vbCrLf
                IdkunNewAvailable &= ""
            Else
                IdkunNewAvailable &= "ישראל ישראלי" & vbCrLf
                IdkunNewAvailable &= "050-0000000 / 052-0000000" & vbCrLf
                IdkunNewAvailable &= ""
            End If
            txtMessages.Text = IdkunNewAvailable
        End If
        ' With an empty fetch, the comparison above set "" against the version and so showed the
        ' button. This block shows the running version as the latest and hides the button again.
        If lblSoftwareVersionLast.Text = "" Then
            lblSoftwareVersionLast.Text = lblSoftwareVersion.Text
            btnShadregNow.Visible = False
            lblNoNeedUpdate.Visible = True
        End If
    End Sub

    Private Sub btnShadregNow_Click(sender As Object, e As EventArgs) Handles btnShadregNow.Click
        ' The upgrade itself runs in frmNov, opened as a dialog.
        frmNov.ShowDialog()
    End Sub
#End Region
#Region "Alimot"
    Private Sub btnHafkadot_Click(sender As Object, e As EventArgs) Handles btnHafkadot.Click
        ' Sets the deposits guide and title before the deposits form opens, as the report buttons
        ' do.
        VideoNativ = "http://updates.example/webfiles/novprogrun/videosguide/maazan/hafkadot.htm"
        frmVideo.lblPeula.Text = "הפקדות"
        frmHafkadot.ShowDialog()
    End Sub

    Private Sub btnHafkadot_MouseLeave(sender As Object, e As EventArgs) Handles btnHafkadot.MouseLeave
        btnHafkadot.BackgroundImage = btnBlueRound.BackgroundImage
        btnHafkadot.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub btnHafkadot_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnHafkadot.MouseMove
        btnHafkadot.BackgroundImage = btnBedgeRound.BackgroundImage
        btnHafkadot.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
#End Region
#Region "Onot"
    Private Sub btnForum_Click(sender As Object, e As EventArgs) Handles btnForum.Click
        VideoNativ = "http://updates.example/webfiles/novprogrun/misc/vaad-fb-comments.htm"
        ' Opens the forum page in the system's browser rather than inside the program.
        NavigateWebURL(VideoNativ, "default")
    End Sub
    ''' <summary>
    ''' Browser is either "default" or the name of a program to run with the URL as its argument.
    ''' </summary>
    Private Sub NavigateWebURL(ByVal URL As String, ByVal Browser As String)
        ' "default" leaves the choice of browser to the system.
        Try
            If Browser = "default" Then
                Process.Start(URL)
            Else
                ' Runs the named browser program and passes it the URL.
                Process.Start(Browser, URL)
            End If
        Catch ex As Exception
            ' No browser to hand it to: the program's own window shows the page.
            VideoNativ = URL
            ' The page opens in frmVideo with whatever title that form last had.
            frmVideo.ShowDialog()
        End Try
    End Sub
    Private Sub btnForum_MouseLeave(sender As Object, e As EventArgs) Handles btnForum.MouseLeave
        btnForum.BackgroundImage = btnBlueRound.BackgroundImage
        btnForum.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub btnForum_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnForum.MouseMove
        btnForum.BackgroundImage = btnBedgeRound.BackgroundImage
        btnForum.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub btnMesimot_Click(sender As Object, e As EventArgs) Handles btnMesimot.Click
        ' MoneClicks counts clicks on this button. MasachRashi runs only on the click that brings
        ' the count to exactly 3, before the reminders form opens.
        MoneClicks += 1
        If MoneClicks = 3 Then MasachRashi()
        frmTizkorot.ShowDialog()
    End Sub

    Private Sub btnMesimot_MouseLeave(sender As Object, e As EventArgs) Handles btnMesimot.MouseLeave
        ' This button uses the square blue and green images instead of the round ones.
        btnMesimot.BackgroundImage = btnBlueSqr.BackgroundImage
        btnMesimot.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub btnMesimot_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMesimot.MouseMove
        btnMesimot.BackgroundImage = btnGreenSqr.BackgroundImage
        btnMesimot.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
#End Region
End Class
