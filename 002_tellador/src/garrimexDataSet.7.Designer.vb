Option Strict Off
Option Explicit On

Partial Public Class garrimexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbRegisterBuchstabeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event tbRegisterBuchstabeRowChanging As tbRegisterBuchstabeRowChangeEventHandler
        
        Public Event tbRegisterBuchstabeRowChanged As tbRegisterBuchstabeRowChangeEventHandler
        
        Public Event tbRegisterBuchstabeRowDeleting As tbRegisterBuchstabeRowChangeEventHandler
        
        Public Event tbRegisterBuchstabeRowDeleted As tbRegisterBuchstabeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddtbRegisterBuchstabeRow(ByVal row As tbRegisterBuchstabeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddtbRegisterBuchstabeRow(ByVal Tb_RegisterNameRowByFKRegisterNr_RegisterBuchstabe As tbRegisterNameRow, ByVal RegisterBuchstabe As String) As tbRegisterBuchstabeRow
            Dim tbRegisterBuchstabeRowTemp As tbRegisterBuchstabeRow = CType(Me.NewRow,tbRegisterBuchstabeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RegisterBuchstabe}
            If (Not (Tb_RegisterNameRowByFKRegisterNr_RegisterBuchstabe) Is Nothing) Then
                columnValuesArray(0) = Tb_RegisterNameRowByFKRegisterNr_RegisterBuchstabe(0)
            End If
            tbRegisterBuchstabeRowTemp.ItemArray = columnValuesArray
            Me.Rows.Add(tbRegisterBuchstabeRowTemp)
            Return tbRegisterBuchstabeRowTemp
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByRegisterNrRegisterBuchstabe(ByVal RegisterNr As Byte, ByVal RegisterBuchstabe As String) As tbRegisterBuchstabeRow
            Return CType(Me.Rows.Find(New Object() {RegisterNr, RegisterBuchstabe}),tbRegisterBuchstabeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbRegisterBuchstabeDataTable = CType(MyBase.Clone,tbRegisterBuchstabeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbRegisterBuchstabeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnRegisterNr = MyBase.Columns("RegisterNr")
            Me.columnRegisterBuchstabe = MyBase.Columns("RegisterBuchstabe")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnRegisterNr = New Global.System.Data.DataColumn("RegisterNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterNr)
            Me.columnRegisterBuchstabe = New Global.System.Data.DataColumn("RegisterBuchstabe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterBuchstabe)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_tb_RegisterBuchstabe", New Global.System.Data.DataColumn() {Me.columnRegisterNr, Me.columnRegisterBuchstabe}, true))
            Me.columnRegisterNr.AllowDBNull = false
            Me.columnRegisterBuchstabe.AllowDBNull = false
            Me.columnRegisterBuchstabe.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewtbRegisterBuchstabeRow() As tbRegisterBuchstabeRow
            Return CType(Me.NewRow,tbRegisterBuchstabeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbRegisterBuchstabeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbRegisterBuchstabeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbRegisterBuchstabeRowChanged(Me, New tbRegisterBuchstabeRowChangeEvent(CType(e.Row,tbRegisterBuchstabeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbRegisterBuchstabeRowChanging(Me, New tbRegisterBuchstabeRowChangeEvent(CType(e.Row,tbRegisterBuchstabeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbRegisterBuchstabeRowDeleted(Me, New tbRegisterBuchstabeRowChangeEvent(CType(e.Row,tbRegisterBuchstabeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbRegisterBuchstabeRowDeleting(Me, New tbRegisterBuchstabeRowChangeEvent(CType(e.Row,tbRegisterBuchstabeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovetbRegisterBuchstabeRow(ByVal row As tbRegisterBuchstabeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As garrimexDataSet = New garrimexDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbRegisterBuchstabeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class tbRegisterNameDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRegisterNr As Global.System.Data.DataColumn
        
        Private columnRegisterName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbRegisterName"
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
        Public ReadOnly Property RegisterNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegisterNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegisterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegisterName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbRegisterNameRow
            Get
                Return CType(Me.Rows(index),tbRegisterNameRow)
            End Get
        End Property
        
        Public Event tbRegisterNameRowChanging As tbRegisterNameRowChangeEventHandler
        
        Public Event tbRegisterNameRowChanged As tbRegisterNameRowChangeEventHandler
        
        Public Event tbRegisterNameRowDeleting As tbRegisterNameRowChangeEventHandler
        
        Public Event tbRegisterNameRowDeleted As tbRegisterNameRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtbRegisterNameRow(ByVal row As tbRegisterNameRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtbRegisterNameRow(ByVal RegisterNr As Byte, ByVal RegisterName As String) As tbRegisterNameRow
            Dim rowtbRegisterNameRow As tbRegisterNameRow = CType(Me.NewRow,tbRegisterNameRow)
            Dim columnValuesArray() As Object = New Object() {RegisterNr, RegisterName}
            rowtbRegisterNameRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbRegisterNameRow)
            Return rowtbRegisterNameRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRegisterNr(ByVal RegisterNr As Byte) As tbRegisterNameRow
            Return CType(Me.Rows.Find(New Object() {RegisterNr}),tbRegisterNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbRegisterNameDataTable = CType(MyBase.Clone,tbRegisterNameDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbRegisterNameDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRegisterNr = MyBase.Columns("RegisterNr")
            Me.columnRegisterName = MyBase.Columns("RegisterName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRegisterNr = New Global.System.Data.DataColumn("RegisterNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterNr)
            Me.columnRegisterName = New Global.System.Data.DataColumn("RegisterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("pk_tb_RegisterName", New Global.System.Data.DataColumn() {Me.columnRegisterNr}, true))
            Me.columnRegisterNr.AllowDBNull = false
            Me.columnRegisterNr.Unique = true
            Me.columnRegisterName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtbRegisterNameRow() As tbRegisterNameRow
            Return CType(Me.NewRow,tbRegisterNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbRegisterNameRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbRegisterNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbRegisterNameRowChanged(Me, New tbRegisterNameRowChangeEvent(CType(e.Row,tbRegisterNameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbRegisterNameRowChanging(Me, New tbRegisterNameRowChangeEvent(CType(e.Row,tbRegisterNameRow), e.Action))
        End Sub
        
    End Class
    
End Class
