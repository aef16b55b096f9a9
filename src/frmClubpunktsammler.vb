Imports System.IO
Imports System.Drawing.Printing
Imports System.Convert
Partial Public Class frmClubpunktsammler
    'Deklarations of variables
    'neu ZW=Zweiterwettbewerb!!
    Public LW As String 'LW = Laufwerk


    ''' <summary>
    ''' These are public, so code outside this form can also read or replace the stream, reader and
    ''' writer.
    ''' </summary>
    Public st As FileStream
    Public Br As BinaryReader
    Public Bw As BinaryWriter

    Public Diro As IO.DirectoryInfo
    Public Dat As System.IO.FileInfo

    Dim pruf As String
    Dim TurMitgliedList As String
    Dim antwort As MsgBoxResult
    Dim TurNam As String
    Dim kontr As Integer
    Dim DBVID1 As String
    Dim DBVID2 As String

    Public zs As Integer 'zs=Zeilennummer Spielerin für die Mitgliederliste Deutsche Bridge-Liga


    Dim prüfdat As String
    Dim MitglStatus As String 'MitglStatus = Vorher ob ZW, aktuell ob uebertragen

    Dim TiZa As String
    Dim Mov As String
    Dim xfa As String

    Public CPTurNam As String
    Public CPTurNum As String

    Private seiten As Integer
    Private fnt1 As System.Drawing.Font
    Private fnt2 As System.Drawing.Font
    Private fnt3 As System.Drawing.Font
    Private fnt4 As System.Drawing.Font
    Private fnt5 As System.Drawing.Font
    Private gr As System.Drawing.Graphics
    Private xpos As Single
    Private ypos As Single

    Private DCPS As Integer
    Public LetztList As Integer

    Private VorhCPList As Integer 'ob eine CP-Liste existiert oder trotz vorherigem Anlegen aus irgendeinem Grund kein DGVCPList  

    Private test As Integer ' zum Testen eine Tesvariable
    Private prufi As Integer

    Private warnum As Integer
    'Hier wird der Rowindex in einem CP-Listen-geöffneten Fremust festgehalten

    Private celr As Integer
    Private celc As Integer

    ''' <summary>
    ''' The debugger steps over this constructor. InitializeComponent creates the controls declared
    ''' in the designer file, so no control may be used before it has run.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
