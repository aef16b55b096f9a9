' Declares, for a designer-generated Windows Forms form, six event-capable grid text columns and
' the instance state that lives as long as the form: file streams with binary and text readers and
' writers, directory and file information, an OLE DB connection, and integer, string and Boolean
' scalars and arrays.
Imports System.IO
Imports System.Data.OleDb

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmScoren
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers with Handles clauses attach to each column, and lets code in
    ''' the same assembly reach it.
    ''' </summary>
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Public fields are readable and writable by any code holding a reference to the form;
    ''' integers start at 0 and strings at Nothing.
    ''' </summary>
    Public LW As String
    Public st As FileStream
    Public Br As BinaryReader
    Public Bw As BinaryWriter
    Public Bww As StreamWriter
    Public Brr As StreamReader
    Public RTBw As StreamWriter
    Public Diro As DirectoryInfo
    Public Dat As FileInfo
    Dim antwort As MsgBoxResult
    Dim pruf As String
    Public Turnam As String
    ''' <summary>
    ''' Arrays declared without bounds stay Nothing until ReDim or assignment, so indexing them
    ''' first throws a NullReferenceException.
    ''' </summary>
    Dim pruf1() As String
    Dim pruf3() As String
    Dim pruf2() As Boolean
    Dim pruf4() As Boolean
    Dim test As Integer
    ''' <summary>
    ''' Two-dimensional arrays are indexed as (row, column) once sized.
    ''' </summary>
    Dim Tisch(,) As Integer
    Dim Tisch2(,) As Integer
    Public GesBoard As Integer
    Public Bod As Integer
    Public ZN As Integer
    Public MPNS As Integer
    Public MPOW As Integer
    Public Bozaehl As Integer
    Public Bozeil As Integer
    Public PaNr As Integer
    Public GegPaNr As Integer
    Public ze As Integer
    Public unbozeil As Integer
    Public StaPa As Integer
    Public GesTisch As Integer
    Public BoNr As Button
    Dim cel1 As String
    Dim cel2 As String
    Dim cel3 As String
    Dim cel4 As String
    Dim cel5() As String
    Dim bofepa1 As String
    Dim bofepa2 As String
    Dim bofepa As String
    Dim BS As String
    Dim BoFarb As String
    Dim Nrx As String
    Dim SichBo As String
    Dim feld As String
    Dim PaNrNa() As String
    Dim GegPaNrNa() As String
    Dim ScoBoNr() As String
    Dim Sprung As String
    Dim fp As Integer
    Dim fobo As Integer
    Dim spsc As Integer
    Dim pro As Integer
    Dim bf As Integer
    Dim bc As Integer
    Dim bbx As Integer
    Dim anzRu As Integer
    Dim anzBoRu As Integer
    Dim anzAbt As Integer
    Dim anzAbtges As Integer
    ''' <summary>
    ''' Boolean flags start as False.
    ''' </summary>
    Dim ugerTiZa As Boolean
    Dim RBHo As Boolean
    Dim RBMi As Boolean
    Dim RBDoHo As Boolean
    Dim RBDupl As Boolean
    Dim RBNuTuDa As Boolean
    Dim erg As String
    Dim erge As String
    Dim erge1 As String
    Dim erg1 As String
    Dim erg2 As String
    Dim erg3 As String
    Dim dfDat As String
    Dim anzTi As String
    Dim ScNS As String
    Dim xFach As String
    ''' <summary>
    ''' The connection stays Nothing until assigned and needs Close or Dispose to release it.
    ''' </summary>
    Dim conn As OleDbConnection

End Class
