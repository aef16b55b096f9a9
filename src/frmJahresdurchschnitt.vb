Imports System.IO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmJahresdurchschnitt
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVMiGliList As System.Windows.Forms.DataGridView
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column34 As System.Windows.Forms.DataGridViewTextBoxColumn

    'diverse globale Variable
    Dim LW As String 'LW = Laufwerk
    ''' <summary>
    ''' These stream fields live as long as the form. Dispose above releases only components and the
    ''' base form, so a stream or reader kept here stays open until it is closed explicitly.
    ''' </summary>
    Dim st As FileStream
    Dim Br As BinaryReader
    Dim Bw As BinaryWriter

    Dim Diro As DirectoryInfo
    Dim Dat As FileInfo

    Dim ClubNum As String
    Dim pruf As String  'Für die Aufrao
    Dim pruf1 As String  'Für die Aufrao
    Dim antwort As MsgBoxResult 'Antwortvariable. Sie nimmt Werte die durch eine Benutzerantwort entstehen

    ''' <summary>
    ''' Class-level Integer fields start at 0 and keep their values between event handlers. Code
    ''' that relies on a start value of 0 is correct only on first use unless it resets them.
    ''' </summary>
    Dim tz As Integer 'Turniere Zahl
    Dim dz As Integer 'Datenzeilen, z.B. 137 usw.
    Dim dzh As Integer 'Datenzeilen Hilfe
    Dim asw As Integer 'alle Spaltenwiederholungen als Übertrag
    Dim ass As Integer 'alle Spalten als Übertrag
    Dim bzwa As Integer 'Basiszeilenwiederholung=Name+Vorname in Variable aufheben
    Dim bzsa As Integer 'Basiszeilensparte=mp(Sparte) in Variable aufheben
    Dim bzse As Integer 'Anzahl der Buchstaben ab dem Auftreten von www bis Seitenende ausrechnen 
    Dim bzwe As Integer 'Anzahl der Buchstaben ab dem Auftreten von www bis Ende der Zeile ausrechnen
    Dim DrSei As Integer 'Drehsekunden
    Dim seits As Integer 'Hilfsseitenstrich (Seite Strich Spielernummer) Hilfsvariable
    Dim seitw As Integer 'Seitenüberprüfungsvariable
    Dim bzwasi As Integer 'Basiszeilenwiederholung in Variable mit Sicherheit aufheben
    Dim bzsasi As Integer 'Basiszeilensparte in Variable mit Sicherheit aufheben
    Dim drusei As Integer 'Druckseite

    'Fürs Drucken notwendige Variablen
    Dim xpos As Single
    Dim ypos As Single

    ''' <summary>
    ''' InitializeComponent creates every control field. Until it returns, all WithEvents fields are
    ''' Nothing, so nothing that reads them may run before it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Form release its window handle and child controls even if
        ' disposing the component container throws.
        Try
            ' Managed objects are released only on an explicit Dispose call. When disposing is
            ' False the call comes from finalization and components must not be touched.
            ' components stays Nothing if the form holds no non-control components, hence the
            ' Nothing check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs last, so owned components are released before the base form tears down its
            ' handle.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
