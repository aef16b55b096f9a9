' Declares the designer-generated half of a Windows Forms class, with its grid columns, a button
' and fields for binary file access, an OLE DB connection and integer, string and boolean arrays.
' The constructor runs InitializeComponent, and Dispose frees the component container before the
' base form cleans up.
Option Explicit On

Imports System.IO
Imports System.Data.OleDb
Imports System.Object
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPaarturnier
  Inherits System.Windows.Forms.Form

  'Wird vom Windows Form-Designer benötigt.
  Private components As System.ComponentModel.IContainer

  Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents BtmBMDatVorh As System.Windows.Forms.Button

  Public LW As String
  Public st As FileStream
  Public Br As BinaryReader
  Public Bw As BinaryWriter
  Public Diro As DirectoryInfo
  Public Dat As FileInfo

  Dim pruf As String

  Dim TurMitgliedList As String

  Dim antwort As MsgBoxResult

  Dim TurNam As String

  Dim Clubname As String

  Dim kontr As Integer
  Dim cdru As Integer
  Dim ddru As Integer

  Dim GesTisch As Integer

  Dim DBVID1 As String
  Dim DBVID2 As String

  Public test As Integer

  Public Turkont As String

  Public TurKontEin As String
  Public TurKontAus As String
  Public TurKontNeu As String

  Dim bf As Integer

  ''' <summary>
  ''' Two-dimensional array declared without bounds, so it stays Nothing until ReDim gives it a
  ''' size.
  ''' </summary>
  Dim Tisch(,) As Integer

  Dim Bod As Integer

  Dim unbozeil As Integer

  Dim ugerTiZa As Integer

  Dim por As Integer
  Dim por1 As Integer
  Dim por2 As Integer

  Dim BS As String

  ''' <summary>
  ''' Declared without a size, so these arrays are Nothing until assigned.
  ''' </summary>
  Dim pruf1() As String
  Dim pruf3() As String

  Dim bofepa1 As String
  Dim bofepa2 As String
  Dim bofepa As String

  Dim pruf2() As Boolean
  Dim pruf4() As Boolean

  Public StaPa As Integer

  Dim conn As OleDbConnection

  <System.Diagnostics.DebuggerNonUserCode()> _
  Public Sub New()
    InitializeComponent()
  End Sub

  'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    ' Finally makes sure the base form is disposed even if disposing the container throws.
    Try
      ' The container is disposed only on an explicit Dispose call, and the null check skips it
      ' when it was never created.
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

End Class
