' Konstanten und Typen des Druckens (fmDrucken).
Module fmDruckenConst

    ' Spaltennamen der Adressdatei "Schriftformen" (= Spalten von tbSuccAdr, von gr geschrieben)
    Public NotInheritable Class DatenfeldNamen
        ''' <summary>
        ''' Values are the column names; a pf_ name need not match its value:
        ''' pf_GeschaeftsadresseLand2 is the column WeitereStrasse, pf_PrivatadresszusatzRegion is
        ''' PLZPrivat and pf_MobileDefault is ISDN, so look a field up by its value.
        ''' </summary>
        Public Const pf_AdressId As String = "AdrId"
        Public Const pf_Name1 As String = "Suchbegriff"
        Public Const pf_Name2 As String = "Suffix"
        Public Const pf_Nachname As String = "Nachname"
        Public Const pf_Anrede As String = "Anrede"
        Public Const pf_Titel As String = "Titel"
        Public Const pf_Vorname As String = "Vorname"
        Public Const pf_Firma As String = "Firma"
        Public Const pf_Abteilung As String = "Abteilung"
        Public Const pf_Position As String = "Position"
        Public Const pf_Vorgesetzter As String = "Vorgesetzter"
        Public Const pf_GeschaeftsadresseStrasse As String = "StrasseGeschaeft"
        Public Const pf_GeschaeftsadresseNr As String = "StrasseGeschaeft2"
        Public Const pf_GeschaeftsadressseZusatz As String = "StrasseGeschaeft3"
        Public Const pf_GeschaeftsadresseStrassePLZ As String = "PLZGeschaeft"
        Public Const pf_GeschaeftsadresseOrt As String = "OrtGeschaeft"
        Public Const pf_GeschaeftsadresseRegion As String = "RegionGeschaeft"
        Public Const pf_GeschaeftsadresseLand1 As String = "LandGeschaeft"
        Public Const pf_GeschaeftsadresseLand2 As String = "WeitereStrasse"
        Public Const pf_GeschaeftsadresseLand3 As String = "WeitereStrasse2"
        Public Const pf_GeschaeftsadresseLand4 As String = "WeitereStrasse3"
        Public Const pf_WeiterePLZ As String = "WeiterePLZ"
        Public Const pf_WeitererOrt As String = "WeitererOrt"
        Public Const pf_GeschaeftsadresseZusatzVoll As String = "WeiteresLand"
        Public Const pf_PrivatadresseStrasse As String = "StrassePrivat"
        Public Const pf_PrivatadresseNr As String = "StrassePrivat2"
        Public Const pf_PrivatadresszusatzZusatz As String = "StrassePrivat3"
        Public Const pf_PrivatadresszusatzOrt As String = "OrtPrivat"
        Public Const pf_PrivatadresszusatzRegion As String = "PLZPrivat"
        Public Const pf_PrivatadresszusatzLand As String = "LandPrivat"
        Public Const pf_PostfachPLZGeschaeft As String = "PostfachPLZGeschaeft"
        Public Const pf_PostfachGeschaeft As String = "PostfachGeschaeft"
        Public Const pf_PostfachPLZPrivat As String = "PostfachPLZPrivat"
        Public Const pf_PostfachPrivat As String = "PostfachPrivat"
        Public Const pf_TelefonNr As String = "TelefonGeschaeft"
        Public Const pf_TelefonNr2 As String = "TelefonGeschaeft2"
        Public Const pf_TelefonNrAssistent As String = "TelefonAssistent"
        Public Const pf_TelefonNrZentraleGeschaeft As String = "TelefonZentraleGeschaeft"
        Public Const pf_TelefonNrPrivat As String = "TelefonPrivat"
        Public Const pf_TelefonNrPrivat2 As String = "TelefonPrivat2"
        Public Const pf_TelefonNrMobil As String = "Mobiltelefon"
        Public Const pf_TelefonNrMobil2 As String = "Mobiltelefon2"
        Public Const pf_TelefonNrCar As String = "Autotelefon"
        Public Const pf_Pager As String = "Pager"
        Public Const pf_TelefonNrWeitere As String = "WeiteresTelefon"
        Public Const pf_FaxGeschaeft As String = "FaxGeschaeft"
        Public Const pf_FaxPrivat As String = "FaxPrivat"
        Public Const pf_TelefaxOther As String = "WeiteresFax"
        Public Const pf_HauptTelefon As String = "HauptTelefon"
        Public Const pf_MobileDefault As String = "ISDN"
        Public Const pf_EmailAdresse As String = "EmailAdresse"
        Public Const pf_EmailAdresse2 As String = "Email2Adresse"
        Public Const pf_EmailAdresse3 As String = "Email3Adresse"
        Public Const pf_WebSeite As String = "Webseite"
        Public Const pf_Benutzer1 As String = "Benutzer1"
        Public Const pf_Benutzer2 As String = "Benutzer2"
        Public Const pf_Benutzer3 As String = "Benutzer3"
        Public Const pf_Benutzer4 As String = "Benutzer4"
        Public Const pf_Partner As String = "Partner"
        Public Const pf_Kinder As String = "Kinder"
        Public Const pf_Hobby As String = "Hobby"
        Public Const pf_Beruf As String = "Beruf"
        Public Const pf_Initialen As String = "Initialen"
        Public Const pf_Geburtstag As String = "Geburtstag"
        Public Const pf_Geschlecht As String = "Geschlecht"
        Public Const pf_Jahrestag As String = "Jahrestag"
        Public Const pf_Prioritaet As String = "Prioritaet"
        Public Const pf_Sprache As String = "Sprache"
        Public Const pf_Vertraulichkeit As String = "Vertraulichkeit"
        ''' <summary>
        ''' Defined from tx.F_Group, so both always name the same column, Gruppe; changing it in tx
        ''' changes it here too.
        ''' </summary>
        Public Const pf_Gruppe As String = tx.F_Group
    End Class

    Public Const txtPAGE As String = "Seite"
    Public Const txtARIAL As String = "Arial"
    ' Seitenrand-Zeilen einer Form und Seite (viDruckForm)
    Public Const txtSELECT As String = "SELECT * FROM viDruckForm WHERE FormNr = "
    Public Const txtT As String = " AND FormSeite = "
    ''' <summary>
    ''' Holds a single space.
    ''' </summary>
    Public Const txtDOT As String = " "
    ' Druckzeilen nach SeitenNr (F1): alle; nur Vorderseiten (ungerade), auf- oder absteigend; nur Rückseiten (gerade)
    ' (WHERE als DataColumn-Ausdruck des Text-Treibers, stubs/JetFileDrivers.vb)
    Public Const txtSortSeiten As String = "ORDER BY F1"
    ''' <summary>
    ''' Every column read by the text driver is a string, so Convert makes the test numeric and % is
    ''' the DataColumn modulus; a non-numeric F1 makes the filter throw. The query pattern needs
    ''' whitespace before WHERE and ORDER BY, so a space must separate these texts from the FROM
    ''' clause.
    ''' </summary>
    Public Const txtSortVorderseiten As String = "WHERE Convert(F1, 'System.Int32') % 2 = 1 ORDER BY F1"
    ''' <summary>
    ''' The parity filter is the same and only the direction is reversed; ORDER BY compares F1 as
    ''' numbers, so page 9 comes before page 10 ascending and after it descending.
    ''' </summary>
    Public Const txtSortVorderseitenDesc As String = "WHERE Convert(F1, 'System.Int32') % 2 = 1 ORDER BY F1 DESC"
    ''' <summary>
    ''' An even remainder selects back sides, so a page numbered 0 would also count as one.
    ''' </summary>
    Public Const txtRueckseiten As String = "WHERE Convert(F1, 'System.Int32') % 2 = 0 ORDER BY F1"
    ''' <summary>
    ''' Joined around a folder path: the text driver treats the folder as the database, and HDR=No
    ''' names the columns F1, F2 and so on, which the fn constants below depend on.
    ''' </summary>
    Public Const txtMICROSOFT_JET_OLEDB_4_0_DATA_SOURCE As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
    Public Const txtMICROSOFT_JET_OLEDB_4_0_EXTENDED_PROPERTIES_TEXT As String = ";Extended Properties=""text;HDR=No;FMT=TabDelimited"""

    ' Spalten der Druckzeilen-Datei (ohne Kopfzeile: F1..F11, Reihenfolge wie fcAddPrintLine)
    Public Const fnFormularNr As String = "F1"
    ''' <summary>
    ''' F2 and F3 have no name here; the positions must match the order in which the print lines are
    ''' written.
    ''' </summary>
    Public Const fnVons As String = "F4"
    Public Const fnPosX As String = "F5"
    Public Const fnPosY As String = "F6"
    Public Const fnFontName As String = "F7"
    Public Const fnFontSize As String = "F8"
    Public Const fnColor As String = "F9"
    Public Const fnFontStyle As String = "F10"
    Public Const fnText As String = "F11"

    ' Trenner der Systeminfo-Zeile
    Public Const cBrkt As String = " | "
    Public Const cKommaM As String = ","

End Module

' Spalten der Form-Zeilen (viDruckForm) und der Adressdatei
Public NotInheritable Class tx
    Public Const F_Top As String = "RandObenMM"
    Public Const F_Bottom As String = "RandUntenMM"
    Public Const F_Left As String = "RandLinksMM"
    Public Const F_Right As String = "RandRechtsMM"
    Public Const F_Group As String = "Gruppe"
End Class

' Waagrechte Lage eines Textes; die Fusszeile rechnet mit -1/0/1 (links/mitte/rechts)
Public Enum Ausrichtung
    ''' <summary>
    ''' The footer uses the range -1 to 1; None (2) lies outside it.
    ''' </summary>
    Left = -1
    Center = 0
    Right = 1
    None = 2
End Enum

''' <summary>
''' Without explicit values Body is 0 and Footing 1, so reordering the members changes their
''' numbers.
''' </summary>
Public Enum DruckZone
    Body
    Footing
End Enum

''' <summary>
''' Holds only the nested enum and has no members of its own.
''' </summary>
Public NotInheritable Class Besitzer
    ' Werte wie in My.Settings.DuplexModus gespeichert
    Public Enum DuplexModus
        ''' <summary>
        ''' Renumbering these would make modes already saved in the settings mean a different mode.
        ''' </summary>
        AutoDuplex = 0
        NurVorderseiten = 1
        NurRueckseiten = 2
    End Enum
End Class

Public NotInheritable Class FileNameHelper
    ' Name der Druckzeilen-Datei, an My.Settings.adraxUsrDBDir angehängt
    Public Shared Function GetFlatFileName(ByVal s As String) As String
        ' The leading backslash lets the name be joined to the folder by plain concatenation; s =
        ' "3" gives "\druck3.txt", and an empty or Nothing s gives "\druck.txt".
        Return "\druck" & s & ".txt"
    End Function
End Class

Public NotInheritable Class StringCrypt
    Public Shared Function Decode(ByVal s As String) As String
        Return s
    End Function
End Class
