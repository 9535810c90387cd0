Partial Public Class garrimexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viDruckFormRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormNameNull() As Boolean
            Return Me.IsNull(Me.tableviDruckForm.FormNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormNameNull()
            Me(Me.tableviDruckForm.FormNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuerFlagNull() As Boolean
            Return Me.IsNull(Me.tableviDruckForm.QuerFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuerFlagNull()
            Me(Me.tableviDruckForm.QuerFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBestellNrNull() As Boolean
            Return Me.IsNull(Me.tableviDruckForm.BestellNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBestellNrNull()
            Me(Me.tableviDruckForm.BestellNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefaultFontSizeNull() As Boolean
            Return Me.IsNull(Me.tableviDruckForm.DefaultFontSizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefaultFontSizeNull()
            Me(Me.tableviDruckForm.DefaultFontSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormSubNrNull() As Boolean
            Return Me.IsNull(Me.tableviDruckForm.FormSubNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormSubNrNull()
            Me(Me.tableviDruckForm.FormSubNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormSeiteNull() As Boolean
            Return Me.IsNull(Me.tableviDruckForm.FormSeiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormSeiteNull()
            Me(Me.tableviDruckForm.FormSeiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRandObenMMNull() As Boolean
            Return Me.IsNull(Me.tableviDruckForm.RandObenMMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRandObenMMNull()
            Me(Me.tableviDruckForm.RandObenMMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRandUntenMMNull() As Boolean
            Return Me.IsNull(Me.tableviDruckForm.RandUntenMMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRandUntenMMNull()
            Me(Me.tableviDruckForm.RandUntenMMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRandLinksMMNull() As Boolean
            Return Me.IsNull(Me.tableviDruckForm.RandLinksMMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRandLinksMMNull()
            Me(Me.tableviDruckForm.RandLinksMMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRandRechtsMMNull() As Boolean
            Return Me.IsNull(Me.tableviDruckForm.RandRechtsMMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRandRechtsMMNull()
            Me(Me.tableviDruckForm.RandRechtsMMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbHerstellerRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbHersteller As tbHerstellerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbHersteller = CType(Me.Table,tbHerstellerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HerstellerNr() As Short
            Get
                Return CType(Me(Me.tabletbHersteller.HerstellerNrColumn),Short)
            End Get
            Set
                Me(Me.tabletbHersteller.HerstellerNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HerstellerName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbHersteller.HerstellerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert ist für die Spalte 'HerstellerName' in der Tabelle 'tbHersteller', "& _ 
                            "Spalte hat Werte NULL.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbHersteller.HerstellerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHerstellerNameNull() As Boolean
            Return Me.IsNull(Me.tabletbHersteller.HerstellerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHerstellerNameNull()
            Me(Me.tabletbHersteller.HerstellerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettbHerstellerDruckformRows() As tbHerstellerDruckformRow()
            If (Me.Table.ChildRelations("FK_tbHerstellerDruckform_tbHersteller") Is Nothing) Then
                Return New tbHerstellerDruckformRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tbHerstellerDruckform_tbHersteller")),tbHerstellerDruckformRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettbHerstellerRegisterRows() As tbHerstellerRegisterRow()
            If (Me.Table.ChildRelations("FK_tbHerstellerRegister_tbHersteller") Is Nothing) Then
                Return New tbHerstellerRegisterRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tbHerstellerRegister_tbHersteller")),tbHerstellerRegisterRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbHerstellerDruckformRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbHerstellerDruckform As tbHerstellerDruckformDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbHerstellerDruckform = CType(Me.Table,tbHerstellerDruckformDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HerstellerNr() As Short
            Get
                Return CType(Me(Me.tabletbHerstellerDruckform.HerstellerNrColumn),Short)
            End Get
            Set
                Me(Me.tabletbHerstellerDruckform.HerstellerNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormNr() As Short
            Get
                Return CType(Me(Me.tabletbHerstellerDruckform.FormNrColumn),Short)
            End Get
            Set
                Me(Me.tabletbHerstellerDruckform.FormNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbDruckFormRow() As tbDruckFormRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tbHerstellerDruckform_tbDruckForm")),tbDruckFormRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tbHerstellerDruckform_tbDruckForm"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbHerstellerRow() As tbHerstellerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tbHerstellerDruckform_tbHersteller")),tbHerstellerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tbHerstellerDruckform_tbHersteller"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbHerstellerRegisterRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbHerstellerRegister As tbHerstellerRegisterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbHerstellerRegister = CType(Me.Table,tbHerstellerRegisterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HerstellerNr() As Short
            Get
                Return CType(Me(Me.tabletbHerstellerRegister.HerstellerNrColumn),Short)
            End Get
            Set
                Me(Me.tabletbHerstellerRegister.HerstellerNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegisterNr() As Byte
            Get
                Return CType(Me(Me.tabletbHerstellerRegister.RegisterNrColumn),Byte)
            End Get
            Set
                Me(Me.tabletbHerstellerRegister.RegisterNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbHerstellerRow() As tbHerstellerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tbHerstellerRegister_tbHersteller")),tbHerstellerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tbHerstellerRegister_tbHersteller"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbRegisterNameRow() As tbRegisterNameRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tbHerstellerRegister_tbRegisterName")),tbRegisterNameRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tbHerstellerRegister_tbRegisterName"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbRegisterBuchstabeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbRegisterBuchstabe As tbRegisterBuchstabeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbRegisterBuchstabe = CType(Me.Table,tbRegisterBuchstabeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegisterNr() As Byte
            Get
                Return CType(Me(Me.tabletbRegisterBuchstabe.RegisterNrColumn),Byte)
            End Get
            Set
                Me(Me.tabletbRegisterBuchstabe.RegisterNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegisterBuchstabe() As String
            Get
                Return CType(Me(Me.tabletbRegisterBuchstabe.RegisterBuchstabeColumn),String)
            End Get
            Set
                Me(Me.tabletbRegisterBuchstabe.RegisterBuchstabeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbRegisterNameRow() As tbRegisterNameRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tbRegisterBuchstabe_tbRegisterName")),tbRegisterNameRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tbRegisterBuchstabe_tbRegisterName"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbRegisterNameRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbRegisterName As tbRegisterNameDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbRegisterName = CType(Me.Table,tbRegisterNameDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegisterNr() As Byte
            Get
                Return CType(Me(Me.tabletbRegisterName.RegisterNrColumn),Byte)
            End Get
            Set
                Me(Me.tabletbRegisterName.RegisterNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegisterName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbRegisterName.RegisterNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert ist für die Spalte 'RegisterName' in der Tabelle 'tbRegisterName', "& _ 
                            "Spalte hat Werte NULL.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbRegisterName.RegisterNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegisterNameNull() As Boolean
            Return Me.IsNull(Me.tabletbRegisterName.RegisterNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegisterNameNull()
            Me(Me.tabletbRegisterName.RegisterNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettbHerstellerRegisterRows() As tbHerstellerRegisterRow()
            If (Me.Table.ChildRelations("FK_tbHerstellerRegister_tbRegisterName") Is Nothing) Then
                Return New tbHerstellerRegisterRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tbHerstellerRegister_tbRegisterName")),tbHerstellerRegisterRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettbRegisterBuchstabeRows() As tbRegisterBuchstabeRow()
            If (Me.Table.ChildRelations("FK_tbRegisterBuchstabe_tbRegisterName") Is Nothing) Then
                Return New tbRegisterBuchstabeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tbRegisterBuchstabe_tbRegisterName")),tbRegisterBuchstabeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class viHerstellerDruckformRow
        Inherits Global.System.Data.DataRow
        
        Private tableviHerstellerDruckform As viHerstellerDruckformDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviHerstellerDruckform = CType(Me.Table,viHerstellerDruckformDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HerstellerNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableviHerstellerDruckform.HerstellerNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert ist für die Spalte 'HerstellerNr' in der Tabelle 'viHerstellerDruckform'"& _ 
                            ", Spalte hat Werte NULL.", e)
                End Try
            End Get
            Set
                Me(Me.tableviHerstellerDruckform.HerstellerNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HerstellerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviHerstellerDruckform.HerstellerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert ist für die Spalte 'HerstellerName' in der Tabelle 'viHerstellerDruckform'"& _ 
                            ", Spalte hat Werte NULL.", e)
                End Try
            End Get
            Set
                Me(Me.tableviHerstellerDruckform.HerstellerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableviHerstellerDruckform.FormNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert ist für die Spalte 'FormNr' in der Tabelle 'viHerstellerDruckform', "& _ 
                            "Spalte hat Werte NULL.", e)
                End Try
            End Get
            Set
                Me(Me.tableviHerstellerDruckform.FormNrColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
