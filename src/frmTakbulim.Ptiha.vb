' Sets up the payments form when it opens. The Load handler builds the shared connection string,
' runs Hagdarot, then lays the form out by TakbulimPeulaIndicator, which must be set before the
' form is shown. Values 1 and 2 show the entry panels with editable month boxes and place
' tlpTakbulim low. Values 3 and 4 move tlpTakbulim up under a search box. Value 5 shows
' tlpKartisDayar with read-only month boxes. Cases 1 to 4 finish by calling btnShow_Click, and a
' value outside 1 to 5 leaves the designer layout untouched.
Partial Public Class frmTakbulim
    Inherits System.Windows.Forms.Form

    Private Sub frmTakbulim_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        ' The string is a plain concatenation of the two shared values, set before Hagdarot and
        ' every loader below so that any of them using con sees the configured source.
        con.ConnectionString = DbProvider & DbSource

        Hagdarot()

        ' No Case Else, so any indicator outside 1 to 5 only gets the connection string and
        ' Hagdarot.
        Select Case TakbulimPeulaIndicator
            Case 1

                lblPeula.Text = "בחר את הדייר מהטבלה והוסף תקבול חדש"
                tlpTakbulNew.Visible = True
                tlpShnati.Visible = True
                txtGviyaShnati.Enabled = True
                lblSamen.Visible = True
                chkJan.Enabled = True
                chkFeb.Enabled = True
                chkMar.Enabled = True
                chkApr.Enabled = True
                chkMay.Enabled = True
                chkJun.Enabled = True
                chkJul.Enabled = True
                chkAug.Enabled = True
                chkSep.Enabled = True
                chkOct.Enabled = True
                chkNov.Enabled = True
                chkDec.Enabled = True
                With tlpTakbulim
                    .Visible = True
                    ' The grid starts at y 260 and stops 100 pixels above the form's height, e.g.
                    ' a form 800 high gives a grid 440 high whose bottom sits at 700.
                    .Location = New Point(1, 260)
                    .Height = Me.Height - 360
                End With
                ' In adding mode the save button is hidden while Matzav is 1 or 2 and shown for
                ' any other value.
                If Matzav = 1 Or Matzav = 2 Then
                    btnSave.Visible = False
                Else
                    btnSave.Visible = True
                End If
                ' The default payment method is set before the loaders run.
                cmbOfenTashlum.Text = "מזומן"
                LoadSugTakbul()
                LoadVMembers()
                LoadDayarimListForTakbulim()
                ' The click handler is called directly with Load's own sender and args so the grid
                ' is filled without a user click.
                btnShow_Click(sender, e)

            Case 2
                lblPeula.Text = "בחר את הדייר מהטבלה ואת התקבול הנדרש לעדכון"
                tlpTakbulNew.Visible = True
                tlpShnati.Visible = True
                txtGviyaShnati.Enabled = True
                lblSamen.Visible = True
                chkJan.Enabled = True
                chkFeb.Enabled = True
                chkMar.Enabled = True
                chkApr.Enabled = True
                chkMay.Enabled = True
                chkJun.Enabled = True
                chkJul.Enabled = True
                chkAug.Enabled = True
                chkSep.Enabled = True
                chkOct.Enabled = True
                chkNov.Enabled = True
                chkDec.Enabled = True
                With tlpTakbulim
                    .Visible = True
                    .Location = New Point(1, 260)
                    .Height = Me.Height - 360
                End With
                ' Update mode shows btnUpdate instead of touching btnSave, whose visibility stays
                ' as designed.
                btnUpdate.Visible = True
                LoadSugTakbul()
                LoadVMembers()
                LoadDayarimListForTakbulim()
                btnShow_Click(sender, e)

            Case 3
                lblPeula.Text = "בחר מהטבלה את התקבול למחיקה"
                With tlpTakbulim
                    .Visible = True
                    ' With no entry panels the grid moves up to y 70 and is 170 shorter, so on an
                    ' 800-high form its bottom again sits at 700.
                    .Location = New Point(1, 70)
                    .Height = Me.Height - 170
                End With
                With tlpTakbulim
                    .Location = New Point(1, 70)
                End With
                btnDelete.Visible = True
                txtSearch.Visible = True
                txtSearch.Text = ""
                lblSearch.Visible = True
                btnShow_Click(sender, e)

            Case 4
                lblPeula.Text = "רשימת תקבולים"

                With tlpTakbulim
                    .Visible = True
                    .Location = New Point(1, 70)
                    .Height = Me.Height - 170
                End With
                btnPrintTakbulimList.Visible = True
                txtSearch.Visible = True
                txtSearch.Text = ""
                lblSearch.Visible = True
                btnShow_Click(sender, e)

            ' The card view fills its own lists and does not call btnShow_Click.
            Case 5
                lblPeula.Text = "כרטיס תקבולי דייר"
                tlpShnati.Visible = True
                txtGviyaShnati.Enabled = False
                lblSamen.Visible = False
                chkJan.Enabled = False
                chkFeb.Enabled = False
                chkMar.Enabled = False
                chkApr.Enabled = False
                chkMay.Enabled = False
                chkJun.Enabled = False
                chkJul.Enabled = False
                chkAug.Enabled = False
                chkSep.Enabled = False
                chkOct.Enabled = False
                chkNov.Enabled = False
                chkDec.Enabled = False
                tlpKartisDayar.Visible = True
                LoadDayarimListForKartisDayar()
                LoadSugTakbulList()
                dtgKartisDayarimList.MultiSelect = False
                ' Requires the dayarim list to have loaded at least one row with a third cell,
                ' since Rows(0) and Cells(2) are indexed directly.
                dtgKartisDayarimList.Rows(0).Cells(2).Selected = True
                ' Giving the grid focus makes the selected cell the current one for keyboard
                ' navigation.
                dtgKartisDayarimList.Select()
                With tlpTakbulim
                    .Visible = True
                    .Location = New Point(1, 260)
                    .Height = Me.Height - 360
                End With
                btnPrintTakbulimList.Visible = True

        End Select


    End Sub

End Class
