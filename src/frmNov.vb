Imports System
Imports System.Data
Imports System.IO
Imports System.Data.OleDb
Imports System.Net
Imports System.Management
Imports Microsoft.VisualBasic

''' <summary>
''' Settings form whose panels each run one maintenance task: moving an older database into the
''' current one, activating with a code, switching the network flag, re-binding to a new drive
''' serial, raising the property limit, and starting the updater. Most methods share ds, da and sql
''' for the current database and dsOD, daOD and sqlOD for the old one. Each method clears its
''' dataset before it fills it. Because of this sharing, a method that fills a table must finish
''' using it before the next method refills the dataset.
''' </summary>
Public Class frmNov

#Region "Declaration"
    'Old Database
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Main dataset, adapter and query text for the current database, reused by almost every
    ''' method; each user calls ds.Clear and builds a fresh adapter, so rows from an earlier step
    ''' never reach a later Update.
    ''' </summary>
    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql As String
    ''' <summary>
    ''' Loop index and row count for reads from the current database; KodNechesChadash and
    ''' AdkenChodashimGviyaShnati both overwrite them.
    ''' </summary>
    Dim incDec As Integer
    Dim MaxRows As Integer

    ''' <summary>
    ''' Connection to the old database file; its connection string is set in frmNov_Load from the
    ''' shared provider plus DbSourceOD, and only btnShidrug_Click opens and closes it.
    ''' </summary>
    Dim conOD As New OleDbConnection
    Dim dsOD As New DataSet
    Dim daOD As New OleDbDataAdapter
    Dim sqlOD As String
    ''' <summary>
    ''' Loop index and row count over the old data; every Mispar...OldDb method sets MaxRowsOD and
    ''' the copy method that follows loops to it, so no other counting method may run between a
    ''' count and its copy.
    ''' </summary>
    Dim incDecOD As Integer
    Dim MaxRowsOD As Integer
    ''' <summary>
    ''' Data source for the old database: a file in the application folder, opened with a Jet
    ''' database password clause appended to the path.
    ''' </summary>
    Dim DbSourceOD As String = "Data Source=" & Variables.App_Path() & "\VaadDb.mdb; Jet OLEDB:Database Password=YOUR_OLD_DB_PASSWORD;"
    ''' <summary>
    ''' Apartment number of the income row being copied; HaatekTakbulim sets it just before
    ''' CustIdToDayarId reads it.
    ''' </summary>
    Dim OldDiraNum As Long
    ''' <summary>
    ''' Despite its name, holds the DayarId that CustIdToDayarId finds in the current database for
    ''' OldDiraNum.
    ''' </summary>
    Dim OldCustId As Long
    Dim CustIdChadash As Long

    'New DataBase
    Dim conNN As New OleDbConnection
    ''' <summary>
    ''' Second dataset for lookups made while ds already holds a row waiting for Update, so the
    ''' lookup does not clear that pending row.
    ''' </summary>
    Dim dsNN As New DataSet
    Dim daNN As New OleDbDataAdapter
    Dim sqlNN As String
    Dim incDecNN As Integer
    Dim MaxRowsNN As Integer

    'Vcheshbon
    Dim dsTU As New DataSet
    Dim daTU As New OleDbDataAdapter
    Dim sqlTU As String
    Dim incDecTU As Integer
    Dim MaxRowsTU As Integer

    'tblSochen
    Dim dsSO As New DataSet
    Dim daSO As New OleDbDataAdapter
    Dim sqlSO As String
    Dim incDecSO As Integer
    Dim MaxRowsSO As Integer

    ''' <summary>
    ''' Id of the property row created during migration; KodNechesChadash sets it, and every later
    ''' copy step stamps its new rows with it, so it must be set before HaatekVcheshbon runs.
    ''' </summary>
    Dim NechesIdChadash As Long

    'Update Data
    Dim ItratPtichaOd As Double
    ''' <summary>
    ''' Opening balance and date read from the old tblAmuta by HaatekNeches.
    ''' </summary>
    Dim PtichaDateOd As Date
    ''' <summary>
    ''' Registration values that KraNetunim computes only when the typed code matches; they keep
    ''' their previous values when it does not.
    ''' </summary>
    Dim ModoulTypeNew As String
    Dim RegStartDateNew As String
    Dim RegEndDateNew As String
    ''' <summary>
    ''' Volume serial of drive C as last read by KraHDDrive; the activation and drive-change
    ''' handlers compare it with and write it to tblUser.HdSn.
    ''' </summary>
    Dim HDDriveNew As String
    ''' <summary>
    ''' Text of tblUser.Reshet; the code treats "כן" as on and "לא" as off.
    ''' </summary>
    Dim ReshsetUpdate As String
    ''' <summary>
    ''' Progress line built for the migration list box from a date and a description.
    ''' </summary>
    Dim NatunOver As String

    'Kamut Nechasim  le'Nihul
    Dim KamutUserReq As Integer
    Dim KamutKaymetNow As Integer
    Dim KamutAmiSend As Integer

    'Hafaala Ktana
    Dim HafaalaIndicator As Byte = 0
#End Region


    ''' <summary>
    ''' Connection strings must be set here, before any button handler opens con or conOD.
    ''' </summary>
    Private Sub frmNov_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set Database Path
        con.ConnectionString = Variables.DbProvider & Variables.DbSource
        conOD.ConnectionString = Variables.DbProvider & DbSourceOD


        ' Hagdarot runs first so that BdokEimMatzavShelHafaalatHardDiskChadash can then hide
        ' buttons that Hagdarot may have shown.
        Hagdarot()
        BdokEimMatzavShelHafaalatHardDiskChadash()
    End Sub
    ''' <summary>
    ''' Places every task panel at a fixed position and hides it, so a panel only appears when its
    ''' button is clicked; several panels overlap the same area.
    ''' </summary>
    Private Sub Hagdarot()
        'Hidden and Panels Settings
        With pnlHafaala
            .Visible = False
            .Location = New Point(20, 126)
            .Width = 555
            .Height = 135
        End With
        With pnlReshset
            .Visible = False
            .Location = New Point(20, 299)
            .Width = 553
            .Height = 54
        End With
        With pnlHdSnNew
            .Visible = False
            .Location = New Point(20, 393)
            .Width = 550
            .Height = 52
        End With
        With pnlShidrug
            .Visible = False
            .Location = New Point(12, 125)
            .Width = 559
            .Height = 321
        End With
        With pnlKamutNechasim
            .Visible = False
            .Location = New Point(28, 387)
            .Width = 590
            .Height = 89
        End With

        'Labels Title Text
        lblModoulType.Text = ""
        lblRegStartDate.Text = ""
        lblRegEndDate.Text = ""

        'button Shidrug
        If Variables.AmiNihul = "2268" Then
            btnShidrug.Visible = True
        Else
            btnShidrug.Visible = False
        End If

        'button SoftwareUpdate
        If String.IsNullOrEmpty(Variables.IdkunNewAvailable) Then
            btnSoftwareUpdate.Enabled = False
        Else
            btnSoftwareUpdate.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' When the drive-change flag is set, hides the activation, network, update, cancel and
    ''' property-count buttons and removes the border. This leaves no close box, and btnHdSnNew,
    ''' which is not hidden, is the remaining route to re-bind the drive.
    ''' </summary>
    Private Sub BdokEimMatzavShelHafaalatHardDiskChadash()
        'If the hard disk was changed, hide the buttons and the form border so the form can't be closed
        If Variables.HardDiskChadash Then
            btnSoftwareUpdate.Visible = False
            btnHafaala.Visible = False
            btnReshset.Visible = False
            btnBitul.Visible = False
            btnHosafatNechesNumbers.Visible = False

            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        End If
    End Sub

#Region "Shidrug"
    ''' <summary>
    ''' Copies one old database into the current one as a new property. The order of calls is
    ''' required: the property row is inserted before KodNechesChadash reads its id, and residents
    ''' are inserted before incomes because CustIdToDayarId finds each income's DayarId among the
    ''' newly copied residents. Afterwards it deletes the placeholder property, selects the first
    ''' property and shows its address on frmMain.
    ''' </summary>
    Private Sub btnShidrug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShidrug.Click
        'Hidden and Panels Settings
        pnlHafaala.Visible = False
        pnlReshset.Visible = False
        pnlHdSnNew.Visible = False
        pnlShidrug.Visible = True

        'First States
        Cursor.Current = Cursors.WaitCursor
        ' The Try has no Catch: a failure in any copy step skips the remaining steps and Me.Close.
        ' Finally still closes both connections and restores the cursor, and the exception then
        ' leaves the handler.
        Try
        conOD.Open()
        con.Open()

        lstShidrug.Items.Clear()
        lstShidrug.Items.Add("...אנא המתן... ... מעתיק נתונים ...")

        'here funtion sequence
        HaatekUserDetails()
        HaatekNeches()
        KodNechesChadash()
        HaatekVcheshbon()
        MisparDayarimInOldDb()
        ShmorDayarimFromOldToNewDb()

        MisparAsefotKayamotOldDb()
        ' The empty Then branch skips the copy when the old table is empty. For annual budgets
        ' this matters, because skipping HaatekGviyaShnati also skips AdkenChodashimGviyaShnati.
        If MaxRowsOD = 0 Then
        Else
            HaatekAsefot()
        End If

        MisparVMembersOldDb()
        ' Runs without a row-count guard; with MaxRowsOD at 0 its loop from 0 to -1 does not
        ' execute.
        HaatekVaadMembers()

        MisparSugTakbulOldDb()
        ' HaatekSugTakbul relies on MisparSugTakbulOldDb having just filled the MisparSugTakbul
        ' table and MaxRowsOD.
        HaatekSugTakbul()
        MisparTakbulimInOldDb()
        If MaxRowsOD = 0 Then
        Else
            HaatekTakbulim()
        End If

        ' Annual budgets are copied after incomes, because the month-flag pass inside
        ' HaatekGviyaShnati sums the incomes already inserted for the new property.
        MisparGviyaShnatiInOldDb()
        If MaxRowsOD = 0 Then
        Else
            HaatekGviyaShnati()
        End If

        MisparSugHotzaalOldDb()
        HaatekSugHotzaa()
        MisparHotzaotInOldDb()
        If MaxRowsOD = 0 Then
        Else
            HaatekHotzaot()
        End If

        ' The placeholder property is deleted before HafelNechesMeshudrag picks the first
        ' property, so the placeholder cannot be chosen.
        MechakNechesRek()
        HafelNechesMeshudrag()
        NechesNivchar()

        Finally
        'Close Connection
        conOD.Close()
        con.Close()
        Cursor.Current = Cursors.Default
        End Try
        ' Reached only when every step succeeded.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads every old annual budget row; MaxRowsOD becomes its count for HaatekGviyaShnati.
    ''' </summary>
    Private Sub MisparGviyaShnatiInOldDb()
        ' Clear empties the rows of every table in dsOD. The count taken below therefore covers
        ' only this query, even though the table names from earlier steps remain.
        dsOD.Dispose()
        dsOD.Clear()
        sqlOD = "SELECT tblTaktzivShnaty.DiraNum, tblTaktzivShnaty.Shana, tblTaktzivShnaty.Taktziv FROM tblTaktzivShnaty"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparGviyaShnati")
        MaxRowsOD = dsOD.Tables("MisparGviyaShnati").Rows.Count
    End Sub
    ''' <summary>
    ''' For each old budget row, refills tblGviya into ds, appends one new row and inserts it.
    ''' Taktziv becomes SchumShnati, and the twelve month columns are not set. After the loop,
    ''' AdkenChodashimGviyaShnati marks months for budgets that were fully paid.
    ''' </summary>
    Private Sub HaatekGviyaShnati()
        'From all voues
        For incDecOD = 0 To MaxRowsOD - 1
            'Open dsNewDb and PlaceData
            ds.Clear()
            sql = "SELECT NechesId,DiraNum,Shana,SchumShnati, Jan01,Feb02,Mar03,Apr04,May05,Jun06,Jul07,Aug08,Sep09,Oct10,Nov11,Dec12 FROM tblGviya"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "GviyaShnatiNew")
            ' The command builder derives the INSERT from the adapter's SELECT; it must exist
            ' before da.Update is called.
            Dim daCbNew As New OleDbCommandBuilder(da)
            Dim drGviyaNew As DataRow = ds.Tables("GviyaShnatiNew").NewRow
            drGviyaNew.Item("NechesId") = NechesIdChadash
            drGviyaNew.Item("DiraNum") = dsOD.Tables("MisparGviyaShnati").Rows(incDecOD).Item("DiraNum")
            drGviyaNew.Item("Shana") = dsOD.Tables("MisparGviyaShnati").Rows(incDecOD).Item("Shana")
            drGviyaNew.Item("SchumShnati") = dsOD.Tables("MisparGviyaShnati").Rows(incDecOD).Item("Taktziv")
            ds.Tables("GviyaShnatiNew").Rows.Add(drGviyaNew)
            da.Update(ds, "GviyaShnatiNew")
        Next incDecOD
        'Adken Nites Chodshi Vcheshbon
        AdkenChodashimGviyaShnati()
    End Sub
    ''' <summary>
    ''' For each budget row of the new property, adds up that apartment's incomes for that year.
    ''' When the total equals the annual sum, all twelve month flags are set to True. For example,
    ''' an annual sum of 1200 with incomes of 500 and 700 sets all months, and incomes of 1000 leave
    ''' the row unchanged.
    ''' </summary>
    Private Sub AdkenChodashimGviyaShnati()
        'go by TakbulimData
        'place all datas >>> DiraNum, Shana
        'tblGviyaShnati by NechesId, DiraNum and Shana
        'check if Sum itrat = SumTakbulim
        'if Yes: put True all 12 Months   *** Sum Takumot can be 0 ***
        'if No: ignore (all false)
        ds.Clear()
        ' Unlike the insert query, this one also selects GviyaId; the update command the builder
        ' generates for this adapter locates rows through the key columns in the SELECT.
        sql = "SELECT GviyaId,NechesId,DiraNum,Shana,SchumShnati,Jan01,Feb02,Mar03,Apr04,May05,Jun06,Jul07,Aug08,Sep09,Oct10,Nov11,Dec12 FROM tblGviya WHERE (NechesId = ?) ORDER BY DiraNum"
        da = New OleDbDataAdapter(sql, con)
        da.SelectCommand.Parameters.Add("NechesId", OleDbType.Integer).Value = NechesIdChadash
        da.Fill(ds, "GviyaShnatiIdkun")
        ' MaxRows and incDec are reused here, so no other method that changes them may be called
        ' inside this loop.
        MaxRows = ds.Tables("GviyaShnatiIdkun").Rows.Count
        '
        For incDec = 0 To MaxRows - 1
            'Take Values of DiraNum and Shana for work with
            Dim ValDira As Long = CLng(ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("DiraNum"))
            Dim ValShana As Long = CLng(ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Shana"))
            'Open dsOD and PlaceData
            Dim ValSchumShnati As Double = CDbl(ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("SchumShnati"))

            'Took Takbulim Value in a acording year
            dsNN.Clear()
            ' OLE DB parameters are positional: the three Add calls must stay in the same order as
            ' the three question marks (property, apartment, year). The year is taken from Pdate
            ' with DatePart.
            sqlNN = "SELECT tblTakbulim.NechesId, tblDayarim.DiraNum, tblTakbulim.Pdate, tblTakbulim.Schum FROM tblDayarim INNER JOIN tblTakbulim ON tblDayarim.[DayarId] = tblTakbulim.[DayarId] WHERE (((tblTakbulim.NechesId)=?) AND ((tblDayarim.DiraNum)=?) AND (DatePart('yyyy',[Pdate])=?))"
            daNN = New OleDbDataAdapter(sqlNN, con)
            daNN.SelectCommand.Parameters.Add("NechesId", OleDbType.Integer).Value = NechesIdChadash
            daNN.SelectCommand.Parameters.Add("DiraNum", OleDbType.Integer).Value = ValDira
            daNN.SelectCommand.Parameters.Add("Shana", OleDbType.Integer).Value = ValShana
            daNN.Fill(dsNN, "SachGviyaShnati")
            MaxRowsNN = dsNN.Tables("SachGviyaShnati").Rows.Count
            'Shorve Takbulim
            Dim ValTkbulim As Decimal = 0D
            For incDecNN = 0 To MaxRowsNN - 1
                ValTkbulim = ValTkbulim + CDec(dsNN.Tables("SachGviyaShnati").Rows(incDecNN).Item("Schum"))
            Next incDecNN

            ' A year with an annual sum of 0 and no incomes gives 0 = 0, so that year is also
            ' marked as fully paid.
            If CDec(ValSchumShnati) = ValTkbulim Then

                ' The builder is created on the same adapter that filled GviyaShnatiIdkun. Update
                ' then writes only rows modified since the last Update, which is the current row.
                Dim daCbAdkun As New OleDbCommandBuilder(da)

                'Open daAdkun
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Jan01") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Feb02") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Mar03") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Apr04") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("May05") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Jun06") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Jul07") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Aug08") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Sep09") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Oct10") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Nov11") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Dec12") = True
                da.Update(ds, "GviyaShnatiIdkun")
            End If 'end if sums are equal

            'lstShidrug
            On Error Resume Next
            lstShidrug.Items.Add("דירה: " & ValDira & " סך שנתי: " & ValSchumShnati & " לשנת: " & ValShana)
            lstShidrug.SelectedIndex = lstShidrug.Items.Count - 1
            On Error GoTo 0

        Next incDec
    End Sub

    ''' <summary>
    ''' Reads all old income types; each one is copied as a SugTakbul of the new property.
    ''' </summary>
    Private Sub MisparSugTakbulOldDb()
        dsOD.Dispose()
        dsOD.Clear()
        sqlOD = "SELECT * FROM tblSugTruma"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparSugTakbul")
        MaxRowsOD = dsOD.Tables("MisparSugTakbul").Rows.Count
    End Sub
    ''' <summary>
    ''' Inserts one tblSugTakbul row per old SugTruma value, each stamped with NechesIdChadash.
    ''' </summary>
    Private Sub HaatekSugTakbul()
        'From all voues
        For incDecOD = 0 To MaxRowsOD - 1
            'Open dsNewDb and PlaceData
            ds.Clear()
            sql = "SELECT NechesId,SugTakbul FROM tblSugTakbul"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "SugTakbulNew")
            Dim daCbNew As New OleDbCommandBuilder(da)
            Dim drSugTakbulNew As DataRow = ds.Tables("SugTakbulNew").NewRow
            drSugTakbulNew.Item("NechesId") = NechesIdChadash
            drSugTakbulNew.Item("SugTakbul") = dsOD.Tables("MisparSugTakbul").Rows(incDecOD).Item("SugTruma")
            ds.Tables("SugTakbulNew").Rows.Add(drSugTakbulNew)
            da.Update(ds, "SugTakbulNew")
        Next incDecOD
    End Sub


    ''' <summary>
    ''' DISTINCT gives each expense type used in the old expenses exactly once. The types are taken
    ''' from the expenses themselves, not from a separate type table.
    ''' </summary>
    Private Sub MisparSugHotzaalOldDb()
        dsOD.Dispose()
        dsOD.Clear()
        sqlOD = "SELECT DISTINCT SugHotzaa FROM tblHotzaa"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparSugHotzaa")
        MaxRowsOD = dsOD.Tables("MisparSugHotzaa").Rows.Count
    End Sub
    ''' <summary>
    ''' Inserts one tblSugHotzaa row per distinct old SugHotzaa value.
    ''' </summary>
    Private Sub HaatekSugHotzaa()
        'From all voues
        For incDecOD = 0 To MaxRowsOD - 1
            'Open dsNewDb and PlaceData
            ds.Clear()
            sql = "SELECT NechesId,SugHotzaa FROM tblSugHotzaa"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "SugHotzaaNew")
            Dim daCbNew As New OleDbCommandBuilder(da)
            Dim drSugHotzaaNew As DataRow = ds.Tables("SugHotzaaNew").NewRow
            drSugHotzaaNew.Item("NechesId") = NechesIdChadash
            drSugHotzaaNew.Item("SugHotzaa") = dsOD.Tables("MisparSugHotzaa").Rows(incDecOD).Item("SugHotzaa")
            ds.Tables("SugHotzaaNew").Rows.Add(drSugHotzaaNew)
            da.Update(ds, "SugHotzaaNew")
        Next incDecOD
    End Sub

    ''' <summary>
    ''' Reads every old expense; MaxRowsOD becomes its count for HaatekHotzaot.
    ''' </summary>
    Private Sub MisparHotzaotInOldDb()
        dsOD.Dispose()
        dsOD.Clear()
        sqlOD = "SELECT * FROM tblHotzaa"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparHotzaot")
        MaxRowsOD = dsOD.Tables("MisparHotzaot").Rows.Count
    End Sub
    ''' <summary>
    ''' Copies each old expense into tblHotzaot. The old Desc column becomes Perut and PeraonDate
    ''' becomes Pdate, and the progress line is written before each insert.
    ''' </summary>
    Private Sub HaatekHotzaot()
        'From all voues
        For incDecOD = 0 To MaxRowsOD - 1
            'Open dsNewDb and PlaceData
            ds.Clear()
            sql = "SELECT NechesId,Hdate,SugHotzaa,Perut,OfenTashlum,CheckNum,BankNum,SnifNum,CheshbonNum,Pdate,Sapak,Kabala,Schum FROM tblHotzaot"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "NewHotzaot")
            Dim daCbNew As New OleDbCommandBuilder(da)
            Dim drHotzaotNew As DataRow = ds.Tables("NewHotzaot").NewRow
            drHotzaotNew.Item("NechesId") = NechesIdChadash
            drHotzaotNew.Item("Hdate") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("Hdate")
            drHotzaotNew.Item("SugHotzaa") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("SugHotzaa")
            drHotzaotNew.Item("Perut") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("Desc")
            drHotzaotNew.Item("OfenTashlum") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("OfenTashlum")
            drHotzaotNew.Item("CheckNum") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("CheckNum")
            drHotzaotNew.Item("BankNum") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("BankNum")
            drHotzaotNew.Item("SnifNum") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("SnifNum")
            drHotzaotNew.Item("CheshbonNum") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("CheshbonNum")
            drHotzaotNew.Item("Pdate") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("PeraonDate")
            drHotzaotNew.Item("Sapak") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("Sapak")
            drHotzaotNew.Item("Kabala") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("Kabala")
            drHotzaotNew.Item("Schum") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("Schum")
            'lstShidrug
            NatunOver = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("PeraonDate") & " " & dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("Desc")
            lstShidrug.Items.Add(NatunOver)
            lstShidrug.SelectedIndex = lstShidrug.Items.Count - 1

            ds.Tables("NewHotzaot").Rows.Add(drHotzaotNew)
            da.Update(ds, "NewHotzaot")

        Next incDecOD
    End Sub

    ''' <summary>
    ''' The inner join brings in each income's apartment number from tblCust. An income whose CustId
    ''' has no tblCust row is not read, and so is not copied.
    ''' </summary>
    Private Sub MisparTakbulimInOldDb()
        dsOD.Dispose()
        dsOD.Clear()
        sqlOD = "SELECT tblCust.DiraNum, tblTruma.TrumaId, tblTruma.CustId, tblTruma.Tdate, tblTruma.SugTruma, tblTruma.OfenTashlum, tblTruma.Perut, tblTruma.CheckNum, tblTruma.BankNum, tblTruma.SnifNum, tblTruma.CheshbonNum, tblTruma.PeraonDate, tblTruma.CartisOwner, tblTruma.CartisNum, tblTruma.ZehutCartisOwner, tblTruma.AshrayOfenTashlum, tblTruma.TashlumimNum, tblTruma.PagTokef, tblTruma.Shname, tblTruma.KabalaNum, tblTruma.Schum FROM tblCust INNER JOIN tblTruma ON tblCust.[CustId] = tblTruma.[CustId]"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparTakbulim")
        MaxRowsOD = dsOD.Tables("MisparTakbulim").Rows.Count
    End Sub
    ''' <summary>
    ''' Copies each old income. The old customer link is replaced with the DayarId of the resident
    ''' that has the same apartment number in the new property, which is why residents must be
    ''' copied first.
    ''' </summary>
    Private Sub HaatekTakbulim()
        'From all voues
        For incDecOD = 0 To MaxRowsOD - 1
            'Open dsNewDb and PlaceData
            ds.Clear()
            sql = "SELECT NechesId,DayarId,Tdate,SugTakbul,OfenTashlum,Perut,CheckNum,BankNum,SnifNum,CheshbonNum,Pdate,VaadMember,KabalaNum,Schum FROM tblTakbulim"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "NewTakbulim")
            Dim daCbNew As New OleDbCommandBuilder(da)
            Dim drTakbulimNew As DataRow = ds.Tables("NewTakbulim").NewRow
            ' Must be assigned before CustIdToDayarId runs, because that method reads OldDiraNum
            ' as its query parameter.
            OldDiraNum = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("DiraNum")
            CustIdToDayarId()
            drTakbulimNew.Item("NechesId") = NechesIdChadash
            drTakbulimNew.Item("DayarId") = OldCustId
            drTakbulimNew.Item("Tdate") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("Tdate")
            drTakbulimNew.Item("SugTakbul") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("SugTruma")
            drTakbulimNew.Item("OfenTashlum") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("OfenTashlum")
            drTakbulimNew.Item("Perut") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("Perut")
            drTakbulimNew.Item("CheckNum") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("CheckNum")
            drTakbulimNew.Item("BankNum") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("BankNum")
            drTakbulimNew.Item("SnifNum") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("SnifNum")
            drTakbulimNew.Item("CheshbonNum") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("CheshbonNum")
            drTakbulimNew.Item("Pdate") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("PeraonDate")
            ' The old Shname value is stored as the new VaadMember.
            drTakbulimNew.Item("VaadMember") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("Shname")
            drTakbulimNew.Item("KabalaNum") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("KabalaNum")
            drTakbulimNew.Item("Schum") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("Schum")
            'lstShidrug
            NatunOver = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("PeraonDate") & " " & dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("Perut")
            lstShidrug.Items.Add(NatunOver)
            lstShidrug.SelectedIndex = lstShidrug.Items.Count - 1

            ds.Tables("NewTakbulim").Rows.Add(drTakbulimNew)
            da.Update(ds, "NewTakbulim")

        Next incDecOD
    End Sub
    ''' <summary>
    ''' Finds the new DayarId through NechesIdChadash and OldDiraNum, using dsNN so the row pending
    ''' in ds survives. If two residents share the apartment number, the first row returned is used.
    ''' If none matches, Rows(0) throws and the migration stops.
    ''' </summary>
    Private Sub CustIdToDayarId()
        dsNN.Dispose()
        dsNN.Clear()
        sqlNN = "SELECT DayarId, DiraNum FROM tblDayarim WHERE (NechesId = ?) AND (DiraNum = ?)"
        daNN = New OleDbDataAdapter(sqlNN, con)
        daNN.SelectCommand.Parameters.Add("NechesId", OleDbType.Integer).Value = NechesIdChadash
        daNN.SelectCommand.Parameters.Add("DiraNum", OleDbType.Integer).Value = OldDiraNum
        daNN.Fill(dsNN, "OldCustNewDayar")
        OldCustId = dsNN.Tables("OldCustNewDayar").Rows(0).Item("DayarId")
    End Sub

    ''' <summary>
    ''' Makes the first tblNeches row, in whatever order the query returns it (there is no ORDER
    ''' BY), the selected property; an empty table makes Rows(0) throw.
    ''' </summary>
    Private Sub HafelNechesMeshudrag()
        'Variables.NechesIdChoose to be as first Neches
        ds.Clear()
        sql = "SELECT NechesId,Address,City,Zip FROM tblNeches"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "HafelNeches")
        Variables.NechesIdChoose = ds.Tables("HafelNeches").Rows(0).Item("NechesId")
    End Sub
    ''' <summary>
    ''' Loads the selected property and writes its Address and City into labels on frmMain's default
    ''' instance.
    ''' </summary>
    Private Sub NechesNivchar()
        'Place Neches Address and City in frmMain
        ds.Clear()
        sql = "SELECT * FROM tblNeches WHERE NechesId = ?"
        da = New OleDbDataAdapter(sql, con)
        da.SelectCommand.Parameters.Add("NechesId", OleDbType.Integer).Value = Variables.NechesIdChoose
        da.Fill(ds, "NechesNivchar")
        My.Forms.frmMain.lblAddress.Text = ds.Tables("NechesNivchar").Rows(0).Item("Address")
        My.Forms.frmMain.lblCity.Text = ds.Tables("NechesNivchar").Rows(0).Item("City")

    End Sub
    ''' <summary>
    ''' Fill executes the DELETE statement even though it returns no rows. It removes every property
    ''' whose address equals the fixed placeholder text.
    ''' </summary>
    Private Sub MechakNechesRek()
        ds.Clear()
        sql = "DELETE FROM tblNeches WHERE Address = 'רחוב הנכס 0'"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "MechakNechesEmpty")
    End Sub
    ''' <summary>
    ''' Reads the old committee members; HaatekVaadMembers copies each Shname.
    ''' </summary>
    Private Sub MisparVMembersOldDb()
        dsOD.Dispose()
        dsOD.Clear()
        sqlOD = "SELECT * FROM tblShadarim"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparVMembers")
        MaxRowsOD = dsOD.Tables("MisparVMembers").Rows.Count
    End Sub
    ''' <summary>
    ''' Inserts one tblVaadMembers row per old member, named from Shname.
    ''' </summary>
    Private Sub HaatekVaadMembers()
        'From all voues
        For incDecOD = 0 To MaxRowsOD - 1
            'Open dsNewDb and PlaceData
            ds.Clear()
            sql = "SELECT NechesId,VMemberName FROM tblVaadMembers"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "VaadMembers")
            Dim daCbNew As New OleDbCommandBuilder(da)
            Dim drVaadMemberNew As DataRow = ds.Tables("VaadMembers").NewRow
            drVaadMemberNew.Item("NechesId") = NechesIdChadash
            drVaadMemberNew.Item("VMemberName") = dsOD.Tables("MisparVMembers").Rows(incDecOD).Item("Shname")
            ds.Tables("VaadMembers").Rows.Add(drVaadMemberNew)
            da.Update(ds, "VaadMembers")
        Next incDecOD
    End Sub

    ''' <summary>
    ''' Reads the old meeting participants and stores their count in MaxRowsOD, for
    ''' ShmorMishtatfimOldDbNewDb.
    ''' </summary>
    Private Sub MisparMishtatfimBasefot()
        dsOD.Dispose()
        dsOD.Clear()
        sqlOD = "SELECT * FROM tblAsefaMishtatef"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparMishtatfim")
        MaxRowsOD = dsOD.Tables("MisparMishtatfim").Rows.Count
    End Sub
    ''' <summary>
    ''' Copies participants, keeping the old AsefaId unchanged and taking the name from Mshem. It
    ''' returns at once when the preceding count was 0.
    ''' </summary>
    Private Sub ShmorMishtatfimOldDbNewDb()
        If MaxRowsOD = 0 Then
            Exit Sub
        End If
        'From all voues
        For incDecOD = 0 To MaxRowsOD - 1
            'Open dsNewDb and PlaceData
            ds.Clear()
            sql = "SELECT NechesId,AsefaId,MishtatefName FROM tblAsefaMishtatfim"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "ShmorMishtatfim")
            Dim daCbNew As New OleDbCommandBuilder(da)
            Dim drMishtatefNew As DataRow = ds.Tables("ShmorMishtatfim").NewRow
            drMishtatefNew.Item("NechesId") = NechesIdChadash
            drMishtatefNew.Item("AsefaId") = dsOD.Tables("MisparMishtatfim").Rows(incDecOD).Item("AsefaId")
            drMishtatefNew.Item("MishtatefName") = dsOD.Tables("MisparMishtatfim").Rows(incDecOD).Item("Mshem")
            ds.Tables("ShmorMishtatfim").Rows.Add(drMishtatefNew)
            da.Update(ds, "ShmorMishtatfim")
        Next incDecOD
    End Sub


    ''' <summary>
    ''' Reads the old meetings; btnShidrug_Click copies them only when the count is not 0.
    ''' </summary>
    Private Sub MisparAsefotKayamotOldDb()
        dsOD.Dispose()
        dsOD.Clear()
        sqlOD = "SELECT * FROM tblAsefa"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparAsefot")
        MaxRowsOD = dsOD.Tables("MisparAsefot").Rows.Count
    End Sub
    ''' <summary>
    ''' Copies each old meeting into the new tblAsefa. Desc becomes Message. SachMishtatfim and
    ''' Nidcha are set to 0 and YoshevRoshVaad to a fixed Hebrew text, because none of these three
    ''' values is taken from the old row.
    ''' </summary>
    Private Sub HaatekAsefot()
        'From all voues
        For incDecOD = 0 To MaxRowsOD - 1
            'Open dsNewDb and PlaceData
            ds.Clear()
            sql = "SELECT AsefaId,NechesId,Adate,Subject,Message,SachMishtatfim,Bead,Neged,Nidcha,Huskam,YoshevRoshVaad FROM tblAsefa"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "OldAsefaToNewDb")
            Dim daCbNew As New OleDbCommandBuilder(da)
            Dim drAsefotNew As DataRow = ds.Tables("OldAsefaToNewDb").NewRow
            drAsefotNew.Item("NechesId") = NechesIdChadash
            drAsefotNew.Item("ADate") = dsOD.Tables("MisparAsefot").Rows(incDecOD).Item("Adate")
            drAsefotNew.Item("Subject") = dsOD.Tables("MisparAsefot").Rows(incDecOD).Item("Subject")
            drAsefotNew.Item("Message") = dsOD.Tables("MisparAsefot").Rows(incDecOD).Item("Desc")
            drAsefotNew.Item("SachMishtatfim") = 0
            drAsefotNew.Item("Bead") = dsOD.Tables("MisparAsefot").Rows(incDecOD).Item("Bead")
            drAsefotNew.Item("Neged") = dsOD.Tables("MisparAsefot").Rows(incDecOD).Item("Neged")
            drAsefotNew.Item("Nidcha") = 0
            drAsefotNew.Item("Huskam") = dsOD.Tables("MisparAsefot").Rows(incDecOD).Item("Huskam")
            drAsefotNew.Item("YoshevRoshVaad") = "הנהלה"
            ds.Tables("OldAsefaToNewDb").Rows.Add(drAsefotNew)
            da.Update(ds, "OldAsefaToNewDb")
        Next incDecOD
    End Sub

    ''' <summary>
    ''' Copies the registration number, module type, dates and PasValid from the first old tblUser
    ''' row onto the first new one. No row is added, so both tables must already hold at least one
    ''' row.
    ''' </summary>
    Private Sub HaatekUserDetails()
        dsOD.Clear()
        sqlOD = "SELECT RegNum,ModoulType,RegStartDate,RegEndDate,PasValid FROM tblUser"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "OldUserDetails")

        sql = "SELECT UserId,RegNum,ModoulType,RegStartDate,RegEndDate,PasValid FROM tblUser"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "NewUserDetails")
        Dim daCbNew As New OleDbCommandBuilder(da)
        ds.Tables("NewUserDetails").Rows(0).Item("RegNum") = dsOD.Tables("OldUserDetails").Rows(0).Item("RegNum")
        ds.Tables("NewUserDetails").Rows(0).Item("ModoulType") = dsOD.Tables("OldUserDetails").Rows(0).Item("ModoulType")
        ds.Tables("NewUserDetails").Rows(0).Item("RegStartDate") = dsOD.Tables("OldUserDetails").Rows(0).Item("RegStartDate")
        ds.Tables("NewUserDetails").Rows(0).Item("RegEndDate") = dsOD.Tables("OldUserDetails").Rows(0).Item("RegEndDate")
        ds.Tables("NewUserDetails").Rows(0).Item("PasValid") = dsOD.Tables("OldUserDetails").Rows(0).Item("PasValid")
        da.Update(ds, "NewUserDetails")
    End Sub
    ''' <summary>
    ''' Reads the first old tblAmuta row, saves its opening balance and date in fields, and inserts
    ''' a new tblNeches row with the old address, city and zip plus a fixed VaadEmail text. The new
    ''' NechesId is read afterwards by KodNechesChadash.
    ''' </summary>
    Private Sub HaatekNeches()
        dsOD.Clear()
        sqlOD = "SELECT Address,City,Zip,ItratPticha,PtichaDate FROM tblAmuta"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "NechasimYashsan")
        '
        Dim AddressOldTechnical As String = dsOD.Tables("NechasimYashsan").Rows(0).Item("Address")
        Dim CityOldTechnical As String = dsOD.Tables("NechasimYashsan").Rows(0).Item("City")
        Dim ZipOldTechnical As String = dsOD.Tables("NechasimYashsan").Rows(0).Item("Zip")
        ItratPtichaOd = dsOD.Tables("NechasimYashsan").Rows(0).Item("ItratPticha")
        PtichaDateOd = dsOD.Tables("NechasimYashsan").Rows(0).Item("PtichaDate")
        '

        ds.Clear()
        sql = "SELECT Address,City,Zip,VaadEmail FROM tblNeches"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "NechesChadash")
        Dim daCbNew As New OleDbCommandBuilder(da)
        Dim drNechesChadash As DataRow = ds.Tables("NechesChadash").NewRow
        drNechesChadash.Item("Address") = AddressOldTechnical
        drNechesChadash.Item("City") = CityOldTechnical
        drNechesChadash.Item("Zip") = ZipOldTechnical
        drNechesChadash.Item("VaadEmail") = "vaademail"

        ds.Tables("NechesChadash").Rows.Add(drNechesChadash)
        da.Update(ds, "NechesChadash")
    End Sub
    ''' <summary>
    ''' Creates the new property's account row from the opening balance and date in tblAmuta. This
    ''' re-reads the old table rather than using ItratPtichaOd and PtichaDateOd, and fills the bank,
    ''' branch and account numbers with "0".
    ''' </summary>
    Private Sub HaatekVcheshbon()
        'read from OLD tblAmuta
        dsOD.Clear()
        sqlOD = "SELECT ItratPticha,PtichaDate FROM tblAmuta"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "OldUserVcheshbon")

        sql = "SELECT NechesId,ItratPticha,PtichaDate,BankNum,SnifNum,CheshbonNum FROM tblVcheshbon"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "NewUserVcheshbon")
        Dim daCbNew As New OleDbCommandBuilder(da)
        Dim drVcheshbonChadash As DataRow = ds.Tables("NewUserVcheshbon").NewRow
        'Old To New
        drVcheshbonChadash.Item("NechesId") = NechesIdChadash
        drVcheshbonChadash.Item("ItratPticha") = dsOD.Tables("OldUserVcheshbon").Rows(0).Item("ItratPticha")
        drVcheshbonChadash.Item("PtichaDate") = dsOD.Tables("OldUserVcheshbon").Rows(0).Item("PtichaDate")
        drVcheshbonChadash.Item("BankNum") = "0"
        drVcheshbonChadash.Item("SnifNum") = "0"
        drVcheshbonChadash.Item("CheshbonNum") = "0"

        ds.Tables("NewUserVcheshbon").Rows.Add(drVcheshbonChadash)
        da.Update(ds, "NewUserVcheshbon")
    End Sub
    ''' <summary>
    ''' Copies each old tblCust row into tblDayarim for the new property. It reads the KamutDayarim
    ''' table, so MisparDayarimInOldDb must run immediately before it. Tel1 maps to Tel, Tel2 to Pel
    ''' and Fax to Avoda.
    ''' </summary>
    Private Sub ShmorDayarimFromOldToNewDb()
        'From all voues
        For incDecOD = 0 To MaxRowsOD - 1
            'Open dsNewDb and PlaceData
            ds.Clear()
            sql = "SELECT NechesId, DiraNum, Dayar1, Dayar2, Lname, Status, Paeil, Tel, Pel, Avoda, Email, Remark FROM tblDayarim;"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "DayarimNew")
            Dim daCbNew As New OleDbCommandBuilder(da)
            Dim drDayarimNew As DataRow = ds.Tables("DayarimNew").NewRow
            drDayarimNew.Item("NechesId") = NechesIdChadash
            drDayarimNew.Item("DiraNum") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("DiraNum")
            drDayarimNew.Item("Dayar1") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Dayar1")
            drDayarimNew.Item("Dayar2") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Dayar2")
            drDayarimNew.Item("Lname") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Lname")
            drDayarimNew.Item("Status") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Status")
            drDayarimNew.Item("Paeil") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Paeil")
            drDayarimNew.Item("Tel") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Tel1")
            drDayarimNew.Item("Pel") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Tel2")
            drDayarimNew.Item("Avoda") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Fax")
            drDayarimNew.Item("Email") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Email")
            drDayarimNew.Item("Remark") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Remark")
            'lstShidrug
            lstShidrug.Items.Add(dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Lname"))
            lstShidrug.SelectedIndex = lstShidrug.Items.Count - 1

            ds.Tables("DayarimNew").Rows.Add(drDayarimNew)
            da.Update(ds, "DayarimNew")
        Next incDecOD
    End Sub
    ''' <summary>
    ''' Reads every old customer; the resulting count drives ShmorDayarimFromOldToNewDb.
    ''' </summary>
    Private Sub MisparDayarimInOldDb()
        dsOD.Dispose()
        dsOD.Clear()
        sqlOD = "SELECT * FROM tblCust"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "KamutDayarim")
        MaxRowsOD = dsOD.Tables("KamutDayarim").Rows.Count
    End Sub
    ''' <summary>
    ''' Takes the NechesId of the last tblNeches row returned as the id of the property HaatekNeches
    ''' just inserted. For example, with 3 rows incDec is 2; with no rows the index is -1 and the
    ''' call throws.
    ''' </summary>
    Private Sub KodNechesChadash()
        ds.Clear()
        sql = "SELECT * FROM tblNeches"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "KodNechesChadash")
        MaxRows = ds.Tables("KodNechesChadash").Rows.Count
        incDec = MaxRows - 1
        NechesIdChadash = ds.Tables("KodNechesChadash").Rows(incDec).Item("NechesId")
    End Sub
