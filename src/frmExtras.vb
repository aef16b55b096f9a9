' Declares the controls and the instance fields of a Windows Forms form, as a designer-generated
' partial class whose setup code and event handlers must live in other parts of the same class.
' The controls are text boxes, labels, buttons, list boxes and grid columns. The fields hold file
' streams, readers and writers, directory and file objects, and string and integer working values
' that the class's methods share between calls.
Imports System.IO
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmExtras
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events with Handles clauses. If a field is
    ''' given a different object, the handlers move to the new object. Friend access lets other code
    ''' in the same assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents lblErgebnis1 As System.Windows.Forms.TextBox
    Friend WithEvents GBAusspiel As System.Windows.Forms.GroupBox
    Friend WithEvents lblAusspielK As System.Windows.Forms.TextBox
    Friend WithEvents lblAusspielA As System.Windows.Forms.TextBox
    Friend WithEvents lblAusspielD As System.Windows.Forms.TextBox
    Friend WithEvents lblAusspiel8 As System.Windows.Forms.TextBox
    Friend WithEvents lblAusspiel4 As System.Windows.Forms.TextBox
    Friend WithEvents lblAusspiel10 As System.Windows.Forms.TextBox
    Friend WithEvents lblAusspiel6 As System.Windows.Forms.TextBox
    Friend WithEvents lblAusspielB As System.Windows.Forms.TextBox
    Friend WithEvents lblAusspiel7 As System.Windows.Forms.TextBox
    Friend WithEvents lblAusspiel2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The suit-named entries in this group are Labels while their neighbours are TextBoxes. Code
    ''' that reads only the Text property works for both, but TextBox-specific members are not
    ''' available on the Labels.
    ''' </summary>
    Friend WithEvents lblAusspielCoeur As System.Windows.Forms.Label
    Friend WithEvents lblAusspiel9 As System.Windows.Forms.TextBox
    Friend WithEvents lblAusspielTreff As System.Windows.Forms.Label
    Friend WithEvents lblAusspiel5 As System.Windows.Forms.TextBox
    Friend WithEvents lblAusspiel3 As System.Windows.Forms.TextBox
    Friend WithEvents lblAusspielPik As System.Windows.Forms.Label
    Friend WithEvents lblAusspX As System.Windows.Forms.TextBox
    Friend WithEvents lblAusspielKaro As System.Windows.Forms.Label
    Friend WithEvents BtmKontraktFehlt As System.Windows.Forms.Button
    Friend WithEvents lblKontraktSA As System.Windows.Forms.Label
    Friend WithEvents BtmKOntraktTL As System.Windows.Forms.Button
    Friend WithEvents BtmKontraktRundpass As System.Windows.Forms.Button
    Friend WithEvents lblKontraktCoeur As System.Windows.Forms.Label
    Friend WithEvents lblKontraktKaro As System.Windows.Forms.Label
    Friend WithEvents lblKontraktPik As System.Windows.Forms.Label
    Friend WithEvents lblKontraktTreff As System.Windows.Forms.Label
    Friend WithEvents BtmKontraktX As System.Windows.Forms.Button
    Friend WithEvents BtmKontraktXX As System.Windows.Forms.Button
    Friend WithEvents BtmErgebnisPlus As System.Windows.Forms.Button
    Friend WithEvents BtmErgebnisIst As System.Windows.Forms.Button
    Friend WithEvents BtmErgebnisMinus As System.Windows.Forms.Button
    Friend WithEvents lblTurniername As System.Windows.Forms.Label
    ''' <summary>
    ''' These are only column definitions. They show nothing until they are added to a
    ''' DataGridView's Columns collection.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LiBoHTML As System.Windows.Forms.ListBox
    Friend WithEvents LiBoTurnier As System.Windows.Forms.ListBox
    Friend WithEvents lblPi As System.Windows.Forms.Label
    Friend WithEvents lblCo As System.Windows.Forms.Label
    Friend WithEvents lblKa As System.Windows.Forms.Label
    Friend WithEvents lblTr As System.Windows.Forms.Label
    Friend WithEvents LiBoBoLoesch As System.Windows.Forms.ListBox

    ''' <summary>
    ''' Public, so code outside the form can open or replace the stream, reader and writer. By
    ''' default, closing the BinaryReader or BinaryWriter also closes the FileStream under it.
    ''' </summary>
    Public st As FileStream
    Public Br As BinaryReader
    Public Bw As BinaryWriter
    Public Br1 As TextReader
    Dim LW As String
    Dim Bw1 As TextWriter
    Dim pruf As String
    ''' <summary>
    ''' The two-dimensional array is Nothing until it is assigned or dimensioned with ReDim.
    ''' Indexing it before that throws a NullReferenceException.
    ''' </summary>
    Dim Ti(,) As Integer
    Dim antwort As MsgBoxResult
    Dim dat As FileInfo
    Dim ord As DirectoryInfo
    Dim dirnam As String
    ''' <summary>
    ''' Class-level Dim fields are Private. These strings start as Nothing, not as empty strings, so
    ''' code must handle the Nothing case.
    ''' </summary>
    Dim ca, cb, cc, ce, cg, ch, ci, cj, ck As String
    Dim w, b As Integer
    Dim cd, cf As Integer
    Dim abc As Integer 'eltete az osszehasonlitott sorok szamat
    Dim Bn As Button
    ''' <summary>
    ''' Both Public integers start at 0 until they are assigned.
    ''' </summary>
    Public n As Integer
    Public Nrx As Integer 'die Nr. die dann gedruckt wird.
    Dim subdir As DirectoryInfo
    ''' <summary>
    ''' Sixteen Private String fields are declared together in one Dim. Each starts as Nothing.
    ''' </summary>
    Dim NoPi, NoCo, NoKa, NoTr, OsPi, OsCo, OsKa, OsTr, SuPi, SuCo, SuKa, SuTr, WePi, WeCo, WeKa, WeTr As String

End Class
