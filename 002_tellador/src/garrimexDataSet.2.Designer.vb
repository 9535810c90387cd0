Partial Public Class garrimexDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "garrimexDataSet"
        Me.Prefix = ""
        Me.Namespace = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbDruckForm = New tbDruckFormDataTable()
        MyBase.Tables.Add(Me.tabletbDruckForm)
        Me.tabletbDruckFormSub = New tbDruckFormSubDataTable()
        MyBase.Tables.Add(Me.tabletbDruckFormSub)
        Me.tableviDruckForm = New viDruckFormDataTable()
        MyBase.Tables.Add(Me.tableviDruckForm)
        Me.tabletbHersteller = New tbHerstellerDataTable()
        MyBase.Tables.Add(Me.tabletbHersteller)
        Me.tabletbHerstellerDruckform = New tbHerstellerDruckformDataTable()
        MyBase.Tables.Add(Me.tabletbHerstellerDruckform)
        Me.tabletbHerstellerRegister = New tbHerstellerRegisterDataTable()
        MyBase.Tables.Add(Me.tabletbHerstellerRegister)
        Me.tabletbRegisterBuchstabe = New tbRegisterBuchstabeDataTable()
        MyBase.Tables.Add(Me.tabletbRegisterBuchstabe)
        Me.tabletbRegisterName = New tbRegisterNameDataTable()
        MyBase.Tables.Add(Me.tabletbRegisterName)
        Me.tableviHerstellerDruckform = New viHerstellerDruckformDataTable()
        MyBase.Tables.Add(Me.tableviHerstellerDruckform)
        Me.tableviHerstellerRegistername = New viHerstellerRegisternameDataTable()
        MyBase.Tables.Add(Me.tableviHerstellerRegistername)
        Me.relationtbDruckFormtbDruckFormSub = New Global.System.Data.DataRelation("tbDruckFormtbDruckFormSub", New Global.System.Data.DataColumn() {Me.tabletbDruckForm.FormNrColumn}, New Global.System.Data.DataColumn() {Me.tabletbDruckFormSub.FormNrColumn}, false)
        Me.Relations.Add(Me.relationtbDruckFormtbDruckFormSub)
        Me.relationtbDruckFormtbHerstellerDruckform = New Global.System.Data.DataRelation("tbDruckFormtbHerstellerDruckform", New Global.System.Data.DataColumn() {Me.tabletbDruckForm.FormNrColumn}, New Global.System.Data.DataColumn() {Me.tabletbHerstellerDruckform.FormNrColumn}, false)
        Me.Relations.Add(Me.relationtbDruckFormtbHerstellerDruckform)
        Me.relationtbHerstellertbHerstellerDruckform = New Global.System.Data.DataRelation("tbHerstellertbHerstellerDruckform", New Global.System.Data.DataColumn() {Me.tabletbHersteller.HerstellerNrColumn}, New Global.System.Data.DataColumn() {Me.tabletbHerstellerDruckform.HerstellerNrColumn}, false)
        Me.Relations.Add(Me.relationtbHerstellertbHerstellerDruckform)
        Me._relation_57ECE252_D713_4FD5_8268_9DE30C6FCE95_ = New Global.System.Data.DataRelation("_57ECE252_D713_4FD5_8268_9DE30C6FCE95_", New Global.System.Data.DataColumn() {Me.tabletbHersteller.HerstellerNrColumn}, New Global.System.Data.DataColumn() {Me.tabletbHerstellerRegister.HerstellerNrColumn}, false)
        Me.Relations.Add(Me._relation_57ECE252_D713_4FD5_8268_9DE30C6FCE95_)
        Me._relation_70867E67_DF76_45AF_AE4F_FE065963B1EA_ = New Global.System.Data.DataRelation("_70867E67_DF76_45AF_AE4F_FE065963B1EA_", New Global.System.Data.DataColumn() {Me.tabletbRegisterName.RegisterNrColumn}, New Global.System.Data.DataColumn() {Me.tabletbHerstellerRegister.RegisterNrColumn}, false)
        Me.Relations.Add(Me._relation_70867E67_DF76_45AF_AE4F_FE065963B1EA_)
        Me._relation_5A7DD339_5439_4ABC_B546_4D611BDE3EE8_ = New Global.System.Data.DataRelation("_5A7DD339_5439_4ABC_B546_4D611BDE3EE8_", New Global.System.Data.DataColumn() {Me.tabletbRegisterName.RegisterNrColumn}, New Global.System.Data.DataColumn() {Me.tabletbRegisterBuchstabe.RegisterNrColumn}, false)
        Me.Relations.Add(Me._relation_5A7DD339_5439_4ABC_B546_4D611BDE3EE8_)
        Me.ExtendedProperties.Add("CodeGenerationLanguage", "vb")
        Me.ExtendedProperties.Add("TypedDataSetGeneratorGeneratedCode", "true")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbDruckForm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbDruckFormSub() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviDruckForm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbHersteller() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbHerstellerDruckform() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbHerstellerRegister() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbRegisterBuchstabe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbRegisterName() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviHerstellerDruckform() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviHerstellerRegistername() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As garrimexDataSet = New garrimexDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbDruckFormDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFormNr As Global.System.Data.DataColumn
        
        Private columnFormName As Global.System.Data.DataColumn
        
        Private columnQuerFlag As Global.System.Data.DataColumn
        
        Private columnBestellNr As Global.System.Data.DataColumn
        
        Private columnDefaultFontSize As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbDruckForm"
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
        Public ReadOnly Property FormNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuerFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuerFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BestellNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestellNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DefaultFontSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultFontSize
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbDruckFormRow
            Get
                Return CType(Me.Rows(index),tbDruckFormRow)
            End Get
        End Property
        
        Public Event tbDruckFormRowChanging As tbDruckFormRowChangeEventHandler
        
        Public Event tbDruckFormRowChanged As tbDruckFormRowChangeEventHandler
        
        Public Event tbDruckFormRowDeleting As tbDruckFormRowChangeEventHandler
        
        Public Event tbDruckFormRowDeleted As tbDruckFormRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtbDruckFormRow(ByVal row As tbDruckFormRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtbDruckFormRow(ByVal FormNr As Short, ByVal FormName As String, ByVal QuerFlag As Boolean, ByVal BestellNr As String, ByVal DefaultFontSize As Single) As tbDruckFormRow
            Dim rowtbDruckFormRow As tbDruckFormRow = CType(Me.NewRow,tbDruckFormRow)
            Dim columnValuesArray() As Object = New Object() {FormNr, FormName, QuerFlag, BestellNr, DefaultFontSize}
            rowtbDruckFormRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbDruckFormRow)
            Return rowtbDruckFormRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByFormNr(ByVal FormNr As Short) As tbDruckFormRow
            Return CType(Me.Rows.Find(New Object() {FormNr}),tbDruckFormRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbDruckFormDataTable = CType(MyBase.Clone,tbDruckFormDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbDruckFormDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFormNr = MyBase.Columns("FormNr")
            Me.columnFormName = MyBase.Columns("FormName")
            Me.columnQuerFlag = MyBase.Columns("QuerFlag")
            Me.columnBestellNr = MyBase.Columns("BestellNr")
            Me.columnDefaultFontSize = MyBase.Columns("DefaultFontSize")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFormNr = New Global.System.Data.DataColumn("FormNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormNr)
            Me.columnFormName = New Global.System.Data.DataColumn("FormName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormName)
            Me.columnQuerFlag = New Global.System.Data.DataColumn("QuerFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuerFlag)
            Me.columnBestellNr = New Global.System.Data.DataColumn("BestellNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestellNr)
            Me.columnDefaultFontSize = New Global.System.Data.DataColumn("DefaultFontSize", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultFontSize)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("", New Global.System.Data.DataColumn() {Me.columnFormNr}, true))
            Me.columnFormNr.AllowDBNull = false
            Me.columnFormNr.Unique = true
            Me.columnFormName.MaxLength = 20
            Me.columnBestellNr.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtbDruckFormRow() As tbDruckFormRow
            Return CType(Me.NewRow,tbDruckFormRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbDruckFormRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbDruckFormRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbDruckFormRowChanged(Me, New tbDruckFormRowChangeEvent(CType(e.Row,tbDruckFormRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbDruckFormRowChanging(Me, New tbDruckFormRowChangeEvent(CType(e.Row,tbDruckFormRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbDruckFormRowDeleted(Me, New tbDruckFormRowChangeEvent(CType(e.Row,tbDruckFormRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbDruckFormRowDeleting(Me, New tbDruckFormRowChangeEvent(CType(e.Row,tbDruckFormRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetbDruckFormRow(ByVal row As tbDruckFormRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