#End Region

#Region "Hafaala Ktana"

    'Hafaala ktana
    Private Sub btnHafaala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHafaala.Click
        ' Shows pnlHafaalaNew, which Hagdarot does not position, and clears the code box so a new
        ' 13-digit code can be typed.
        pnlHafaalaNew.Visible = True

        Me.Cursor = Cursors.WaitCursor
        txtHafaala.Text = ""
        txtHafaala.Focus()
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Reads the volume serial of the given logical drive through WMI by building a
    ''' Win32_LogicalDisk path whose DeviceID is quoted with Chr(34), for example "C:". An empty or
    ''' Nothing drive letter falls back to "C".
    ''' </summary>
    Public Function GetHDSerialNo(ByVal strDrive As String) As String
        If strDrive = "" Or strDrive Is Nothing Then strDrive = "C"
        Dim oDisk As Management.ManagementObject = New Management.ManagementObject("Win32_LogicalDisk.DeviceID=" & Chr(34) & strDrive & ":" & Chr(34))
        ' Get loads the WMI object's properties; for a drive letter that does not exist it throws
        ' instead of returning a value.
        oDisk.Get()
        GetHDSerialNo = oDisk("VolumeSerialNumber").ToString
    End Function
    ''' <summary>
    ''' Always reads drive C, so HDDriveNew is the serial of that volume.
    ''' </summary>
    Private Sub KraHDDrive()
        'Find HD and Take HD Serial and Place in variable HDSerial
        HDDriveNew = GetHDSerialNo("C")
    End Sub
    ''' <summary>
    ''' Builds the expected 13-character code from today's date and the selected period: two-digit
    ''' day, "2", the two-digit year taken from the four-digit year, "2", two-digit month, "6",
    ''' three-digit period and "8". The length 2+1+2+1+2+1+3+1 is the same 13 at which
    ''' txtHafaala_TextChanged shows the confirm button.
    ''' </summary>
    Private Sub KraNetunim()
        Dim IshurChadash As String = txtHafaala.Text
        ' The format "0#" pads to two digits, so day 5 becomes "05"; the month is padded the same
        ' way below.
        Dim ValMeasavYom As String = Format(DatePart("d", Today.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), "0#")
        Dim ValShana As String = Format(DatePart("yyyy", Today.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), "####")
        ' Keeps the third and fourth characters of the four-digit year.
        ValShana = Mid(ValShana, 3, 2)
        Dim ValMeasavHodesh As String = Format(DatePart("m", Today.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), "0#")
        Dim ValMeasavNechonotShana As String
        ' "014" is the default when no option is checked; the checks below run in order, so a
        ' later checked option overrides an earlier one.
        ValMeasavNechonotShana = "014"
        If rdb14.Checked = True Then
            ValMeasavNechonotShana = "014"
        End If
        If rdb365.Checked = True Then
            ValMeasavNechonotShana = "365"
        End If
        If rdb999.Checked = True Then
            ValMeasavNechonotShana = "999"
        End If
        Dim IshurYashan As String
        IshurYashan = ValMeasavYom & "2" & ValShana & "2" & ValMeasavHodesh & "6" & ValMeasavNechonotShana & "8"
        ' Only an exact string match sets the indicator and the new registration values; on a
        ' mismatch the fields keep their previous contents.
        If IshurYashan = IshurChadash Then
            HafaalaIndicator = 1
            ' Each period gives a module type and an end date measured in days from today: 14 and
            ' 365 give "Rent", and "999" gives "Ownr" with 9999 days. Both dates are stored as
            ' dd/MM/yyyy strings.
            Select Case ValMeasavNechonotShana
                Case "014"
                    ModoulTypeNew = "Rent"
                    RegStartDateNew = Format(Today.Date, "dd/MM/yyyy")
                    RegEndDateNew = Format(DateAdd(DateInterval.Day, 14, Today.Date), "dd/MM/yyyy")
                Case "365"
                    ModoulTypeNew = "Rent"
                    RegStartDateNew = Format(Today.Date, "dd/MM/yyyy")
                    RegEndDateNew = Format(DateAdd(DateInterval.Day, 365, Today.Date), "dd/MM/yyyy")
                Case "999"
                    ModoulTypeNew = "Ownr"
                    RegStartDateNew = Format(Today.Date, "dd/MM/yyyy")
                    RegEndDateNew = Format(DateAdd(DateInterval.Day, 9999, Today.Date), "dd/MM/yyyy")
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Rewrites the registration row only when the stored drive serial equals HDDriveNew.
    ''' HDDriveNew is not read in this handler, so it holds whatever KraHDDrive last stored. After
    ''' the write, the contact details are replaced and the process ends.
    ''' </summary>
    Private Sub btnIshurHafaala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIshurHafaala.Click
        'Open Db
        con.Open()
        'First States
        dsTU.Clear()
        sqlTU = "SELECT UserId,RegNum,ModoulType,RegStartDate,RegEndDate,HdSn FROM tblUser"
        daTU = New OleDbDataAdapter(sqlTU, con)
        daTU.Fill(dsTU, "IdkunRegistration")

        'Other Values needed
        Dim MisparShourIdkun As Double
        Dim MisparShourOther As Double
        Dim TeurSochnim As String
        Dim HDSerialOther As String

        'Connect to tlbUser for HDSerial Control
        MisparShourOther = dsTU.Tables("IdkunRegistration").Rows(0).Item("RegNum")
        ' Each activation raises RegNum by 0.02; for example, 1.00 becomes 1.02.
        MisparShourIdkun = MisparShourOther + 0.02
        HDSerialOther = dsTU.Tables("IdkunRegistration").Rows(0).Item("HdSn")

        'IF YES: Ok to make Halfa
        'if NO > Exit Sub
        If Not HDDriveNew = HDSerialOther Then

            'HD != mkori
            MsgBox("התוכנה אינה פועלת על המחשב המקורי", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מחשב שונה מהמקור")
            Me.con.Close()
            Exit Sub
        End If

        'HD == mkori
        'EITHER ISSUE EITHER HALFA KTANA - HARD PLACE IN TABLE
        Dim daCbVeryImp As New OleDbCommandBuilder(daTU)

        dsTU.Tables("IdkunRegistration").Rows(0).Item("RegNum") = MisparShourIdkun
        dsTU.Tables("IdkunRegistration").Rows(0).Item("ModoulType") = ModoulTypeNew
        dsTU.Tables("IdkunRegistration").Rows(0).Item("RegStartDate") = RegStartDateNew
        dsTU.Tables("IdkunRegistration").Rows(0).Item("RegEndDate") = RegEndDateNew
        dsTU.Tables("IdkunRegistration").Rows(0).Item("HdSn") = HDDriveNew
        daTU.Update(dsTU, "IdkunRegistration")
        Me.con.Close()

        'chnage Soshen To Amivew
        SochenChangeToAmi()

        TeurSochnim = ""
        TeurSochnim = TeurSochnim & "התוכנה אושרה להפעלה" & vbCrLf
        TeurSochnim = TeurSochnim & vbCrLf
        TeurSochnim = TeurSochnim & "לאחר לחיצה על אישור, התוכנה תיסגר" & vbCrLf
        TeurSochnim = TeurSochnim & "ויש להפעיל אותה מחדש" & vbCrLf
        TeurSochnim = TeurSochnim & vbCrLf
        TeurSochnim = TeurSochnim & "בהפעלה החדשה ניתן יהיה להמשיך לעבוד" & vbCrLf
        TeurSochnim = TeurSochnim & "בהתאם לתנאי התשלום אשר בוצעו בפועל" & vbCrLf
        TeurSochnim = TeurSochnim & vbCrLf
        TeurSochnim = TeurSochnim & "בהצלחה" & vbCrLf
        TeurSochnim = TeurSochnim & ""
        ' After this message, End terminates the whole process at once, so the new registration is
        ' read on the next start.
        MsgBox(TeurSochnim, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "הפעלת תוכנה")
        End
    End Sub
    ''' <summary>
    ''' Sets the contact fields in Variables to fixed values and writes the same values to the first
    ''' tblSochen row; MaxRowsSO is counted but the update touches only Rows(0).
    ''' </summary>
    Private Sub SochenChangeToAmi()
        Variables.SochenFullName = "ישראל ישראלי"
        Variables.SochenPel = "050-0000000"
        Variables.SochenEmail = "support@licensing.example"
        Variables.SochenWebSite = "http://www.licensing.example/"

        'Open Db
        Me.con.Open()
        'First States
        dsSO.Clear()
        sqlSO = "SELECT SochenId,FullName,Pel,Email,WebSite FROM tblSochen"
        daSO = New OleDbDataAdapter(sqlSO, con)
        daSO.Fill(dsSO, "Sochen")
        MaxRowsSO = dsSO.Tables("Sochen").Rows.Count
        Dim daCbVeryImp As New OleDbCommandBuilder(daSO)
        dsSO.Tables("Sochen").Rows(0).Item("FullName") = Variables.SochenFullName
        dsSO.Tables("Sochen").Rows(0).Item("Pel") = Variables.SochenPel
        dsSO.Tables("Sochen").Rows(0).Item("Email") = Variables.SochenEmail
        dsSO.Tables("Sochen").Rows(0).Item("WebSite") = Variables.SochenWebSite
        daSO.Update(dsSO, "Sochen")
        'Close Connection
        Me.con.Close()
    End Sub
#End Region

#Region "Reshset - opan/close network"
    ''' <summary>
    ''' Shows the network panel and ticks the box only when Reshet is exactly "כן"; any other text
    ''' leaves it unticked.
    ''' </summary>
    Private Sub btnReshset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReshset.Click
        pnlReshset.Visible = True
        pnlHafaala.Visible = False
        pnlHdSnNew.Visible = False
        pnlShidrug.Visible = False
        pnlKamutNechasim.Visible = False

        con.Open()
        ds.Clear()
        sql = "SELECT Reshet FROM tblUser"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "ReshetStatus")
        ReshsetUpdate = ds.Tables("ReshetStatus").Rows(0).Item("Reshet")

        If ReshsetUpdate = "כן" Then
            chkReshset.CheckState = CheckState.Checked
        Else
            chkReshset.CheckState = CheckState.Unchecked
        End If
        con.Close()
    End Sub

    ''' <summary>
    ''' Writes "כן" or "לא" to Reshet in the first tblUser row according to the check box, then
    ''' closes the form.
    ''' </summary>
    Private Sub btnReshetUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReshetUpdate.Click
        con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblUser"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "ReshetIdkun")
        Dim daCbNew As New OleDbCommandBuilder(da)

        If chkReshset.CheckState = CheckState.Checked Then
            ds.Tables("ReshetIdkun").Rows(0).Item("Reshet") = "כן"
        Else
            ds.Tables("ReshetIdkun").Rows(0).Item("Reshet") = "לא"
        End If

        da.Update(ds, "ReshetIdkun")
        con.Close()
        Me.Close()
    End Sub
#End Region

#Region "HD S/N new"
    ''' <summary>
    ''' Compares the stored drive serial with the one read now. If they are equal, it reports that
    ''' there is nothing to do and closes the form. Otherwise it fetches the remotely published
    ''' serial and enables the apply button only when that value equals the serial of the current
    ''' drive.
    ''' </summary>
    Private Sub btnHdSnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHdSnNew.Click
        pnlHdSnNew.Visible = True
        pnlReshset.Visible = False
        pnlHafaala.Visible = False
        pnlShidrug.Visible = False
        pnlKamutNechasim.Visible = False

        lblHdSnAmi.Text = ""
        lblHdSnNew.Text = ""
        lblHdSnOld.Text = ""
        btnHdSnHafel.Enabled = False

        con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblUser"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "GetOldHd")

        ' The stored serial is read before KraHDDrive runs, so lblHdSnOld and lblHdSnNew can be
        ' compared directly.
        lblHdSnOld.Text = ds.Tables("GetOldHd").Rows(0).Item("HdSn")
        con.Close()

        'Kra HD new
        KraHDDrive()
        lblHdSnNew.Text = HDDriveNew

        'Tnaay
        If lblHdSnOld.Text = lblHdSnNew.Text Then
            btnHdSnHafel.Enabled = False
            MsgBox("פעולה זו לא ניתנת לביצוע", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "הפעלת רשיון חדש")
            Me.Close()
            Exit Sub
        End If

        'KraHdSnAmi and Tanaim
        KraHdSnAmi()
        If lblHdSnAmi.Text = lblHdSnNew.Text Then
            btnHdSnHafel.Enabled = True
        Else
            btnHdSnHafel.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Downloads the text resource with WebClient.OpenRead and puts its first line into lblHdSnAmi.
    ''' A network failure throws out of the click handler.
    ''' </summary>
    Private Sub KraHdSnAmi()
        Dim RDS32Chadash As String
        Dim MyUrl As String
        Dim ObjWebClient As WebClient
        Dim SR As StreamReader
        MyUrl = "http://www.licensing.example/webfiles/Hafaala/Hafaala.txt"
        ObjWebClient = New WebClient()
        SR = New StreamReader(ObjWebClient.OpenRead(MyUrl))
        RDS32Chadash = SR.ReadLine
        lblHdSnAmi.Text = RDS32Chadash
    End Sub
    ''' <summary>
    ''' Stores the current drive serial as the registered one, then exits the application so the
    ''' next start runs against the new value.
    ''' </summary>
    Private Sub btnHdSnHafel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHdSnHafel.Click
        con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblUser"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "HafelRishayonHdSnNew")
        Dim daCbNew As New OleDbCommandBuilder(da)

        ds.Tables("HafelRishayonHdSnNew").Rows(0).Item("HdSn") = HDDriveNew

        da.Update(ds, "HafelRishayonHdSnNew")
        con.Close()
        Application.Exit()
    End Sub
#End Region

    'Bitul
    Private Sub btnBitul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBitul.Click
        ' Closes the form without writing anything to the database.
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()
    End Sub
    Private Sub btnBitul_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBitul.MouseLeave
        ' The hover effect borrows images from buttons on frmNeches's default instance; the images
        ' swap on leave and on move.
        btnBitul.BackgroundImage = My.Forms.frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub
    Private Sub btnBitul_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = My.Forms.frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub

#Region "Hosafat Nechasim"
    ''' <summary>
    ''' Shows the property-count panel with the current limit from Variables.NihulNechesMax, clears
    ''' the remote value and keeps the apply button disabled until the Enter checks pass.
    ''' </summary>
    Private Sub btnHosafatNechesNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHosafatNechesNumbers.Click
        pnlKamutNechasim.Visible = True

        pnlHdSnNew.Visible = False
        pnlReshset.Visible = False
        pnlHafaala.Visible = False
        pnlShidrug.Visible = False

        lblKamutNechasimNow.Text = Variables.NihulNechesMax
        lblKamutNechasimAmi.Text = ""
        btnKamutNechasimHafel.Enabled = False
        txtKamutNechasimReqest.Text = "0"
        txtKamutNechasimReqest.Focus()
    End Sub
    ''' <summary>
    ''' On Enter, fetches the remote count and then validates the request in order: equal to the
    ''' current count, below it, then different from the remote count. Each failure resets the box
    ''' to current+1. For example, with current 3 and remote 5: 3 or 2 give an error, 4 fails the
    ''' remote check, and 5 enables the apply button.
    ''' </summary>
    Private Sub txtKamutNechasimReqest_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKamutNechasimReqest.KeyDown
        If e.KeyCode = Keys.Return Then
            ' The remote value is fetched on every Enter, before the typed value is parsed.
            KraKamutNechasimAmi()
            KamutUserReq = Val(txtKamutNechasimReqest.Text)
            KamutKaymetNow = Val(lblKamutNechasimNow.Text)
            KamutAmiSend = Val(lblKamutNechasimAmi.Text)

            If KamutUserReq = KamutKaymetNow Then
                MsgBox("הכמות שציינת הינה הכמות הנוכחית כרגע. נא ציין כמות גדולה יותר לניהול", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאת כמות נכסים")
                txtKamutNechasimReqest.Text = KamutKaymetNow + 1
                txtKamutNechasimReqest.Focus()
                Exit Sub
            End If

            If KamutUserReq < KamutKaymetNow Then
                MsgBox("הכמות שציינת קטנה מהכמות הנוכחית כרגע. נא ציין כמות גדולה יותר לניהול", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאת כמות נכסים")
                txtKamutNechasimReqest.Text = KamutKaymetNow + 1
                txtKamutNechasimReqest.Focus()
                Exit Sub
            End If

            If KamutUserReq <> KamutAmiSend Then
                MsgBox("כמות הנכסים שציינת אינה מתאימה לכמות הנכסים עבורם שילמת. נא בדוק שוב ובצע תיקון", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאת כמות נכסים")
                txtKamutNechasimReqest.Text = KamutKaymetNow + 1
                txtKamutNechasimReqest.Focus()
                Exit Sub
            End If

            ' Hides the entry box and replaces the remote count label with a prompt; KamutAmiSend
            ' keeps the number that btnKamutNechasimHafel_Click writes.
            If KamutUserReq = KamutAmiSend Then
                txtKamutNechasimReqest.Visible = False
                lblKamutNechasimAmi.Text = "נא לחץ על אישור"
                btnKamutNechasimHafel.Enabled = True
            Else

            End If

        Else

        End If

    End Sub
    ''' <summary>
    ''' Reads the first line of the same remote resource that KraHdSnAmi reads and shows it as the
    ''' permitted property count.
    ''' </summary>
    Private Sub KraKamutNechasimAmi()
        Dim KamutNechasimChadash As String

        Dim MyUrl As String
        Dim ObjWebClient As WebClient
        Dim SR As StreamReader

        MyUrl = "http://www.licensing.example/webfiles/Hafaala/Hafaala.txt"
        ObjWebClient = New WebClient()
        SR = New StreamReader(ObjWebClient.OpenRead(MyUrl))
        KamutNechasimChadash = SR.ReadLine
        lblKamutNechasimAmi.Text = KamutNechasimChadash

    End Sub
    Private Sub txtKamutNechasimReqest_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKamutNechasimReqest.TextChanged

    End Sub
    ''' <summary>
    ''' Writes the remotely confirmed count to NechesMax in the first tblUser row, then closes the
    ''' form.
    ''' </summary>
    Private Sub btnKamutNechasimHafel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKamutNechasimHafel.Click
        con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblUser"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "HagdelKamutNechasim")
        Dim daCbNew As New OleDbCommandBuilder(da)

        ds.Tables("HagdelKamutNechasim").Rows(0).Item("NechesMax") = KamutAmiSend

        da.Update(ds, "HagdelKamutNechasim")
        con.Close()
        Me.Close()
    End Sub
#End Region

#Region "Automatic Softwear Updates"
    ''' <summary>
    ''' Starts the updater from the application folder and then kills the current process at once.
    ''' Any exception, such as a missing file, goes to the Catch, which offers to download the
    ''' updater.
    ''' </summary>
    Private Sub btnSoftwareUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoftwareUpdate.Click
        Try
            'RUN
            Dim proc As Process = Process.Start(Variables.App_Path() + "/NovUpdate.exe")
            Dim intCurrent As Process = Process.GetCurrentProcess
            intCurrent.Kill()
        Catch ex As Exception
            Dim TeurSochnim As String
            TeurSochnim = ""
            TeurSochnim = TeurSochnim & "הקובץ לביצע השדרוג" & vbCrLf
            TeurSochnim = TeurSochnim & "אינו קיים בגרסה זו" & vbCrLf
            TeurSochnim = TeurSochnim & vbCrLf
            TeurSochnim = TeurSochnim & vbCrLf
            TeurSochnim = TeurSochnim & "כדי להפעיל קובץ זה, יש לבצע הורדה מהאינטרנט" & vbCrLf
            TeurSochnim = TeurSochnim & "האם ברצונך לבצע זאת כעת" & vbCrLf
            Dim MainMenuResponse As Integer
            MainMenuResponse = MsgBox(TeurSochnim, MsgBoxStyle.Question + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.YesNo, "קובץ לא קיים")
            If MainMenuResponse = vbYes Then
                'Call Download
                Me.Cursor = Cursors.WaitCursor
                Dim MyUrl As String = "http://www.licensing.example/webfiles/exedownload/NovUpdate.exe"
                Dim MyFileName As String = Variables.App_Path() + "\NovUpdate.exe"
                ' The empty strings are user name and password. The arguments then turn off the
                ' progress dialog, set a 500000 ms timeout and allow overwriting an existing file.
                ' The call returns only after the download ends or throws.
                My.Computer.Network.DownloadFile(MyUrl, MyFileName, "", "", False, 500000, True)
                Me.Cursor = Cursors.Default

                'Call End Masega
                TeurSochnim = ""
                TeurSochnim = TeurSochnim & "ההורדה מתבצעת כעת. גודל הקובץ הוא כ 2 מגהביט" & vbCrLf
                TeurSochnim = TeurSochnim & vbCrLf
                TeurSochnim = TeurSochnim & "נסה להפעיל את השדרוג מחדש בעוד מספר דקות" & vbCrLf
                TeurSochnim = TeurSochnim & ""
                MsgBox(TeurSochnim, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "הורדה החלה")

            End If
        End Try


    End Sub
