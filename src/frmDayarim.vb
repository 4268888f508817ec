' Defines a Windows form: its control fields, its data-access state and its disposal and
' construction logic. The constructor calls InitializeComponent, and Dispose frees the components
' container before releasing the form itself. Class-level state is one OleDb connection plus five
' parallel groups (unsuffixed, NW, UC, DE, SH), each holding a DataSet, an adapter, a query string
' and two integer counters. A final set of name, number and id fields holds values shared between
' the form's methods.
Imports VaadBait.MainModule
Imports VaadBait.Dayarim
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports Microsoft.Reporting.WinForms
Imports VaadBait.MishtatfimModule

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDayarim
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' The container is touched only on an explicit Dispose (disposing True), never from a
            ' finalizer. The Nothing check covers a form that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call releases the window handle and the child controls, so it must run on
            ' every path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive these controls' events. Each field
    ''' stays Nothing until it is assigned, so no control may be used before construction finishes.
    ''' </summary>
    Friend WithEvents txtSubjectCoose As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtMishtatfim As System.Windows.Forms.TextBox
    Friend WithEvents lblHuskamChoose As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lblSachMishtatfimChoose As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblNidcha As System.Windows.Forms.Label
    Friend WithEvents lblNeged As System.Windows.Forms.Label
    Friend WithEvents lblBead As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents lblVaadMemberChoose As System.Windows.Forms.Label
    Friend WithEvents btnAsefaEmail As System.Windows.Forms.Button
    Friend WithEvents btnLetterEmail As System.Windows.Forms.Button
    Friend WithEvents btnLetterPrint As System.Windows.Forms.Button
    Friend WithEvents btnLetterNew As System.Windows.Forms.Button
    Friend WithEvents btnLetterSave As System.Windows.Forms.Button
    Friend WithEvents btnLetterDelete As System.Windows.Forms.Button
    Friend WithEvents txtToLetterNew As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtTochenLetterNew As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtLdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtLdateHistory As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtTochenHistory As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lblLettersNote As System.Windows.Forms.Label
    Friend WithEvents txtToHistory As System.Windows.Forms.TextBox
    Friend WithEvents dtgLettersHistory As System.Windows.Forms.DataGridView
    Friend WithEvents dtgDayarimLetter As System.Windows.Forms.DataGridView
    Friend WithEvents dtgLetterNew As System.Windows.Forms.DataGridView
    Friend WithEvents dtgAsefotDayarimList As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    Friend WithEvents tlpPirteyDayar As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpDayarim As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpAsefatDayarimNew As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpAsefotDayarim As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpDayarNewLetter As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpDayarimLetters As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel

    ''' <summary>
    ''' Class-level Dim fields are Private, so this connection and the groups below are reachable
    ''' only inside this form.
    ''' </summary>
    Dim con As New OleDbConnection
    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql As String
    ''' <summary>
    ''' incDec and MaxRows are Integers that start at 0 on every new form until code assigns them.
    ''' </summary>
    Dim incDec As Integer

    Dim MaxRows As Integer

    ''' <summary>
    ''' The NW group mirrors the first group with its own DataSet and adapter, so filling one does
    ''' not replace the other's tables.
    ''' </summary>
    Dim dsNW As New DataSet
    Dim daNW As New OleDbDataAdapter
    Dim sqlNW As String
    Dim incDecNW As Integer
    Dim MaxRowsNW As Integer

    ''' <summary>
    ''' The UC group has the same shape as the groups above, with separate objects and counters that
    ''' also start at 0.
    ''' </summary>
    Dim dsUC As New DataSet
    Dim daUC As New OleDbDataAdapter
    Dim sqlUC As String
    Dim incDecUC As Integer

    Dim MaxRowsUC As Integer

    ''' <summary>
    ''' The DE group is another independent DataSet, adapter and query set.
    ''' </summary>
    Dim dsDE As New DataSet
    Dim daDE As New OleDbDataAdapter
    Dim sqlDE As String
    Dim incDecDE As Integer

    Dim MaxRowsDE As Integer

    ''' <summary>
    ''' The SH group is the last independent data group; MaxRowsSH starts at 0 like the other
    ''' counters.
    ''' </summary>
    Dim dsSH As New DataSet
    Dim daSH As New OleDbDataAdapter
    Dim sqlSH As String
    Dim incDecSH As Integer
    Dim MaxRowsSH As Integer


    ''' <summary>
    ''' The Long ids and numbers below default to 0 and the String defaults to Nothing until a
    ''' method assigns them.
    ''' </summary>
    Dim LnameMishtatef As String
    Dim DiraNumMishtatef As Long
    Dim MisparDiraAcharon As Long
    Dim AsefaIdChadasha As Long
    ''' <summary>
    ''' As a Byte, this field holds only 0 to 255; assigning 256 raises an OverflowException.
    ''' </summary>
    Dim AsedaIndicator As Byte
    Dim AsefaIdChoose As Long
    Dim LetterIdChoose As Long
    Dim DayarIdLetter As Long
    Dim NechesIdLetter As Long

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field is Nothing until
    ''' it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
