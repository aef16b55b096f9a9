' Holds the designer half of a Windows Forms form. The constructor builds the controls, and
' Dispose releases the designer's component container. The class also declares grid columns, menu
' items and a help label as Friend WithEvents fields, plus class-level fields for file access, a
' message box answer and string, number and array values. Because these are fields rather than
' locals, every method of this partial class shares them. None is initialised here, so strings and
' arrays start as Nothing and numbers start as zero.
Imports System.IO
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm3DGAddieren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Friend fields hold Nothing until assigned, so any code added here that uses the controls
    ''' belongs after InitializeComponent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base Form cleanup still runs even if disposing the container
        ' throws.
        Try
            ' The container is disposed only on an explicit Dispose call; when disposing is False,
            ' managed objects must not be touched, and components stays Nothing if no component
            ' was added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these columns through Handles clauses.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Declared WithEvents like the columns, so their Click and other events can be handled with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents ClubpunkteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblHilfe As System.Windows.Forms.Label

    Dim LW As String 'Speichert Laufwerk
    ''' <summary>
    ''' The stream, reader and writer are fields, so they stay open across method calls until closed
    ''' explicitly; the Dispose above does not close them.
    ''' </summary>
    Dim st As FileStream
    Dim Br As BinaryReader
    Dim Bw As BinaryWriter
    Dim Diro As DirectoryInfo
    Dim Dat As FileInfo
    ''' <summary>
    ''' Kept as a field so the answer outlives the method that showed the message box.
    ''' </summary>
    Dim antwort As MsgBoxResult
    ''' <summary>
    ''' In a Dim with several names and one As clause, every name gets that type, so all eight here
    ''' are String, not just the last.
    ''' </summary>
    Dim DBVID1, DBVID2, TurDG, TurNam, FünfzigProz, luftles, Fehlpaar1, Fehlpaar2 As String
    Dim yx, a, b, c, d, FünfProz, Multi, Divi, bf, TiZahl As Integer
    ''' <summary>
    ''' Decimal keeps these two values free of binary floating-point rounding.
    ''' </summary>
    Dim fünfprozauf1, fünfprozauf2 As Decimal
    Dim Proz501, Proz502, Proz503 As String
    Dim seiten As Integer
    Dim Proz501neu, proz502neu, Proz503neu As Integer
    Dim pruf As String
    ''' <summary>
    ''' Each is a string array left Nothing until assigned, so indexing one earlier raises a
    ''' NullReferenceException.
    ''' </summary>
    Dim pruf1, pruf2, pruf3, pruf4 As String()

End Class
