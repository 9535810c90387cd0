'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("garrimexDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class garrimexDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletbDruckForm As tbDruckFormDataTable
    
    Private tabletbDruckFormSub As tbDruckFormSubDataTable
    
    Private tableviDruckForm As viDruckFormDataTable
    
    Private tabletbHersteller As tbHerstellerDataTable
    
    Private tabletbHerstellerDruckform As tbHerstellerDruckformDataTable
    
    Private tabletbHerstellerRegister As tbHerstellerRegisterDataTable
    
    Private tabletbRegisterBuchstabe As tbRegisterBuchstabeDataTable
    
    Private tabletbRegisterName As tbRegisterNameDataTable
    
    Private tableviHerstellerDruckform As viHerstellerDruckformDataTable
    
    Private tableviHerstellerRegistername As viHerstellerRegisternameDataTable
    
    Private relationtbDruckFormtbDruckFormSub As Global.System.Data.DataRelation
    
    Private relationtbDruckFormtbHerstellerDruckform As Global.System.Data.DataRelation
    
    Private relationtbHerstellertbHerstellerDruckform As Global.System.Data.DataRelation
    
    Private _relation_57ECE252_D713_4FD5_8268_9DE30C6FCE95_ As Global.System.Data.DataRelation
    
    Private _relation_70867E67_DF76_45AF_AE4F_FE065963B1EA_ As Global.System.Data.DataRelation
    
    Private _relation_5A7DD339_5439_4ABC_B546_4D611BDE3EE8_ As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbDruckForm() As tbDruckFormDataTable
        Get
            Return Me.tabletbDruckForm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbDruckFormSub() As tbDruckFormSubDataTable
        Get
            Return Me.tabletbDruckFormSub
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viDruckForm() As viDruckFormDataTable
        Get
            Return Me.tableviDruckForm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbHersteller() As tbHerstellerDataTable
        Get
            Return Me.tabletbHersteller
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbHerstellerDruckform() As tbHerstellerDruckformDataTable
        Get
            Return Me.tabletbHerstellerDruckform
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbHerstellerRegister() As tbHerstellerRegisterDataTable
        Get
            Return Me.tabletbHerstellerRegister
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbRegisterBuchstabe() As tbRegisterBuchstabeDataTable
        Get
            Return Me.tabletbRegisterBuchstabe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbRegisterName() As tbRegisterNameDataTable
        Get
            Return Me.tabletbRegisterName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viHerstellerDruckform() As viHerstellerDruckformDataTable
        Get
            Return Me.tableviHerstellerDruckform
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viHerstellerRegistername() As viHerstellerRegisternameDataTable
        Get
            Return Me.tableviHerstellerRegistername
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As garrimexDataSet = CType(MyBase.Clone,garrimexDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("tbDruckForm")) Is Nothing) Then
                Me.Tables.Add(New tbDruckFormDataTable(ds.Tables("tbDruckForm")))
            End If
            If (Not (ds.Tables("tbDruckFormSub")) Is Nothing) Then
                Me.Tables.Add(New tbDruckFormSubDataTable(ds.Tables("tbDruckFormSub")))
            End If
            If (Not (ds.Tables("viDruckForm")) Is Nothing) Then
                Me.Tables.Add(New viDruckFormDataTable(ds.Tables("viDruckForm")))
            End If
            If (Not (ds.Tables("tbHersteller")) Is Nothing) Then
                Me.Tables.Add(New tbHerstellerDataTable(ds.Tables("tbHersteller")))
            End If
            If (Not (ds.Tables("tbHerstellerDruckform")) Is Nothing) Then
                Me.Tables.Add(New tbHerstellerDruckformDataTable(ds.Tables("tbHerstellerDruckform")))
            End If
            If (Not (ds.Tables("tbHerstellerRegister")) Is Nothing) Then
                Me.Tables.Add(New tbHerstellerRegisterDataTable(ds.Tables("tbHerstellerRegister")))
            End If
            If (Not (ds.Tables("tbRegisterBuchstabe")) Is Nothing) Then
                Me.Tables.Add(New tbRegisterBuchstabeDataTable(ds.Tables("tbRegisterBuchstabe")))
            End If
            If (Not (ds.Tables("tbRegisterName")) Is Nothing) Then
                Me.Tables.Add(New tbRegisterNameDataTable(ds.Tables("tbRegisterName")))
            End If
            If (Not (ds.Tables("viHerstellerDruckform")) Is Nothing) Then
                Me.Tables.Add(New viHerstellerDruckformDataTable(ds.Tables("viHerstellerDruckform")))
            End If
            If (Not (ds.Tables("viHerstellerRegistername")) Is Nothing) Then
                Me.Tables.Add(New viHerstellerRegisternameDataTable(ds.Tables("viHerstellerRegistername")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletbDruckForm = CType(MyBase.Tables("tbDruckForm"),tbDruckFormDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbDruckForm) Is Nothing) Then
                Me.tabletbDruckForm.InitVars
            End If
        End If
        Me.tabletbDruckFormSub = CType(MyBase.Tables("tbDruckFormSub"),tbDruckFormSubDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbDruckFormSub) Is Nothing) Then
                Me.tabletbDruckFormSub.InitVars
            End If
        End If
        Me.tableviDruckForm = CType(MyBase.Tables("viDruckForm"),viDruckFormDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviDruckForm) Is Nothing) Then
                Me.tableviDruckForm.InitVars
            End If
        End If
        Me.tabletbHersteller = CType(MyBase.Tables("tbHersteller"),tbHerstellerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbHersteller) Is Nothing) Then
                Me.tabletbHersteller.InitVars
            End If
        End If
        Me.tabletbHerstellerDruckform = CType(MyBase.Tables("tbHerstellerDruckform"),tbHerstellerDruckformDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbHerstellerDruckform) Is Nothing) Then
                Me.tabletbHerstellerDruckform.InitVars
            End If
        End If
        Me.tabletbHerstellerRegister = CType(MyBase.Tables("tbHerstellerRegister"),tbHerstellerRegisterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbHerstellerRegister) Is Nothing) Then
                Me.tabletbHerstellerRegister.InitVars
            End If
        End If
        Me.tabletbRegisterBuchstabe = CType(MyBase.Tables("tbRegisterBuchstabe"),tbRegisterBuchstabeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbRegisterBuchstabe) Is Nothing) Then
                Me.tabletbRegisterBuchstabe.InitVars
            End If
        End If
        Me.tabletbRegisterName = CType(MyBase.Tables("tbRegisterName"),tbRegisterNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbRegisterName) Is Nothing) Then
                Me.tabletbRegisterName.InitVars
            End If
        End If
        Me.tableviHerstellerDruckform = CType(MyBase.Tables("viHerstellerDruckform"),viHerstellerDruckformDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviHerstellerDruckform) Is Nothing) Then
                Me.tableviHerstellerDruckform.InitVars
            End If
        End If
        Me.tableviHerstellerRegistername = CType(MyBase.Tables("viHerstellerRegistername"),viHerstellerRegisternameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviHerstellerRegistername) Is Nothing) Then
                Me.tableviHerstellerRegistername.InitVars
            End If
        End If
        Me.relationtbDruckFormtbDruckFormSub = Me.Relations("tbDruckFormtbDruckFormSub")
        Me.relationtbDruckFormtbHerstellerDruckform = Me.Relations("tbDruckFormtbHerstellerDruckform")
        Me.relationtbHerstellertbHerstellerDruckform = Me.Relations("tbHerstellertbHerstellerDruckform")
        Me._relation_57ECE252_D713_4FD5_8268_9DE30C6FCE95_ = Me.Relations("_57ECE252_D713_4FD5_8268_9DE30C6FCE95_")
        Me._relation_70867E67_DF76_45AF_AE4F_FE065963B1EA_ = Me.Relations("_70867E67_DF76_45AF_AE4F_FE065963B1EA_")
        Me._relation_5A7DD339_5439_4ABC_B546_4D611BDE3EE8_ = Me.Relations("_5A7DD339_5439_4ABC_B546_4D611BDE3EE8_")
    End Sub
    
End Class
