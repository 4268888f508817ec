' Declares the designer-side half of a Windows Forms form and its form-level data fields. The
' visible parts are twelve checkboxes named by month, a year combo box, a text box, many labels,
' two DataGridViews, and nested layout panels. The data fields are one shared OleDbConnection and
' ten parallel groups, each holding a DataSet, an OleDbDataAdapter, a SQL string and two integer
' counters, told apart by a two-letter suffix or none. The constructor calls InitializeComponent
' first, so the controls exist before other code uses them, and Dispose releases the component
' container.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTakbulim
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The twelve month checkboxes are declared WithEvents, so Handles clauses in this class can
    ''' bind their events; their declaration order does not follow calendar order.
    ''' </summary>
    Friend WithEvents chkJul As System.Windows.Forms.CheckBox
    Friend WithEvents chkAug As System.Windows.Forms.CheckBox
    Friend WithEvents chkSep As System.Windows.Forms.CheckBox
    Friend WithEvents chkOct As System.Windows.Forms.CheckBox
    Friend WithEvents chkNov As System.Windows.Forms.CheckBox
    Friend WithEvents chkDec As System.Windows.Forms.CheckBox
    Friend WithEvents chkMay As System.Windows.Forms.CheckBox
    Friend WithEvents chkJun As System.Windows.Forms.CheckBox
    Friend WithEvents chkMar As System.Windows.Forms.CheckBox
    Friend WithEvents chkApr As System.Windows.Forms.CheckBox
    Friend WithEvents chkFeb As System.Windows.Forms.CheckBox
    Friend WithEvents chkJan As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbShana As System.Windows.Forms.ComboBox
    Friend WithEvents txtGviyaShnati As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblDiraNumK As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is one of two DataGridViews on the form, the other being dtgSugTakbul; each grid is
    ''' filled independently of the other.
    ''' </summary>
    Friend WithEvents dtgKartisDayarimList As System.Windows.Forms.DataGridView
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblLnameK As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents dtgSugTakbul As System.Windows.Forms.DataGridView
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents lblEmailK As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lblAvodaK As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lblPelK As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lblTelK As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lblPaeilK As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblStatusk As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblDayar2K As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblDayar1K As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblChyuvItra As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblChyuvShulam As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblChyuvChodshi As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblChyuvLoShulam As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents tlpTakbulim As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpKartisDayar As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpTakbulNew As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpShnati As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblAtraa As System.Windows.Forms.Label

    ''' <summary>
    ''' This is the only connection field, and it is created with no connection string;
    ''' ConnectionString must be set before any adapter opens it, otherwise OleDbConnection.Open
    ''' throws InvalidOperationException.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' This starts the first of ten field groups, and the NW, TU, SV, KN, VM, TK, DE, GV and UC
    ''' groups repeat its five fields. Each group keeps its own DataSet and adapter, so one query's
    ''' tables stay separate from another's.
    ''' </summary>
    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql As String
    ''' <summary>
    ''' Both counters are Integer fields that start at 0. Nothing shown here assigns them, so any
    ''' code reading them before a fill sees 0.
    ''' </summary>
    Dim incDec As Integer
    Dim MaxRows As Integer

    Dim dsNW As New DataSet
    Dim daNW As New OleDbDataAdapter
    Dim sqlNW As String
    Dim incDecNW As Integer
    Dim MaxRowsNW As Integer

    Dim dsTU As New DataSet
    Dim daTU As New OleDbDataAdapter
    Dim sqlTU As String
    Dim incDecTU As Integer
    Dim MaxRowsTU As Integer

    Dim dsSV As New DataSet
    Dim daSV As New OleDbDataAdapter
    Dim sqlSV As String
    Dim incDecSV As Integer
    Dim MaxRowsSV As Integer

    Dim dsKN As New DataSet
    Dim daKN As New OleDbDataAdapter
    Dim sqlKN As String
    Dim incDecKN As Integer
    Dim MaxRowsKN As Integer

    Dim dsVM As New DataSet
    Dim daVM As New OleDbDataAdapter
    Dim sqlVM As String
    Dim incDecVM As Integer
    Dim MaxRowsVM As Integer

    Dim dsTK As New DataSet
    Dim daTK As New OleDbDataAdapter
    Dim sqlTK As String
    Dim incDecTK As Integer
    Dim MaxRowsTK As Integer

    Dim dsDE As New DataSet
    Dim daDE As New OleDbDataAdapter
    Dim sqlDE As String
    Dim incDecDE As Integer
    Dim MaxRowsDE As Integer

    Dim dsGV As New DataSet
    Dim daGV As New OleDbDataAdapter
    Dim sqlGV As String
    Dim incDecGV As Integer
    Dim MaxRowsGV As Integer

    Dim dsUC As New DataSet
    Dim daUC As New OleDbDataAdapter
    Dim sqlUC As String
    Dim incDecUC As Integer
    Dim MaxRowsUC As Integer

    ''' <summary>
    ''' These selection fields are form-level, so their values persist between event handler calls.
    ''' The numeric fields default to 0 and the String fields to Nothing rather than an empty
    ''' string, so code reading them before assignment must allow for Nothing.
    ''' </summary>
    Dim VaadBaitRowIndex As Integer
    Dim TakbulIdChoose As Long
    Dim DiraNumChoose As Long
    Dim DayarIdChoose As Long
    Dim LnameChoose As String
    Dim PerutChoose As String
    ''' <summary>
    ''' SchumChoose and SachSchumKolel are Double, so values stored here use binary floating point;
    ''' adding 0.1 and 0.2 yields 0.30000000000000004 rather than exactly 0.3.
    ''' </summary>
    Dim SchumChoose As Double
    Dim ShemSugTakbul As String
    Dim SugTakbulKartisDayar As String
    Dim SachSchumKolel As Double

    ''' <summary>
    ''' InitializeComponent must run before any code that uses the WithEvents controls, so further
    ''' setup belongs after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the components throws, so the
        ' form's window handle and child controls are still released.
        Try
            ' The disposing argument is False on the finalizer path, and then managed components
            ' must not be touched. The variable components stays Nothing when the designer created
            ' no container components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
