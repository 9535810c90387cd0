Partial Public Class adraxusrDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbSuccAdrDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAdrId = New Global.System.Data.DataColumn(My.Resources.ResMisc.c15, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdrId)
            Me.columnSuchbegriff = New Global.System.Data.DataColumn(My.Resources.ResMisc.c91, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuchbegriff)
            Me.columnFirma = New Global.System.Data.DataColumn(My.Resources.ResMisc.c78, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirma)
            Me.columnAnrede = New Global.System.Data.DataColumn(My.Resources.ResMisc.c7, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnrede)
            Me.columnNachname = New Global.System.Data.DataColumn(My.Resources.ResMisc.c56, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachname)
            Me.columnSuffix = New Global.System.Data.DataColumn(My.Resources.ResMisc.c82, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuffix)
            Me.columnVorname = New Global.System.Data.DataColumn(My.Resources.ResMisc.c95, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorname)
            Me.columnWeitereVornamen = New Global.System.Data.DataColumn(My.Resources.ResMisc.c69, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeitereVornamen)
            Me.columnTitel = New Global.System.Data.DataColumn(My.Resources.ResMisc.c42, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitel)
            Me.columnStrasseGeschaeft = New Global.System.Data.DataColumn(My.Resources.ResMisc.c84, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasseGeschaeft)
            Me.columnStrasseGeschaeft2 = New Global.System.Data.DataColumn(My.Resources.ResMisc.c85, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasseGeschaeft2)
            Me.columnStrasseGeschaeft3 = New Global.System.Data.DataColumn(My.Resources.ResMisc.c86, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasseGeschaeft3)
            Me.columnRegionGeschaeft = New Global.System.Data.DataColumn(My.Resources.ResMisc.c75, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegionGeschaeft)
            Me.columnPLZGeschaeft = New Global.System.Data.DataColumn(My.Resources.ResMisc.c70, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZGeschaeft)
            Me.columnOrtGeschaeft = New Global.System.Data.DataColumn(My.Resources.ResMisc.c63, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrtGeschaeft)
            Me.columnLandGeschaeft = New Global.System.Data.DataColumn(My.Resources.ResMisc.c51, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandGeschaeft)
            Me.columnStrassePrivat = New Global.System.Data.DataColumn(My.Resources.ResMisc.c88, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrassePrivat)
            Me.columnStrassePrivat2 = New Global.System.Data.DataColumn(My.Resources.ResMisc.c89, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrassePrivat2)
            Me.columnStrassePrivat3 = New Global.System.Data.DataColumn(My.Resources.ResMisc.c90, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrassePrivat3)
            Me.columnRegionPrivat = New Global.System.Data.DataColumn(My.Resources.ResMisc.c79, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegionPrivat)
            Me.columnPLZPrivat = New Global.System.Data.DataColumn(My.Resources.ResMisc.c74, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZPrivat)
            Me.columnOrtPrivat = New Global.System.Data.DataColumn(My.Resources.ResMisc.c67, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrtPrivat)
            Me.columnLandPrivat = New Global.System.Data.DataColumn(My.Resources.ResMisc.c55, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandPrivat)
            Me.columnWeitereStrasse = New Global.System.Data.DataColumn(My.Resources.ResMisc.c93, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeitereStrasse)
            Me.columnWeitereStrasse2 = New Global.System.Data.DataColumn(My.Resources.ResMisc.c94, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeitereStrasse2)
            Me.columnWeitereStrasse3 = New Global.System.Data.DataColumn(My.Resources.ResMisc.c69_, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeitereStrasse3)
            Me.columnWeitereRegion = New Global.System.Data.DataColumn(My.Resources.ResMisc.c643, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeitereRegion)
            Me.columnWeiterePLZ = New Global.System.Data.DataColumn(My.Resources.ResMisc.c641, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeiterePLZ)
            Me.columnWeitererOrt = New Global.System.Data.DataColumn(My.Resources.ResMisc.c642, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeitererOrt)
            Me.columnWeiteresLand = New Global.System.Data.DataColumn(My.Resources.ResMisc.c644, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeiteresLand)
            Me.columnPrivat = New Global.System.Data.DataColumn(My.Resources.ResMisc.c47, GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrivat)
            Me.columnAbteilung = New Global.System.Data.DataColumn(My.Resources.ResMisc.c3, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbteilung)
            Me.columnPosition = New Global.System.Data.DataColumn(My.Resources.ResMisc.c65, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnVorgesetzter = New Global.System.Data.DataColumn(My.Resources.ResMisc.c96, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorgesetzter)
            Me.columnTelefonPrivat = New Global.System.Data.DataColumn(My.Resources.ResMisc.c83, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonPrivat)
            Me.columnTelefonPrivat2 = New Global.System.Data.DataColumn(My.Resources.ResMisc.c631, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonPrivat2)
            Me.columnFaxPrivat = New Global.System.Data.DataColumn(My.Resources.ResMisc.c52, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxPrivat)
            Me.columnTelefonGeschaeft = New Global.System.Data.DataColumn(My.Resources.ResMisc.c80, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonGeschaeft)
            Me.columnTelefonGeschaeft2 = New Global.System.Data.DataColumn(My.Resources.ResMisc.c630, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonGeschaeft2)
            Me.columnTelefonZentraleGeschaeft = New Global.System.Data.DataColumn(My.Resources.ResMisc.c81, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonZentraleGeschaeft)
            Me.columnFaxGeschaeft = New Global.System.Data.DataColumn(My.Resources.ResMisc.c50, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxGeschaeft)
            Me.columnTelefonAssistent = New Global.System.Data.DataColumn(My.Resources.ResMisc.c87, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonAssistent)
            Me.columnWeiteresFax = New Global.System.Data.DataColumn(My.Resources.ResMisc.c644_, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeiteresFax)
            Me.columnWeiteresTelefon = New Global.System.Data.DataColumn(My.Resources.ResMisc.c645, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeiteresTelefon)
            Me.columnMobiltelefon = New Global.System.Data.DataColumn(My.Resources.ResMisc.c71, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobiltelefon)
            Me.columnMobiltelefon2 = New Global.System.Data.DataColumn(My.Resources.ResMisc.c632, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobiltelefon2)
            Me.columnPager = New Global.System.Data.DataColumn(My.Resources.ResMisc.c73, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPager)
            Me.columnAutotelefon = New Global.System.Data.DataColumn(My.Resources.ResMisc.c98, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutotelefon)
            Me.columnBenutzer1 = New Global.System.Data.DataColumn(My.Resources.ResMisc.c1, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenutzer1)
            Me.columnBenutzer2 = New Global.System.Data.DataColumn(My.Resources.ResMisc.c2, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenutzer2)
            Me.columnBenutzer3 = New Global.System.Data.DataColumn(My.Resources.ResMisc.c21, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenutzer3)
            Me.columnBenutzer4 = New Global.System.Data.DataColumn(My.Resources.ResMisc.c22, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenutzer4)
            Me.columnBeruf = New Global.System.Data.DataColumn(My.Resources.ResMisc.c9, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeruf)
            Me.columnEmailAdresse = New Global.System.Data.DataColumn(My.Resources.ResMisc.c29, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailAdresse)
            Me.columnEmail2Adresse = New Global.System.Data.DataColumn(My.Resources.ResMisc.c641_, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail2Adresse)
            Me.columnEmail3Adresse = New Global.System.Data.DataColumn(My.Resources.ResMisc.c642_, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail3Adresse)
            Me.columnInitialen = New Global.System.Data.DataColumn(My.Resources.ResMisc.c43, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitialen)
            Me.columnGeburtstag = New Global.System.Data.DataColumn(My.Resources.ResMisc.c28, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeburtstag)
            Me.columnGeschlecht = New Global.System.Data.DataColumn(My.Resources.ResMisc.c30, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeschlecht)
            Me.columnJahrestag = New Global.System.Data.DataColumn(My.Resources.ResMisc.c51_, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJahrestag)
            Me.columnHobby = New Global.System.Data.DataColumn(My.Resources.ResMisc.c39, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHobby)
            Me.columnKinder = New Global.System.Data.DataColumn(My.Resources.ResMisc.c52_, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinder)
            Me.columnPostfachPLZGeschaeft = New Global.System.Data.DataColumn(My.Resources.ResMisc.c76, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostfachPLZGeschaeft)
            Me.columnPostfachGeschaeft = New Global.System.Data.DataColumn(My.Resources.ResMisc.c64, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostfachGeschaeft)
            Me.columnPostfachPLZPrivat = New Global.System.Data.DataColumn(My.Resources.ResMisc.c77, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostfachPLZPrivat)
            Me.columnPostfachPrivat = New Global.System.Data.DataColumn(My.Resources.ResMisc.c66, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostfachPrivat)
            Me.columnPrioritaet = New Global.System.Data.DataColumn(My.Resources.ResMisc.c68, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrioritaet)
            Me.columnSprache = New Global.System.Data.DataColumn(My.Resources.ResMisc.c92, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSprache)
            Me.columnWebseite = New Global.System.Data.DataColumn(My.Resources.ResMisc.c100, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebseite)
            Me.columnVertraulichkeit = New Global.System.Data.DataColumn(My.Resources.ResMisc.c97, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVertraulichkeit)
            Me.columnHauptTelefon = New Global.System.Data.DataColumn(My.Resources.ResMisc.c40, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHauptTelefon)
            Me.columnISDN = New Global.System.Data.DataColumn(My.Resources.ResMisc.c46, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISDN)
            Me.columnPartner = New Global.System.Data.DataColumn(My.Resources.ResMisc.c62, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartner)
            Me.columnAnlageDat = New Global.System.Data.DataColumn(My.Resources.ResMisc.c15_, GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnlageDat)
            Me.columnAnlageUsr = New Global.System.Data.DataColumn(My.Resources.ResMisc.c59, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnlageUsr)
            Me.columnAenderDat = New Global.System.Data.DataColumn(My.Resources.ResMisc.c11, GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAenderDat)
            Me.columnAenderUsr = New Global.System.Data.DataColumn(My.Resources.ResMisc.c14, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAenderUsr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(My.Resources.ResMisc.c15, New Global.System.Data.DataColumn() {Me.columnAdrId}, true))
            Me.columnAdrId.AutoIncrement = true
            Me.columnAdrId.AutoIncrementSeed = -1
            Me.columnAdrId.AutoIncrementStep = -1
            Me.columnAdrId.AllowDBNull = false
            Me.columnAdrId.Unique = true
            Me.columnSuchbegriff.MaxLength = 50
            Me.columnFirma.MaxLength = 80
            Me.columnAnrede.MaxLength = 50
            Me.columnNachname.MaxLength = 50
            Me.columnSuffix.MaxLength = 20
            Me.columnVorname.MaxLength = 50
            Me.columnWeitereVornamen.MaxLength = 50
            Me.columnTitel.MaxLength = 50
            Me.columnStrasseGeschaeft.MaxLength = 50
            Me.columnStrasseGeschaeft2.MaxLength = 50
            Me.columnStrasseGeschaeft3.MaxLength = 50
            Me.columnRegionGeschaeft.MaxLength = 50
            Me.columnPLZGeschaeft.MaxLength = 20
            Me.columnOrtGeschaeft.MaxLength = 50
            Me.columnLandGeschaeft.MaxLength = 50
            Me.columnStrassePrivat.MaxLength = 50
            Me.columnStrassePrivat2.MaxLength = 50
            Me.columnStrassePrivat3.MaxLength = 50
            Me.columnRegionPrivat.MaxLength = 50
            Me.columnPLZPrivat.MaxLength = 20
            Me.columnOrtPrivat.MaxLength = 50
            Me.columnLandPrivat.MaxLength = 50
            Me.columnWeitereStrasse.MaxLength = 50
            Me.columnWeitereStrasse2.MaxLength = 50
            Me.columnWeitereStrasse3.MaxLength = 50
            Me.columnWeitereRegion.MaxLength = 50
            Me.columnWeiterePLZ.MaxLength = 20
            Me.columnWeitererOrt.MaxLength = 50
            Me.columnWeiteresLand.MaxLength = 50
            Me.columnAbteilung.MaxLength = 50
            Me.columnPosition.MaxLength = 50
            Me.columnVorgesetzter.MaxLength = 50
            Me.columnTelefonPrivat.MaxLength = 50
            Me.columnTelefonPrivat2.MaxLength = 50
            Me.columnFaxPrivat.MaxLength = 50
            Me.columnTelefonGeschaeft.MaxLength = 50
            Me.columnTelefonGeschaeft2.MaxLength = 50
            Me.columnTelefonZentraleGeschaeft.MaxLength = 50
            Me.columnFaxGeschaeft.MaxLength = 50
            Me.columnTelefonAssistent.MaxLength = 50
            Me.columnWeiteresFax.MaxLength = 50
            Me.columnWeiteresTelefon.MaxLength = 50
            Me.columnMobiltelefon.MaxLength = 50
            Me.columnMobiltelefon2.MaxLength = 50
            Me.columnPager.MaxLength = 50
            Me.columnAutotelefon.MaxLength = 50
            Me.columnBenutzer1.MaxLength = 120
            Me.columnBenutzer2.MaxLength = 120
            Me.columnBenutzer3.MaxLength = 120
            Me.columnBenutzer4.MaxLength = 120
            Me.columnBeruf.MaxLength = 50
            Me.columnEmailAdresse.MaxLength = 60
            Me.columnEmail2Adresse.MaxLength = 60
            Me.columnEmail3Adresse.MaxLength = 60
            Me.columnInitialen.MaxLength = 50
            Me.columnGeburtstag.MaxLength = 50
            Me.columnGeschlecht.MaxLength = 20
            Me.columnJahrestag.MaxLength = 20
            Me.columnHobby.MaxLength = 60
            Me.columnKinder.MaxLength = 60
            Me.columnPostfachPLZGeschaeft.MaxLength = 20
            Me.columnPostfachGeschaeft.MaxLength = 20
            Me.columnPostfachPLZPrivat.MaxLength = 20
            Me.columnPostfachPrivat.MaxLength = 20
            Me.columnPrioritaet.MaxLength = 50
            Me.columnSprache.MaxLength = 50
            Me.columnWebseite.MaxLength = 50
            Me.columnVertraulichkeit.MaxLength = 50
            Me.columnHauptTelefon.MaxLength = 50
            Me.columnISDN.MaxLength = 50
            Me.columnPartner.MaxLength = 50
            Me.columnAnlageUsr.MaxLength = 20
            Me.columnAenderUsr.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtbSuccAdrRow() As tbSuccAdrRow
            Return CType(Me.NewRow,tbSuccAdrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbSuccAdrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbSuccAdrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbSuccAdrRowChanged(Me, New tbSuccAdrRowChangeEvent(CType(e.Row,tbSuccAdrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbSuccAdrRowChanging(Me, New tbSuccAdrRowChangeEvent(CType(e.Row,tbSuccAdrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbSuccAdrRowDeleted(Me, New tbSuccAdrRowChangeEvent(CType(e.Row,tbSuccAdrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbSuccAdrRowDeleting(Me, New tbSuccAdrRowChangeEvent(CType(e.Row,tbSuccAdrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetbSuccAdrRow(ByVal row As tbSuccAdrRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
