' Declares the designer half of a Windows Forms form: a text box, a label, a data grid with five
' text columns, three panels and a help label. It also declares fields for binary file reading and
' writing, directory and file info, two 2-D arrays, counters, fonts, a Graphics reference and
' drawing coordinates. The constructor builds the controls through InitializeComponent, and
' Dispose releases the component container before the base form.
Imports System.IO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLaufkartenPaar
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these WithEvents lets the other part of the class attach handlers with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents TBErstLKNum2 As System.Windows.Forms.TextBox
    Friend WithEvents lblTurnier As System.Windows.Forms.Label
    Friend WithEvents DGVTiLauf2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pan1Abt As System.Windows.Forms.Panel
    Friend WithEvents Pan2Abt As System.Windows.Forms.Panel
    Friend WithEvents PanDruck As System.Windows.Forms.Panel
    Friend WithEvents lblHilfe As Label

    ''' <summary>
    ''' Public fields can be read or replaced by any code holding this form; the Private ones
    ''' cannot.
    ''' </summary>
    Public LW As String
    Public st As FileStream
    Public Br As BinaryReader
    Public Bw As BinaryWriter
    Public Diro As DirectoryInfo
    Public Ord As DirectoryInfo
    Public Dat As FileInfo
    ''' <summary>
    ''' TiRu and Tisch get no dimensions here, so each stays Nothing until code sizes it.
    ''' </summary>
    Private TiRu(,) As String
    Public Tisch(,) As Integer
    Private LK As String
    Private BS As String
    Private LKNr As Integer
    Private LKNr2 As Integer
    Private LKNum As Integer
    Private LKNum2 As Integer
    Private AnzDruSeit As Integer
    Private AnzDruKa As Integer
    Private AnzDruZeil As Integer
    Private ZeilMas As Integer
    Private LaKa As Button
    Private Bn As Button
    Private antwort As MsgBoxResult
    Private DGVLauf As DataGridView
    Private fnt As System.Drawing.Font
    Private fnt1 As System.Drawing.Font
    Private fnt2 As System.Drawing.Font
    Private fnt3 As System.Drawing.Font
    Private fnt4 As System.Drawing.Font
    Private gr As Graphics
    Private ypos As Single
    Private xpos As Single
    Private zpos As Single

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the components throws.
        Try
            ' Components are disposed only on the Dispose() path; when disposing is False, managed
            ' objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
