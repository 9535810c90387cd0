Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fmImport
    Inherits System.Windows.Forms.Form

    ' 26.07.08 = Version 3.0: Änderungen für Vollversion (nur kleine Version)

    ' 28.07.08 = Pfad für Dialogbox "OpenFile" an Release anpassen
    ' 28.07.08 = Da beim Import keine Daten ins Schattenformular geschrieben werden,
    '            wird der Text hinter dem ersten Feld vor Start des Imports beim 
    '            Imort gelöscht. Falls der Import abgebrochen wird, sind die Einträge
    '            notwendig und werden über das Click-Event des bnCancel-Buttons wieder
    '            geschrieben: siehe "Case 5" beim Select-Case für das erste Feld in 
    '            Eigenschaftsfeld lbImportfield
    ' 06.08.08 = Eigenschaften vom DataGrid bleiben erhalten; habe Fehlzuweisungen
    '            Outlook - Datenbank korrigiert -> es gibt keine Änderung von "Firma", "Suchname", ...

    ' 11.08.08 = Problem der Fehlzuordnung Hobby Äpfel - Birnen eindeutig darin erkannt, dass der Export aus der
    '            Fremddatenbank falsch erstellt worden war: die Reihenfolge der Felder in der CSV-Exportdatei
    '            stimmte nicht mit der Reihenfolge im CSV-Header überein.
    '            Transfer von Fremddateien zu tellador soll derzeit nicht verwendet werden.
    ' 25.08.08 = Manuelle Zuordnung eines Feldes überarbeitet: plausibilitätserweiterungen: kein neues Feld zuordnen,
    '            wenn es schon in Benutzung ist; gebrauchtes Feld löschen, bevor es neuer Wert zugeordnet wird
    ' 08.10.08 = die Reihenfolge des SELECT-Statements am Anfang der InDT-Tabelle bestimmt den Index des Feldnamens im 
    '            ImportFeldnamen-Datenarray $xmldata(. Wirkt sich nur auf die Funktion zur manuellen Zuordnung aus, die auch
    '            eine "Plausibilitätsprüfung" vornimmt, ob bereits eine Zuordnung vorgenommen worden ist.

    'Form-Überschreibungen löschen Dispose von nicht verwalteten Ressourcen aus
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Form release its window handle and child controls even
        ' if disposing the component container throws.
        Try
            ' Managed components are released only when disposing is True. When the call comes
            ' from the finalizer they may already be collected and must not be touched. The
            ' container stays Nothing when the designer placed no non-visual component on the
            ' form.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Importfield As System.Windows.Forms.ColumnHeader
    Friend WithEvents StrassePrivat3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegionPrivatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLZPrivatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrtPrivatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LandPrivatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeitereStrasseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeitereStrasse2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeitereStrasse3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeitereRegionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeiterePLZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeitererOrtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeiteresLandDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AbteilungDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PositionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VorgesetzterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelefonPrivatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelefonPrivat2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxPrivatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelefonGeschaeftDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelefonGeschaeft2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelefonZentraleGeschaeftDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxGeschaeftDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelefonAssistentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeiteresFaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeiteresTelefonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MobiltelefonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mobiltelefon2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PagerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AutotelefonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Benutzer1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Benutzer2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Benutzer3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Benutzer4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BerufDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailAdresseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email2AdresseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email3AdresseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InitialenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GeburtstagDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GeschlechtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JahrestagDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HobbyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KinderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostfachPLZGeschaeftDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostfachGeschaeftDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostfachPLZPrivatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostfachPrivatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrioritaetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpracheDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WebseiteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VertraulichkeitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HauptTelefonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ISDNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PartnerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    Private ImportQ As ImportQuelle = ImportQuelle.Undefined

    ''' <summary>
    ''' This table lives as long as the form instance. Rows and columns from an earlier load remain
    ''' until they are cleared explicitly.
    ''' </summary>
    Private InDT As New DataTable       ' Importtabelle
    ''' <summary>
    ''' Each key maps to exactly one value. Add with an existing key throws, while assignment
    ''' through the indexer silently replaces the earlier mapping. Enumeration runs in sorted key
    ''' order, not in the order the mappings were made.
    ''' </summary>
    Private ZuDic As New SortedDictionary(Of String, String)   ' Feld-Zuordnungen
    ''' <summary>
    ''' Both counters start at 0 and are Integer, so their range ends at 2,147,483,647.
    ''' </summary>
    Private lCountIn, lCountOut As Integer

    ''' <summary>
    ''' This table is kept separate from InDT, so filling or clearing the preview does not change
    ''' the import table itself.
    ''' </summary>
    Friend previewDataTable As New DataTable
    '
    ' # file settings
    Friend pSettingsChanged As Boolean = False
    '
    Friend pFilePathname As String = nu("")            ' Full path to importfile
    '
    ' # excel settings
    Friend pExcelSheetname As String = nu("")          ' Excel-Sheetname 
    '
    ' # outlook settings
    Friend pMapiProfile As String = nu("")             ' Name of Outlook user profile
    ''' <summary>
    ''' Holds the selected user, as distinct from the profile name in pMapiProfile above.
    ''' </summary>
    Friend pDisplayUsername As String = nu("")         ' Name of selected user to retrieve contacts
    '
    Friend pFoldername As String = nu("")              ' Outlook folder containing contacts
    '
    ' # csv settings
    Friend pFirstLineNames As Boolean = True    ' Field names transmitted in first line? (excel or csv)
    ''' <summary>
    ''' The three text settings apply to CSV input and start out with the same initial value as the
    ''' other string settings.
    ''' </summary>
    Friend pTextFormat As String = nu("")
    Friend pTextDelimiter As String = nu("")
    Friend pTextEncoding As String = nu("")

    ''' <summary>
    ''' InitializeComponent must run before any code that reads a control field. Until then every
    ''' WithEvents field is Nothing, and accessing one raises a NullReferenceException.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
