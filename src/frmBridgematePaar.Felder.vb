' Declares the controls and form-wide working state of a Windows Forms window: menu items, a
' label, buttons, data grids with their text columns, and fields for a binary reader, file
' information, an OleDb connection, integer and string arrays and many scalar values. The controls
' are declared WithEvents, so handlers elsewhere in the partial class can attach to their events
' through Handles clauses. The constructor's only step is InitializeComponent. Dispose releases
' the components container and then hands off to the base Form.
Imports System.Data.OleDb
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBridgematePaar
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents rebinds any Handles-attached handlers whenever one of these fields is reassigned,
    ''' so replacing a control instance keeps its handlers wired.
    ''' </summary>
    Friend WithEvents VorhandenesTurnierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LaufkartenErstell3nToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The two DataGridView fields are the only grids declared here, and each column field below
    ''' belongs to one of them.
    ''' </summary>
    Friend WithEvents DGVTiLaufRunden As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtmScoreErgebnisse As System.Windows.Forms.Button
    Friend WithEvents DGVScoErsZet As System.Windows.Forms.DataGridView
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScoreNS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtmVerteilung As System.Windows.Forms.Button
    Friend WithEvents EinTurnierLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Public and Public-declared fields such as Br, Dat, TurNam, test, StaPa and TiZaUngerade can
    ''' be read and overwritten by any code holding the form, not only by this class.
    ''' </summary>
    Public Br As BinaryReader
    Public Dat As FileInfo
    Private TurMitgliedList As String
    Private antwort As MsgBoxResult
    Private Clubname As String
    Private dfDat As String
    Public TurNam As String
    Private kontr As Integer
    Private cdru As Integer
    Private ddru As Integer
    Private GesTisch As Integer
    Private dufe As Integer
    ''' <summary>
    ''' Tisch, LauKa and Pruf1 are declared without bounds, so each is Nothing until a ReDim or an
    ''' assignment gives it a size, and indexing it before then throws.
    ''' </summary>
    Private Tisch(,) As Integer
    ''' <summary>
    ''' One As clause types every name in the list, so all five are Integer and start at 0.
    ''' </summary>
    Private unbozeil, MPNS, MPOW, fp, fobo As Integer
    Private DBVID1, DBVID2, BS As String
    Private bofepa, bofepa1, bofepa2 As String
    Private LK As String
    Private LauKa(,) As String
    Private Pruf1() As String
    Public test As Integer
    Public StaPa As Integer
    Public TiZaUngerade As Integer
    ''' <summary>
    ''' Friend makes these fields reachable from anywhere in the same assembly, not only from this
    ''' form.
    ''' </summary>
    Friend abx, bbx, cbx, Nrx As Integer
    ''' <summary>
    ''' Every name here is a String and starts as Nothing, not as an empty string.
    ''' </summary>
    Friend erg, erg1, erg2, erg3, erge, erge1, ScNS, ergeb2, ergeb3, ergeb4, ergeb5 As String
    Private spsc As String
    Private SichBo As String
    Private pro As String
    Private conn As OleDbConnection
    ''' <summary>
    ''' Dim at class level is equivalent to Private, so er1 through er16 are visible only inside
    ''' this class.
    ''' </summary>
    Dim er1, er2, er3, er4, er5, er6, er7, er8, er9, er10, er11, er12, er13, er14, er15, er16 As String

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor and Dispose.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees the base Dispose still runs if disposing the container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects are
            ' left alone; the Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposes its child controls and releases the window handle.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
