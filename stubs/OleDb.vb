' Stand-in for the Jet 4.0 (Access) OLE DB provider, a Windows-only engine. The program's
' OleDbConnection, OleDbCommand, OleDbDataAdapter and OleDbCommandBuilder resolve to these classes,
' which hand the work to SQLite through Mono.Data.Sqlite: the file named by "Data Source=" is a
' SQLite database (NovDb.mdb is made from NovDb.sql beside the program when it is missing), OleDb's
' "?" parameters are bound by position, the Access SQL the program uses is turned into SQLite's, and
' dates are stored as "yyyy-MM-dd HH:mm:ss" so that Between and ORDER BY keep working.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private strConnection As String = ""
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            strConnection = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return strConnection
            End Get
            Set(ByVal value As String)
                strConnection = value
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                For Each strPart As String In strConnection.Split(";"c)
                    Dim intEq As Integer = strPart.IndexOf("="c)
                    If intEq > 0 AndAlso strPart.Substring(0, intEq).Trim().ToLowerInvariant() = "data source" Then
                        ' The value comes back with backslashes turned into forward slashes; the
                        ' library's OleDbConnection returns the Data Source text as it was
                        ' written.
                        Return strPart.Substring(intEq + 1).Trim().Replace("\", "/")
                    End If
                Next
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' This stub gives a fixed version string in any state; the library's ServerVersion
                ' reports the provider's version and throws InvalidOperationException while the
                ' connection is closed.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim strFile As String = DataSource
            Dim blnChadash As Boolean = Not IO.File.Exists(strFile)
            If blnChadash AndAlso String.Compare(IO.Path.GetFileName(strFile), "NovDb.mdb", True) <> 0 Then
                Throw New InvalidOperationException("Could not find file '" & strFile & "'.")
            End If
            Sqlite = New SqliteConnection("Data Source=" & strFile & ";Version=3")
            Sqlite.Open()
            If blnChadash Then
                ' The installer's empty database: every table from the schema beside the program.
                Using cmd As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "NovDb.sql")), Sqlite)
                    cmd.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Overrides Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
            Sqlite = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The isolation level is ignored and a SQLite transaction is returned, not an
            ' OleDbTransaction; the library starts its transaction at the level asked for.
            Return Sqlite.BeginTransaction()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Property OleDbType As OleDbType = OleDbType.VarWChar
        ''' <summary>
        ''' DbType and OleDbType are kept apart here, so setting one leaves the other as it was; in
        ''' the library each setter maps the other to the matching type.
        ''' </summary>
        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean = True
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            ParameterName = name
            OleDbType = dataType
        End Sub

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub

        ''' <summary>The value as SQLite keeps it: dates in one sortable text form.</summary>
        Friend Function SqliteValue() As Object
            Dim objValue As Object = Value
            If objValue Is Nothing OrElse TypeOf objValue Is DBNull Then Return DBNull.Value
            If TypeOf objValue Is String AndAlso (OleDbType = OleDbType.Date OrElse OleDbType = OleDbType.DBDate OrElse OleDbType = OleDbType.DBTimeStamp) Then
                objValue = Date.Parse(CStr(objValue))
            End If
            If TypeOf objValue Is Date Then Return CDate(objValue).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            ' Decimal values go to SQLite as Double and can lose precision; the library hands a
            ' Decimal to the provider as a Decimal.
            If TypeOf objValue Is Decimal Then Return CDbl(objValue)
            Return objValue
        End Function
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly lstParameters As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter(parameterName, oleDbType)
            lstParameters.Add(p)
            Return p
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            ' Only a Date value gets a type here, and every other value stays VarWChar; the
            ' library's parameter infers its OleDbType from the type of any value it is given.
            If TypeOf value Is Date Then p.OleDbType = OleDbType.Date
            lstParameters.Add(p)
            Return p
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            lstParameters.Add(CType(value, OleDbParameter))
            Return lstParameters.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each p As Object In values
                Add(p)
            Next
        End Sub

        Public Overrides Sub Clear()
            lstParameters.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return lstParameters.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(lstParameters, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return lstParameters.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return lstParameters.GetEnumerator()
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return lstParameters(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return lstParameters(IndexOf(parameterName))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return lstParameters.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return lstParameters.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            lstParameters.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides ReadOnly Property IsFixedSize As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsReadOnly As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsSynchronized As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides Sub Remove(ByVal value As Object)
            lstParameters.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            lstParameters.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            lstParameters.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            lstParameters(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            lstParameters(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return lstParameters
            End Get
        End Property
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private conOleDb As OleDbConnection
        Private ReadOnly colParameters As New OleDbParameterCollection

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Protected Overrides Property DbTransaction As DbTransaction

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            conOleDb = connection
        End Sub

        Public Shadows Property Connection As OleDbConnection
            Get
                Return conOleDb
            End Get
            Set(ByVal value As OleDbConnection)
                conOleDb = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return conOleDb
            End Get
            Set(ByVal value As DbConnection)
                conOleDb = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return colParameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return colParameters
            End Get
        End Property

        ''' <summary>
        ''' Cancel and Prepare do nothing in this stub; in the library, Prepare has the provider
        ''' compile the command and throws when the connection is not open, and Cancel tries to stop
        ''' a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = HachanSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = HachanSqlite()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return HachanSqlite().ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' The SQLite command for this one: the Access SQL turned into SQLite's, and each "?" bound,
        ''' in order, to the parameter in the same place, whatever its name.
        ''' </summary>
        Private Function HachanSqlite() As SqliteCommand
            If conOleDb Is Nothing OrElse conOleDb.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command requires an open and available Connection.")
            End If
            Dim cmd As New SqliteCommand(TargemSql(CommandText), conOleDb.Sqlite)
            For i As Integer = 0 To colParameters.Count - 1
                cmd.Parameters.AddWithValue("@p" & i, CType(colParameters(i), OleDbParameter).SqliteValue())
            Next
            Return cmd
        End Function

        ''' <summary>Turns the Access SQL that the program uses into SQLite's.</summary>
        Friend Shared Function TargemSql(ByVal sql As String) As String
            Dim sb As New StringBuilder
            Dim intParameter As Integer = 0
            Dim chrQuote As Char = Nothing
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                If chrQuote <> Nothing Then
                    If c = chrQuote Then chrQuote = Nothing
                    sb.Append(c)
                ElseIf c = "'"c OrElse c = """"c Then
                    chrQuote = c
                    sb.Append(c)
                ElseIf c = "?"c Then
                    sb.Append("@p" & intParameter)
                    intParameter += 1
                ElseIf c = "#"c AndAlso sql.IndexOf("#"c, i + 1) > i Then
                    ' An Access date literal, #MM/dd/yyyy#, as a stored date.
                    Dim intSof As Integer = sql.IndexOf("#"c, i + 1)
                    Dim datLiteral As Date = Date.Parse(sql.Substring(i + 1, intSof - i - 1), CultureInfo.InvariantCulture)
                    sb.Append("'" & datLiteral.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'")
                    i = intSof
                Else
                    sb.Append(c)
                End If
                i += 1
            End While
            Dim strSqlite As String = Regex.Replace(sb.ToString(), "\bDISTINCTROW\b", "", RegexOptions.IgnoreCase)
            strSqlite = Regex.Replace(strSqlite, "\bLen\s*\(", "length(", RegexOptions.IgnoreCase)
            strSqlite = Regex.Replace(strSqlite, "\bCOUNTER\s+PRIMARY\s+KEY\b", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
            ' DatePart('yyyy', x) becomes the year of x as a number, and so for 'm' and 'd'.
            Dim mtc As Match = Regex.Match(strSqlite, "\bDatePart\s*\(\s*'(yyyy|m|d)'\s*,", RegexOptions.IgnoreCase)
            While mtc.Success
                Dim intOmek As Integer = 1
                Dim intSof As Integer = mtc.Index + mtc.Length
                While intOmek > 0
                    If strSqlite(intSof) = "("c Then intOmek += 1
                    If strSqlite(intSof) = ")"c Then intOmek -= 1
                    intSof += 1
                End While
                Dim strErech As String = strSqlite.Substring(mtc.Index + mtc.Length, intSof - 1 - mtc.Index - mtc.Length)
                Dim strHelek As String = If(mtc.Groups(1).Value.ToLower() = "yyyy", "Y", mtc.Groups(1).Value.ToLower())
                strSqlite = strSqlite.Substring(0, mtc.Index) & "CAST(strftime('%" & strHelek & "'," & strErech & ") AS INTEGER)" & strSqlite.Substring(intSof)
                mtc = Regex.Match(strSqlite, "\bDatePart\s*\(\s*'(yyyy|m|d)'\s*,", RegexOptions.IgnoreCase)
            End While
            Return strSqlite
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Gives the adapter its INSERT, UPDATE and DELETE from the SELECT's table and columns and the
    ''' table's key, as OleDbCommandBuilder does. UPDATE and DELETE need the key among the columns.
    ''' </summary>
    Public Class OleDbCommandBuilder
        Inherits ComponentModel.Component

        Public Sub New()
        End Sub

        ''' <summary>
        ''' This stub builds the commands at once, from the schema as it stands, and stores them on
        ''' the adapter; the library's builder leaves those adapter properties empty and makes its
        ''' commands when Update runs.
        ''' </summary>
        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Dim cmdSelect As OleDbCommand = adapter.SelectCommand
            Dim mtcTable As Match = Regex.Match(cmdSelect.CommandText, "\bFROM\s+\[?(\w+)\]?", RegexOptions.IgnoreCase)
            If Not mtcTable.Success Then Exit Sub
            Dim strTable As String = mtcTable.Groups(1).Value
            Dim con As OleDbConnection = cmdSelect.Connection
            Dim blnPatach As Boolean = con.State <> ConnectionState.Open
            If blnPatach Then con.Open()
            Dim lstColumns As New List(Of String)
            Dim strKey As String = Nothing
            Dim lstTableColumns As New List(Of String)
            Using cmd As New SqliteCommand("PRAGMA table_info([" & strTable & "])", con.Sqlite)
                Using rdr As SqliteDataReader = cmd.ExecuteReader()
                    While rdr.Read()
                        lstTableColumns.Add(CStr(rdr("name")))
                        If CLng(rdr("pk")) = 1 Then strKey = CStr(rdr("name"))
                    End While
                End Using
            End Using
            Using rdr As DbDataReader = cmdSelect.ExecuteReader(CommandBehavior.SchemaOnly)
                For i As Integer = 0 To rdr.FieldCount - 1
                    Dim strColumn As String = lstTableColumns.Find(Function(x) String.Compare(x, rdr.GetName(i), True) = 0)
                    If strColumn IsNot Nothing AndAlso Not lstColumns.Contains(strColumn) Then lstColumns.Add(strColumn)
                Next
            End Using
            If blnPatach Then con.Close()

            Dim lstErech As List(Of String) = lstColumns.FindAll(Function(x) x <> strKey)
            adapter.InsertCommand = New OleDbCommand("INSERT INTO [" & strTable & "] ([" & String.Join("],[", lstErech) & "]) VALUES (" & _
                String.Join(",", lstErech.ConvertAll(Function(x) "?")) & ")", con)
            HosefParameters(adapter.InsertCommand, lstErech, DataRowVersion.Current)
            ' If the SELECT has no key column, only the insert command is set, and UPDATE and
            ' DELETE match the row by its key alone. The library's builder throws when asked for
            ' those commands without key information, and by default it also compares each
            ' column's original value.
            If strKey Is Nothing OrElse Not lstColumns.Contains(strKey) Then Exit Sub
            adapter.UpdateCommand = New OleDbCommand("UPDATE [" & strTable & "] SET " & _
                String.Join(",", lstErech.ConvertAll(Function(x) "[" & x & "] = ?")) & " WHERE [" & strKey & "] = ?", con)
            HosefParameters(adapter.UpdateCommand, lstErech, DataRowVersion.Current)
            HosefParameters(adapter.UpdateCommand, New List(Of String)({strKey}), DataRowVersion.Original)
            adapter.DeleteCommand = New OleDbCommand("DELETE FROM [" & strTable & "] WHERE [" & strKey & "] = ?", con)
            HosefParameters(adapter.DeleteCommand, New List(Of String)({strKey}), DataRowVersion.Original)
        End Sub

        Private Shared Sub HosefParameters(ByVal cmd As OleDbCommand, ByVal lstColumns As List(Of String), ByVal version As DataRowVersion)
            For Each strColumn As String In lstColumns
                cmd.Parameters.Add(New OleDbParameter With {.ParameterName = "@" & strColumn, .SourceColumn = strColumn, .SourceVersion = version})
            Next
        End Sub
    End Class

End Namespace
