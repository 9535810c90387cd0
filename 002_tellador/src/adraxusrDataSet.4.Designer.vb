Partial Public Class adraxusrDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbSuccAdrDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtbSuccAdrRow( _
                    ByVal Suchbegriff As String,  _
                    ByVal Firma As String,  _
                    ByVal Anrede As String,  _
                    ByVal Nachname As String,  _
                    ByVal Suffix As String,  _
                    ByVal Vorname As String,  _
                    ByVal WeitereVornamen As String,  _
                    ByVal Titel As String,  _
                    ByVal StrasseGeschaeft As String,  _
                    ByVal StrasseGeschaeft2 As String,  _
                    ByVal StrasseGeschaeft3 As String,  _
                    ByVal RegionGeschaeft As String,  _
                    ByVal PLZGeschaeft As String,  _
                    ByVal OrtGeschaeft As String,  _
                    ByVal LandGeschaeft As String,  _
                    ByVal StrassePrivat As String,  _
                    ByVal StrassePrivat2 As String,  _
                    ByVal StrassePrivat3 As String,  _
                    ByVal RegionPrivat As String,  _
                    ByVal PLZPrivat As String,  _
                    ByVal OrtPrivat As String,  _
                    ByVal LandPrivat As String,  _
                    ByVal WeitereStrasse As String,  _
                    ByVal WeitereStrasse2 As String,  _
                    ByVal WeitereStrasse3 As String,  _
                    ByVal WeitereRegion As String,  _
                    ByVal WeiterePLZ As String,  _
                    ByVal WeitererOrt As String,  _
                    ByVal WeiteresLand As String,  _
                    ByVal Privat As Boolean,  _
                    ByVal Abteilung As String,  _
                    ByVal Position As String,  _
                    ByVal Vorgesetzter As String,  _
                    ByVal TelefonPrivat As String,  _
                    ByVal TelefonPrivat2 As String,  _
                    ByVal FaxPrivat As String,  _
                    ByVal TelefonGeschaeft As String,  _
                    ByVal TelefonGeschaeft2 As String,  _
                    ByVal TelefonZentraleGeschaeft As String,  _
                    ByVal FaxGeschaeft As String,  _
                    ByVal TelefonAssistent As String,  _
                    ByVal WeiteresFax As String,  _
                    ByVal WeiteresTelefon As String,  _
                    ByVal Mobiltelefon As String,  _
                    ByVal Mobiltelefon2 As String,  _
                    ByVal Pager As String,  _
                    ByVal Autotelefon As String,  _
                    ByVal Benutzer1 As String,  _
                    ByVal Benutzer2 As String,  _
                    ByVal Benutzer3 As String,  _
                    ByVal Benutzer4 As String,  _
                    ByVal Beruf As String,  _
                    ByVal EmailAdresse As String,  _
                    ByVal Email2Adresse As String,  _
                    ByVal Email3Adresse As String,  _
                    ByVal Initialen As String,  _
                    ByVal Geburtstag As String,  _
                    ByVal Geschlecht As String,  _
                    ByVal Jahrestag As String,  _
                    ByVal Hobby As String,  _
                    ByVal Kinder As String,  _
                    ByVal PostfachPLZGeschaeft As String,  _
                    ByVal PostfachGeschaeft As String,  _
                    ByVal PostfachPLZPrivat As String,  _
                    ByVal PostfachPrivat As String,  _
                    ByVal Prioritaet As String,  _
                    ByVal Sprache As String,  _
                    ByVal Webseite As String,  _
                    ByVal Vertraulichkeit As String,  _
                    ByVal HauptTelefon As String,  _
                    ByVal ISDN As String,  _
                    ByVal Partner As String,  _
                    ByVal AnlageDat As Date,  _
                    ByVal AnlageUsr As String,  _
                    ByVal AenderDat As Date,  _
                    ByVal AenderUsr As String) As tbSuccAdrRow
            Dim rowtbSuccAdrRow As tbSuccAdrRow = CType(Me.NewRow,tbSuccAdrRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Suchbegriff, Firma, Anrede, Nachname, Suffix, Vorname, WeitereVornamen, Titel, StrasseGeschaeft, StrasseGeschaeft2, StrasseGeschaeft3, RegionGeschaeft, PLZGeschaeft, OrtGeschaeft, LandGeschaeft, StrassePrivat, StrassePrivat2, StrassePrivat3, RegionPrivat, PLZPrivat, OrtPrivat, LandPrivat, WeitereStrasse, WeitereStrasse2, WeitereStrasse3, WeitereRegion, WeiterePLZ, WeitererOrt, WeiteresLand, Privat, Abteilung, Position, Vorgesetzter, TelefonPrivat, TelefonPrivat2, FaxPrivat, TelefonGeschaeft, TelefonGeschaeft2, TelefonZentraleGeschaeft, FaxGeschaeft, TelefonAssistent, WeiteresFax, WeiteresTelefon, Mobiltelefon, Mobiltelefon2, Pager, Autotelefon, Benutzer1, Benutzer2, Benutzer3, Benutzer4, Beruf, EmailAdresse, Email2Adresse, Email3Adresse, Initialen, Geburtstag, Geschlecht, Jahrestag, Hobby, Kinder, PostfachPLZGeschaeft, PostfachGeschaeft, PostfachPLZPrivat, PostfachPrivat, Prioritaet, Sprache, Webseite, Vertraulichkeit, HauptTelefon, ISDN, Partner, AnlageDat, AnlageUsr, AenderDat, AenderUsr}
            rowtbSuccAdrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbSuccAdrRow)
            Return rowtbSuccAdrRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByAdrId(ByVal AdrId As Integer) As tbSuccAdrRow
            Return CType(Me.Rows.Find(New Object() {AdrId}),tbSuccAdrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbSuccAdrDataTable = CType(MyBase.Clone,tbSuccAdrDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbSuccAdrDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAdrId = MyBase.Columns("AdrID")
            Me.columnSuchbegriff = MyBase.Columns("Suchbegriff")
            Me.columnFirma = MyBase.Columns("Firma")
            Me.columnAnrede = MyBase.Columns("Anrede")
            Me.columnNachname = MyBase.Columns("Nachname")
            Me.columnSuffix = MyBase.Columns("Suffix")
            Me.columnVorname = MyBase.Columns("Vorname")
            Me.columnWeitereVornamen = MyBase.Columns("WeitereVornamen")
            Me.columnTitel = MyBase.Columns("Titel")
            Me.columnStrasseGeschaeft = MyBase.Columns("StrasseGeschaeft")
            Me.columnStrasseGeschaeft2 = MyBase.Columns("StrasseGeschaeft2")
            Me.columnStrasseGeschaeft3 = MyBase.Columns("StrasseGeschaeft3")
            Me.columnRegionGeschaeft = MyBase.Columns("RegionGeschaeft")
            Me.columnPLZGeschaeft = MyBase.Columns("PLZGeschaeft")
            Me.columnOrtGeschaeft = MyBase.Columns("OrtGeschaeft")
            Me.columnLandGeschaeft = MyBase.Columns("LandGeschaeft")
            Me.columnStrassePrivat = MyBase.Columns("StrassePrivat")
            Me.columnStrassePrivat2 = MyBase.Columns("StrassePrivat2")
            Me.columnStrassePrivat3 = MyBase.Columns("StrassePrivat3")
            Me.columnRegionPrivat = MyBase.Columns("RegionPrivat")
            Me.columnPLZPrivat = MyBase.Columns("PLZPrivat")
            Me.columnOrtPrivat = MyBase.Columns("OrtPrivat")
            Me.columnLandPrivat = MyBase.Columns("LandPrivat")
            Me.columnWeitereStrasse = MyBase.Columns("WeitereStrasse")
            Me.columnWeitereStrasse2 = MyBase.Columns("WeitereStrasse2")
            Me.columnWeitereStrasse3 = MyBase.Columns("WeitereStrasse3")
            Me.columnWeitereRegion = MyBase.Columns("WeitereRegion")
            Me.columnWeiterePLZ = MyBase.Columns("WeiterePLZ")
            Me.columnWeitererOrt = MyBase.Columns("WeitererOrt")
            Me.columnWeiteresLand = MyBase.Columns("WeiteresLand")
            Me.columnPrivat = MyBase.Columns("Privat")
            Me.columnAbteilung = MyBase.Columns("Abteilung")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnVorgesetzter = MyBase.Columns("Vorgesetzter")
            Me.columnTelefonPrivat = MyBase.Columns("TelefonPrivat")
            Me.columnTelefonPrivat2 = MyBase.Columns("TelefonPrivat2")
            Me.columnFaxPrivat = MyBase.Columns("FaxPrivat")
            Me.columnTelefonGeschaeft = MyBase.Columns("TelefonGeschaeft")
            Me.columnTelefonGeschaeft2 = MyBase.Columns("TelefonGeschaeft2")
            Me.columnTelefonZentraleGeschaeft = MyBase.Columns("TelefonZentraleGeschaeft")
            Me.columnFaxGeschaeft = MyBase.Columns("FaxGeschaeft")
            Me.columnTelefonAssistent = MyBase.Columns("TelefonAssistent")
            Me.columnWeiteresFax = MyBase.Columns("WeiteresFax")
            Me.columnWeiteresTelefon = MyBase.Columns("WeiteresTelefon")
            Me.columnMobiltelefon = MyBase.Columns("Mobiltelefon")
            Me.columnMobiltelefon2 = MyBase.Columns("Mobiltelefon2")
            Me.columnPager = MyBase.Columns("Pager")
            Me.columnAutotelefon = MyBase.Columns("Autotelefon")
            Me.columnBenutzer1 = MyBase.Columns("Benutzer1")
            Me.columnBenutzer2 = MyBase.Columns("Benutzer2")
            Me.columnBenutzer3 = MyBase.Columns("Benutzer3")
            Me.columnBenutzer4 = MyBase.Columns("Benutzer4")
            Me.columnBeruf = MyBase.Columns("Beruf")
            Me.columnEmailAdresse = MyBase.Columns("EmailAdresse")
            Me.columnEmail2Adresse = MyBase.Columns("Email2Adresse")
            Me.columnEmail3Adresse = MyBase.Columns("Email3Adresse")
            Me.columnInitialen = MyBase.Columns("Initialen")
            Me.columnGeburtstag = MyBase.Columns("Geburtstag")
            Me.columnGeschlecht = MyBase.Columns("Geschlecht")
            Me.columnJahrestag = MyBase.Columns("Jahrestag")
            Me.columnHobby = MyBase.Columns("Hobby")
            Me.columnKinder = MyBase.Columns("Kinder")
            Me.columnPostfachPLZGeschaeft = MyBase.Columns("PostfachPLZGeschaeft")
            Me.columnPostfachGeschaeft = MyBase.Columns("PostfachGeschaeft")
            Me.columnPostfachPLZPrivat = MyBase.Columns("PostfachPLZPrivat")
            Me.columnPostfachPrivat = MyBase.Columns("PostfachPrivat")
            Me.columnPrioritaet = MyBase.Columns("Prioritaet")
            Me.columnSprache = MyBase.Columns("Sprache")
            Me.columnWebseite = MyBase.Columns("Webseite")
            Me.columnVertraulichkeit = MyBase.Columns("Vertraulichkeit")
            Me.columnHauptTelefon = MyBase.Columns("HauptTelefon")
            Me.columnISDN = MyBase.Columns("ISDN")
            Me.columnPartner = MyBase.Columns("Partner")
            Me.columnAnlageDat = MyBase.Columns("AnlageDat")
            Me.columnAnlageUsr = MyBase.Columns("AnlageUsr")
            Me.columnAenderDat = MyBase.Columns("AenderDat")
            Me.columnAenderUsr = MyBase.Columns("AenderUsr")
        End Sub
        
    End Class
    
End Class
