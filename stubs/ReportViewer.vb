' Stand-in for Microsoft's report viewer (Microsoft.Reporting.WinForms), a Windows renderer that
' no package serves here. It keeps the data sources and parameters that the forms hand it and, on
' RefreshReport, shows the parameters and the rows of its first data source in a grid, so a
' person sees what the job computed. The .rdlc layouts are not drawn.
Imports System.Collections.ObjectModel

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportParameter
        Public Property Name As String
        Public Property Value As String
        Public Property Visible As Boolean

        Public Sub New(ByVal name As String, ByVal value As String, ByVal visible As Boolean)
            Me.Name = name
            Me.Value = value
            Me.Visible = visible
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public ReadOnly Property Parameters As New List(Of ReportParameter)
        Public Property ReportEmbeddedResource As String
        Public Property EnableExternalImages As Boolean

        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                If p Is Nothing Then Continue For
                Me.Parameters.RemoveAll(Function(x) x.Name = p.Name)
                Me.Parameters.Add(p)
            Next
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Friend ReadOnly grdParameters As New DataGridView
        Friend ReadOnly grdRows As New DataGridView

        Public Sub New()
            grdParameters.Dock = DockStyle.Top
            grdParameters.Height = 150
            grdParameters.ReadOnly = True
            grdRows.Dock = DockStyle.Fill
            grdRows.ReadOnly = True
            Controls.Add(grdRows)
            Controls.Add(grdParameters)
        End Sub

        Public Sub RefreshReport()
            Dim tblParameters As New DataTable("Parameters")
            tblParameters.Columns.Add("Name")
            tblParameters.Columns.Add("Value")
            For Each p As ReportParameter In LocalReport.Parameters
                tblParameters.Rows.Add(p.Name, p.Value)
            Next
            grdParameters.DataSource = tblParameters
            grdRows.DataSource = If(LocalReport.DataSources.Count > 0, LocalReport.DataSources(0).Value, Nothing)
        End Sub
    End Class

End Namespace
