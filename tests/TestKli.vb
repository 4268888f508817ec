Imports System.Reflection
Imports Mono.Data.Sqlite

' What the tests share: a new database beside the program, SQL straight into it (the program's own
' OleDb names are taken by the stand-in, so the tests talk to SQLite), and the message boxes and
' dialogs that a job shows, answered and closed while it runs.
Public Module TestKli

    Public ReadOnly NativDb As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "NovDb.mdb")

    ' Under Mono, disposing any WebBrowser (a form of an earlier test) turns the browser engine off
    ' until a new one is made, and a browser made before then cannot navigate. Each test begins by
    ' making one, kept alive for the whole run.
    Private ReadOnly lstShomrim As New List(Of WebBrowser)

    ''' <summary>A new database as the installer leaves it: the tables of NovDb.sql and the agent's row.</summary>
    Public Sub BsisNetunimChadash()
        lstShomrim.Add(New WebBrowser)
        IO.File.Delete(NativDb)
        Sql(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "NovDb.sql")))
    End Sub

    ''' <summary>Runs SQL on the database with @p0, @p1... bound to the values; dates as the stand-in keeps them.</summary>
    Public Function Sql(ByVal strSql As String, ParamArray values() As Object) As DataTable
        Using con As New SqliteConnection("Data Source=" & NativDb & ";Version=3")
            con.Open()
            Using cmd As New SqliteCommand(strSql, con)
                For i As Integer = 0 To values.Length - 1
                    Dim v As Object = values(i)
                    If TypeOf v Is Date Then v = CDate(v).ToString("yyyy-MM-dd HH:mm:ss")
                    cmd.Parameters.AddWithValue("@p" & i, v)
                Next
                Dim dt As New DataTable
                Using rdr = cmd.ExecuteReader()
                    dt.Load(rdr)
                End Using
                Return dt
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Runs a job; each message box it shows is answered with tshuva and each dialog it opens is
    ''' closed. Returns the boxes' texts and the dialogs' names, in the order they came.
    ''' </summary>
    Public Function HafelVeSgor(ByVal peula As Action, Optional ByVal tshuva As DialogResult = DialogResult.OK) As List(Of String)
        Dim lstNirim As New List(Of String)
        ' A dialog already open when the job starts is the one it works in, and stays open.
        Dim lstSgurim As List(Of Form) = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible).ToList()
        HafelImShaon(peula, Sub(tmr)
            ' A dialog shown again (Mono keeps its old DialogResult) is closed again.
            lstSgurim.RemoveAll(Function(f) Not f.Visible)
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If Not f.Modal OrElse Not f.Visible OrElse lstSgurim.Contains(f) Then Continue For
                lstSgurim.Add(f)
                f.DialogResult = DialogResult.None
                Dim fldText As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                lstNirim.Add(If(fldText Is Nothing, f.Name, CStr(fldText.GetValue(f))))
                f.DialogResult = If(fldText Is Nothing, DialogResult.Cancel, tshuva)
            Next
        End Sub)
        Return lstNirim
    End Function

    ''' <summary>
    ''' Runs a job that opens a form of type T as a dialog, as the main window's buttons do; once it
    ''' shows, goof works in it, then it is closed. What goof throws is thrown after the job ends.
    ''' </summary>
    Public Sub BeTochDialog(Of T As Form)(ByVal peula As Action, ByVal goof As Action(Of T))
        Dim exTaut As Exception = Nothing
        HafelImShaon(peula, Sub(tmr)
            Dim frm As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
            If frm Is Nothing Then Return
            tmr.Stop()
            Try
                goof(frm)
            Catch ex As Exception
                exTaut = ex
            End Try
            frm.Close()
        End Sub)
        If exTaut IsNot Nothing Then Throw exTaut
    End Sub

    ''' <summary>Runs a job while a timer calls tik every 50 ms.</summary>
    Private Sub HafelImShaon(ByVal peula As Action, ByVal tik As Action(Of Timer))
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub() tik(tmr)
        tmr.Start()
        Try
            peula()
        Finally
            tmr.Dispose()
        End Try
    End Sub

    ''' <summary>Calls a form's own Private handler or method by name.</summary>
    Public Function Kra(ByVal obj As Object, ByVal strShem As String, ParamArray args() As Object) As Object
        Return obj.GetType().GetMethod(strShem, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(obj, args)
    End Function

End Module
