' Declares the designer-held part of a print options form: the font, color, footer and option
' controls, a progress bar and a background worker, plus fields for page, margin, position, font,
' color and database-command state. Option Strict and Option Explicit require every conversion
' among the Double, Single, Short and Byte fields here to be written out. The constructor only
' runs InitializeComponent, and the field initializers have already created the dictionary, list,
' commands and flat-file path by then.
Option Strict On
Option Explicit On

Imports System.Data.OleDb
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fmDrucken
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if freeing the component container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed component
            ' container is left alone; components is Nothing when the designer added no
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents bnFont As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents bnColor As System.Windows.Forms.Button
    Friend WithEvents GroupBoxFont As System.Windows.Forms.GroupBox
    Friend WithEvents bnColorBlack As System.Windows.Forms.Button
    Friend WithEvents PrintDuplexCheck As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxFooting As System.Windows.Forms.GroupBox
    Friend WithEvents PrintFootFontCheck As System.Windows.Forms.CheckBox
    Friend WithEvents rbPrintFootDateonly As System.Windows.Forms.RadioButton
    Friend WithEvents rbPrintFootDateTime As System.Windows.Forms.RadioButton
    Friend WithEvents PrintFootTimeStampCheck As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxOptions As System.Windows.Forms.GroupBox
    Friend WithEvents PrintSystemInfoCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PrintNameCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PrintAdrIdCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker

    Dim bPrintFromPageReached As Boolean
    Dim bPrintToPageCompleted As Boolean
    ''' <summary>
    ''' Maps string keys to Short values; a second Add with the same key throws, so repeated keys
    ''' need a ContainsKey check or the indexer.
    ''' </summary>
    Dim SFDict As New Dictionary(Of String, Short)

    Dim sr As StreamReader
    Dim SFSeparator As String
    Dim SFZeile() As String


    Dim SeitenNr As Integer
    Dim SubSeitenNr As Integer
    Dim SubSeite As Short
    Dim RandOben As Double
    Dim RandUnten As Double
    Dim RandLinks As Double
    Dim RandRechts As Double

    Dim SeitenUntergrenze As Double
    Dim SeiteRechterRandPos As Double

    Dim XPos As Single
    Dim YPos As Single
    Dim Gruppe As String
    Dim AusgabeText As String
    Dim pAusgabeList As New List(Of String)
    Dim LetztSuchbegriff As String

    ' Da für das Drucken Postleitzahlbereichen erkannt 
    ' werden müssen, wie 49000-59999 kann hier die von-ID
    ' abgelegt werden, sobald sie erkannt wurde.
    Dim letztAdrId As Long = 0

    Dim fFontBody As Font
    Dim fFontBodyFirstLine As Font
    Dim fFontHeadFoot As Font
    Dim fColorBody As System.Drawing.Color
    Dim fColorHeadFoot As System.Drawing.Color

    Dim bQuerFlag As Boolean = False
    Dim AdressCount As Integer

    'Listen von gedruckten Elementen.
    Dim iLastAusItem As Integer = 0
    Dim iLastAusTeilItem As Integer = 0

    Dim bFormLoad As Boolean = False

    ''' <summary>
    ''' Each of the three OleDbCommand fields is created once per form instance with no connection
    ''' or command text yet; the two data reader fields stay Nothing until assigned.
    ''' </summary>
    Dim tbWritePrintCmd As New OleDbCommand
    Dim ZeilenNr As Integer
    Dim LetztSeitenNr As Integer

    Dim tbPrintCmd As New OleDbCommand
    Dim tbPrintDr As OleDbDataReader

    Dim bPrePrintDone As Boolean

    Dim PrintLineCount As Integer

    Dim bDuplex As Boolean
    Dim bPrintToPaper As Boolean

    Dim FormSeite As Byte

    Dim FormCmd As New OleDbCommand
    Dim FormDr As OleDbDataReader
    Dim bFooting As Boolean
    Dim nAbstandKopf As Single
    Dim nAbstandFuss As Single


    Dim ZeilenHoeheBody As Single
    Dim ZeilFaktorAbstandFuss As Single

    'Flatfile
    Dim swFlatFile As StreamWriter
    Dim nHerstellerNr As Byte
    Dim eDuplexModus As Besitzer.DuplexModus

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Built once when the form is constructed by appending the helper's flat-file name for an
    ''' empty argument to the configured directory string, so a later change to that setting does
    ''' not update this FileInfo.
    ''' </summary>
    Private pFlatFileName As New FileInfo(My.Settings.adraxUsrDBDir & FileNameHelper.GetFlatFileName(""))
    Private pHardMarginTest As Boolean = False
    ''' <summary>
    ''' As a Byte this count can only hold 0 through 255.
    ''' </summary>
    Private cntFootItems As Byte = 0   'Anzahl Fusselemente als Information
    ''' <summary>
    ''' Both horizontal positions are declared in one statement and start at zero.
    ''' </summary>
    Private intHorPosTimeStamp, intHorPosFont As Int32

End Class
