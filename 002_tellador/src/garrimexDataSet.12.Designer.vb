Option Strict Off
Option Explicit On

Partial Public Class garrimexDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viHerstellerDruckformRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FormName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviHerstellerDruckform.FormNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""FormName"" in der Tabelle ""viHerstellerDruckform"" hat den Wer"& _ 
                            "typ DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviHerstellerDruckform.FormNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property QuerFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviHerstellerDruckform.QuerFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""QuerFlag"" in der Tabelle ""viHerstellerDruckform"" hat de"& _ 
                            "n Werttyp DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviHerstellerDruckform.QuerFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BestellNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviHerstellerDruckform.BestellNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""BestellNr"" in der Tabelle ""viHerstellerDruckform"" hat de"& _ 
                            "n Werttyp DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviHerstellerDruckform.BestellNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DefaultFontSize() As Single
            Get
                Try 
                    Return CType(Me(Me.tableviHerstellerDruckform.DefaultFontSizeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""DefaultFontSize"" in der Tabelle ""viHerstellerDruckform"" ha"& _ 
                            "t den Werttyp DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviHerstellerDruckform.DefaultFontSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHerstellerNrNull() As Boolean
            Return Me.IsNull(Me.tableviHerstellerDruckform.HerstellerNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHerstellerNrNull()
            Me(Me.tableviHerstellerDruckform.HerstellerNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHerstellerNameNull() As Boolean
            Return Me.IsNull(Me.tableviHerstellerDruckform.HerstellerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHerstellerNameNull()
            Me(Me.tableviHerstellerDruckform.HerstellerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFormNrNull() As Boolean
            Return Me.IsNull(Me.tableviHerstellerDruckform.FormNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFormNrNull()
            Me(Me.tableviHerstellerDruckform.FormNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFormNameNull() As Boolean
            Return Me.IsNull(Me.tableviHerstellerDruckform.FormNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFormNameNull()
            Me(Me.tableviHerstellerDruckform.FormNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsQuerFlagNull() As Boolean
            Return Me.IsNull(Me.tableviHerstellerDruckform.QuerFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetQuerFlagNull()
            Me(Me.tableviHerstellerDruckform.QuerFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBestellNrNull() As Boolean
            Return Me.IsNull(Me.tableviHerstellerDruckform.BestellNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBestellNrNull()
            Me(Me.tableviHerstellerDruckform.BestellNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDefaultFontSizeNull() As Boolean
            Return Me.IsNull(Me.tableviHerstellerDruckform.DefaultFontSizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDefaultFontSizeNull()
            Me(Me.tableviHerstellerDruckform.DefaultFontSizeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class viHerstellerRegisternameRow
        Inherits Global.System.Data.DataRow
        
        Private tableviHerstellerRegistername As viHerstellerRegisternameDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviHerstellerRegistername = CType(Me.Table,viHerstellerRegisternameDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HerstellerNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableviHerstellerRegistername.HerstellerNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""HerstellerNr"" in der Tabelle ""viHerstellerRegistername""" & _ 
                            " hat den Werttyp DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviHerstellerRegistername.HerstellerNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HerstellerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviHerstellerRegistername.HerstellerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""HerstellerName"" in der Tabelle ""viHerstellerRegistername"""& _ 
                            " hat den Werttyp DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviHerstellerRegistername.HerstellerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RegisterNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableviHerstellerRegistername.RegisterNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""RegisterNr"" in der Tabelle ""viHerstellerRegistername"" ha"& _ 
                            "t den Werttyp DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviHerstellerRegistername.RegisterNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RegisterName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviHerstellerRegistername.RegisterNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für die Spalte ""RegisterName"" in der Tabelle ""viHerstellerRegistername"" "& _ 
                            "hat den Werttyp DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviHerstellerRegistername.RegisterNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHerstellerNrNull() As Boolean
            Return Me.IsNull(Me.tableviHerstellerRegistername.HerstellerNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHerstellerNrNull()
            Me(Me.tableviHerstellerRegistername.HerstellerNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHerstellerNameNull() As Boolean
            Return Me.IsNull(Me.tableviHerstellerRegistername.HerstellerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHerstellerNameNull()
            Me(Me.tableviHerstellerRegistername.HerstellerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRegisterNrNull() As Boolean
            Return Me.IsNull(Me.tableviHerstellerRegistername.RegisterNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRegisterNrNull()
            Me(Me.tableviHerstellerRegistername.RegisterNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRegisterNameNull() As Boolean
            Return Me.IsNull(Me.tableviHerstellerRegistername.RegisterNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRegisterNameNull()
            Me(Me.tableviHerstellerRegistername.RegisterNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tbDruckFormRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbDruckFormRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tbDruckFormRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tbDruckFormRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tbDruckFormSubRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbDruckFormSubRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tbDruckFormSubRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tbDruckFormSubRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class viDruckFormRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viDruckFormRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As viDruckFormRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As viDruckFormRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tbHerstellerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbHerstellerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tbHerstellerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tbHerstellerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tbHerstellerDruckformRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbHerstellerDruckformRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tbHerstellerDruckformRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tbHerstellerDruckformRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tbHerstellerRegisterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbHerstellerRegisterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tbHerstellerRegisterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tbHerstellerRegisterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tbRegisterBuchstabeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbRegisterBuchstabeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tbRegisterBuchstabeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tbRegisterBuchstabeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tbRegisterNameRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbRegisterNameRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tbRegisterNameRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tbRegisterNameRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class viHerstellerDruckformRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viHerstellerDruckformRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As viHerstellerDruckformRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As viHerstellerDruckformRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class viHerstellerRegisternameRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viHerstellerRegisternameRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As viHerstellerRegisternameRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As viHerstellerRegisternameRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub tbDruckFormRowChangeEventHandler(ByVal sender As Object, ByVal e As tbDruckFormRowChangeEvent)
    
    Public Delegate Sub tbDruckFormSubRowChangeEventHandler(ByVal sender As Object, ByVal e As tbDruckFormSubRowChangeEvent)
    
    Public Delegate Sub tbHerstellerDruckformRowChangeEventHandler(ByVal sender As Object, ByVal e As tbHerstellerDruckformRowChangeEvent)
    
    Public Delegate Sub tbHerstellerRegisterRowChangeEventHandler(ByVal sender As Object, ByVal e As tbHerstellerRegisterRowChangeEvent)
    
    Public Delegate Sub tbHerstellerRowChangeEventHandler(ByVal sender As Object, ByVal e As tbHerstellerRowChangeEvent)
    
    Public Delegate Sub tbRegisterBuchstabeRowChangeEventHandler(ByVal sender As Object, ByVal e As tbRegisterBuchstabeRowChangeEvent)
    
    Public Delegate Sub tbRegisterNameRowChangeEventHandler(ByVal sender As Object, ByVal e As tbRegisterNameRowChangeEvent)
    
    Public Delegate Sub viDruckFormRowChangeEventHandler(ByVal sender As Object, ByVal e As viDruckFormRowChangeEvent)
    
    Public Delegate Sub viHerstellerDruckformRowChangeEventHandler(ByVal sender As Object, ByVal e As viHerstellerDruckformRowChangeEvent)
    
    Public Delegate Sub viHerstellerRegisternameRowChangeEventHandler(ByVal sender As Object, ByVal e As viHerstellerRegisternameRowChangeEvent)
End Class
