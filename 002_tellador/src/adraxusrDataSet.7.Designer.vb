Option Strict Off
Option Explicit On

Partial Public Class adraxusrDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbPrintLinesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubSeitenNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbPrintLines.SubSeitenNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte SubSeitenNr in Tabelle tbPrintLines ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbPrintLines.SubSeitenNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property XPos() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletbPrintLines.XPosColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte XPos in Tabelle tbPrintLines ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbPrintLines.XPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YPos() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletbPrintLines.YPosColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte YPos in Tabelle tbPrintLines ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbPrintLines.YPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FontName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbPrintLines.FontNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte FontName in Tabelle tbPrintLines ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbPrintLines.FontNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FontSize() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletbPrintLines.FontSizeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte FontSize in Tabelle tbPrintLines ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbPrintLines.FontSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Farbwert() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbPrintLines.FarbwertColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte Farbwert in Tabelle tbPrintLines ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbPrintLines.FarbwertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FontStyle() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletbPrintLines.FontStyleColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte FontStyle in Tabelle tbPrintLines ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbPrintLines.FontStyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zeilentext() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbPrintLines.ZeilentextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte Zeilentext in Tabelle tbPrintLines ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbPrintLines.ZeilentextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeitenNrNull() As Boolean
            Return Me.IsNull(Me.tabletbPrintLines.SeitenNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeitenNrNull()
            Me(Me.tabletbPrintLines.SeitenNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubSeiteNull() As Boolean
            Return Me.IsNull(Me.tabletbPrintLines.SubSeiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubSeiteNull()
            Me(Me.tabletbPrintLines.SubSeiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZeilenNrNull() As Boolean
            Return Me.IsNull(Me.tabletbPrintLines.ZeilenNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZeilenNrNull()
            Me(Me.tabletbPrintLines.ZeilenNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubSeitenNrNull() As Boolean
            Return Me.IsNull(Me.tabletbPrintLines.SubSeitenNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubSeitenNrNull()
            Me(Me.tabletbPrintLines.SubSeitenNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsXPosNull() As Boolean
            Return Me.IsNull(Me.tabletbPrintLines.XPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetXPosNull()
            Me(Me.tabletbPrintLines.XPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYPosNull() As Boolean
            Return Me.IsNull(Me.tabletbPrintLines.YPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYPosNull()
            Me(Me.tabletbPrintLines.YPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFontNameNull() As Boolean
            Return Me.IsNull(Me.tabletbPrintLines.FontNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFontNameNull()
            Me(Me.tabletbPrintLines.FontNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFontSizeNull() As Boolean
            Return Me.IsNull(Me.tabletbPrintLines.FontSizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFontSizeNull()
            Me(Me.tabletbPrintLines.FontSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFarbwertNull() As Boolean
            Return Me.IsNull(Me.tabletbPrintLines.FarbwertColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFarbwertNull()
            Me(Me.tabletbPrintLines.FarbwertColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFontStyleNull() As Boolean
            Return Me.IsNull(Me.tabletbPrintLines.FontStyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFontStyleNull()
            Me(Me.tabletbPrintLines.FontStyleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZeilentextNull() As Boolean
            Return Me.IsNull(Me.tabletbPrintLines.ZeilentextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZeilentextNull()
            Me(Me.tabletbPrintLines.ZeilentextColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbRegisterRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbRegister As tbRegisterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbRegister = CType(Me.Table,tbRegisterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Buchstabe() As String
            Get
                Return CType(Me(Me.tabletbRegister.BuchstabeColumn),String)
            End Get
            Set
                Me(Me.tabletbRegister.BuchstabeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Register9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbRegister.Register9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte Register9 in Tabelle tbRegister ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbRegister.Register9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Register12() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbRegister.Register12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte Register12 in Tabelle tbRegister ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbRegister.Register12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Register24() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbRegister.Register24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte Register24 in Tabelle tbRegister ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbRegister.Register24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegister9Null() As Boolean
            Return Me.IsNull(Me.tabletbRegister.Register9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegister9Null()
            Me(Me.tabletbRegister.Register9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegister12Null() As Boolean
            Return Me.IsNull(Me.tabletbRegister.Register12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegister12Null()
            Me(Me.tabletbRegister.Register12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegister24Null() As Boolean
            Return Me.IsNull(Me.tabletbRegister.Register24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegister24Null()
            Me(Me.tabletbRegister.Register24Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbSuccAdrRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbSuccAdr As tbSuccAdrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbSuccAdr = CType(Me.Table,tbSuccAdrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdrId() As Integer
            Get
                Return CType(Me(Me.tabletbSuccAdr.AdrIdColumn),Integer)
            End Get
            Set
                Me(Me.tabletbSuccAdr.AdrIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Suchbegriff() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.SuchbegriffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte Suchbegriff in Tabelle tbSuccAdr ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.SuchbegriffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Firma() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.FirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte Firma in Tabelle tbSuccAdr ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.FirmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anrede() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.AnredeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte Anrede in Tabelle tbSuccAdr ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.AnredeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nachname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.NachnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte Nachname in Tabelle tbSuccAdr ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.NachnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte Suffix in Tabelle tbSuccAdr ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vorname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.VornameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte Vorname in Tabelle tbSuccAdr ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.VornameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeitereVornamen() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.WeitereVornamenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte WeitereVornamen in Tabelle tbSuccAdr ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.WeitereVornamenColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
