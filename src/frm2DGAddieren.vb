Imports System.IO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm2DGAddieren
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblProz50ges As System.Windows.Forms.Label
    Friend WithEvents PanAufAb1 As System.Windows.Forms.Panel
    Friend WithEvents PanAufAb2 As System.Windows.Forms.Panel

    ''' <summary>
    ''' These fields are Public, so other code can reach them; changing their type or meaning
    ''' affects that code as well.
    ''' </summary>
    Public LW As String
    Public st As FileStream
    Public Br As BinaryReader
    Public Bw As BinaryWriter
    Public Diro As DirectoryInfo
    Public Dat As FileInfo
    Dim pruf As String
    ''' <summary>
    ''' Holds the button the user chose in the last message box.
    ''' </summary>
    Dim antwort As MsgBoxResult
    'Paarnummern der Paare 1 und 2 der ersten 2 Tische ab den ersten 50% sowie Paarnummern des dritten Tisches (über Eingabe)  
    'als String (01-21) in Speicher
    Dim DBVID1 As String
    Dim DBVID2 As String
    'Runden-, Boardnummer und Paarnummern abgeschlossen aufnehmen
    Dim TurDG As String
    Dim TurNam As String
    'Wenn zwischen den Paarungen z.B. nur ein Paar hineinzugefügt werden soll, ist dies in den beiden benachbarten Tabellen
    'Paar A mit Paar B : A , B , R? , 1 , 2 ,1 , 1 , 2 ,F, R? , A , B 
    'Paar A mit Parr C : A , C , R? , 9 , 9 ,9 , 1 , 2 ,F, R? , A , C
    'Paar D mit Paar B : D , C , R? , 3 , 4 ,3 , 1 , 2 ,F, R? , D , B 
    Dim FünfzigProz As String
    Dim luftles As String 'Uhrzeit Luftlesen
    Dim Fehlpaar1 As String ' 1. Tisch, fehlendes Paar zwischen zwei Paarnummern, als String
    Dim Fehlpaar2 As String ' 2. Tisch, fehlendes Paar zwischen zwei Paarnummern, als String
    Dim yx As Integer 'Auf null stellen nach Speicherung einer Runde
    'Punkteeingabe Spalten eins bis vier  
    Dim a, b, c, d As Integer ' abgeschlossen eine Zahl
    ''' <summary>
    ''' An Integer holds no fraction, so a percentage stored here has already been rounded.
    ''' </summary>
    Dim FünfProz As Integer 'prozentzahl
    ''' <summary>
    ''' Entered multiplier for the first half's fifty-percent mark.
    ''' </summary>
    Dim Multi As Integer
    ''' <summary>
    ''' Entered divisor for the first half's fifty-percent mark; zero cannot serve as a divisor.
    ''' </summary>
    Dim Divi As Integer
    Dim bf As Integer
    Dim TiZahl As Integer 'Tischzahl für Eingabegrenzen
    'Alle Eingabewerte übernehmen als String zur Integerumwandlung vor Abrechnung 
    Dim fünfprozauf1 As Decimal 'Runden der Zahl nach oben
    Dim fünfprozauf2 As Decimal 'Runden der Zahl nach oben
    Dim Proz501 As String
    Dim Proz502 As String
    Dim seiten As Integer
    ''' <summary>
    ''' Integer form of the first half's fifty-percent mark, kept next to the text in Proz501.
    ''' </summary>
    Dim Proz501neu As Integer
    ''' <summary>
    ''' Integer form of the second half's fifty-percent mark, kept next to the text in Proz502.
    ''' </summary>
    Dim proz502neu As Integer
    ''' <summary>
    ''' Each name written with parentheses is its own String array, so all four are arrays; leaving
    ''' the parentheses off one name would make it a single String.
    ''' </summary>
    Dim pruf1(), pruf2(), pruf3(), pruf4() As String 'Eingabeprüfung durch Splitfunktion

    ''' <summary>
    ''' InitializeComponent has to run first, because every control field below is Nothing until it
    ''' has been created there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even when disposing the components throws,
        ' so the form's own window and controls are still released.
        Try
            ' components stays Nothing when the designer has added no components that need
            ' disposing, and the components are only disposed on an explicit Dispose, not during
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
