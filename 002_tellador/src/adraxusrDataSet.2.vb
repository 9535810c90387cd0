' Gives typed access to the columns of one row of the tbSuccAdr table held in the adraxusrDataSet
' DataSet. Each property getter reads the row's boxed value through the DataRow indexer, keyed by
' a column member of tabletbSuccAdr, and casts it to String or Date. When the stored value is
' DBNull the cast fails, and the InvalidCastException is rethrown as StrongTypingException.
' Setters write the given value back through the same indexer. The IsXNull and SetXNull pairs test
' for and store DBNull, so for a nullable column the safe order is to call its IsXNull check first
' and read the property only when it returns False.
Option Strict Off
Option Explicit On

Partial Public Class adraxusrDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbSuccAdrRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every member in this row class carries DebuggerNonUserCode, so by default the debugger
        ''' steps over it as non-user code; the reads and writes of these columns show up in the
        ''' calling code instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostfachGeschaeft() As String
            Get
                ' Only the cast is guarded: the Catch names InvalidCastException alone, so any
                ' other exception raised while reading the row reaches the caller unchanged.
                Try 
                    ' The indexer returns the stored Object and CType converts it at run time. A
                    ' stored String comes back as is, while DBNull cannot convert and raises
                    ' InvalidCastException.
                    Return CType(Me(Me.tabletbSuccAdr.PostfachGeschaeftColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The caught exception becomes the inner exception, so the failed conversion
                    ' stays visible. The German message names column PostfachGeschaeft and table
                    ' tbSuccAdr and states that the value is DBNull.
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""PostfachGeschaeft"" in der Tabelle ""tbSuccAdr"" ist DBNull.", e)
                End Try
            End Get
            Set
                ' A write through the row indexer raises the table's column-change and row-change
                ' events, and a row that was Unchanged becomes Modified; inside BeginEdit the
                ' value stays a proposed value until EndEdit.
                Me(Me.tabletbSuccAdr.PostfachGeschaeftColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write pattern as PostfachGeschaeft. No formatting, trimming or padding is
        ''' applied; the string is handed back exactly as it is stored in the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostfachPLZPrivat() As String
            Get
                Try 
                    ' Example: for a row whose PostfachPLZPrivat is DBNull this line throws, so a
                    ' read never yields Nothing; a caller has to test the column for DBNull first.
                    Return CType(Me(Me.tabletbSuccAdr.PostfachPLZPrivatColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The literal is cut with & _ only to keep the line short. The constant pieces
                    ' join into one sentence with the same wording as the unsplit messages.
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""PostfachPLZPrivat"" in der Tabelle ""tbSuccAdr"" ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' The setter does no checking of its own. Any length or type rule defined on the
                ' column is enforced by the DataRow when the value is stored.
                Me(Me.tabletbSuccAdr.PostfachPLZPrivatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostfachPrivat() As String
            Get
                ' The Try covers a single statement, so the Catch can only see a failure of this
                ' cast, never one raised elsewhere in the property.
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.PostfachPrivatColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Here the split falls inside the word DBNull. The compiler joins the
                    ' constants, so the thrown text is unaffected.
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""PostfachPrivat"" in der Tabelle ""tbSuccAdr"" ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' Nothing is checked against the other Postfach or address columns. Each column of
                ' the row is written on its own, and no neighbouring value is adjusted.
                Me(Me.tabletbSuccAdr.PostfachPrivatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value comes back as text, so if callers order rows by it the comparison is by
        ''' characters: "10" sorts before "9".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prioritaet() As String
            Get
                Try 
                    ' A DBNull Prioritaet does not fall back to any default. The read fails and
                    ' the caller sees StrongTypingException.
                    Return CType(Me(Me.tabletbSuccAdr.PrioritaetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""Prioritaet"" in der Tabelle ""tbSuccAdr"" ist DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored as given, so " 1" and "1" remain different strings in the
                ' row.
                Me(Me.tabletbSuccAdr.PrioritaetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sprache() As String
            Get
                Try 
                    ' Reading Sprache on a row where it was cleared to DBNull gives a
                    ' StrongTypingException whose InnerException is the InvalidCastException
                    ' raised by this cast.
                    Return CType(Me(Me.tabletbSuccAdr.SpracheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""Sprache"" in der Tabelle ""tbSuccAdr"" ist DBNull.", e)
                End Try
            End Get
            Set
                ' After this write the getter returns the new text. A row that already has an
                ' Original version keeps the previous value there until AcceptChanges, so
                ' RejectChanges can bring it back.
                Me(Me.tabletbSuccAdr.SpracheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Webseite() As String
            Get
                Try 
                    ' Webseite is returned as plain text; nothing here checks its form or content.
                    Return CType(Me(Me.tabletbSuccAdr.WebseiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""Webseite"" in der Tabelle ""tbSuccAdr"" ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.WebseiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vertraulichkeit() As String
            Get
                Try 
                    ' The getter returns the stored text and attaches no meaning to it. Any
                    ' interpretation of Vertraulichkeit is left to the caller.
                    Return CType(Me(Me.tabletbSuccAdr.VertraulichkeitColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Like the other long messages, this one is split across two lines; only the
                    ' column name differs from its neighbours.
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""Vertraulichkeit"" in der Tabelle ""tbSuccAdr"" ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.VertraulichkeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HauptTelefon() As String
            Get
                Try 
                    ' Values are held as String, so characters such as spaces, "/" or a leading
                    ' "+" are kept exactly as stored in both directions; "0 / 12" is read back as
                    ' "0 / 12".
                    Return CType(Me(Me.tabletbSuccAdr.HauptTelefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""HauptTelefon"" in der Tabelle ""tbSuccAdr"" ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.HauptTelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISDN() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.ISDNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""ISDN"" in der Tabelle ""tbSuccAdr"" ist DBNull.", e)
                End Try
            End Get
            Set
                ' ISDN is an independent column. Writing it does not touch HauptTelefon or any
                ' other column of the row.
                Me(Me.tabletbSuccAdr.ISDNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Partner() As String
            Get
                Try 
                    ' Partner is read as a plain text column. The getter does not look up any
                    ' related row; it only casts the stored value.
                    Return CType(Me(Me.tabletbSuccAdr.PartnerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""Partner"" in der Tabelle ""tbSuccAdr"" ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.PartnerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date property: unlike the String columns, its setter receives a value type, which
        ''' changes what assigning Nothing does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnlageDat() As Date
            Get
                Try 
                    ' CType unboxes the stored DateTime. An empty AnlageDat has no Date fallback
                    ' such as Date.MinValue; it throws just like the String columns.
                    Return CType(Me(Me.tabletbSuccAdr.AnlageDatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""AnlageDat"" in der Tabelle ""tbSuccAdr"" ist DBNull.", e)
                End Try
            End Get
            Set
                ' Because value is a Date, assigning Nothing to AnlageDat stores Date.MinValue
                ' (1/1/0001 00:00), not DBNull. Only a write of Convert.DBNull through the indexer
                ' leaves the column DBNull.
                Me(Me.tabletbSuccAdr.AnlageDatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnlageUsr() As String
            Get
                Try 
                    ' Writing AnlageDat does not touch AnlageUsr and vice versa; each property
                    ' reads and writes only its own column.
                    Return CType(Me(Me.tabletbSuccAdr.AnlageUsrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""AnlageUsr"" in der Tabelle ""tbSuccAdr"" ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.AnlageUsrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AenderDat() As Date
            Get
                Try 
                    ' Same Date handling as AnlageDat. No rounding or time zone conversion happens
                    ' in this property; the DateTime comes back as the row holds it.
                    Return CType(Me(Me.tabletbSuccAdr.AenderDatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""AenderDat"" in der Tabelle ""tbSuccAdr"" ist DBNull.", e)
                End Try
            End Get
            Set
                ' AenderDat changes only when this setter or a direct indexer write assigns it.
                ' Nothing here updates it when other columns of the row change.
                Me(Me.tabletbSuccAdr.AenderDatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AenderUsr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.AenderUsrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""AenderUsr"" in der Tabelle ""tbSuccAdr"" ist DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores the given text without comparing it to the current value, so
                ' writing the same text still goes through the DataRow change path and its events.
                Me(Me.tabletbSuccAdr.AenderUsrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the test a caller makes before reading a column whose typed getter, following
        ''' the pattern above, would otherwise throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSuchbegriffNull() As Boolean
            ' DataRow.IsNull compares the current value with DBNull, so a column holding any
            ' String at all, even one made of spaces, counts as not null.
            Return Me.IsNull(Me.tabletbSuccAdr.SuchbegriffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSuchbegriffNull()
            ' Convert.DBNull is the DBNull.Value instance. After this write IsSuchbegriffNull
            ' returns True until a real value is assigned.
            Me(Me.tabletbSuccAdr.SuchbegriffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmaNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.FirmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmaNull()
            ' If the Firma column was defined with AllowDBNull set to False, the DataRow rejects
            ' this write with NoNullAllowedException instead of clearing the column.
            Me(Me.tabletbSuccAdr.FirmaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnredeNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.AnredeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnredeNull()
            ' Clearing Anrede leaves every other column untouched. No method here clears a group
            ' of name columns at once.
            Me(Me.tabletbSuccAdr.AnredeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNachnameNull() As Boolean
            ' Example: after SetNachnameNull, IsNachnameNull returns True; assigning a text value
            ' turns it back to False.
            Return Me.IsNull(Me.tabletbSuccAdr.NachnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNachnameNull()
            Me(Me.tabletbSuccAdr.NachnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSuffixNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.SuffixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSuffixNull()
            ' Inside a BeginEdit block this DBNull is only the proposed value. CancelEdit restores
            ' the previous content, and EndEdit commits it.
            Me(Me.tabletbSuccAdr.SuffixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVornameNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.VornameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVornameNull()
            ' As with every SetXNull here, the write raises the same column-change events as an
            ' ordinary value, with DBNull as the proposed value.
            Me(Me.tabletbSuccAdr.VornameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeitereVornamenNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.WeitereVornamenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeitereVornamenNull()
            ' After this call, RejectChanges puts back the Original version, so a cleared column
            ' reappears if the row had been accepted before.
            Me(Me.tabletbSuccAdr.WeitereVornamenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitelNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.TitelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitelNull()
            Me(Me.tabletbSuccAdr.TitelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrasseGeschaeftNull() As Boolean
            ' StrasseGeschaeft, StrasseGeschaeft2 and StrasseGeschaeft3 are separate columns with
            ' separate null tests. Clearing the first does not shift the others up.
            Return Me.IsNull(Me.tabletbSuccAdr.StrasseGeschaeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrasseGeschaeftNull()
            Me(Me.tabletbSuccAdr.StrasseGeschaeftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrasseGeschaeft2Null() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.StrasseGeschaeft2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrasseGeschaeft2Null()
            Me(Me.tabletbSuccAdr.StrasseGeschaeft2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrasseGeschaeft3Null() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.StrasseGeschaeft3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrasseGeschaeft3Null()
            ' Each SetXNull writes the one shared Convert.DBNull object. Nothing is allocated per
            ' row, and no other column ending in Geschaeft is touched.
            Me(Me.tabletbSuccAdr.StrasseGeschaeft3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegionGeschaeftNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.RegionGeschaeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegionGeschaeftNull()
            Me(Me.tabletbSuccAdr.RegionGeschaeftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLZGeschaeftNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.PLZGeschaeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLZGeschaeftNull()
            Me(Me.tabletbSuccAdr.PLZGeschaeftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrtGeschaeftNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.OrtGeschaeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrtGeschaeftNull()
            ' Clearing OrtGeschaeft does not clear PLZGeschaeft or LandGeschaeft. A row can end up
            ' with some of these columns null and others filled.
            Me(Me.tabletbSuccAdr.OrtGeschaeftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLandGeschaeftNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.LandGeschaeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLandGeschaeftNull()
            Me(Me.tabletbSuccAdr.LandGeschaeftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrassePrivatNull() As Boolean
            ' The Privat columns mirror the Geschaeft ones one for one, each with its own Is/Set
            ' pair. No method copies or compares values between the two sets.
            Return Me.IsNull(Me.tabletbSuccAdr.StrassePrivatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrassePrivatNull()
            Me(Me.tabletbSuccAdr.StrassePrivatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrassePrivat2Null() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.StrassePrivat2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrassePrivat2Null()
            Me(Me.tabletbSuccAdr.StrassePrivat2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrassePrivat3Null() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.StrassePrivat3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrassePrivat3Null()
            Me(Me.tabletbSuccAdr.StrassePrivat3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegionPrivatNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.RegionPrivatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegionPrivatNull()
            Me(Me.tabletbSuccAdr.RegionPrivatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLZPrivatNull() As Boolean
            ' PLZPrivat and PostfachPLZPrivat are different columns. Clearing this one leaves the
            ' PostfachPLZPrivat property readable.
            Return Me.IsNull(Me.tabletbSuccAdr.PLZPrivatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLZPrivatNull()
            Me(Me.tabletbSuccAdr.PLZPrivatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrtPrivatNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.OrtPrivatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrtPrivatNull()
            Me(Me.tabletbSuccAdr.OrtPrivatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLandPrivatNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.LandPrivatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLandPrivatNull()
            Me(Me.tabletbSuccAdr.LandPrivatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeitereStrasseNull() As Boolean
            ' The Weitere columns form a third set with the same seven-column shape. Their Is/Set
            ' pairs work exactly like those of the Geschaeft and Privat sets.
            Return Me.IsNull(Me.tabletbSuccAdr.WeitereStrasseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeitereStrasseNull()
            Me(Me.tabletbSuccAdr.WeitereStrasseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeitereStrasse2Null() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.WeitereStrasse2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeitereStrasse2Null()
            Me(Me.tabletbSuccAdr.WeitereStrasse2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeitereStrasse3Null() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.WeitereStrasse3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeitereStrasse3Null()
            Me(Me.tabletbSuccAdr.WeitereStrasse3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeitereRegionNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.WeitereRegionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeitereRegionNull()
            Me(Me.tabletbSuccAdr.WeitereRegionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeiterePLZNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.WeiterePLZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeiterePLZNull()
            Me(Me.tabletbSuccAdr.WeiterePLZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeitererOrtNull() As Boolean
            ' The null test reads only WeitererOrt. WeiterePLZ and WeiteresLand keep their own
            ' answers.
            Return Me.IsNull(Me.tabletbSuccAdr.WeitererOrtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeitererOrtNull()
            Me(Me.tabletbSuccAdr.WeitererOrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeiteresLandNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.WeiteresLandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeiteresLandNull()
            Me(Me.tabletbSuccAdr.WeiteresLandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrivatNull() As Boolean
            ' IsPrivatNull tests the single column named Privat, not the set of address columns
            ' whose names end in Privat.
            Return Me.IsNull(Me.tabletbSuccAdr.PrivatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrivatNull()
            Me(Me.tabletbSuccAdr.PrivatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbteilungNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.AbteilungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbteilungNull()
            ' Once Abteilung holds DBNull, reading it through a typed getter of the pattern above
            ' throws until a value is written again.
            Me(Me.tabletbSuccAdr.AbteilungColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.tabletbSuccAdr.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVorgesetzterNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.VorgesetzterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVorgesetzterNull()
            ' SetVorgesetzterNull changes only this row; it does not look up or change any other
            ' row.
            Me(Me.tabletbSuccAdr.VorgesetzterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonPrivatNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.TelefonPrivatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonPrivatNull()
            ' TelefonPrivat and TelefonPrivat2 are independent columns; clearing the first leaves
            ' the second as it is.
            Me(Me.tabletbSuccAdr.TelefonPrivatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonPrivat2Null() As Boolean
            ' Returns True only when TelefonPrivat2 holds DBNull. A caller that sees False can
            ' read the column's value without hitting the DBNull cast failure.
            Return Me.IsNull(Me.tabletbSuccAdr.TelefonPrivat2Column)
        End Function
        
    End Class
    
End Class
