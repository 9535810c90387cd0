Partial Public Class adraxusrDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbRegisterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As adraxusrDataSet = New adraxusrDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbRegisterDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbSuccAdrDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAdrId As Global.System.Data.DataColumn
        
        Private columnSuchbegriff As Global.System.Data.DataColumn
        
        Private columnFirma As Global.System.Data.DataColumn
        
        Private columnAnrede As Global.System.Data.DataColumn
        
        Private columnNachname As Global.System.Data.DataColumn
        
        Private columnSuffix As Global.System.Data.DataColumn
        
        Private columnVorname As Global.System.Data.DataColumn
        
        Private columnWeitereVornamen As Global.System.Data.DataColumn
        
        Private columnTitel As Global.System.Data.DataColumn
        
        Private columnStrasseGeschaeft As Global.System.Data.DataColumn
        
        Private columnStrasseGeschaeft2 As Global.System.Data.DataColumn
        
        Private columnStrasseGeschaeft3 As Global.System.Data.DataColumn
        
        Private columnRegionGeschaeft As Global.System.Data.DataColumn
        
        Private columnPLZGeschaeft As Global.System.Data.DataColumn
        
        Private columnOrtGeschaeft As Global.System.Data.DataColumn
        
        Private columnLandGeschaeft As Global.System.Data.DataColumn
        
        Private columnStrassePrivat As Global.System.Data.DataColumn
        
        Private columnStrassePrivat2 As Global.System.Data.DataColumn
        
        Private columnStrassePrivat3 As Global.System.Data.DataColumn
        
        Private columnRegionPrivat As Global.System.Data.DataColumn
        
        Private columnPLZPrivat As Global.System.Data.DataColumn
        
        Private columnOrtPrivat As Global.System.Data.DataColumn
        
        Private columnLandPrivat As Global.System.Data.DataColumn
        
        Private columnWeitereStrasse As Global.System.Data.DataColumn
        
        Private columnWeitereStrasse2 As Global.System.Data.DataColumn
        
        Private columnWeitereStrasse3 As Global.System.Data.DataColumn
        
        Private columnWeitereRegion As Global.System.Data.DataColumn
        
        Private columnWeiterePLZ As Global.System.Data.DataColumn
        
        Private columnWeitererOrt As Global.System.Data.DataColumn
        
        Private columnWeiteresLand As Global.System.Data.DataColumn
        
        Private columnPrivat As Global.System.Data.DataColumn
        
        Private columnAbteilung As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnVorgesetzter As Global.System.Data.DataColumn
        
        Private columnTelefonPrivat As Global.System.Data.DataColumn
        
        Private columnTelefonPrivat2 As Global.System.Data.DataColumn
        
        Private columnFaxPrivat As Global.System.Data.DataColumn
        
        Private columnTelefonGeschaeft As Global.System.Data.DataColumn
        
        Private columnTelefonGeschaeft2 As Global.System.Data.DataColumn
        
        Private columnTelefonZentraleGeschaeft As Global.System.Data.DataColumn
        
        Private columnFaxGeschaeft As Global.System.Data.DataColumn
        
        Private columnTelefonAssistent As Global.System.Data.DataColumn
        
        Private columnWeiteresFax As Global.System.Data.DataColumn
        
        Private columnWeiteresTelefon As Global.System.Data.DataColumn
        
        Private columnMobiltelefon As Global.System.Data.DataColumn
        
        Private columnMobiltelefon2 As Global.System.Data.DataColumn
        
        Private columnPager As Global.System.Data.DataColumn
        
        Private columnAutotelefon As Global.System.Data.DataColumn
        
        Private columnBenutzer1 As Global.System.Data.DataColumn
        
        Private columnBenutzer2 As Global.System.Data.DataColumn
        
        Private columnBenutzer3 As Global.System.Data.DataColumn
        
        Private columnBenutzer4 As Global.System.Data.DataColumn
        
        Private columnBeruf As Global.System.Data.DataColumn
        
        Private columnEmailAdresse As Global.System.Data.DataColumn
        
        Private columnEmail2Adresse As Global.System.Data.DataColumn
        
        Private columnEmail3Adresse As Global.System.Data.DataColumn
        
        Private columnInitialen As Global.System.Data.DataColumn
        
        Private columnGeburtstag As Global.System.Data.DataColumn
        
        Private columnGeschlecht As Global.System.Data.DataColumn
        
        Private columnJahrestag As Global.System.Data.DataColumn
        
        Private columnHobby As Global.System.Data.DataColumn
        
        Private columnKinder As Global.System.Data.DataColumn
        
        Private columnPostfachPLZGeschaeft As Global.System.Data.DataColumn
        
        Private columnPostfachGeschaeft As Global.System.Data.DataColumn
        
        Private columnPostfachPLZPrivat As Global.System.Data.DataColumn
        
        Private columnPostfachPrivat As Global.System.Data.DataColumn
        
        Private columnPrioritaet As Global.System.Data.DataColumn
        
        Private columnSprache As Global.System.Data.DataColumn
        
        Private columnWebseite As Global.System.Data.DataColumn
        
        Private columnVertraulichkeit As Global.System.Data.DataColumn
        
        Private columnHauptTelefon As Global.System.Data.DataColumn
        
        Private columnISDN As Global.System.Data.DataColumn
        
        Private columnPartner As Global.System.Data.DataColumn
        
        Private columnAnlageDat As Global.System.Data.DataColumn
        
        Private columnAnlageUsr As Global.System.Data.DataColumn
        
        Private columnAenderDat As Global.System.Data.DataColumn
        
        Private columnAenderUsr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbSuccAdr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdrIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdrId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SuchbegriffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuchbegriff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnredeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnrede
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NachnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SuffixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuffix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVorname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeitereVornamenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeitereVornamen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrasseGeschaeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrasseGeschaeft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrasseGeschaeft2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrasseGeschaeft2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrasseGeschaeft3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrasseGeschaeft3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegionGeschaeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegionGeschaeft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PLZGeschaeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLZGeschaeft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrtGeschaeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrtGeschaeft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LandGeschaeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandGeschaeft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrassePrivatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrassePrivat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrassePrivat2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrassePrivat2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrassePrivat3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrassePrivat3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegionPrivatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegionPrivat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PLZPrivatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLZPrivat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrtPrivatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrtPrivat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LandPrivatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandPrivat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeitereStrasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeitereStrasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeitereStrasse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeitereStrasse2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeitereStrasse3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeitereStrasse3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeitereRegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeitereRegion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeiterePLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeiterePLZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeitererOrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeitererOrt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeiteresLandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeiteresLand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrivatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrivat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AbteilungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbteilung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VorgesetzterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVorgesetzter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonPrivatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonPrivat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonPrivat2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonPrivat2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxPrivatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxPrivat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonGeschaeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonGeschaeft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonGeschaeft2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonGeschaeft2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonZentraleGeschaeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonZentraleGeschaeft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxGeschaeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxGeschaeft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonAssistentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonAssistent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeiteresFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeiteresFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeiteresTelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeiteresTelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MobiltelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobiltelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mobiltelefon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobiltelefon2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPager
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutotelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutotelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Benutzer1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenutzer1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Benutzer2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenutzer2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Benutzer3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenutzer3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Benutzer4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenutzer4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BerufColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeruf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailAdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailAdresse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Email2AdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail2Adresse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Email3AdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail3Adresse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InitialenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitialen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GeburtstagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeburtstag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GeschlechtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeschlecht
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JahrestagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJahrestag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HobbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHobby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KinderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostfachPLZGeschaeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostfachPLZGeschaeft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostfachGeschaeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostfachGeschaeft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostfachPLZPrivatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostfachPLZPrivat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostfachPrivatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostfachPrivat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrioritaetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrioritaet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpracheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSprache
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebseiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebseite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VertraulichkeitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVertraulichkeit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HauptTelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHauptTelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISDNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISDN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartner
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnlageDatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnlageDat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnlageUsrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnlageUsr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AenderDatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAenderDat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AenderUsrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAenderUsr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbSuccAdrRow
            Get
                Return CType(Me.Rows(index),tbSuccAdrRow)
            End Get
        End Property
        
        Public Event tbSuccAdrRowChanging As tbSuccAdrRowChangeEventHandler
        
        Public Event tbSuccAdrRowChanged As tbSuccAdrRowChangeEventHandler
        
        Public Event tbSuccAdrRowDeleting As tbSuccAdrRowChangeEventHandler
        
        Public Event tbSuccAdrRowDeleted As tbSuccAdrRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtbSuccAdrRow(ByVal row As tbSuccAdrRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
