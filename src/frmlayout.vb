' Windows Forms designer code for the frmlayout form. It declares the form's buttons, labels,
' print documents, grid columns, rich text box and menu item, and an OleDb connection. It also
' holds file, directory and counter fields that the form's other code shares. Dispose releases the
' designer's component container before the base form, and the constructor runs
' InitializeComponent.
Imports System.IO
Imports System.Data.OleDb
Imports System
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.PowerPacks.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmlayout
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees that the base form's Dispose still runs if disposing the component
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose, because disposing is False
            ' when the call comes from the finalizer; the Nothing check covers a form whose
            ' designer created no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BtmAlleBo As System.Windows.Forms.Button
    Friend WithEvents BtmAngezBoMit As System.Windows.Forms.Button
    Friend WithEvents BtmAlleBoMit As System.Windows.Forms.Button
    Friend WithEvents PrintDocument3 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument4 As System.Drawing.Printing.PrintDocument
    Friend WithEvents lblPik3 As System.Windows.Forms.Label
    Friend WithEvents lblCoeur3 As System.Windows.Forms.Label
    Friend WithEvents lblKaro3 As System.Windows.Forms.Label
    Friend WithEvents lbltreff3 As System.Windows.Forms.Label
    Friend WithEvents DGVBoBegZet As System.Windows.Forms.DataGridView
    Friend WithEvents LayoutMitBoardgebleitzettelInHTMLWandelnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RTBBoardBeglZet As System.Windows.Forms.RichTextBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' These Public and Friend fields, unlike the Dim ones, can be reached from other code in the
    ''' same assembly through a frmlayout instance.
    ''' </summary>
    Public LW As String
    Public st As IO.FileStream
    Public Br As IO.BinaryReader
    Public Bw As IO.BinaryWriter
    Public Diro As IO.DirectoryInfo
    Public Dato As IO.DirectoryInfo
    Public Dat As IO.FileInfo
    Dim pruf As String
    Dim TurMitgliedList As String
    Dim antwort As MsgBoxResult
    Friend TurNam, Clubname, dfDat, ScNS As String
    Friend erg, erge, erge1 As String
    Dim BoNr As Button
    Dim bon As Integer
    Dim n As Integer
    Dim BNr As Integer
    Dim abx As Integer
    Friend bbx As Integer
    Dim nx As Integer
    Dim ox As Integer
    Dim Nrx As Integer
    Dim xpos As Single
    Dim ypos As Single
    ''' <summary>
    ''' Each form instance gets its own OleDbConnection, and a connection string must be assigned to
    ''' it before it can be opened.
    ''' </summary>
    Dim conn As New OleDbConnection

    ''' <summary>
    ''' The constructor must call InitializeComponent so the WithEvents controls exist before any
    ''' event handler uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
