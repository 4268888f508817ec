' Declares the designer half of a Windows Form: its labels, a summary grid and layout panels, plus
' the state its other code shares. That state is one OleDb connection and, for each of several
' queries, a DataSet, an adapter, SQL text and row counters, along with running totals, counters
' and date fields.
Imports System
Imports System.Data.Sql
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDochIncomeExpense
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because the WithEvents control fields stay Nothing until
    ''' it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose (disposing True), and only if
            ' the designer created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any Handles clauses on them connect
    ''' automatically, and assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents dtgSikum As System.Windows.Forms.DataGridView
    Friend WithEvents tlpHotzaot As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpTakbulim As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblOutKamutHbankait As System.Windows.Forms.Label
    Friend WithEvents lblOutSachHbankait As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblIncomeKamutHbankait As System.Windows.Forms.Label
    Friend WithEvents lblIncomeSachHbankait As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label

    ''' <summary>
    ''' All adapters can share this one connection, while each suffix group (BD, TK, HO, HS, TS)
    ''' keeps its own DataSet, SQL and counters so one query's results never overwrite another's.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection
    Dim ds As New DataSet
    Dim da As New OleDb.OleDbDataAdapter
    Dim sql As String
    Dim incDec As Integer 'MaxRows-= IncDec
    Dim MaxRows As Integer

    Dim dsBD As New DataSet
    Dim daBD As New OleDb.OleDbDataAdapter
    Dim sqlBD As String
    Dim incDecBD As Integer 'MaxRows-= IncDec
    Dim MaxRowsBD As Integer

    Dim dsTK As New DataSet
    Dim daTK As New OleDb.OleDbDataAdapter
    Dim sqlTK As String
    Dim incDecTK As Integer 'MaxRows-= IncDec
    Dim MaxRowsTK As Integer

    Dim dsHO As New DataSet
    Dim daHO As New OleDb.OleDbDataAdapter
    Dim sqlHO As String
    Dim incDecHO As Integer 'MaxRows-= IncDec
    Dim MaxRowsHO As Integer

    Dim dsHS As New DataSet
    Dim daHS As New OleDb.OleDbDataAdapter
    Dim dtHS As DataTable
    Dim drHS As DataRow
    Dim sqlHS As String
    Dim incDecHS As Integer 'MaxRows-= IncDec
    Dim MaxRowsHS As Integer

    Dim dsTS As New DataSet
    Dim daTS As New OleDb.OleDbDataAdapter
    Dim dtTS As DataTable
    Dim drTS As DataRow
    Dim sqlTS As String
    Dim incDecTS As Integer 'MaxRows-= IncDec
    Dim MaxRowsTS As Integer

    ''' <summary>
    ''' The Sach totals are Double and the Kamut totals are Integer, and they are paired by suffix.
    ''' </summary>
    Dim OutSachMezuman As Double
    Dim OutSachChecks As Double
    Dim OutSachAshray As Double
    Dim OutSachKeva As Double
    Dim OutSachTcheshbon As Double
    Dim OutSachHbankait As Double

    Dim OutKamutChecks As Integer
    Dim OutKamutAshray As Integer
    Dim OutKamutKeva As Integer
    Dim OutKamutTcheshbon As Integer
    Dim OutKamutHbankait As Integer

    Dim Mone As Long
    Dim MoneIn As Long


    Dim RecCountBigger As Long
    ''' <summary>
    ''' VB bounds are inclusive, so this array is 5 by 1001 (0–4, 0–1000), and index 1001 throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Dim RecValues(4, 1000) As String

    ''' <summary>
    ''' Each string here has a matching Date field below, one pair for From, To and ItratPtichaDate.
    ''' </summary>
    Dim FromTemp As String
    Dim ToTemp As String
    Dim ItratPtichaDateTemp As String

    Dim dteFromTemp As Date
    Dim dteToTemp As Date
    Dim dteItratPtichaDateTemp As Date

    Dim SachSchumTakbulim As Double
    Dim SachSchumHotzaot As Double
    Dim ItratPtichaBank As Double
    Dim SachSikumKolel As Double
End Class
