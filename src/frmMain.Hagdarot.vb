Imports System.Data.OleDb

Partial Public Class frmMain
    Inherits Form

#Region "Hagdarot"
    Private Sub Hagdarot()
        ' The main window opens with every group closed and the clock running.
        HaserGroupim()
        tmrNow.Enabled = True
        BdokNeedUpdate()
    End Sub

    Private Sub KnisotLaTochna()
        If con.State = ConnectionState.Closed Then con.Open()

        ds.Clear()
        sql = "SELECT * FROM tblEntries"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "Knisot")
        ' No entry before this one: the program runs for the first time.
        If ds.Tables("Knisot").Rows.Count = 0 Then KnisaRishona = 1 Else KnisaRishona = 0

        Dim OleDbCommandBuilder1 As New OleDbCommandBuilder(da)
        ' The exit time, the fourth column, is written by AdkenZmanSgiratTochna on closing.
        Dim drKnisa As DataRow = ds.Tables("Knisot").NewRow
        drKnisa("EnterDate") = Today.Date
        drKnisa("EnterTime") = Format(Now, "HH:mm")
        ds.Tables("Knisot").Rows.Add(drKnisa)
        da.Update(ds, "Knisot")

        con.Close()
    End Sub

    Private Sub NechesRishoni()
        If con.State = ConnectionState.Closed Then con.Open()

        ds.Clear()
        sql = "SELECT NechesId,Address,City FROM tblNeches ORDER BY NechesId"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "NechesRishon")
        con.Close()

        ' No property yet: frmNeches asks for the first one.
        If ds.Tables("NechesRishon").Rows.Count = 0 Then
            NechesPeulaIndikator = 2
            frmNeches.ShowDialog()
            ds.Clear()
            da.Fill(ds, "NechesRishon")
        End If

        If ds.Tables("NechesRishon").Rows.Count = 0 Then
            NechesIdChoose = 0
            lblAddress.Text = ""
            lblCity.Text = ""
        Else
            NechesIdChoose = ds.Tables("NechesRishon").Rows(0).Item("NechesId")
            lblAddress.Text = ds.Tables("NechesRishon").Rows(0).Item("Address")
            lblCity.Text = ds.Tables("NechesRishon").Rows(0).Item("City")
        End If
    End Sub

    Private Sub BdokMesimotTableExist()
        ' Databases of older versions have no reminders table; frmTizkorot needs it.
        If con.State = ConnectionState.Closed Then con.Open()
        Try
            ds.Clear()
            sql = "SELECT TizkoretId FROM tblTizkoret"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "BdokMesimot")
        Catch ex As Exception
            sql = "CREATE TABLE tblTizkoret (TizkoretId COUNTER PRIMARY KEY, NechesId INTEGER, TDate DATETIME, TTime TEXT(5), Butza BIT, Tizkoret MEMO)"
            Dim cmd As New OleDbCommand(sql, con)
            cmd.ExecuteNonQuery()
        End Try
        con.Close()
    End Sub

    Private Sub HagadarotTefasim()
        ' The days left are shown for a licence that ends: Demo and Rent.
        If NihulModoulType = "Demo" Or NihulModoulType = "Rent" Then
            prgYamimLeft.Maximum = Math.Max(1, DateDiff("d", NihulRegStartDate, NihulRegEndDate))
            prgYamimLeft.Value = Math.Min(Math.Max(0, YamimLeft), prgYamimLeft.Maximum)
            prgYamimLeft.Visible = True
            lblStatusTochna.Text = "נותרו " & YamimLeft & " ימים"
            lblStatusTochna.Visible = True
        End If
    End Sub

    Private Sub EmailMishtamesh()
        ' The committee's own address, kept with the current property.
        If con.State = ConnectionState.Closed Then con.Open()
        ds.Clear()
        sql = "SELECT VaadEmail FROM tblNeches WHERE NechesId = ?"
        da = New OleDbDataAdapter(sql, con)
        da.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        da.Fill(ds, "EmailMishtamesh")
        If ds.Tables("EmailMishtamesh").Rows.Count > 0 Then EmailSql = ds.Tables("EmailMishtamesh").Rows(0).Item("VaadEmail").ToString
        con.Close()
    End Sub

    Private Sub VaadbaitContact()
        ' The agent's details that the window's messages show.
        If con.State = ConnectionState.Closed Then con.Open()
        ds.Clear()
        sql = "SELECT FullName,Pel,Email,WebSite FROM tblSochen"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "Sochen")
        If ds.Tables("Sochen").Rows.Count > 0 Then
            SochenFullName = ds.Tables("Sochen").Rows(0).Item("FullName")
            SochenPel = ds.Tables("Sochen").Rows(0).Item("Pel")
            SochenEmail = ds.Tables("Sochen").Rows(0).Item("Email")
            SochenWebSite = ds.Tables("Sochen").Rows(0).Item("WebSite")
        End If
        con.Close()
    End Sub
#End Region

End Class
