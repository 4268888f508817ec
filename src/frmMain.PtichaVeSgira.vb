' Runs the main window's startup and shutdown. Loading builds the connection string, runs the
' setup routines in order, maximizes the form and points both browsers at fixed pages. Closing
' stamps the current time on the last tblEntries row, shows an exit message and ends the program.
' The database steps share the form's con, ds, da and sql fields.
Imports System.Net
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents wbrCalranix As New System.Windows.Forms.WebBrowser

#Region " Method Master "

    Private Sub lblBasad_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        frmAmi.ShowDialog()
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Runs before End, so the closing time is written before the process terminates.
        AdkenZmanSgiratTochna()

        Dim SofwareCloseMessage As String = ""

        SofwareCloseMessage += "תודה שהשתמשתם בתוכנה נ.ו.ב - ניהול ועד בית" & vbCrLf
        SofwareCloseMessage += "אנא ספרו גם לאחרים" & vbCrLf
        SofwareCloseMessage += vbCrLf
        SofwareCloseMessage += "חברת דוגמה" & vbCrLf

        ' When SochenFullName is not the fixed name, the website and email come from Variables.
        ' Otherwise fixed ones are used. Demo mode also adds a name and phone.
        If Variables.SochenFullName <> "ישראל ישראלי" Then
            SofwareCloseMessage += Variables.SochenWebSite & vbCrLf
            SofwareCloseMessage += Variables.SochenEmail & vbCrLf
            SofwareCloseMessage += vbCrLf
            If Variables.NihulModoulType = "Demo" Then
                SofwareCloseMessage += Variables.SochenFullName & vbCrLf
                SofwareCloseMessage += Variables.SochenPel & vbCrLf
            End If
        Else
            SofwareCloseMessage += "http://site.example" & vbCrLf
            SofwareCloseMessage += "contact@site.example" & vbCrLf
            SofwareCloseMessage += vbCrLf
            If Variables.NihulModoulType = "Demo" Then
                SofwareCloseMessage += "ישראל ישראלי" & vbCrLf
                SofwareCloseMessage += "050-0000000 / 052-0000000" & vbCrLf
            End If
        End If

        MsgBox(SofwareCloseMessage, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "יציאה")
        End

    End Sub

    Private Sub AdkenZmanSgiratTochna()

        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        ' Clears every table in the shared dataset, so no rows from earlier fills stay in it.
        ds.Clear()

        sql = "SELECT * FROM tblEntries"

        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "AdkenZmanSgira")

        MaxRows = ds.Tables("AdkenZmanSgira").Rows.Count
        ' This is the index of the last row: with 5 rows it is 4. An empty table gives -1, and the
        ' row lookup below then throws.
        incDec = MaxRows - 1

        Dim OleDbCommandBuilder1 As OleDb.OleDbCommandBuilder
        ' Builds the UPDATE command from the SELECT, which lets da.Update write the changed column
        ' back.
        OleDbCommandBuilder1 = New OleDb.OleDbCommandBuilder(da)

        ' Puts a 24-hour time such as "14:05" in column index 3.
        ds.Tables("AdkenZmanSgira").Rows(incDec)(3) = Format(Now, "HH:mm")
        da.Update(ds, "AdkenZmanSgira")

        con.Close()


    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        con.ConnectionString = Variables.DbProvider & Variables.DbSource

        HatzegYomDate()
        Hagdarot()
        KnisotLaTochna()
        NechesRishoni()
        HodaatPticha()
        BdokMesimotTableExist()

        WindowState = FormWindowState.Maximized

        HagadarotTefasim()

        tlpPticha.Visible = True
        wbrInternet.Navigate("http://site.example/vaadview-main/")

        wbrCalranix.Navigate("http://site.example//webfiles/vaadview/inout.htm")

        EmailMishtamesh()
        VaadbaitContact()

    End Sub

    Private Sub MasachRashi()
        Dim Site As String = ""
        Try
            Dim link As String
            link = "http://site.example/webfiles/vaadview/masach-rashi.txt"

            ' If the download fails, Site stays empty and the browser is sent to an empty address.
            Using wc As New System.Net.WebClient
                Using sr As New System.IO.StreamReader(wc.OpenRead(link))

                    Site = sr.ReadToEnd()
                End Using
            End Using
        Catch ex As Exception
            Site = ""
        End Try

        wbrInternet.Navigate(Site)

    End Sub

#End Region

End Class
