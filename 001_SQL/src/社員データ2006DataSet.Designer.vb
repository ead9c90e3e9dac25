'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("社員データ2006DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class 社員データ2006DataSet
    Inherits Global.System.Data.DataSet
    
    Private table社員基礎データ As 社員基礎データDataTable
    
    Private table所属テーブル As 所属テーブルDataTable
    
    Private _table役職_資格 As _役職_資格DataTable
    
    Private table社員データ一覧 As 社員データ一覧DataTable
    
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("社員基礎データ")) Is Nothing) Then
                MyBase.Tables.Add(New 社員基礎データDataTable(ds.Tables("社員基礎データ")))
            End If
            If (Not (ds.Tables("所属テーブル")) Is Nothing) Then
                MyBase.Tables.Add(New 所属テーブルDataTable(ds.Tables("所属テーブル")))
            End If
            If (Not (ds.Tables("役職・資格")) Is Nothing) Then
                MyBase.Tables.Add(New _役職_資格DataTable(ds.Tables("役職・資格")))
            End If
            If (Not (ds.Tables("社員データ一覧")) Is Nothing) Then
                MyBase.Tables.Add(New 社員データ一覧DataTable(ds.Tables("社員データ一覧")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 社員基礎データ() As 社員基礎データDataTable
        Get
            Return Me.table社員基礎データ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 所属テーブル() As 所属テーブルDataTable
        Get
            Return Me.table所属テーブル
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _役職_資格() As _役職_資格DataTable
        Get
            Return Me._table役職_資格
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 社員データ一覧() As 社員データ一覧DataTable
        Get
            Return Me.table社員データ一覧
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
        Dim cln As 社員データ2006DataSet = CType(MyBase.Clone,社員データ2006DataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("社員基礎データ")) Is Nothing) Then
                MyBase.Tables.Add(New 社員基礎データDataTable(ds.Tables("社員基礎データ")))
            End If
            If (Not (ds.Tables("所属テーブル")) Is Nothing) Then
                MyBase.Tables.Add(New 所属テーブルDataTable(ds.Tables("所属テーブル")))
            End If
            If (Not (ds.Tables("役職・資格")) Is Nothing) Then
                MyBase.Tables.Add(New _役職_資格DataTable(ds.Tables("役職・資格")))
            End If
            If (Not (ds.Tables("社員データ一覧")) Is Nothing) Then
                MyBase.Tables.Add(New 社員データ一覧DataTable(ds.Tables("社員データ一覧")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.table社員基礎データ = CType(MyBase.Tables("社員基礎データ"),社員基礎データDataTable)
        If (initTable = true) Then
            If (Not (Me.table社員基礎データ) Is Nothing) Then
                Me.table社員基礎データ.InitVars
            End If
        End If
        Me.table所属テーブル = CType(MyBase.Tables("所属テーブル"),所属テーブルDataTable)
        If (initTable = true) Then
            If (Not (Me.table所属テーブル) Is Nothing) Then
                Me.table所属テーブル.InitVars
            End If
        End If
        Me._table役職_資格 = CType(MyBase.Tables("役職・資格"),_役職_資格DataTable)
        If (initTable = true) Then
            If (Not (Me._table役職_資格) Is Nothing) Then
                Me._table役職_資格.InitVars
            End If
        End If
        Me.table社員データ一覧 = CType(MyBase.Tables("社員データ一覧"),社員データ一覧DataTable)
        If (initTable = true) Then
            If (Not (Me.table社員データ一覧) Is Nothing) Then
                Me.table社員データ一覧.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "社員データ2006DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/社員データ2006DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table社員基礎データ = New 社員基礎データDataTable()
        MyBase.Tables.Add(Me.table社員基礎データ)
        Me.table所属テーブル = New 所属テーブルDataTable()
        MyBase.Tables.Add(Me.table所属テーブル)
        Me._table役職_資格 = New _役職_資格DataTable()
        MyBase.Tables.Add(Me._table役職_資格)
        Me.table社員データ一覧 = New 社員データ一覧DataTable()
        MyBase.Tables.Add(Me.table社員データ一覧)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize社員基礎データ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize所属テーブル() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_役職_資格() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize社員データ一覧() As Boolean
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
        Dim ds As 社員データ2006DataSet = New 社員データ2006DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub 社員基礎データRowChangeEventHandler(ByVal sender As Object, ByVal e As 社員基礎データRowChangeEvent)
    
    Public Delegate Sub 所属テーブルRowChangeEventHandler(ByVal sender As Object, ByVal e As 所属テーブルRowChangeEvent)
    
    Public Delegate Sub _役職_資格RowChangeEventHandler(ByVal sender As Object, ByVal e As _役職_資格RowChangeEvent)
    
    Public Delegate Sub 社員データ一覧RowChangeEventHandler(ByVal sender As Object, ByVal e As 社員データ一覧RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 社員基礎データDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column社員ID As Global.System.Data.DataColumn
        
        Private column氏名 As Global.System.Data.DataColumn
        
        Private column出身地 As Global.System.Data.DataColumn
        
        Private column生年月日 As Global.System.Data.DataColumn
        
        Private column現住所 As Global.System.Data.DataColumn
        
        Private _column未婚_既婚 As Global.System.Data.DataColumn
        
        Private column所属ID As Global.System.Data.DataColumn
        
        Private columnメールアドレス As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "社員基礎データ"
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
        Public ReadOnly Property 社員IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column社員ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 氏名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column氏名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出身地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出身地
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 生年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column生年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 現住所Column() As Global.System.Data.DataColumn
            Get
                Return Me.column現住所
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _未婚_既婚Column() As Global.System.Data.DataColumn
            Get
                Return Me._column未婚_既婚
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 所属IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column所属ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property メールアドレスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメールアドレス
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 社員基礎データRow
            Get
                Return CType(Me.Rows(index),社員基礎データRow)
            End Get
        End Property
        
        Public Event 社員基礎データRowChanging As 社員基礎データRowChangeEventHandler
        
        Public Event 社員基礎データRowChanged As 社員基礎データRowChangeEventHandler
        
        Public Event 社員基礎データRowDeleting As 社員基礎データRowChangeEventHandler
        
        Public Event 社員基礎データRowDeleted As 社員基礎データRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add社員基礎データRow(ByVal row As 社員基礎データRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add社員基礎データRow(ByVal 社員ID As Integer, ByVal 氏名 As String, ByVal 出身地 As String, ByVal 生年月日 As Date, ByVal 現住所 As String, ByVal _未婚_既婚 As String, ByVal 所属ID As Integer, ByVal メールアドレス As String) As 社員基礎データRow
            Dim row社員基礎データRow As 社員基礎データRow = CType(Me.NewRow,社員基礎データRow)
            Dim columnValuesArray() As Object = New Object() {社員ID, 氏名, 出身地, 生年月日, 現住所, _未婚_既婚, 所属ID, メールアドレス}
            row社員基礎データRow.ItemArray = columnValuesArray
            Me.Rows.Add(row社員基礎データRow)
            Return row社員基礎データRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy社員ID(ByVal 社員ID As Integer) As 社員基礎データRow
            Return CType(Me.Rows.Find(New Object() {社員ID}),社員基礎データRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 社員基礎データDataTable = CType(MyBase.Clone,社員基礎データDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 社員基礎データDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column社員ID = MyBase.Columns("社員ID")
            Me.column氏名 = MyBase.Columns("氏名")
            Me.column出身地 = MyBase.Columns("出身地")
            Me.column生年月日 = MyBase.Columns("生年月日")
            Me.column現住所 = MyBase.Columns("現住所")
            Me._column未婚_既婚 = MyBase.Columns("未婚・既婚")
            Me.column所属ID = MyBase.Columns("所属ID")
            Me.columnメールアドレス = MyBase.Columns("メールアドレス")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column社員ID = New Global.System.Data.DataColumn("社員ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社員ID)
            Me.column氏名 = New Global.System.Data.DataColumn("氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column氏名)
            Me.column出身地 = New Global.System.Data.DataColumn("出身地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出身地)
            Me.column生年月日 = New Global.System.Data.DataColumn("生年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日)
            Me.column現住所 = New Global.System.Data.DataColumn("現住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column現住所)
            Me._column未婚_既婚 = New Global.System.Data.DataColumn("未婚・既婚", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column未婚_既婚.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_未婚_既婚")
            Me._column未婚_既婚.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_未婚_既婚Column")
            Me._column未婚_既婚.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column未婚_既婚")
            Me._column未婚_既婚.ExtendedProperties.Add("Generator_UserColumnName", "未婚・既婚")
            MyBase.Columns.Add(Me._column未婚_既婚)
            Me.column所属ID = New Global.System.Data.DataColumn("所属ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所属ID)
            Me.columnメールアドレス = New Global.System.Data.DataColumn("メールアドレス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメールアドレス)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column社員ID}, true))
            Me.column社員ID.AllowDBNull = false
            Me.column社員ID.Unique = true
            Me.column氏名.MaxLength = 50
            Me.column出身地.MaxLength = 50
            Me.column現住所.MaxLength = 50
            Me._column未婚_既婚.MaxLength = 50
            Me.columnメールアドレス.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New社員基礎データRow() As 社員基礎データRow
            Return CType(Me.NewRow,社員基礎データRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 社員基礎データRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(社員基礎データRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 社員基礎データRowChanged(Me, New 社員基礎データRowChangeEvent(CType(e.Row,社員基礎データRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 社員基礎データRowChanging(Me, New 社員基礎データRowChangeEvent(CType(e.Row,社員基礎データRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 社員基礎データRowDeleted(Me, New 社員基礎データRowChangeEvent(CType(e.Row,社員基礎データRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 社員基礎データRowDeleting(Me, New 社員基礎データRowChangeEvent(CType(e.Row,社員基礎データRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove社員基礎データRow(ByVal row As 社員基礎データRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As 社員データ2006DataSet = New 社員データ2006DataSet()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "社員基礎データDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 所属テーブルDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column所属ID As Global.System.Data.DataColumn
        
        Private column支店名 As Global.System.Data.DataColumn
        
        Private column部名 As Global.System.Data.DataColumn
        
        Private column課名 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "所属テーブル"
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
        Public ReadOnly Property 所属IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column所属ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支店名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支店名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 部名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column部名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 課名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column課名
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 所属テーブルRow
            Get
                Return CType(Me.Rows(index),所属テーブルRow)
            End Get
        End Property
        
        Public Event 所属テーブルRowChanging As 所属テーブルRowChangeEventHandler
        
        Public Event 所属テーブルRowChanged As 所属テーブルRowChangeEventHandler
        
        Public Event 所属テーブルRowDeleting As 所属テーブルRowChangeEventHandler
        
        Public Event 所属テーブルRowDeleted As 所属テーブルRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add所属テーブルRow(ByVal row As 所属テーブルRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add所属テーブルRow(ByVal 所属ID As Integer, ByVal 支店名 As String, ByVal 部名 As String, ByVal 課名 As String) As 所属テーブルRow
            Dim row所属テーブルRow As 所属テーブルRow = CType(Me.NewRow,所属テーブルRow)
            Dim columnValuesArray() As Object = New Object() {所属ID, 支店名, 部名, 課名}
            row所属テーブルRow.ItemArray = columnValuesArray
            Me.Rows.Add(row所属テーブルRow)
            Return row所属テーブルRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy所属ID(ByVal 所属ID As Integer) As 所属テーブルRow
            Return CType(Me.Rows.Find(New Object() {所属ID}),所属テーブルRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 所属テーブルDataTable = CType(MyBase.Clone,所属テーブルDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 所属テーブルDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column所属ID = MyBase.Columns("所属ID")
            Me.column支店名 = MyBase.Columns("支店名")
            Me.column部名 = MyBase.Columns("部名")
            Me.column課名 = MyBase.Columns("課名")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column所属ID = New Global.System.Data.DataColumn("所属ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所属ID)
            Me.column支店名 = New Global.System.Data.DataColumn("支店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店名)
            Me.column部名 = New Global.System.Data.DataColumn("部名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部名)
            Me.column課名 = New Global.System.Data.DataColumn("課名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column課名)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column所属ID}, true))
            Me.column所属ID.AllowDBNull = false
            Me.column所属ID.Unique = true
            Me.column支店名.MaxLength = 50
            Me.column部名.MaxLength = 50
            Me.column課名.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New所属テーブルRow() As 所属テーブルRow
            Return CType(Me.NewRow,所属テーブルRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 所属テーブルRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(所属テーブルRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 所属テーブルRowChanged(Me, New 所属テーブルRowChangeEvent(CType(e.Row,所属テーブルRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 所属テーブルRowChanging(Me, New 所属テーブルRowChangeEvent(CType(e.Row,所属テーブルRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 所属テーブルRowDeleted(Me, New 所属テーブルRowChangeEvent(CType(e.Row,所属テーブルRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 所属テーブルRowDeleting(Me, New 所属テーブルRowChangeEvent(CType(e.Row,所属テーブルRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove所属テーブルRow(ByVal row As 所属テーブルRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As 社員データ2006DataSet = New 社員データ2006DataSet()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "所属テーブルDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _役職_資格DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column社員ID As Global.System.Data.DataColumn
        
        Private column役職名 As Global.System.Data.DataColumn
        
        Private column英語力 As Global.System.Data.DataColumn
        
        Private columnTOEIC As Global.System.Data.DataColumn
        
        Private column資格1 As Global.System.Data.DataColumn
        
        Private column資格2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "役職・資格"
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
        Public ReadOnly Property 社員IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column社員ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 役職名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column役職名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 英語力Column() As Global.System.Data.DataColumn
            Get
                Return Me.column英語力
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOEICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOEIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 資格1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column資格1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 資格2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column資格2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _役職_資格Row
            Get
                Return CType(Me.Rows(index),_役職_資格Row)
            End Get
        End Property
        
        Public Event _役職_資格RowChanging As _役職_資格RowChangeEventHandler
        
        Public Event _役職_資格RowChanged As _役職_資格RowChangeEventHandler
        
        Public Event _役職_資格RowDeleting As _役職_資格RowChangeEventHandler
        
        Public Event _役職_資格RowDeleted As _役職_資格RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add_役職_資格Row(ByVal row As _役職_資格Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add_役職_資格Row(ByVal 社員ID As Integer, ByVal 役職名 As String, ByVal 英語力 As String, ByVal TOEIC As Integer, ByVal 資格1 As String, ByVal 資格2 As String) As _役職_資格Row
            Dim row_役職_資格Row As _役職_資格Row = CType(Me.NewRow,_役職_資格Row)
            Dim columnValuesArray() As Object = New Object() {社員ID, 役職名, 英語力, TOEIC, 資格1, 資格2}
            row_役職_資格Row.ItemArray = columnValuesArray
            Me.Rows.Add(row_役職_資格Row)
            Return row_役職_資格Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy社員ID(ByVal 社員ID As Integer) As _役職_資格Row
            Return CType(Me.Rows.Find(New Object() {社員ID}),_役職_資格Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _役職_資格DataTable = CType(MyBase.Clone,_役職_資格DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _役職_資格DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column社員ID = MyBase.Columns("社員ID")
            Me.column役職名 = MyBase.Columns("役職名")
            Me.column英語力 = MyBase.Columns("英語力")
            Me.columnTOEIC = MyBase.Columns("TOEIC")
            Me.column資格1 = MyBase.Columns("資格1")
            Me.column資格2 = MyBase.Columns("資格2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column社員ID = New Global.System.Data.DataColumn("社員ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社員ID)
            Me.column役職名 = New Global.System.Data.DataColumn("役職名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column役職名)
            Me.column英語力 = New Global.System.Data.DataColumn("英語力", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column英語力)
            Me.columnTOEIC = New Global.System.Data.DataColumn("TOEIC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOEIC)
            Me.column資格1 = New Global.System.Data.DataColumn("資格1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column資格1)
            Me.column資格2 = New Global.System.Data.DataColumn("資格2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column資格2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column社員ID}, true))
            Me.column社員ID.AllowDBNull = false
            Me.column社員ID.Unique = true
            Me.column役職名.MaxLength = 50
            Me.column英語力.MaxLength = 50
            Me.column資格1.MaxLength = 50
            Me.column資格2.MaxLength = 50
            Me.ExtendedProperties.Add("Generator_RowClassName", "_役職_資格Row")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "_役職_資格RowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "_役職_資格RowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "_役職_資格DataTable")
            Me.ExtendedProperties.Add("Generator_TablePropName", "_役職_資格")
            Me.ExtendedProperties.Add("Generator_TableVarName", "_table役職_資格")
            Me.ExtendedProperties.Add("Generator_UserTableName", "役職・資格")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New_役職_資格Row() As _役職_資格Row
            Return CType(Me.NewRow,_役職_資格Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _役職_資格Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_役職_資格Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _役職_資格RowChanged(Me, New _役職_資格RowChangeEvent(CType(e.Row,_役職_資格Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _役職_資格RowChanging(Me, New _役職_資格RowChangeEvent(CType(e.Row,_役職_資格Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _役職_資格RowDeleted(Me, New _役職_資格RowChangeEvent(CType(e.Row,_役職_資格Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _役職_資格RowDeleting(Me, New _役職_資格RowChangeEvent(CType(e.Row,_役職_資格Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove_役職_資格Row(ByVal row As _役職_資格Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As 社員データ2006DataSet = New 社員データ2006DataSet()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "_役職_資格DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 社員データ一覧DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column氏名 As Global.System.Data.DataColumn
        
        Private column出身地 As Global.System.Data.DataColumn
        
        Private column生年月日 As Global.System.Data.DataColumn
        
        Private _column未婚_既婚 As Global.System.Data.DataColumn
        
        Private column支店名 As Global.System.Data.DataColumn
        
        Private column部名 As Global.System.Data.DataColumn
        
        Private column課名 As Global.System.Data.DataColumn
        
        Private column役職名 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "社員データ一覧"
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
        Public ReadOnly Property 氏名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column氏名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出身地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出身地
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 生年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column生年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _未婚_既婚Column() As Global.System.Data.DataColumn
            Get
                Return Me._column未婚_既婚
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支店名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支店名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 部名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column部名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 課名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column課名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 役職名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column役職名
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 社員データ一覧Row
            Get
                Return CType(Me.Rows(index),社員データ一覧Row)
            End Get
        End Property
        
        Public Event 社員データ一覧RowChanging As 社員データ一覧RowChangeEventHandler
        
        Public Event 社員データ一覧RowChanged As 社員データ一覧RowChangeEventHandler
        
        Public Event 社員データ一覧RowDeleting As 社員データ一覧RowChangeEventHandler
        
        Public Event 社員データ一覧RowDeleted As 社員データ一覧RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add社員データ一覧Row(ByVal row As 社員データ一覧Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add社員データ一覧Row(ByVal 氏名 As String, ByVal 出身地 As String, ByVal 生年月日 As Date, ByVal _未婚_既婚 As String, ByVal 支店名 As String, ByVal 部名 As String, ByVal 課名 As String, ByVal 役職名 As String) As 社員データ一覧Row
            Dim row社員データ一覧Row As 社員データ一覧Row = CType(Me.NewRow,社員データ一覧Row)
            Dim columnValuesArray() As Object = New Object() {氏名, 出身地, 生年月日, _未婚_既婚, 支店名, 部名, 課名, 役職名}
            row社員データ一覧Row.ItemArray = columnValuesArray
            Me.Rows.Add(row社員データ一覧Row)
            Return row社員データ一覧Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 社員データ一覧DataTable = CType(MyBase.Clone,社員データ一覧DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 社員データ一覧DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column氏名 = MyBase.Columns("氏名")
            Me.column出身地 = MyBase.Columns("出身地")
            Me.column生年月日 = MyBase.Columns("生年月日")
            Me._column未婚_既婚 = MyBase.Columns("未婚・既婚")
            Me.column支店名 = MyBase.Columns("支店名")
            Me.column部名 = MyBase.Columns("部名")
            Me.column課名 = MyBase.Columns("課名")
            Me.column役職名 = MyBase.Columns("役職名")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column氏名 = New Global.System.Data.DataColumn("氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column氏名)
            Me.column出身地 = New Global.System.Data.DataColumn("出身地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出身地)
            Me.column生年月日 = New Global.System.Data.DataColumn("生年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日)
            Me._column未婚_既婚 = New Global.System.Data.DataColumn("未婚・既婚", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column未婚_既婚.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_未婚_既婚")
            Me._column未婚_既婚.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_未婚_既婚Column")
            Me._column未婚_既婚.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column未婚_既婚")
            Me._column未婚_既婚.ExtendedProperties.Add("Generator_UserColumnName", "未婚・既婚")
            MyBase.Columns.Add(Me._column未婚_既婚)
            Me.column支店名 = New Global.System.Data.DataColumn("支店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店名)
            Me.column部名 = New Global.System.Data.DataColumn("部名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部名)
            Me.column課名 = New Global.System.Data.DataColumn("課名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column課名)
            Me.column役職名 = New Global.System.Data.DataColumn("役職名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column役職名)
            Me.column氏名.MaxLength = 50
            Me.column出身地.MaxLength = 50
            Me._column未婚_既婚.MaxLength = 50
            Me.column支店名.MaxLength = 50
            Me.column部名.MaxLength = 50
            Me.column課名.MaxLength = 50
            Me.column役職名.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New社員データ一覧Row() As 社員データ一覧Row
            Return CType(Me.NewRow,社員データ一覧Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 社員データ一覧Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(社員データ一覧Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 社員データ一覧RowChanged(Me, New 社員データ一覧RowChangeEvent(CType(e.Row,社員データ一覧Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 社員データ一覧RowChanging(Me, New 社員データ一覧RowChangeEvent(CType(e.Row,社員データ一覧Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 社員データ一覧RowDeleted(Me, New 社員データ一覧RowChangeEvent(CType(e.Row,社員データ一覧Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 社員データ一覧RowDeleting(Me, New 社員データ一覧RowChangeEvent(CType(e.Row,社員データ一覧Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove社員データ一覧Row(ByVal row As 社員データ一覧Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As 社員データ2006DataSet = New 社員データ2006DataSet()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "社員データ一覧DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 社員基礎データRow
        Inherits Global.System.Data.DataRow
        
        Private table社員基礎データ As 社員基礎データDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table社員基礎データ = CType(Me.Table,社員基礎データDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 社員ID() As Integer
            Get
                Return CType(Me(Me.table社員基礎データ.社員IDColumn),Integer)
            End Get
            Set
                Me(Me.table社員基礎データ.社員IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me.table社員基礎データ.氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '社員基礎データ' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table社員基礎データ.氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出身地() As String
            Get
                Try 
                    Return CType(Me(Me.table社員基礎データ.出身地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '社員基礎データ' にある列 '出身地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table社員基礎データ.出身地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 生年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.table社員基礎データ.生年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '社員基礎データ' にある列 '生年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table社員基礎データ.生年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 現住所() As String
            Get
                Try 
                    Return CType(Me(Me.table社員基礎データ.現住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '社員基礎データ' にある列 '現住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table社員基礎データ.現住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _未婚_既婚() As String
            Get
                Try 
                    Return CType(Me(Me.table社員基礎データ._未婚_既婚Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '社員基礎データ' にある列 '未婚・既婚' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table社員基礎データ._未婚_既婚Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 所属ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.table社員基礎データ.所属IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '社員基礎データ' にある列 '所属ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table社員基礎データ.所属IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property メールアドレス() As String
            Get
                Try 
                    Return CType(Me(Me.table社員基礎データ.メールアドレスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '社員基礎データ' にある列 'メールアドレス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table社員基礎データ.メールアドレスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me.table社員基礎データ.氏名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set氏名Null()
            Me(Me.table社員基礎データ.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出身地Null() As Boolean
            Return Me.IsNull(Me.table社員基礎データ.出身地Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出身地Null()
            Me(Me.table社員基礎データ.出身地Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is生年月日Null() As Boolean
            Return Me.IsNull(Me.table社員基礎データ.生年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set生年月日Null()
            Me(Me.table社員基礎データ.生年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is現住所Null() As Boolean
            Return Me.IsNull(Me.table社員基礎データ.現住所Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set現住所Null()
            Me(Me.table社員基礎データ.現住所Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_未婚_既婚Null() As Boolean
            Return Me.IsNull(Me.table社員基礎データ._未婚_既婚Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_未婚_既婚Null()
            Me(Me.table社員基礎データ._未婚_既婚Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is所属IDNull() As Boolean
            Return Me.IsNull(Me.table社員基礎データ.所属IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set所属IDNull()
            Me(Me.table社員基礎データ.所属IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsメールアドレスNull() As Boolean
            Return Me.IsNull(Me.table社員基礎データ.メールアドレスColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetメールアドレスNull()
            Me(Me.table社員基礎データ.メールアドレスColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 所属テーブルRow
        Inherits Global.System.Data.DataRow
        
        Private table所属テーブル As 所属テーブルDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table所属テーブル = CType(Me.Table,所属テーブルDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 所属ID() As Integer
            Get
                Return CType(Me(Me.table所属テーブル.所属IDColumn),Integer)
            End Get
            Set
                Me(Me.table所属テーブル.所属IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 支店名() As String
            Get
                Try 
                    Return CType(Me(Me.table所属テーブル.支店名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '所属テーブル' にある列 '支店名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table所属テーブル.支店名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 部名() As String
            Get
                Try 
                    Return CType(Me(Me.table所属テーブル.部名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '所属テーブル' にある列 '部名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table所属テーブル.部名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 課名() As String
            Get
                Try 
                    Return CType(Me(Me.table所属テーブル.課名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '所属テーブル' にある列 '課名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table所属テーブル.課名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支店名Null() As Boolean
            Return Me.IsNull(Me.table所属テーブル.支店名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支店名Null()
            Me(Me.table所属テーブル.支店名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is部名Null() As Boolean
            Return Me.IsNull(Me.table所属テーブル.部名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set部名Null()
            Me(Me.table所属テーブル.部名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is課名Null() As Boolean
            Return Me.IsNull(Me.table所属テーブル.課名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set課名Null()
            Me(Me.table所属テーブル.課名Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _役職_資格Row
        Inherits Global.System.Data.DataRow
        
        Private _table役職_資格 As _役職_資格DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table役職_資格 = CType(Me.Table,_役職_資格DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 社員ID() As Integer
            Get
                Return CType(Me(Me._table役職_資格.社員IDColumn),Integer)
            End Get
            Set
                Me(Me._table役職_資格.社員IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 役職名() As String
            Get
                Try 
                    Return CType(Me(Me._table役職_資格.役職名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '役職・資格' にある列 '役職名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table役職_資格.役職名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 英語力() As String
            Get
                Try 
                    Return CType(Me(Me._table役職_資格.英語力Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '役職・資格' にある列 '英語力' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table役職_資格.英語力Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOEIC() As Integer
            Get
                Try 
                    Return CType(Me(Me._table役職_資格.TOEICColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '役職・資格' にある列 'TOEIC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table役職_資格.TOEICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 資格1() As String
            Get
                Try 
                    Return CType(Me(Me._table役職_資格.資格1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '役職・資格' にある列 '資格1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table役職_資格.資格1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 資格2() As String
            Get
                Try 
                    Return CType(Me(Me._table役職_資格.資格2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '役職・資格' にある列 '資格2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._table役職_資格.資格2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is役職名Null() As Boolean
            Return Me.IsNull(Me._table役職_資格.役職名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set役職名Null()
            Me(Me._table役職_資格.役職名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is英語力Null() As Boolean
            Return Me.IsNull(Me._table役職_資格.英語力Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set英語力Null()
            Me(Me._table役職_資格.英語力Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOEICNull() As Boolean
            Return Me.IsNull(Me._table役職_資格.TOEICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOEICNull()
            Me(Me._table役職_資格.TOEICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is資格1Null() As Boolean
            Return Me.IsNull(Me._table役職_資格.資格1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set資格1Null()
            Me(Me._table役職_資格.資格1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is資格2Null() As Boolean
            Return Me.IsNull(Me._table役職_資格.資格2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set資格2Null()
            Me(Me._table役職_資格.資格2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 社員データ一覧Row
        Inherits Global.System.Data.DataRow
        
        Private table社員データ一覧 As 社員データ一覧DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table社員データ一覧 = CType(Me.Table,社員データ一覧DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me.table社員データ一覧.氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '社員データ一覧' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table社員データ一覧.氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出身地() As String
            Get
                Try 
                    Return CType(Me(Me.table社員データ一覧.出身地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '社員データ一覧' にある列 '出身地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table社員データ一覧.出身地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 生年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.table社員データ一覧.生年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '社員データ一覧' にある列 '生年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table社員データ一覧.生年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _未婚_既婚() As String
            Get
                Try 
                    Return CType(Me(Me.table社員データ一覧._未婚_既婚Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '社員データ一覧' にある列 '未婚・既婚' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table社員データ一覧._未婚_既婚Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 支店名() As String
            Get
                Try 
                    Return CType(Me(Me.table社員データ一覧.支店名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '社員データ一覧' にある列 '支店名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table社員データ一覧.支店名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 部名() As String
            Get
                Try 
                    Return CType(Me(Me.table社員データ一覧.部名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '社員データ一覧' にある列 '部名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table社員データ一覧.部名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 課名() As String
            Get
                Try 
                    Return CType(Me(Me.table社員データ一覧.課名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '社員データ一覧' にある列 '課名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table社員データ一覧.課名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 役職名() As String
            Get
                Try 
                    Return CType(Me(Me.table社員データ一覧.役職名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '社員データ一覧' にある列 '役職名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table社員データ一覧.役職名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me.table社員データ一覧.氏名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set氏名Null()
            Me(Me.table社員データ一覧.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出身地Null() As Boolean
            Return Me.IsNull(Me.table社員データ一覧.出身地Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出身地Null()
            Me(Me.table社員データ一覧.出身地Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is生年月日Null() As Boolean
            Return Me.IsNull(Me.table社員データ一覧.生年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set生年月日Null()
            Me(Me.table社員データ一覧.生年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_未婚_既婚Null() As Boolean
            Return Me.IsNull(Me.table社員データ一覧._未婚_既婚Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_未婚_既婚Null()
            Me(Me.table社員データ一覧._未婚_既婚Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支店名Null() As Boolean
            Return Me.IsNull(Me.table社員データ一覧.支店名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支店名Null()
            Me(Me.table社員データ一覧.支店名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is部名Null() As Boolean
            Return Me.IsNull(Me.table社員データ一覧.部名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set部名Null()
            Me(Me.table社員データ一覧.部名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is課名Null() As Boolean
            Return Me.IsNull(Me.table社員データ一覧.課名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set課名Null()
            Me(Me.table社員データ一覧.課名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is役職名Null() As Boolean
            Return Me.IsNull(Me.table社員データ一覧.役職名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set役職名Null()
            Me(Me.table社員データ一覧.役職名Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 社員基礎データRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 社員基礎データRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 社員基礎データRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 社員基礎データRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 所属テーブルRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 所属テーブルRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 所属テーブルRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 所属テーブルRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _役職_資格RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _役職_資格Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _役職_資格Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _役職_資格Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 社員データ一覧RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 社員データ一覧Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 社員データ一覧Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 社員データ一覧Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
