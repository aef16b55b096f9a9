' The designer half of a Windows Forms form, declaring its controls, four data grids plus text
' boxes, a menu, a combo box, a label pair and three buttons, together with class-level fields for
' binary file access and shared working state. The constructor calls InitializeComponent, which in
' the designer pattern creates the controls and assigns them to these fields. Dispose releases the
' designer's component container before the base form is torn down.
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIndiPruef
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so assigning a control to one of these fields attaches any handlers
    ''' whose Handles clauses name it. Reassigning the field moves those handlers to the new
    ''' control.
    ''' </summary>
    Friend WithEvents DGVAussetz As System.Windows.Forms.DataGridView
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVTiLaufIndi As System.Windows.Forms.DataGridView
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBRundAusIndi As System.Windows.Forms.TextBox
    Friend WithEvents TBTiLau As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Menu items are WithEvents fields too, so their Click handlers bind through Handles clauses
    ''' rather than AddHandler.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeiteSchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgrammBeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblIndiTurnier As System.Windows.Forms.Label
    Friend WithEvents lblTurAuswahl As System.Windows.Forms.Label
    Friend WithEvents CBTurAuswahl As System.Windows.Forms.ComboBox
    Friend WithEvents DGVPruefBoard As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These buttons are Friend, so other code in the same assembly can reach them directly as well
    ''' as through the form.
    ''' </summary>
    Friend WithEvents BtmErstRund As System.Windows.Forms.Button
    Friend WithEvents BtmLetztRunde As System.Windows.Forms.Button
    Friend WithEvents BtmWerSetzAus As System.Windows.Forms.Button
    Friend WithEvents DGVAusza As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' A class-level Dim is Private in Visual Basic. These fields keep their values between event
    ''' handlers, so every handler that touches them shares one copy.
    ''' </summary>
    Dim LW As String
    ''' <summary>
    ''' Nothing here opens the stream or creates the reader and writer. Each stays Nothing until
    ''' code assigns it, and using it before then throws NullReferenceException.
    ''' </summary>
    Dim st As FileStream
    Dim Br As BinaryReader
    Dim Bw As BinaryWriter
    Dim Diro As DirectoryInfo
    Dim Dat As FileInfo
    Dim pruf As String
    Dim pru1() As String
    Dim TurMitgliedList As String
    Dim antwort As MsgBoxResult
    ''' <summary>
    ''' In VB.NET a single As clause types every name in the list, so both variables here are String
    ''' and start as Nothing.
    ''' </summary>
    Dim TurNam, Clubname As String
    Dim kontr As Integer
    ''' <summary>
    ''' Both are Integer because they share one As clause, and like the other Integer fields they
    ''' start at 0.
    ''' </summary>
    Dim cdru, ddru As Integer
    Dim GesTisch As Integer
    Dim DBVID1, LK As String
    Dim prufo As String
    Dim test As Integer
    Dim Turkont, TurKontEin, TurKontAus, TurKontNeu As String
    Dim LauKa, Ti As Integer
    ''' <summary>
    ''' Both fields are typed Button and start as Nothing.
    ''' </summary>
    Dim LaKa, Bn As Button
    Dim LKNr, TiRu As Integer
    Dim DGVLauf As DataGridView
    Dim SpiFe As Integer
    ''' <summary>
    ''' A two-dimensional Integer array with no bounds, so it is Nothing until a ReDim or an
    ''' assignment gives it a size.
    ''' </summary>
    Dim SpiNum(,) As Integer

    ''' <summary>
    ''' The controls must be created by InitializeComponent before any handler reads these fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees the base Dispose still runs if disposing the container throws.
        Try
            ' The container is only disposed on an explicit Dispose call, when disposing is True,
            ' not during finalization. The Nothing check covers a form whose container was never
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base class disposes the form's own window and child controls, so this call comes
            ' last in every path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