#End Region

#Region "Kod Belvad"

    ''' <summary>
    ''' Clears the typed code so a new one can be entered.
    ''' </summary>
    Private Sub btnKodChadash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKodChadash.Click
        txtHafaala.Text = ""
        txtHafaala.Focus()
    End Sub
    Private Sub txtHafaala_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHafaala.KeyPress
        ' Any key character that is not a digit is discarded, control characters included, so only
        ' digits reach the box by typing.
        e.Handled = Not Char.IsDigit(e.KeyChar)
    End Sub
    Private Sub txtHafaala_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHafaala.TextChanged
        ' The confirm button appears only at exactly 13 characters, the length of the code
        ' KraNetunim builds.
        If Len(txtHafaala.Text) = 13 Then
            btnIshurHafaalaNew.Visible = True
        Else
            btnIshurHafaalaNew.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Checks the typed code and, if it matches, rewrites the registration row. The drive serial is
    ''' compared only when the network flag is "לא"; with any other flag value the activation
    ''' proceeds on any drive. On success the process ends after the message.
    ''' </summary>
    Private Sub btnIshurHafaalaNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIshurHafaalaNew.Click
        HafaalaIndicator = 0
        KraHDDrive()
        KraNetunim()

        If HafaalaIndicator = 0 Then
            MsgBox("קוד ההפעלה שגוי", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "קוד שגוי")
            txtHafaala.Text = ""
            txtHafaala.Focus()
            Exit Sub
        Else
            'Open Db
            con.Open()
            'First States
            dsTU.Clear()
            sqlTU = "SELECT UserId,RegNum,ModoulType,RegStartDate,RegEndDate,HdSn FROM tblUser"
            daTU = New OleDbDataAdapter(sqlTU, con)
            daTU.Fill(dsTU, "IdkunRegistration")

            'Other Value needed
            Dim MisparShourIdkun As Double
            Dim MisparShourOther As Double
            Dim HDSerialOther As String

            'Connect to tlbUser for HDSerial Control
            MisparShourOther = dsTU.Tables("IdkunRegistration").Rows(0).Item("RegNum")
            ' Same 0.02 step as in btnIshurHafaala_Click; the old RegNum value is read before the
            ' row is changed.
            MisparShourIdkun = MisparShourOther + 0.02
            HDSerialOther = dsTU.Tables("IdkunRegistration").Rows(0).Item("HdSn")

            'Call Bdok Reshet Update
            BdokReshetStatus()

            'If Reshet == no (ReshsetUpdate = "לא") the hard disk must be the original one
            If ReshsetUpdate = "לא" Then
                'IF YES: Ok to make Halfa
                'if NO > Exit Sub
                If Not HDDriveNew = HDSerialOther Then
                    'HD != mkori
                    MsgBox("התוכנה אינה פועלת על המחשב המקורי", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מחשב שונה מהמקור")
                    'close connection
                    con.Close()
                    Exit Sub
                End If
            End If


            'HD == mkori
            'EITHER ISSUE EITHER HALFA KTANA - HARD PLACE IN TABLE
            Dim daCbVeryImp As New OleDbCommandBuilder(daTU)

            dsTU.Tables("IdkunRegistration").Rows(0).Item("RegNum") = MisparShourIdkun
            dsTU.Tables("IdkunRegistration").Rows(0).Item("ModoulType") = ModoulTypeNew
            dsTU.Tables("IdkunRegistration").Rows(0).Item("RegStartDate") = RegStartDateNew
            dsTU.Tables("IdkunRegistration").Rows(0).Item("RegEndDate") = RegEndDateNew
            dsTU.Tables("IdkunRegistration").Rows(0).Item("HdSn") = HDDriveNew
            daTU.Update(dsTU, "IdkunRegistration")
            'close connection
            con.Close()
            'message
            Dim TeurSochnim As String
            TeurSochnim = ""
            TeurSochnim = TeurSochnim & "התוכנה אושרה להפעלה" & vbCrLf
            TeurSochnim = TeurSochnim & vbCrLf
            TeurSochnim = TeurSochnim & "לאחר לחיצה על אישור, התוכנה תיסגר" & vbCrLf
            TeurSochnim = TeurSochnim & "ויש להפעיל אותה מחדש" & vbCrLf
            TeurSochnim = TeurSochnim & vbCrLf
            TeurSochnim = TeurSochnim & "בהפעלה החדשה ניתן יהיה להמשיך לעבוד" & vbCrLf
            TeurSochnim = TeurSochnim & "בהתאם לתנאי התשלום אשר בוצעו בפועל" & vbCrLf
            TeurSochnim = TeurSochnim & vbCrLf
            TeurSochnim = TeurSochnim & "בהצלחה" & vbCrLf
            TeurSochnim = TeurSochnim & ""
            MsgBox(TeurSochnim, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "הפעלת תוכנה")
            End
        End If
    End Sub
    ''' <summary>
    ''' Reads the network flag from the first tblUser row into ReshsetUpdate. It expects con to be
    ''' open already, and it uses ds, so dsTU and its pending registration row are not disturbed.
    ''' </summary>
    Private Sub BdokReshetStatus()
        'read Reshet status from tblUser
        ds.Clear()
        sql = "SELECT Reshet FROM tblUser"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "ReshetStatus")
        ReshsetUpdate = ds.Tables("ReshetStatus").Rows(0).Item("Reshet")
    End Sub
#End Region

End Class
