' Declares the fields and controls of a Windows Forms window: module-level strings, integers,
' unsized arrays, file stream and binary reader/writer handles, and a publicly exposed OleDb
' connection. Its data grids, menu items and button are declared WithEvents so that event handlers
' can attach to them through Handles clauses. Construction consists only of the
' InitializeComponent call, and Dispose releases the components container before handing off to
' the base Form.
Imports System.IO
Imports System.Data.OleDb
Imports System.IO.File
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBridgemate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One Dim line with a single trailing As clause gives every listed name that type, so all five
    ''' are String and start as Nothing.
    ''' </summary>
    Dim LW, ClubNum, pruf, pruf0, dfDat As String
    Dim antwort As MsgBoxResult
    ''' <summary>
    ''' Tisch is public and has no bounds, so it stays Nothing until some code ReDims or assigns it,
    ''' and indexing it before then throws NullReferenceException.
    ''' </summary>
    Public Tisch(,) As String
    Dim LK, BS As String
    ''' <summary>
    ''' LauKa is likewise unsized and Nothing until it is ReDimmed or assigned.
    ''' </summary>
    Dim LauKa(,) As String
    ''' <summary>
    ''' All twenty names are Integer and start at zero until assigned.
    ''' </summary>
    Dim MovPa, FePa, anzRu, anzBoRu, anzAbt, anzAbtges, comp, sect, anzTi, fp, ugerTiZa, Bod, fobo, MPNS, MPOW, unbozeil, abx, bbx, bf, zen As Integer
    Dim erg, erge, erge1, erg1, ScNS, spsc, SichBo, pro, can, TurNam As String
    ''' <summary>
    ''' StaPa is Public, so code outside this form can read and set it; it defaults to zero.
    ''' </summary>
    Public StaPa As Integer

    ''' <summary>
    ''' The stream, reader, writer and file-system objects are fields rather than locals, so they
    ''' can stay open across method calls; each is Nothing until assigned.
    ''' </summary>
    Dim st As System.IO.FileStream
    Dim Br As BinaryReader
    Dim Bw As BinaryWriter
    Dim Diro As DirectoryInfo
    Dim Dat As FileInfo
    ''' <summary>
    ''' The connection is Public, so other classes can share it; it is Nothing until assigned.
    ''' </summary>
    Public conn As OleDbConnection
    ''' <summary>
    ''' The first As Boolean ends the first group, so pruf2 and pruf4 are Boolean arrays and the
    ''' three bofepa names are plain Strings. The arrays are unsized and Nothing.
    ''' </summary>
    Dim pruf2(), pruf4() As Boolean, bofepa, bofepa1, bofepa2 As String
    ''' <summary>
    ''' Both are unsized String arrays that stay Nothing until ReDimmed.
    ''' </summary>
    Dim Pruf1(), pruf3() As String

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally ensures the base Dispose still runs if disposing the components container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone. The Nothing check covers a form that never created a components
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form's Dispose releases the window handle and the child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new instance to one of these fields moves any Handles-clause
    ''' handlers to that instance.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The DataGridView fields are reached by name from the form's other code, and their columns
    ''' are declared as separate fields.
    ''' </summary>
    Friend WithEvents DGVScoErsZet As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVScoreZet As System.Windows.Forms.DataGridView
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These menu items and the menu strip are the form's menu.
    ''' </summary>
    Friend WithEvents ProgrammBeendeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeiteSchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' The button's Click can be bound with a Handles clause because the field is WithEvents.
    ''' </summary>
    Friend WithEvents BtmScoreErgebnisse As System.Windows.Forms.Button
    Friend WithEvents DGVMitglieder As System.Windows.Forms.DataGridView
    Friend WithEvents DGVLaufkart As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVLaufKart2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVSiegliste As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVTiLaufRunden As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
