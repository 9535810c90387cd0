Option Strict Off
Option Explicit On

Partial Public Class garrimexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbDruckFormRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BestellNr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbDruckForm.BestellNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbDruckForm.BestellNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DefaultFontSize() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletbDruckForm.DefaultFontSizeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbDruckForm.DefaultFontSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormNameNull() As Boolean
            Return Me.IsNull(Me.tabletbDruckForm.FormNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormNameNull()
            Me(Me.tabletbDruckForm.FormNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuerFlagNull() As Boolean
            Return Me.IsNull(Me.tabletbDruckForm.QuerFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuerFlagNull()
            Me(Me.tabletbDruckForm.QuerFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBestellNrNull() As Boolean
            Return Me.IsNull(Me.tabletbDruckForm.BestellNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBestellNrNull()
            Me(Me.tabletbDruckForm.BestellNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefaultFontSizeNull() As Boolean
            Return Me.IsNull(Me.tabletbDruckForm.DefaultFontSizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefaultFontSizeNull()
            Me(Me.tabletbDruckForm.DefaultFontSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettbDruckFormSubRows() As tbDruckFormSubRow()
            If (Me.Table.ChildRelations("tbDruckFormtbDruckFormSub") Is Nothing) Then
                Return New tbDruckFormSubRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tbDruckFormtbDruckFormSub")),tbDruckFormSubRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettbHerstellerDruckformRows() As tbHerstellerDruckformRow()
            If (Me.Table.ChildRelations("tbDruckFormtbHerstellerDruckform") Is Nothing) Then
                Return New tbHerstellerDruckformRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tbDruckFormtbHerstellerDruckform")),tbHerstellerDruckformRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbDruckFormSubRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbDruckFormSub As tbDruckFormSubDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbDruckFormSub = CType(Me.Table,tbDruckFormSubDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormNr() As Short
            Get
                Return CType(Me(Me.tabletbDruckFormSub.FormNrColumn),Short)
            End Get
            Set
                Me(Me.tabletbDruckFormSub.FormNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormSubNr() As Short
            Get
                Return CType(Me(Me.tabletbDruckFormSub.FormSubNrColumn),Short)
            End Get
            Set
                Me(Me.tabletbDruckFormSub.FormSubNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormSeite() As Byte
            Get
                Return CType(Me(Me.tabletbDruckFormSub.FormSeiteColumn),Byte)
            End Get
            Set
                Me(Me.tabletbDruckFormSub.FormSeiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RandObenMM() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletbDruckFormSub.RandObenMMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbDruckFormSub.RandObenMMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RandUntenMM() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletbDruckFormSub.RandUntenMMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbDruckFormSub.RandUntenMMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RandLinksMM() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletbDruckFormSub.RandLinksMMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbDruckFormSub.RandLinksMMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RandRechtsMM() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletbDruckFormSub.RandRechtsMMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbDruckFormSub.RandRechtsMMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbDruckFormRow() As tbDruckFormRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tbDruckFormtbDruckFormSub")),tbDruckFormRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tbDruckFormtbDruckFormSub"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRandObenMMNull() As Boolean
            Return Me.IsNull(Me.tabletbDruckFormSub.RandObenMMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRandObenMMNull()
            Me(Me.tabletbDruckFormSub.RandObenMMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRandUntenMMNull() As Boolean
            Return Me.IsNull(Me.tabletbDruckFormSub.RandUntenMMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRandUntenMMNull()
            Me(Me.tabletbDruckFormSub.RandUntenMMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRandLinksMMNull() As Boolean
            Return Me.IsNull(Me.tabletbDruckFormSub.RandLinksMMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRandLinksMMNull()
            Me(Me.tabletbDruckFormSub.RandLinksMMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRandRechtsMMNull() As Boolean
            Return Me.IsNull(Me.tabletbDruckFormSub.RandRechtsMMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRandRechtsMMNull()
            Me(Me.tabletbDruckFormSub.RandRechtsMMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class viDruckFormRow
        Inherits Global.System.Data.DataRow
        
        Private tableviDruckForm As viDruckFormDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviDruckForm = CType(Me.Table,viDruckFormDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableviDruckForm.FormNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviDruckForm.FormNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviDruckForm.FormNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviDruckForm.FormNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuerFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviDruckForm.QuerFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviDruckForm.QuerFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BestellNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviDruckForm.BestellNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviDruckForm.BestellNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DefaultFontSize() As Single
            Get
                Try 
                    Return CType(Me(Me.tableviDruckForm.DefaultFontSizeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviDruckForm.DefaultFontSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormSubNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableviDruckForm.FormSubNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviDruckForm.FormSubNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormSeite() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableviDruckForm.FormSeiteColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviDruckForm.FormSeiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RandObenMM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableviDruckForm.RandObenMMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviDruckForm.RandObenMMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RandUntenMM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableviDruckForm.RandUntenMMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviDruckForm.RandUntenMMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RandLinksMM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableviDruckForm.RandLinksMMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviDruckForm.RandLinksMMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RandRechtsMM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableviDruckForm.RandRechtsMMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in Spalte  ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviDruckForm.RandRechtsMMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormNrNull() As Boolean
            Return Me.IsNull(Me.tableviDruckForm.FormNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormNrNull()
            Me(Me.tableviDruckForm.FormNrColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
