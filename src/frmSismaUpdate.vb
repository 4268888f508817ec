Imports System.Data.OleDb

Public Class frmSismaUpdate

    ''' <summary>
    ''' Shared by the load and save handlers; each opens it before its own query and closes it
    ''' after, using the connection string DbProvider &amp; DbSource.
    ''' </summary>
    Dim con As New OleDbConnection
    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql As String
    Dim incDec As Integer
    Dim MaxRows As Integer

    Private Sub frmSismaUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        con.ConnectionString = DbProvider & DbSource
        txtNewSisma.Text = ""

        con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblUser"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "Sisma")
        ' Column 5 of the first row holds the current password; when tblUser has no rows the label
        ' shows 1234, the same value the save handler refuses as a new password.
        MaxRows = ds.Tables("Sisma").Rows.Count
        If MaxRows < 1 Then
            lblSismaCurrent.Text = "1234"
        Else
            lblSismaCurrent.Text = ds.Tables("Sisma").Rows(0).Item(5)
        End If
        con.Close()

    End Sub

    Private Sub btnSaveNewSisma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveNewSisma.Click
        If String.IsNullOrEmpty(txtNewSisma.Text) Then
            'check if password is empty
            MsgBox("לא הוקלדה סיסמא", MsgBoxStyle.Critical, "שגיאה")
        ElseIf txtNewSisma.Text = "1234" Then
            'check if password is the default one
            MsgBox("לא ניתן להגדיר סיסמא זו. נא הקלד סיסמא שונה", MsgBoxStyle.Critical, "סיסמא לא אפשרית")
            txtNewSisma.Text = ""
        Else
            con.Open()
            Try
                ds.Clear()
                ' The label's value picks the row to change, so only rows whose PasValid equals
                ' the current password are loaded.
                sql = "SELECT * FROM tblUser WHERE PasValid = ?"
                da = New OleDb.OleDbDataAdapter(sql, con)
                da.SelectCommand.Parameters.AddWithValue("?", lblSismaCurrent.Text)
                da.Fill(ds, "Idkun")
                ' The builder derives an UPDATE from this SELECT, which da.Update uses to write
                ' the edited row back.
                Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
                ' Only the first matching row is changed.
                ds.Tables("Idkun").Rows(0).Item(5) = txtNewSisma.Text
                da.Update(ds, "Idkun")
            Finally
                con.Close()
            End Try
            ' Reached only if nothing in the Try threw, since Finally closes the connection but
            ' does not catch.
            MsgBox("שמירת הסיסמא החדשה בוצעה בהצלחה", vbOKOnly, "שמירה")
            Me.Close()
        End If
    End Sub

    Private Sub txtNewSisma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNewSisma.KeyPress
        ' Pressing Enter (character 13) saves the same way as clicking the button.
        If e.KeyChar = Chr(13) Then
            Call btnSaveNewSisma_Click(sender, e)
        End If
    End Sub
End Class
