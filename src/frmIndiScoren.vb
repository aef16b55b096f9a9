' Declares the state of a Windows Forms form and holds no method bodies. One group is the
' controls, each a WithEvents field: many buttons, a group box, a panel, two text boxes, three
' rich text boxes, two data grid views with their text columns, and a menu strip with its items.
' The other group is private working fields for binary file access, text, counters and arrays.
' Every field is an instance field, so each open form keeps its own copies and every member of the
' class can read and change them.
Imports System.IO
Imports System.Math
Imports System.Drawing.Printing


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIndiScoren
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so methods of this class can subscribe to its
    ''' events with a Handles clause. Assigning a different object to such a field moves those
    ''' subscriptions from the old object to the new one.
    ''' </summary>
    Friend WithEvents Btm1120 As System.Windows.Forms.Button
    Friend WithEvents Btm90 As System.Windows.Forms.Button
    Friend WithEvents Btm290 As System.Windows.Forms.Button
    Friend WithEvents Btm490 As System.Windows.Forms.Button
    Friend WithEvents Btm890 As System.Windows.Forms.Button
    Friend WithEvents Btm1090 As System.Windows.Forms.Button
    Friend WithEvents Btm1290 As System.Windows.Forms.Button
    Friend WithEvents Btm2090 As System.Windows.Forms.Button
    Friend WithEvents Btm1690 As System.Windows.Forms.Button
    Friend WithEvents Btm1790 As System.Windows.Forms.Button
    Friend WithEvents Btm1490 As System.Windows.Forms.Button
    Friend WithEvents Btm1190 As System.Windows.Forms.Button
    Friend WithEvents Btm2290 As System.Windows.Forms.Button
    Friend WithEvents Btm990 As System.Windows.Forms.Button
    Friend WithEvents Btm790 As System.Windows.Forms.Button
    Friend WithEvents Btm690 As System.Windows.Forms.Button
    Friend WithEvents Btm590 As System.Windows.Forms.Button
    Friend WithEvents Btm1390 As System.Windows.Forms.Button
    Friend WithEvents Btm190 As System.Windows.Forms.Button
    Friend WithEvents Btm80 As System.Windows.Forms.Button
    Friend WithEvents Btm280 As System.Windows.Forms.Button
    Friend WithEvents Btm380 As System.Windows.Forms.Button
    Friend WithEvents Btm480 As System.Windows.Forms.Button
    Friend WithEvents Btm880 As System.Windows.Forms.Button
    Friend WithEvents Btm1080 As System.Windows.Forms.Button
    Friend WithEvents Btm1280 As System.Windows.Forms.Button
    Friend WithEvents Btm1680 As System.Windows.Forms.Button
    Friend WithEvents Btm1880 As System.Windows.Forms.Button
    Friend WithEvents Btm1480 As System.Windows.Forms.Button
    Friend WithEvents Btm1380 As System.Windows.Forms.Button
    ''' <summary>
    ''' Being WithEvents, these menu item fields let a Click handler be bound through Handles, the
    ''' same way as for the buttons.
    ''' </summary>
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Btm1180 As System.Windows.Forms.Button
    Friend WithEvents Btm980 As System.Windows.Forms.Button
    Friend WithEvents Btm780 As System.Windows.Forms.Button
    Friend WithEvents Btm680 As System.Windows.Forms.Button
    Friend WithEvents Btm580 As System.Windows.Forms.Button
    Friend WithEvents Btm180 As System.Windows.Forms.Button
    Friend WithEvents Btm50 As System.Windows.Forms.Button
    Friend WithEvents Btm70 As System.Windows.Forms.Button
    Friend WithEvents Btm250 As System.Windows.Forms.Button
    Friend WithEvents Btm350 As System.Windows.Forms.Button
    Friend WithEvents Btm450 As System.Windows.Forms.Button
    Friend WithEvents Btm850 As System.Windows.Forms.Button
    Friend WithEvents Btm1050 As System.Windows.Forms.Button
    Friend WithEvents Btm1250 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Btm2050 As System.Windows.Forms.Button
    Friend WithEvents Btm1650 As System.Windows.Forms.Button
    Friend WithEvents Btm1850 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BoardsDruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrivatscoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClubpunkteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TurnierdatenAufDenStickToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RTBPrivatSco As System.Windows.Forms.RichTextBox
    Friend WithEvents RTBBoards As System.Windows.Forms.RichTextBox
    Friend WithEvents RTBSiegList As System.Windows.Forms.RichTextBox
    Friend WithEvents BtmSplitScore As System.Windows.Forms.Button
    ''' <summary>
    ''' A DataGridView cell stores its Value as Object, so code that does arithmetic on grid
    ''' contents has to convert each value first and must allow for an empty cell, whose Value can
    ''' be Nothing.
    ''' </summary>
    Friend WithEvents DGVScoreZet As System.Windows.Forms.DataGridView
    Friend WithEvents PanBoards As System.Windows.Forms.Panel
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Btm1450 As System.Windows.Forms.Button
    Friend WithEvents BtmNeun As System.Windows.Forms.Button
    Friend WithEvents BtmAcht As System.Windows.Forms.Button
    Friend WithEvents BtmSieben As System.Windows.Forms.Button
    Friend WithEvents Btm1350 As System.Windows.Forms.Button
    Friend WithEvents Btm1150 As System.Windows.Forms.Button
    Friend WithEvents Btm1550 As System.Windows.Forms.Button
    Friend WithEvents Btm2250 As System.Windows.Forms.Button
    Friend WithEvents Btm950 As System.Windows.Forms.Button
    Friend WithEvents Btm750 As System.Windows.Forms.Button
    Friend WithEvents Btm650 As System.Windows.Forms.Button
    Friend WithEvents Btm550 As System.Windows.Forms.Button
    Friend WithEvents Btm150 As System.Windows.Forms.Button
    Friend WithEvents Btm870 As System.Windows.Forms.Button
    Friend WithEvents Btm1070 As System.Windows.Forms.Button
    Friend WithEvents Btm1270 As System.Windows.Forms.Button
    Friend WithEvents Btm1870 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents BtmSechs As System.Windows.Forms.Button
    Friend WithEvents Btm270 As System.Windows.Forms.Button
    Friend WithEvents Btm1970 As System.Windows.Forms.Button
    Friend WithEvents Btm1670 As System.Windows.Forms.Button
    Friend WithEvents GBTastatur As System.Windows.Forms.GroupBox
    Friend WithEvents BtmFünf As System.Windows.Forms.Button
    Friend WithEvents BtmVier As System.Windows.Forms.Button
    Friend WithEvents Btmdrei As System.Windows.Forms.Button
    Friend WithEvents BtmZwei As System.Windows.Forms.Button
    Friend WithEvents BtmEins As System.Windows.Forms.Button
    Friend WithEvents BtmNull As System.Windows.Forms.Button
    Friend WithEvents Btm1500 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Btm2200 As System.Windows.Forms.Button
    Friend WithEvents Btm2100 As System.Windows.Forms.Button
    Friend WithEvents Btm900 As System.Windows.Forms.Button
    Friend WithEvents Btm800 As System.Windows.Forms.Button
    Friend WithEvents Btm700 As System.Windows.Forms.Button
    Friend WithEvents Btm510 As System.Windows.Forms.Button
    Friend WithEvents Btm600 As System.Windows.Forms.Button
    Friend WithEvents Btm400 As System.Windows.Forms.Button
    Friend WithEvents Btm500 As System.Windows.Forms.Button
    Friend WithEvents Btm110 As System.Windows.Forms.Button
    Friend WithEvents Btm100 As System.Windows.Forms.Button
    Friend WithEvents Btm0 As System.Windows.Forms.Button
    Friend WithEvents BtmSpiTausch As System.Windows.Forms.Button
    Friend WithEvents DGVErsScoIndi As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' These columns are DataGridViewTextBoxColumn, so their cells are text-box cells that the user
    ''' can edit. Values typed there arrive as strings unless the column's ValueType says otherwise.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBSpO As System.Windows.Forms.TextBox
    Friend WithEvents TBSpS As System.Windows.Forms.TextBox
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As DataGridViewTextBoxColumn
    Friend WithEvents Column23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents Column26 As DataGridViewTextBoxColumn
    Friend WithEvents Column30 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Fields declared with Dim at class level are Private, so only this class's own members can
    ''' reach them, and each form instance starts with a fresh set.
    ''' </summary>
    Dim LW As String
    ''' <summary>
    ''' The stream and its reader and writer are kept in fields rather than locals, so the reference
    ''' outlives any one method. By default, closing or disposing a BinaryReader or BinaryWriter
    ''' built on st also closes st.
    ''' </summary>
    Dim st As FileStream
    Dim Br As BinaryReader
    Dim Bw As BinaryWriter
    ''' <summary>
    ''' DirectoryInfo and FileInfo cache file-system attributes such as Exists and Length when they
    ''' are first read. Refresh must be called to see changes made after that.
    ''' </summary>
    Dim Diro As DirectoryInfo
    Dim Dat As FileInfo
    ''' <summary>
    ''' Until assigned, these String fields are Nothing. VB's = operator treats Nothing as equal to
    ''' an empty string, but calling a method such as Trim or Length on it throws
    ''' NullReferenceException.
    ''' </summary>
    Dim pruf As String
    Dim pruf1 As String
    Dim pruf2 As String
    Dim TurMitgliedList As String
    ''' <summary>
    ''' Holds which button the user pressed in a MsgBox call, for example MsgBoxResult.Yes or
    ''' MsgBoxResult.No.
    ''' </summary>
    Dim antwort As MsgBoxResult
    Dim TurNam As String
    Dim Clubname As String
    ''' <summary>
    ''' Integer fields start at 0 for each new form and hold 32-bit signed values.
    ''' </summary>
    Dim kontr As Integer
    Dim cdru As Integer
    Dim ddru As Integer
    Dim GesBoard As Integer
    Dim MPNS As Integer
    Dim MPOW As Integer
    Dim DBVID1 As String
    Dim LK As String
    Dim BNr As String
    Dim feld As String
    Dim test As Integer
    ''' <summary>
    ''' Array fields start as Nothing, so indexing one before ReDim throws NullReferenceException.
    ''' ReDim without Preserve discards any existing contents.
    ''' </summary>
    Dim te() As Integer
    ''' <summary>
    ''' The array is two-dimensional, and ReDim Preserve can resize only its last dimension. For
    ''' example, an array sized (3, 5) can grow to (3, 9) while keeping its data, but it cannot grow
    ''' to (4, 5) that way.
    ''' </summary>
    Dim SpiNum(,) As Integer
    Dim ZN As Integer
    Dim fobo As Integer
    Dim spsc As Integer
    Dim pro As Integer
    Dim Bozaehl As Integer
    Dim Bod As Integer
    ''' <summary>
    ''' When ReDim creates elements in a String array, each one starts as Nothing until it is
    ''' assigned.
    ''' </summary>
    Dim Pru1() As String
    Dim SichBo As String
    Dim BoFarb As String
    Dim Nrx As String
    Dim SpiNr() As String
    Dim Spi As String
    Dim ScoBoNr() As String
    ''' <summary>
    ''' Holds a reference to an existing Button, not a copy. Because the field is not WithEvents,
    ''' assigning a button to it binds no event handlers.
    ''' </summary>
    Dim BoNr As Button
    Dim GegPaNrNa() As String
    Dim Spige As String


End Class
