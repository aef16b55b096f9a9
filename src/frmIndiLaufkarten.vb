' Declares a Windows Forms window: labels, a combo box, buttons, a menu, two print documents and
' four data grids holding twenty-eight text columns between them. It also holds form-level working
' fields for file access, text, counters and arrays. The constructor builds the controls, and
' Dispose releases the designer container before handing off to the base form. Because the working
' fields are class-level, their values persist between event handlers rather than resetting on
' each call.
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIndiLaufkarten
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates and wires the controls, and every WithEvents field below is
    ''' Nothing until it has run, so any setup that touches a control must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone. The container can also be Nothing if no component ever needed it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base form releases its window handle and its child controls here.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls through Handles clauses, and assigning a
    ''' new object to such a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents lblIndiTurnier As System.Windows.Forms.Label
    Friend WithEvents lblAnzRunden As System.Windows.Forms.Label
    Friend WithEvents lblAnzSpieler As System.Windows.Forms.Label
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgrammBeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Two separate PrintDocument instances let each one carry its own PrintPage handler and page
    ''' state.
    ''' </summary>
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents lblLaukartHinw As System.Windows.Forms.Label
    Friend WithEvents lblTurAuswahl As System.Windows.Forms.Label
    Friend WithEvents CBTurAuswahl As System.Windows.Forms.ComboBox
    Friend WithEvents PanLauKa As System.Windows.Forms.Panel
    Friend WithEvents lblNummer As System.Windows.Forms.Label
    Friend WithEvents lblAnzSpiPaar As System.Windows.Forms.Label
    Friend WithEvents lblAnzBoRu As System.Windows.Forms.Label
    Friend WithEvents BtmAlleLaufK As System.Windows.Forms.Button
    Friend WithEvents BtmEinzelLaufk As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TBAnzBoRu As System.Windows.Forms.TextBox
    Friend WithEvents lblAnzRu As System.Windows.Forms.Label
    Friend WithEvents lblPaarNum As System.Windows.Forms.Label
    Friend WithEvents lblPaarNum2 As System.Windows.Forms.Label
    Friend WithEvents Btmzurück As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents DGVLaufkart As DataGridView
    Friend WithEvents PrüflaufToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lblLaufkartHinw2 As Label
    Friend WithEvents BtmAlleLauKTisch As Button
    Friend WithEvents lblNummer1 As Label
    Friend WithEvents DGVLaufKart1 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents lblNummer2 As Label
    Friend WithEvents DGVLaufKart2 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents lblNummer3 As Label
    Friend WithEvents DGVLaufKart3 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Class-level Dim fields are private to the form and keep their values across events. Strings
    ''' start as Nothing and Integers start as 0.
    ''' </summary>
    Dim LW As String
    ''' <summary>
    ''' The stream, reader and writer are held at form level, so a file opened in one method stays
    ''' open until it is closed explicitly; the Dispose above does not close them.
    ''' </summary>
    Dim st As FileStream
    Dim Br As BinaryReader
    Dim Bw As BinaryWriter
    Dim Diro As DirectoryInfo
    Dim Dat As FileInfo
    Dim pruf As String
    Dim TurMitgliedList As String
    ''' <summary>
    ''' Holds the most recent message box answer, so later code can branch on the user's last
    ''' choice.
    ''' </summary>
    Dim antwort As MsgBoxResult
    Dim TurNam As String
    Dim Clubname As String
    Dim kontr As Integer
    Dim cdru As Integer
    Dim ddru As Integer
    Dim GesTisch As Integer
    Dim DBVID1 As String
    Dim LK As String
    Dim prufo As String
    Dim bosa As String
    Dim bod As Integer
    Dim dx As Integer
    Dim von As Integer
    Dim bis As Integer
    ''' <summary>
    ''' Declared without bounds, so it is Nothing until it is ReDim'ed or assigned, and indexing it
    ''' earlier throws NullReferenceException.
    ''' </summary>
    Dim te() As Integer
    Dim Turkont As String
    Dim TurKontEin As String
    Dim TurKontAus As String
    Dim TurKontNeu As String
    Dim LauKa As Integer
    Dim Ti As Integer
    ''' <summary>
    ''' These Button fields lack WithEvents, so Handles clauses cannot bind to them and any handlers
    ''' must be attached with AddHandler.
    ''' </summary>
    Dim LaKa As Button
    Dim Bn As Button
    Dim LKNr As Integer
    Dim TiRu As Integer
    ''' <summary>
    ''' A plain reference that can point at any one of the four grids, letting one routine fill
    ''' whichever grid it is given.
    ''' </summary>
    Dim DGVLauf As DataGridView
    Dim SpiFe As Integer
    ''' <summary>
    ''' Two-dimensional and Nothing until ReDim'ed; ReDim Preserve can only resize its last
    ''' dimension.
    ''' </summary>
    Dim SpiNum(,) As Integer
End Class
