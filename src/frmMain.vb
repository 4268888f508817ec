' Defines the designer half of the main Windows Forms window: the constructor builds the controls,
' and the Dispose override releases them. The class holds WithEvents references to the window's
' buttons, labels, layout panels, timer, text box, progress bar and web browser. It also holds
' form-level data fields for two database paths: a MySQL connection, adapter and DataSet with SQL
' text, and an OleDb connection with two adapter and DataSet pairs. Each field lives as long as
' the form instance and can be reached from the other parts of this partial class.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports Microsoft.Reporting.WinForms
Imports System.Management
Imports System
Imports System.Net.Mail
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The constructor only runs InitializeComponent, so any code that uses the controls has to run
    ''' after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose still runs if disposing the component
        ' container throws, so the form's own resources are released either way.
        Try
            ' The container is disposed only on an explicit Dispose, where disposing is True, and
            ' only when it was actually created.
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
    ''' WithEvents lets Handles clauses attach event handlers to these fields. Assigning a new
    ''' control to a field moves those handlers onto the new instance.
    ''' </summary>
    Friend WithEvents tmrNow As System.Windows.Forms.Timer
    Friend WithEvents btnIndexes As System.Windows.Forms.Button
    Friend WithEvents btnNov As System.Windows.Forms.Button
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    Friend WithEvents btnHotzaaUpdate As System.Windows.Forms.Button
    Friend WithEvents lblBasad As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblDay As System.Windows.Forms.Label
    Friend WithEvents txtMessages As System.Windows.Forms.TextBox
    Friend WithEvents btnDochIncomeExpense As System.Windows.Forms.Button
    Friend WithEvents btnDochBank As System.Windows.Forms.Button
    Friend WithEvents btnDochGviyaShnati As System.Windows.Forms.Button
    Friend WithEvents btnGibuy As System.Windows.Forms.Button
    Friend WithEvents btnRemote As System.Windows.Forms.Button
    Friend WithEvents btnTochnaPay As System.Windows.Forms.Button
    Friend WithEvents btnShonotWebSite As System.Windows.Forms.Button
    Friend WithEvents btnContact As System.Windows.Forms.Button
    Friend WithEvents tlpPticha As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblSoftwareVersionLast As System.Windows.Forms.Label
    Friend WithEvents lblSoftwareVersion As System.Windows.Forms.Label
    Friend WithEvents lblNoNeedUpdate As System.Windows.Forms.Label
    Friend WithEvents btnShadregNow As System.Windows.Forms.Button
    Friend WithEvents lblStatusTochna As System.Windows.Forms.Label
    Friend WithEvents prgYamimLeft As System.Windows.Forms.ProgressBar
    Friend WithEvents btnHafkadot As System.Windows.Forms.Button
    Friend WithEvents btnForum As System.Windows.Forms.Button
    Friend WithEvents tlpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpKoteret As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpTitle As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpDayarim As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpTakbulim As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpHotzaot As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpNeches As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpColorButtons As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpShonot As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpMaazan As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpStatus As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnMesimot As System.Windows.Forms.Button
    Friend WithEvents wbrBmkol As System.Windows.Forms.WebBrowser

    Dim MoneClicks As Integer = 0

    ''' <summary>
    ''' The MySQL connection object is created here but not opened, and strConn and sqlS stay
    ''' Nothing until they are assigned.
    ''' </summary>
    Dim conS As New MySqlConnection
    Dim strConn As String
    Dim dsS As New DataSet
    Dim daS As New MySqlDataAdapter
    Dim sqlS As String

    Dim SachShemot As Integer
    Dim EmailSql As String

    ''' <summary>
    ''' The OleDb connection is likewise created unopened, so it needs a connection string before it
    ''' can be used.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection
    Dim ds As New DataSet
    Dim da As New OleDb.OleDbDataAdapter

    Dim sql As String
    Dim incDec As Integer
    Dim MaxRows As Integer

    ''' <summary>
    ''' This second adapter and DataSet, with their own SQL text and counters, are kept apart from
    ''' ds and da so two result sets can be held at the same time.
    ''' </summary>
    Dim dsDL As New DataSet
    Dim daDL As New OleDb.OleDbDataAdapter
    Dim sqlDL As String
    Dim incDecDL As Integer
    Dim MaxRowsDL As Integer
    Dim NechesIdRek As Long

    Dim SachDayarim As Integer
    Dim SachPeulot As Integer
    Dim SachNechasim As Integer
    Dim MechubarInternet As Byte

End Class
