' Shows one of eleven report viewers, chosen by the shared Variables.ReviewIndicator value. On
' load, the form first hides every viewer, then makes the one matching the indicator visible,
' docks it to fill the form and refreshes it so it renders. The indicator is read only during
' Load, so callers must set it before the form is shown. Any value outside 1 to 11 leaves the form
' empty.
Imports Microsoft.Reporting
Imports Microsoft.Reporting.WinForms
Imports Microsoft.Win32
Imports System.Management
Imports System.Windows

Public Class frmReview


    ''' <summary>
    ''' Load fires once per form instance, so changing ReviewIndicator afterwards does not switch
    ''' the viewer on an already open form.
    ''' </summary>
    Private Sub frmReview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Every viewer is hidden first so that only the one selected below is visible, whatever
        ' the designer settings are.
        rpvKartisDayar.Visible = False
        rpvDayarim.Visible = False
        rpvLetter.Visible = False
        rpvTakbulim.Visible = False
        rpvAsefa.Visible = False
        rpvHotzaot.Visible = False
        rpvMaazan.Visible = False
        rpvGviya.Visible = False
        rpvBank.Visible = False
        rpvHafkadot.Visible = False
        rpvKabala.Visible = False

        ' Each value from 1 to 11 maps to exactly one viewer; for example, 5 shows rpvMaazan. Any
        ' other value matches no Case and nothing is shown.
        Select Case Variables.ReviewIndicator
            Case 1
                With rpvDayarim
                    .Visible = True
                    .Dock = DockStyle.Fill
                    ' RefreshReport processes and renders the report after the viewer is visible
                    ' and docked.
                    .RefreshReport()
                End With
            Case 2
                With rpvLetter
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 3
                With rpvAsefa
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 4
                With rpvHotzaot
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 5

                With rpvMaazan
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 6
                With rpvGviya
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 7
                With rpvBank
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 8
                With rpvHafkadot
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 9
                ' The case numbers do not follow the order of the hiding list above: 9 selects
                ' rpvTakbulim and 10 selects rpvKartisDayar.
                With rpvTakbulim
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 10
                With rpvKartisDayar
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 11
                With rpvKabala
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
        End Select


    End Sub

End Class
