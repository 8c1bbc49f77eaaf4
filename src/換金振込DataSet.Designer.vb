Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("換金振込DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class 換金振込DataSet
    Inherits Global.System.Data.DataSet
    
    Private table店舗 As 店舗DataTable
    
    Private table銀行マスタ As 銀行マスタDataTable
    
    Private table口座 As 口座DataTable
    
    Private table請求 As 請求DataTable
    
    Private table振込データ As 振込データDataTable
    
    Private table銀行 As 銀行DataTable
    
    Private relationFK_銀行マスタ_店舗 As Global.System.Data.DataRelation
    
    Private relationFK_店舗_口座 As Global.System.Data.DataRelation
    
    Private relationFK_口座_銀行マスタ As Global.System.Data.DataRelation
    
    Private relationFK_請求_店舗 As Global.System.Data.DataRelation
    
    Private relationFK_店舗_口座1 As Global.System.Data.DataRelation
    
    Private relationFK_口座_銀行マスタ1 As Global.System.Data.DataRelation
    
    Private relation銀行_銀行マスタ As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    Public Delegate Sub 口座RowChangeEventHandler(ByVal sender As Object, ByVal e As 口座RowChangeEvent)
    
    Public Delegate Sub 店舗RowChangeEventHandler(ByVal sender As Object, ByVal e As 店舗RowChangeEvent)
    
    Public Delegate Sub 振込データRowChangeEventHandler(ByVal sender As Object, ByVal e As 振込データRowChangeEvent)
    
    Public Delegate Sub 請求RowChangeEventHandler(ByVal sender As Object, ByVal e As 請求RowChangeEvent)
    
    Public Delegate Sub 銀行RowChangeEventHandler(ByVal sender As Object, ByVal e As 銀行RowChangeEvent)
    
    Public Delegate Sub 銀行マスタRowChangeEventHandler(ByVal sender As Object, ByVal e As 銀行マスタRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("店舗")) Is Nothing) Then
                MyBase.Tables.Add(New 店舗DataTable(ds.Tables("店舗")))
            End If
            If (Not (ds.Tables("銀行マスタ")) Is Nothing) Then
                MyBase.Tables.Add(New 銀行マスタDataTable(ds.Tables("銀行マスタ")))
            End If
            If (Not (ds.Tables("口座")) Is Nothing) Then
                MyBase.Tables.Add(New 口座DataTable(ds.Tables("口座")))
            End If
            If (Not (ds.Tables("請求")) Is Nothing) Then
                MyBase.Tables.Add(New 請求DataTable(ds.Tables("請求")))
            End If
            If (Not (ds.Tables("振込データ")) Is Nothing) Then
                MyBase.Tables.Add(New 振込データDataTable(ds.Tables("振込データ")))
            End If
            If (Not (ds.Tables("銀行")) Is Nothing) Then
                MyBase.Tables.Add(New 銀行DataTable(ds.Tables("銀行")))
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
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 店舗() As 店舗DataTable
        Get
            Return Me.table店舗
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 銀行マスタ() As 銀行マスタDataTable
        Get
            Return Me.table銀行マスタ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 口座() As 口座DataTable
        Get
            Return Me.table口座
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 請求() As 請求DataTable
        Get
            Return Me.table請求
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 振込データ() As 振込データDataTable
        Get
            Return Me.table振込データ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 銀行() As 銀行DataTable
        Get
            Return Me.table銀行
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
        Dim cln As 換金振込DataSet = CType(MyBase.Clone,換金振込DataSet)
        cln.InitVars
        cln.InitExpressions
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
            If (Not (ds.Tables("店舗")) Is Nothing) Then
                MyBase.Tables.Add(New 店舗DataTable(ds.Tables("店舗")))
            End If
            If (Not (ds.Tables("銀行マスタ")) Is Nothing) Then
                MyBase.Tables.Add(New 銀行マスタDataTable(ds.Tables("銀行マスタ")))
            End If
            If (Not (ds.Tables("口座")) Is Nothing) Then
                MyBase.Tables.Add(New 口座DataTable(ds.Tables("口座")))
            End If
            If (Not (ds.Tables("請求")) Is Nothing) Then
                MyBase.Tables.Add(New 請求DataTable(ds.Tables("請求")))
            End If
            If (Not (ds.Tables("振込データ")) Is Nothing) Then
                MyBase.Tables.Add(New 振込データDataTable(ds.Tables("振込データ")))
            End If
            If (Not (ds.Tables("銀行")) Is Nothing) Then
                MyBase.Tables.Add(New 銀行DataTable(ds.Tables("銀行")))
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
        Me.table店舗 = CType(MyBase.Tables("店舗"),店舗DataTable)
        If (initTable = true) Then
            If (Not (Me.table店舗) Is Nothing) Then
                Me.table店舗.InitVars
            End If
        End If
        Me.table銀行マスタ = CType(MyBase.Tables("銀行マスタ"),銀行マスタDataTable)
        If (initTable = true) Then
            If (Not (Me.table銀行マスタ) Is Nothing) Then
                Me.table銀行マスタ.InitVars
            End If
        End If
        Me.table口座 = CType(MyBase.Tables("口座"),口座DataTable)
        If (initTable = true) Then
            If (Not (Me.table口座) Is Nothing) Then
                Me.table口座.InitVars
            End If
        End If
        Me.table請求 = CType(MyBase.Tables("請求"),請求DataTable)
        If (initTable = true) Then
            If (Not (Me.table請求) Is Nothing) Then
                Me.table請求.InitVars
            End If
        End If
        Me.table振込データ = CType(MyBase.Tables("振込データ"),振込データDataTable)
        If (initTable = true) Then
            If (Not (Me.table振込データ) Is Nothing) Then
                Me.table振込データ.InitVars
            End If
        End If
        Me.table銀行 = CType(MyBase.Tables("銀行"),銀行DataTable)
        If (initTable = true) Then
            If (Not (Me.table銀行) Is Nothing) Then
                Me.table銀行.InitVars
            End If
        End If
        Me.relationFK_銀行マスタ_店舗 = Me.Relations("FK_銀行マスタ_店舗")
        Me.relationFK_店舗_口座 = Me.Relations("FK_店舗_口座")
        Me.relationFK_口座_銀行マスタ = Me.Relations("FK_口座_銀行マスタ")
        Me.relationFK_請求_店舗 = Me.Relations("FK_請求_店舗")
        Me.relationFK_店舗_口座1 = Me.Relations("FK_店舗_口座1")
        Me.relationFK_口座_銀行マスタ1 = Me.Relations("FK_口座_銀行マスタ1")
        Me.relation銀行_銀行マスタ = Me.Relations("銀行_銀行マスタ")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "換金振込DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/換金振込DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table店舗 = New 店舗DataTable()
        MyBase.Tables.Add(Me.table店舗)
        Me.table銀行マスタ = New 銀行マスタDataTable(false)
        MyBase.Tables.Add(Me.table銀行マスタ)
        Me.table口座 = New 口座DataTable()
        MyBase.Tables.Add(Me.table口座)
        Me.table請求 = New 請求DataTable()
        MyBase.Tables.Add(Me.table請求)
        Me.table振込データ = New 振込データDataTable()
        MyBase.Tables.Add(Me.table振込データ)
        Me.table銀行 = New 銀行DataTable()
        MyBase.Tables.Add(Me.table銀行)
        Me.relationFK_銀行マスタ_店舗 = New Global.System.Data.DataRelation("FK_銀行マスタ_店舗", New Global.System.Data.DataColumn() {Me.table銀行マスタ.銀行コードColumn, Me.table銀行マスタ.支店コードColumn}, New Global.System.Data.DataColumn() {Me.table店舗.銀行コードColumn, Me.table店舗.支店コードColumn}, false)
        Me.Relations.Add(Me.relationFK_銀行マスタ_店舗)
        Me.relationFK_店舗_口座 = New Global.System.Data.DataRelation("FK_店舗_口座", New Global.System.Data.DataColumn() {Me.table口座.銀行コードColumn, Me.table口座.支店コードColumn, Me.table口座.口座番号Column}, New Global.System.Data.DataColumn() {Me.table店舗.銀行コードColumn, Me.table店舗.支店コードColumn, Me.table店舗.口座番号Column}, false)
        Me.Relations.Add(Me.relationFK_店舗_口座)
        Me.relationFK_口座_銀行マスタ = New Global.System.Data.DataRelation("FK_口座_銀行マスタ", New Global.System.Data.DataColumn() {Me.table銀行マスタ.銀行コードColumn, Me.table銀行マスタ.支店コードColumn}, New Global.System.Data.DataColumn() {Me.table口座.銀行コードColumn, Me.table口座.支店コードColumn}, false)
        Me.Relations.Add(Me.relationFK_口座_銀行マスタ)
        Me.relationFK_請求_店舗 = New Global.System.Data.DataRelation("FK_請求_店舗", New Global.System.Data.DataColumn() {Me.table店舗.加盟店番号Column}, New Global.System.Data.DataColumn() {Me.table請求.加盟店番号Column}, false)
        Me.Relations.Add(Me.relationFK_請求_店舗)
        Me.relationFK_店舗_口座1 = New Global.System.Data.DataRelation("FK_店舗_口座1", New Global.System.Data.DataColumn() {Me.table振込データ.銀行コードColumn, Me.table振込データ.支店コードColumn, Me.table振込データ.口座番号Column}, New Global.System.Data.DataColumn() {Me.table店舗.銀行コードColumn, Me.table店舗.支店コードColumn, Me.table店舗.口座番号Column}, false)
        Me.Relations.Add(Me.relationFK_店舗_口座1)
        Me.relationFK_口座_銀行マスタ1 = New Global.System.Data.DataRelation("FK_口座_銀行マスタ1", New Global.System.Data.DataColumn() {Me.table銀行マスタ.銀行コードColumn, Me.table銀行マスタ.支店コードColumn}, New Global.System.Data.DataColumn() {Me.table振込データ.銀行コードColumn, Me.table振込データ.支店コードColumn}, false)
        Me.Relations.Add(Me.relationFK_口座_銀行マスタ1)
        Me.relation銀行_銀行マスタ = New Global.System.Data.DataRelation("銀行_銀行マスタ", New Global.System.Data.DataColumn() {Me.table銀行.銀行コードColumn}, New Global.System.Data.DataColumn() {Me.table銀行マスタ.銀行コードColumn}, false)
        Me.Relations.Add(Me.relation銀行_銀行マスタ)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize店舗() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize銀行マスタ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize口座() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize請求() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize振込データ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize銀行() As Boolean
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
        Dim ds As 換金振込DataSet = New 換金振込DataSet()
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitExpressions()
        Me.銀行マスタ.ComboGroupNameColumn.Expression = "[銀行コード] + ' ' + [銀行名]"
    End Sub
    
    Public Shared Function Trim銀行コード(ByVal str As String) As String
        Return str.Trim().PadLeft(4, "0"c)
    End Function
    
    Public Shared Function Trim支店コード(ByVal str As String) As String
        Return str.Trim().PadLeft(3, "0"c)
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 店舗DataTable
        Inherits Global.System.Data.TypedTableBase(Of 店舗Row)
        
        Private column加盟店番号 As Global.System.Data.DataColumn
        
        Private column店名 As Global.System.Data.DataColumn
        
        Private column銀行コード As Global.System.Data.DataColumn
        
        Private column支店コード As Global.System.Data.DataColumn
        
        Private column口座番号 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "店舗"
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
        Public ReadOnly Property 加盟店番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column加盟店番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 店名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column店名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 銀行コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支店コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column支店コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 口座番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座番号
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 店舗Row
            Get
                Return CType(Me.Rows(index),店舗Row)
            End Get
        End Property
        
        Public Event 店舗RowChanging As 店舗RowChangeEventHandler
        
        Public Event 店舗RowChanged As 店舗RowChangeEventHandler
        
        Public Event 店舗RowDeleting As 店舗RowChangeEventHandler
        
        Public Event 店舗RowDeleted As 店舗RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add店舗Row(ByVal row As 店舗Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add店舗Row(ByVal 加盟店番号 As String, ByVal 店名 As String, ByVal 銀行コード As String, ByVal 支店コード As String, ByVal 口座番号 As String) As 店舗Row
            Dim row店舗Row As 店舗Row = CType(Me.NewRow,店舗Row)
            Dim columnValuesArray() As Object = New Object() {加盟店番号, 店名, 銀行コード, 支店コード, 口座番号}
            row店舗Row.ItemArray = columnValuesArray
            Me.Rows.Add(row店舗Row)
            Return row店舗Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy加盟店番号(ByVal 加盟店番号 As String) As 店舗Row
            Return CType(Me.Rows.Find(New Object() {加盟店番号}),店舗Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 店舗DataTable = CType(MyBase.Clone,店舗DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 店舗DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column加盟店番号 = MyBase.Columns("加盟店番号")
            Me.column店名 = MyBase.Columns("店名")
            Me.column銀行コード = MyBase.Columns("銀行コード")
            Me.column支店コード = MyBase.Columns("支店コード")
            Me.column口座番号 = MyBase.Columns("口座番号")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column加盟店番号 = New Global.System.Data.DataColumn("加盟店番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column加盟店番号)
            Me.column店名 = New Global.System.Data.DataColumn("店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店名)
            Me.column銀行コード = New Global.System.Data.DataColumn("銀行コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行コード)
            Me.column支店コード = New Global.System.Data.DataColumn("支店コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店コード)
            Me.column口座番号 = New Global.System.Data.DataColumn("口座番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座番号)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column加盟店番号}, true))
            Me.column加盟店番号.AllowDBNull = false
            Me.column加盟店番号.Unique = true
            Me.column加盟店番号.MaxLength = 3
            Me.column店名.AllowDBNull = false
            Me.column店名.MaxLength = 150
            Me.column銀行コード.AllowDBNull = false
            Me.column銀行コード.MaxLength = 4
            Me.column支店コード.AllowDBNull = false
            Me.column支店コード.MaxLength = 3
            Me.column口座番号.AllowDBNull = false
            Me.column口座番号.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New店舗Row() As 店舗Row
            Return CType(Me.NewRow,店舗Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 店舗Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(店舗Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.店舗RowChangedEvent) Is Nothing) Then
                RaiseEvent 店舗RowChanged(Me, New 店舗RowChangeEvent(CType(e.Row,店舗Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.店舗RowChangingEvent) Is Nothing) Then
                RaiseEvent 店舗RowChanging(Me, New 店舗RowChangeEvent(CType(e.Row,店舗Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.店舗RowDeletedEvent) Is Nothing) Then
                RaiseEvent 店舗RowDeleted(Me, New 店舗RowChangeEvent(CType(e.Row,店舗Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.店舗RowDeletingEvent) Is Nothing) Then
                RaiseEvent 店舗RowDeleting(Me, New 店舗RowChangeEvent(CType(e.Row,店舗Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove店舗Row(ByVal row As 店舗Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As 換金振込DataSet = New 換金振込DataSet()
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
            attribute2.FixedValue = "店舗DataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 銀行マスタDataTable
        Inherits Global.System.Data.TypedTableBase(Of 銀行マスタRow)
        
        Private column銀行コード As Global.System.Data.DataColumn
        
        Private column支店コード As Global.System.Data.DataColumn
        
        Private column銀行名カナ As Global.System.Data.DataColumn
        
        Private column支店名カナ As Global.System.Data.DataColumn
        
        Private column銀行名 As Global.System.Data.DataColumn
        
        Private column支店名 As Global.System.Data.DataColumn
        
        Private columnComboGroupName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "銀行マスタ"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
                Me.InitExpressions
            End If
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
        Public ReadOnly Property 銀行コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支店コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column支店コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 銀行名カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行名カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支店名カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column支店名カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 銀行名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支店名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支店名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComboGroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComboGroupName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 銀行マスタRow
            Get
                Return CType(Me.Rows(index),銀行マスタRow)
            End Get
        End Property
        
        Public Event 銀行マスタRowChanging As 銀行マスタRowChangeEventHandler
        
        Public Event 銀行マスタRowChanged As 銀行マスタRowChangeEventHandler
        
        Public Event 銀行マスタRowDeleting As 銀行マスタRowChangeEventHandler
        
        Public Event 銀行マスタRowDeleted As 銀行マスタRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add銀行マスタRow(ByVal row As 銀行マスタRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add銀行マスタRow(ByVal parent銀行RowBy銀行_銀行マスタ As 銀行Row, ByVal 支店コード As String, ByVal 銀行名カナ As String, ByVal 支店名カナ As String, ByVal 銀行名 As String, ByVal 支店名 As String, ByVal ComboGroupName As String) As 銀行マスタRow
            Dim row銀行マスタRow As 銀行マスタRow = CType(Me.NewRow,銀行マスタRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, 支店コード, 銀行名カナ, 支店名カナ, 銀行名, 支店名, ComboGroupName}
            If (Not (parent銀行RowBy銀行_銀行マスタ) Is Nothing) Then
                columnValuesArray(0) = parent銀行RowBy銀行_銀行マスタ(0)
            End If
            row銀行マスタRow.ItemArray = columnValuesArray
            Me.Rows.Add(row銀行マスタRow)
            Return row銀行マスタRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add銀行マスタRow(ByVal parent銀行RowBy銀行_銀行マスタ As 銀行Row, ByVal 支店コード As String, ByVal 銀行名カナ As String, ByVal 支店名カナ As String, ByVal 銀行名 As String, ByVal 支店名 As String) As 銀行マスタRow
            Dim row銀行マスタRow As 銀行マスタRow = CType(Me.NewRow,銀行マスタRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, 支店コード, 銀行名カナ, 支店名カナ, 銀行名, 支店名, Nothing}
            If (Not (parent銀行RowBy銀行_銀行マスタ) Is Nothing) Then
                columnValuesArray(0) = parent銀行RowBy銀行_銀行マスタ(0)
            End If
            row銀行マスタRow.ItemArray = columnValuesArray
            Me.Rows.Add(row銀行マスタRow)
            Return row銀行マスタRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy銀行コード支店コード(ByVal 銀行コード As String, ByVal 支店コード As String) As 銀行マスタRow
            Return CType(Me.Rows.Find(New Object() {銀行コード, 支店コード}),銀行マスタRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 銀行マスタDataTable = CType(MyBase.Clone,銀行マスタDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 銀行マスタDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column銀行コード = MyBase.Columns("銀行コード")
            Me.column支店コード = MyBase.Columns("支店コード")
            Me.column銀行名カナ = MyBase.Columns("銀行名カナ")
            Me.column支店名カナ = MyBase.Columns("支店名カナ")
            Me.column銀行名 = MyBase.Columns("銀行名")
            Me.column支店名 = MyBase.Columns("支店名")
            Me.columnComboGroupName = MyBase.Columns("ComboGroupName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column銀行コード = New Global.System.Data.DataColumn("銀行コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行コード)
            Me.column支店コード = New Global.System.Data.DataColumn("支店コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店コード)
            Me.column銀行名カナ = New Global.System.Data.DataColumn("銀行名カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行名カナ)
            Me.column支店名カナ = New Global.System.Data.DataColumn("支店名カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店名カナ)
            Me.column銀行名 = New Global.System.Data.DataColumn("銀行名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行名)
            Me.column支店名 = New Global.System.Data.DataColumn("支店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店名)
            Me.columnComboGroupName = New Global.System.Data.DataColumn("ComboGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComboGroupName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column銀行コード, Me.column支店コード}, true))
            Me.column銀行コード.AllowDBNull = false
            Me.column銀行コード.MaxLength = 4
            Me.column支店コード.AllowDBNull = false
            Me.column支店コード.MaxLength = 3
            Me.column銀行名カナ.MaxLength = 30
            Me.column支店名カナ.MaxLength = 30
            Me.column銀行名.MaxLength = 30
            Me.column支店名.MaxLength = 30
            Me.columnComboGroupName.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New銀行マスタRow() As 銀行マスタRow
            Return CType(Me.NewRow,銀行マスタRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 銀行マスタRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(銀行マスタRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.ComboGroupNameColumn.Expression = "[銀行コード] + ' ' + [銀行名]"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.銀行マスタRowChangedEvent) Is Nothing) Then
                RaiseEvent 銀行マスタRowChanged(Me, New 銀行マスタRowChangeEvent(CType(e.Row,銀行マスタRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.銀行マスタRowChangingEvent) Is Nothing) Then
                RaiseEvent 銀行マスタRowChanging(Me, New 銀行マスタRowChangeEvent(CType(e.Row,銀行マスタRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.銀行マスタRowDeletedEvent) Is Nothing) Then
                RaiseEvent 銀行マスタRowDeleted(Me, New 銀行マスタRowChangeEvent(CType(e.Row,銀行マスタRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.銀行マスタRowDeletingEvent) Is Nothing) Then
                RaiseEvent 銀行マスタRowDeleting(Me, New 銀行マスタRowChangeEvent(CType(e.Row,銀行マスタRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove銀行マスタRow(ByVal row As 銀行マスタRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As 換金振込DataSet = New 換金振込DataSet()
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
            attribute2.FixedValue = "銀行マスタDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 口座DataTable
        Inherits Global.System.Data.TypedTableBase(Of 口座Row)
        
        Private column銀行コード As Global.System.Data.DataColumn
        
        Private column支店コード As Global.System.Data.DataColumn
        
        Private column口座番号 As Global.System.Data.DataColumn
        
        Private column口座種別 As Global.System.Data.DataColumn
        
        Private column口座名義 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "口座"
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
        Public ReadOnly Property 銀行コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支店コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column支店コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 口座番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 口座種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 口座名義Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座名義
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 口座Row
            Get
                Return CType(Me.Rows(index),口座Row)
            End Get
        End Property
        
        Public Event 口座RowChanging As 口座RowChangeEventHandler
        
        Public Event 口座RowChanged As 口座RowChangeEventHandler
        
        Public Event 口座RowDeleting As 口座RowChangeEventHandler
        
        Public Event 口座RowDeleted As 口座RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add口座Row(ByVal row As 口座Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add口座Row(ByVal 銀行コード As String, ByVal 支店コード As String, ByVal 口座番号 As String, ByVal 口座種別 As String, ByVal 口座名義 As String) As 口座Row
            Dim row口座Row As 口座Row = CType(Me.NewRow,口座Row)
            Dim columnValuesArray() As Object = New Object() {銀行コード, 支店コード, 口座番号, 口座種別, 口座名義}
            row口座Row.ItemArray = columnValuesArray
            Me.Rows.Add(row口座Row)
            Return row口座Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy銀行コード支店コード口座番号(ByVal 銀行コード As String, ByVal 支店コード As String, ByVal 口座番号 As String) As 口座Row
            Return CType(Me.Rows.Find(New Object() {銀行コード, 支店コード, 口座番号}),口座Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 口座DataTable = CType(MyBase.Clone,口座DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 口座DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column銀行コード = MyBase.Columns("銀行コード")
            Me.column支店コード = MyBase.Columns("支店コード")
            Me.column口座番号 = MyBase.Columns("口座番号")
            Me.column口座種別 = MyBase.Columns("口座種別")
            Me.column口座名義 = MyBase.Columns("口座名義")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column銀行コード = New Global.System.Data.DataColumn("銀行コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行コード)
            Me.column支店コード = New Global.System.Data.DataColumn("支店コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店コード)
            Me.column口座番号 = New Global.System.Data.DataColumn("口座番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座番号)
            Me.column口座種別 = New Global.System.Data.DataColumn("口座種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座種別)
            Me.column口座名義 = New Global.System.Data.DataColumn("口座名義", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座名義)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column銀行コード, Me.column支店コード, Me.column口座番号}, true))
            Me.column銀行コード.AllowDBNull = false
            Me.column銀行コード.MaxLength = 4
            Me.column支店コード.AllowDBNull = false
            Me.column支店コード.MaxLength = 3
            Me.column口座番号.AllowDBNull = false
            Me.column口座番号.MaxLength = 8
            Me.column口座種別.AllowDBNull = false
            Me.column口座種別.MaxLength = 1
            Me.column口座名義.AllowDBNull = false
            Me.column口座名義.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New口座Row() As 口座Row
            Return CType(Me.NewRow,口座Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 口座Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(口座Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.口座RowChangedEvent) Is Nothing) Then
                RaiseEvent 口座RowChanged(Me, New 口座RowChangeEvent(CType(e.Row,口座Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.口座RowChangingEvent) Is Nothing) Then
                RaiseEvent 口座RowChanging(Me, New 口座RowChangeEvent(CType(e.Row,口座Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.口座RowDeletedEvent) Is Nothing) Then
                RaiseEvent 口座RowDeleted(Me, New 口座RowChangeEvent(CType(e.Row,口座Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.口座RowDeletingEvent) Is Nothing) Then
                RaiseEvent 口座RowDeleting(Me, New 口座RowChangeEvent(CType(e.Row,口座Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove口座Row(ByVal row As 口座Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As 換金振込DataSet = New 換金振込DataSet()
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
            attribute2.FixedValue = "口座DataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 請求DataTable
        Inherits Global.System.Data.TypedTableBase(Of 請求Row)
        
        Private column伝票番号 As Global.System.Data.DataColumn
        
        Private column加盟店番号 As Global.System.Data.DataColumn
        
        Private column金額 As Global.System.Data.DataColumn
        
        Private column数量 As Global.System.Data.DataColumn
        
        Private column振込処理日時 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "請求"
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
        Public ReadOnly Property 伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 加盟店番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column加盟店番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column数量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 振込処理日時Column() As Global.System.Data.DataColumn
            Get
                Return Me.column振込処理日時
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 請求Row
            Get
                Return CType(Me.Rows(index),請求Row)
            End Get
        End Property
        
        Public Event 請求RowChanging As 請求RowChangeEventHandler
        
        Public Event 請求RowChanged As 請求RowChangeEventHandler
        
        Public Event 請求RowDeleting As 請求RowChangeEventHandler
        
        Public Event 請求RowDeleted As 請求RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add請求Row(ByVal row As 請求Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add請求Row(ByVal 伝票番号 As String, ByVal parent店舗RowByFK_請求_店舗 As 店舗Row, ByVal 金額 As Long, ByVal 数量 As Integer, ByVal 振込処理日時 As Date) As 請求Row
            Dim row請求Row As 請求Row = CType(Me.NewRow,請求Row)
            Dim columnValuesArray() As Object = New Object() {伝票番号, Nothing, 金額, 数量, 振込処理日時}
            If (Not (parent店舗RowByFK_請求_店舗) Is Nothing) Then
                columnValuesArray(1) = parent店舗RowByFK_請求_店舗(0)
            End If
            row請求Row.ItemArray = columnValuesArray
            Me.Rows.Add(row請求Row)
            Return row請求Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy伝票番号(ByVal 伝票番号 As String) As 請求Row
            Return CType(Me.Rows.Find(New Object() {伝票番号}),請求Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 請求DataTable = CType(MyBase.Clone,請求DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 請求DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column伝票番号 = MyBase.Columns("伝票番号")
            Me.column加盟店番号 = MyBase.Columns("加盟店番号")
            Me.column金額 = MyBase.Columns("金額")
            Me.column数量 = MyBase.Columns("数量")
            Me.column振込処理日時 = MyBase.Columns("振込処理日時")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column伝票番号 = New Global.System.Data.DataColumn("伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票番号)
            Me.column加盟店番号 = New Global.System.Data.DataColumn("加盟店番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column加盟店番号)
            Me.column金額 = New Global.System.Data.DataColumn("金額", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額)
            Me.column数量 = New Global.System.Data.DataColumn("数量", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column数量)
            Me.column振込処理日時 = New Global.System.Data.DataColumn("振込処理日時", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column振込処理日時)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column伝票番号}, true))
            Me.column伝票番号.AllowDBNull = false
            Me.column伝票番号.Unique = true
            Me.column伝票番号.MaxLength = 10
            Me.column加盟店番号.AllowDBNull = false
            Me.column加盟店番号.MaxLength = 3
            Me.column金額.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New請求Row() As 請求Row
            Return CType(Me.NewRow,請求Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 請求Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(請求Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.請求RowChangedEvent) Is Nothing) Then
                RaiseEvent 請求RowChanged(Me, New 請求RowChangeEvent(CType(e.Row,請求Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.請求RowChangingEvent) Is Nothing) Then
                RaiseEvent 請求RowChanging(Me, New 請求RowChangeEvent(CType(e.Row,請求Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.請求RowDeletedEvent) Is Nothing) Then
                RaiseEvent 請求RowDeleted(Me, New 請求RowChangeEvent(CType(e.Row,請求Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.請求RowDeletingEvent) Is Nothing) Then
                RaiseEvent 請求RowDeleting(Me, New 請求RowChangeEvent(CType(e.Row,請求Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove請求Row(ByVal row As 請求Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As 換金振込DataSet = New 換金振込DataSet()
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
            attribute2.FixedValue = "請求DataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 振込データDataTable
        Inherits Global.System.Data.TypedTableBase(Of 振込データRow)
        
        Private column銀行コード As Global.System.Data.DataColumn
        
        Private column支店コード As Global.System.Data.DataColumn
        
        Private column銀行名カナ As Global.System.Data.DataColumn
        
        Private column支店名カナ As Global.System.Data.DataColumn
        
        Private column口座番号 As Global.System.Data.DataColumn
        
        Private column口座種別 As Global.System.Data.DataColumn
        
        Private column口座名義 As Global.System.Data.DataColumn
        
        Private column合計金額 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "振込データ"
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
        Public ReadOnly Property 銀行コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支店コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column支店コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 銀行名カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行名カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支店名カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column支店名カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 口座番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 口座種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 口座名義Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座名義
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 合計金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column合計金額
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 振込データRow
            Get
                Return CType(Me.Rows(index),振込データRow)
            End Get
        End Property
        
        Public Event 振込データRowChanging As 振込データRowChangeEventHandler
        
        Public Event 振込データRowChanged As 振込データRowChangeEventHandler
        
        Public Event 振込データRowDeleting As 振込データRowChangeEventHandler
        
        Public Event 振込データRowDeleted As 振込データRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add振込データRow(ByVal row As 振込データRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add振込データRow(ByVal 銀行コード As String, ByVal 支店コード As String, ByVal 銀行名カナ As String, ByVal 支店名カナ As String, ByVal 口座番号 As String, ByVal 口座種別 As String, ByVal 口座名義 As String, ByVal 合計金額 As Long) As 振込データRow
            Dim row振込データRow As 振込データRow = CType(Me.NewRow,振込データRow)
            Dim columnValuesArray() As Object = New Object() {銀行コード, 支店コード, 銀行名カナ, 支店名カナ, 口座番号, 口座種別, 口座名義, 合計金額}
            row振込データRow.ItemArray = columnValuesArray
            Me.Rows.Add(row振込データRow)
            Return row振込データRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy銀行コード支店コード口座番号(ByVal 銀行コード As String, ByVal 支店コード As String, ByVal 口座番号 As String) As 振込データRow
            Return CType(Me.Rows.Find(New Object() {銀行コード, 支店コード, 口座番号}),振込データRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 振込データDataTable = CType(MyBase.Clone,振込データDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 振込データDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column銀行コード = MyBase.Columns("銀行コード")
            Me.column支店コード = MyBase.Columns("支店コード")
            Me.column銀行名カナ = MyBase.Columns("銀行名カナ")
            Me.column支店名カナ = MyBase.Columns("支店名カナ")
            Me.column口座番号 = MyBase.Columns("口座番号")
            Me.column口座種別 = MyBase.Columns("口座種別")
            Me.column口座名義 = MyBase.Columns("口座名義")
            Me.column合計金額 = MyBase.Columns("合計金額")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column銀行コード = New Global.System.Data.DataColumn("銀行コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行コード)
            Me.column支店コード = New Global.System.Data.DataColumn("支店コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店コード)
            Me.column銀行名カナ = New Global.System.Data.DataColumn("銀行名カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行名カナ)
            Me.column支店名カナ = New Global.System.Data.DataColumn("支店名カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店名カナ)
            Me.column口座番号 = New Global.System.Data.DataColumn("口座番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座番号)
            Me.column口座種別 = New Global.System.Data.DataColumn("口座種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座種別)
            Me.column口座名義 = New Global.System.Data.DataColumn("口座名義", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座名義)
            Me.column合計金額 = New Global.System.Data.DataColumn("合計金額", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column合計金額)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column銀行コード, Me.column支店コード, Me.column口座番号}, true))
            Me.column銀行コード.AllowDBNull = false
            Me.column銀行コード.MaxLength = 4
            Me.column支店コード.AllowDBNull = false
            Me.column支店コード.MaxLength = 3
            Me.column銀行名カナ.MaxLength = 30
            Me.column支店名カナ.MaxLength = 30
            Me.column口座番号.AllowDBNull = false
            Me.column口座番号.MaxLength = 8
            Me.column口座種別.AllowDBNull = false
            Me.column口座種別.MaxLength = 1
            Me.column口座名義.AllowDBNull = false
            Me.column口座名義.MaxLength = 50
            Me.column合計金額.ReadOnly = true
            Me.column合計金額.Caption = "Expr1"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New振込データRow() As 振込データRow
            Return CType(Me.NewRow,振込データRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 振込データRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(振込データRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.振込データRowChangedEvent) Is Nothing) Then
                RaiseEvent 振込データRowChanged(Me, New 振込データRowChangeEvent(CType(e.Row,振込データRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.振込データRowChangingEvent) Is Nothing) Then
                RaiseEvent 振込データRowChanging(Me, New 振込データRowChangeEvent(CType(e.Row,振込データRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.振込データRowDeletedEvent) Is Nothing) Then
                RaiseEvent 振込データRowDeleted(Me, New 振込データRowChangeEvent(CType(e.Row,振込データRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.振込データRowDeletingEvent) Is Nothing) Then
                RaiseEvent 振込データRowDeleting(Me, New 振込データRowChangeEvent(CType(e.Row,振込データRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove振込データRow(ByVal row As 振込データRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As 換金振込DataSet = New 換金振込DataSet()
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
            attribute2.FixedValue = "振込データDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 銀行DataTable
        Inherits Global.System.Data.TypedTableBase(Of 銀行Row)
        
        Private column銀行コード As Global.System.Data.DataColumn
        
        Private column銀行名カナ As Global.System.Data.DataColumn
        
        Private column銀行名 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "銀行"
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
        Public ReadOnly Property 銀行コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 銀行名カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行名カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 銀行名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行名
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 銀行Row
            Get
                Return CType(Me.Rows(index),銀行Row)
            End Get
        End Property
        
        Public Event 銀行RowChanging As 銀行RowChangeEventHandler
        
        Public Event 銀行RowChanged As 銀行RowChangeEventHandler
        
        Public Event 銀行RowDeleting As 銀行RowChangeEventHandler
        
        Public Event 銀行RowDeleted As 銀行RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add銀行Row(ByVal row As 銀行Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add銀行Row(ByVal 銀行コード As String, ByVal 銀行名カナ As String, ByVal 銀行名 As String) As 銀行Row
            Dim row銀行Row As 銀行Row = CType(Me.NewRow,銀行Row)
            Dim columnValuesArray() As Object = New Object() {銀行コード, 銀行名カナ, 銀行名}
            row銀行Row.ItemArray = columnValuesArray
            Me.Rows.Add(row銀行Row)
            Return row銀行Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy銀行コード(ByVal 銀行コード As String) As 銀行Row
            Return CType(Me.Rows.Find(New Object() {銀行コード}),銀行Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 銀行DataTable = CType(MyBase.Clone,銀行DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 銀行DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column銀行コード = MyBase.Columns("銀行コード")
            Me.column銀行名カナ = MyBase.Columns("銀行名カナ")
            Me.column銀行名 = MyBase.Columns("銀行名")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column銀行コード = New Global.System.Data.DataColumn("銀行コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行コード)
            Me.column銀行名カナ = New Global.System.Data.DataColumn("銀行名カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行名カナ)
            Me.column銀行名 = New Global.System.Data.DataColumn("銀行名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行名)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("銀行Key1", New Global.System.Data.DataColumn() {Me.column銀行コード}, true))
            Me.column銀行コード.AllowDBNull = false
            Me.column銀行コード.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New銀行Row() As 銀行Row
            Return CType(Me.NewRow,銀行Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 銀行Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(銀行Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.銀行RowChangedEvent) Is Nothing) Then
                RaiseEvent 銀行RowChanged(Me, New 銀行RowChangeEvent(CType(e.Row,銀行Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.銀行RowChangingEvent) Is Nothing) Then
                RaiseEvent 銀行RowChanging(Me, New 銀行RowChangeEvent(CType(e.Row,銀行Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.銀行RowDeletedEvent) Is Nothing) Then
                RaiseEvent 銀行RowDeleted(Me, New 銀行RowChangeEvent(CType(e.Row,銀行Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.銀行RowDeletingEvent) Is Nothing) Then
                RaiseEvent 銀行RowDeleting(Me, New 銀行RowChangeEvent(CType(e.Row,銀行Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove銀行Row(ByVal row As 銀行Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As 換金振込DataSet = New 換金振込DataSet()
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
            attribute2.FixedValue = "銀行DataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class 店舗Row
        Inherits Global.System.Data.DataRow
        
        Private table店舗 As 店舗DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table店舗 = CType(Me.Table,店舗DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 加盟店番号() As String
            Get
                Return CType(Me(Me.table店舗.加盟店番号Column),String)
            End Get
            Set
                Me(Me.table店舗.加盟店番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 店名() As String
            Get
                Return CType(Me(Me.table店舗.店名Column),String)
            End Get
            Set
                Me(Me.table店舗.店名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銀行コード() As String
            Get
                Return CType(Me(Me.table店舗.銀行コードColumn),String)
            End Get
            Set
                Me(Me.table店舗.銀行コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 支店コード() As String
            Get
                Return CType(Me(Me.table店舗.支店コードColumn),String)
            End Get
            Set
                Me(Me.table店舗.支店コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 口座番号() As String
            Get
                Return CType(Me(Me.table店舗.口座番号Column),String)
            End Get
            Set
                Me(Me.table店舗.口座番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銀行マスタRowParent() As 銀行マスタRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_銀行マスタ_店舗")),銀行マスタRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_銀行マスタ_店舗"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 口座RowParent() As 口座Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_店舗_口座")),口座Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_店舗_口座"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 振込データRowParent() As 振込データRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_店舗_口座1")),振込データRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_店舗_口座1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Get請求Rows() As 請求Row()
            If (Me.Table.ChildRelations("FK_請求_店舗") Is Nothing) Then
                Return New 請求Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_請求_店舗")),請求Row())
            End If
        End Function
        
        Public Shared Function ParseCsvLine(ByVal table As 店舗DataTable, ByVal line As String, Optional ByVal cols() As String = Nothing) As 店舗Row
            
            Dim cells() As String = line.Split(","C)
            
            Dim row As 店舗Row = table.New店舗Row()
            
            If cols Is Nothing OrElse Not cols.Any Then
                row.加盟店番号 = cells(0)
                row.店名 = cells(1)
                row.銀行コード = Trim銀行コード(cells(8))
                row.支店コード = Trim支店コード(cells(10))
                row.口座番号 = cells(12).PadLeft(7, "0"c)
            Else
                For i As Integer = 0 To cols.Count - 1
                    Select Case cols(i)
                        Case "加盟店番号" : row.加盟店番号 = cells(i)
                        Case "店名" : row.店名 = cells(i)
                        Case "銀行コード" : row.銀行コード = Trim銀行コード(cells(i))
                        Case "支店コード" : row.支店コード = Trim支店コード(cells(i))
                        Case "口座番号" : row.口座番号 = cells(i).PadLeft(7, "0"c)
                    End Select
                    
                Next
            End If
            
            Return row
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class 銀行マスタRow
        Inherits Global.System.Data.DataRow
        
        Private table銀行マスタ As 銀行マスタDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table銀行マスタ = CType(Me.Table,銀行マスタDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銀行コード() As String
            Get
                Return CType(Me(Me.table銀行マスタ.銀行コードColumn),String)
            End Get
            Set
                Me(Me.table銀行マスタ.銀行コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 支店コード() As String
            Get
                Return CType(Me(Me.table銀行マスタ.支店コードColumn),String)
            End Get
            Set
                Me(Me.table銀行マスタ.支店コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銀行名カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table銀行マスタ.銀行名カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '銀行マスタ' にある列 '銀行名カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table銀行マスタ.銀行名カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 支店名カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table銀行マスタ.支店名カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '銀行マスタ' にある列 '支店名カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table銀行マスタ.支店名カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銀行名() As String
            Get
                Try 
                    Return CType(Me(Me.table銀行マスタ.銀行名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '銀行マスタ' にある列 '銀行名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table銀行マスタ.銀行名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 支店名() As String
            Get
                Try 
                    Return CType(Me(Me.table銀行マスタ.支店名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '銀行マスタ' にある列 '支店名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table銀行マスタ.支店名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComboGroupName() As String
            Get
                Try 
                    Return CType(Me(Me.table銀行マスタ.ComboGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '銀行マスタ' にある列 'ComboGroupName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table銀行マスタ.ComboGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銀行Row() As 銀行Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("銀行_銀行マスタ")),銀行Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("銀行_銀行マスタ"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is銀行名カナNull() As Boolean
            Return Me.IsNull(Me.table銀行マスタ.銀行名カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set銀行名カナNull()
            Me(Me.table銀行マスタ.銀行名カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支店名カナNull() As Boolean
            Return Me.IsNull(Me.table銀行マスタ.支店名カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支店名カナNull()
            Me(Me.table銀行マスタ.支店名カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is銀行名Null() As Boolean
            Return Me.IsNull(Me.table銀行マスタ.銀行名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set銀行名Null()
            Me(Me.table銀行マスタ.銀行名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支店名Null() As Boolean
            Return Me.IsNull(Me.table銀行マスタ.支店名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支店名Null()
            Me(Me.table銀行マスタ.支店名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComboGroupNameNull() As Boolean
            Return Me.IsNull(Me.table銀行マスタ.ComboGroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComboGroupNameNull()
            Me(Me.table銀行マスタ.ComboGroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Get店舗Rows() As 店舗Row()
            If (Me.Table.ChildRelations("FK_銀行マスタ_店舗") Is Nothing) Then
                Return New 店舗Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_銀行マスタ_店舗")),店舗Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Get口座Rows() As 口座Row()
            If (Me.Table.ChildRelations("FK_口座_銀行マスタ") Is Nothing) Then
                Return New 口座Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_口座_銀行マスタ")),口座Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Get振込データRows() As 振込データRow()
            If (Me.Table.ChildRelations("FK_口座_銀行マスタ1") Is Nothing) Then
                Return New 振込データRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_口座_銀行マスタ1")),振込データRow())
            End If
        End Function
        
        Public Shared Shadows Function ParseCsvLine(ByVal table As 銀行マスタDataTable, ByVal line As String, Optional ByVal cols() As String = Nothing) As 銀行マスタRow
            Dim cells() As String = line.Split(","C)
            
            Dim row As 銀行マスタRow = table.New銀行マスタRow()
            
            If cols Is Nothing Then
                row.銀行コード = Trim銀行コード(cells(0))
                row.支店コード = Trim支店コード(cells(1))
                row.銀行名カナ = StringFormat.ToHarfKatakana(StringFormat.TrimQuoted(cells(2)), False)
                row.支店名カナ = StringFormat.ToHarfKatakana(StringFormat.TrimQuoted(cells(3)), False)
                row.銀行名 = cells(4)
                row.支店名 = cells(5)
            Else
                For i As Integer = 0 To cols.Count - 1
                    Select Case cols(i)
                        Case "銀行コード" : row.銀行コード = Trim銀行コード(cells(i))
                        Case "支店コード" : row.支店コード = Trim支店コード(cells(i))
                        Case "銀行名カナ" : row.銀行名カナ = StringFormat.ToHarfKatakana(StringFormat.TrimQuoted(cells(i)), False)
                        Case "支店名カナ" : row.支店名カナ = StringFormat.ToHarfKatakana(StringFormat.TrimQuoted(cells(i)), False)
                        Case "銀行名" : row.銀行名 = cells(i)
                        Case "支店名" : row.支店名 = cells(i)
                    End Select
                Next
            End If
            
            Return row

            
        End Function
        
        Public Function 銀行名カナTo全銀協フォーマット() As String
            Return StringFormat.HankakuKatakanaToUpper(StringFormat.TrimToLength(銀行名カナ, 15, " "c))
        End Function
        
        Public Function 支店名カナTo全銀協フォーマット() As String
            Return StringFormat.HankakuKatakanaToUpper(StringFormat.TrimToLength(支店名カナ, 15, " "c))
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class 口座Row
        Inherits Global.System.Data.DataRow
        
        Private table口座 As 口座DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table口座 = CType(Me.Table,口座DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銀行コード() As String
            Get
                Return CType(Me(Me.table口座.銀行コードColumn),String)
            End Get
            Set
                Me(Me.table口座.銀行コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 支店コード() As String
            Get
                Return CType(Me(Me.table口座.支店コードColumn),String)
            End Get
            Set
                Me(Me.table口座.支店コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 口座番号() As String
            Get
                Return CType(Me(Me.table口座.口座番号Column),String)
            End Get
            Set
                Me(Me.table口座.口座番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 口座種別() As String
            Get
                Return CType(Me(Me.table口座.口座種別Column),String)
            End Get
            Set
                Me(Me.table口座.口座種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 口座名義() As String
            Get
                Return CType(Me(Me.table口座.口座名義Column),String)
            End Get
            Set
                Me(Me.table口座.口座名義Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銀行マスタRowParent() As 銀行マスタRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_口座_銀行マスタ")),銀行マスタRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_口座_銀行マスタ"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Get店舗Rows() As 店舗Row()
            If (Me.Table.ChildRelations("FK_店舗_口座") Is Nothing) Then
                Return New 店舗Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_店舗_口座")),店舗Row())
            End If
        End Function
        
        Public Shadows Shared Function ParseCsvLine(ByVal table As 口座DataTable, ByVal line As String, Optional ByVal cols() As String = Nothing) As 口座Row
            Dim cells() As String = line.Split(","C)
            
            Dim row As 口座Row = table.New口座Row()
            
            If cols Is Nothing OrElse Not cols.Any Then
                row.銀行コード = Trim銀行コード(cells(8))
                row.支店コード = Trim支店コード(cells(10))
                row.口座種別 = cells(11)
                row.口座番号 = cells(12).PadLeft(7, "0"c)
                row.口座名義 = StringFormat.ToHarfKatakana(cells(13), False)

            Else
                For i As Integer = 0 To cols.Count - 1
                    Select Case cols(i)
                        Case "銀行コード" : row.銀行コード = Trim銀行コード(cells(i))
                        Case "支店コード" : row.支店コード = Trim支店コード(cells(i))
                        Case "種別" : row.口座種別 = cells(i)
                        Case "口座番号" : row.口座番号 = cells(i).PadLeft(7, "0"c)
                        Case "口座名義" : row.口座名義 = StringFormat.ToHarfKatakana(StringFormat.TrimQuoted(cells(i)), False)
                    End Select

                Next
            End If
            
            Return row
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class 請求Row
        Inherits Global.System.Data.DataRow
        
        Private table請求 As 請求DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table請求 = CType(Me.Table,請求DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 伝票番号() As String
            Get
                Return CType(Me(Me.table請求.伝票番号Column),String)
            End Get
            Set
                Me(Me.table請求.伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 加盟店番号() As String
            Get
                Return CType(Me(Me.table請求.加盟店番号Column),String)
            End Get
            Set
                Me(Me.table請求.加盟店番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 金額() As Long
            Get
                Return CType(Me(Me.table請求.金額Column),Long)
            End Get
            Set
                Me(Me.table請求.金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 数量() As Integer
            Get
                Try 
                    Return CType(Me(Me.table請求.数量Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '請求' にある列 '数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table請求.数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 振込処理日時() As Date
            Get
                Try 
                    Return CType(Me(Me.table請求.振込処理日時Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '請求' にある列 '振込処理日時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table請求.振込処理日時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 店舗Row() As 店舗Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_請求_店舗")),店舗Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_請求_店舗"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is数量Null() As Boolean
            Return Me.IsNull(Me.table請求.数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set数量Null()
            Me(Me.table請求.数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is振込処理日時Null() As Boolean
            Return Me.IsNull(Me.table請求.振込処理日時Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set振込処理日時Null()
            Me(Me.table請求.振込処理日時Column) = Global.System.Convert.DBNull
        End Sub
        
        Public ReadOnly Property IsUpdatable() As Boolean
            Get
                Return Me.Is振込処理日時Null
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class 振込データRow
        Inherits Global.System.Data.DataRow
        
        Private table振込データ As 振込データDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table振込データ = CType(Me.Table,振込データDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銀行コード() As String
            Get
                Return CType(Me(Me.table振込データ.銀行コードColumn),String)
            End Get
            Set
                Me(Me.table振込データ.銀行コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 支店コード() As String
            Get
                Return CType(Me(Me.table振込データ.支店コードColumn),String)
            End Get
            Set
                Me(Me.table振込データ.支店コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銀行名カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table振込データ.銀行名カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '振込データ' にある列 '銀行名カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table振込データ.銀行名カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 支店名カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table振込データ.支店名カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '振込データ' にある列 '支店名カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table振込データ.支店名カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 口座番号() As String
            Get
                Return CType(Me(Me.table振込データ.口座番号Column),String)
            End Get
            Set
                Me(Me.table振込データ.口座番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 口座種別() As String
            Get
                Return CType(Me(Me.table振込データ.口座種別Column),String)
            End Get
            Set
                Me(Me.table振込データ.口座種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 口座名義() As String
            Get
                Return CType(Me(Me.table振込データ.口座名義Column),String)
            End Get
            Set
                Me(Me.table振込データ.口座名義Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 合計金額() As Long
            Get
                Try 
                    Return CType(Me(Me.table振込データ.合計金額Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '振込データ' にある列 '合計金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table振込データ.合計金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銀行マスタRowParent() As 銀行マスタRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_口座_銀行マスタ1")),銀行マスタRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_口座_銀行マスタ1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is銀行名カナNull() As Boolean
            Return Me.IsNull(Me.table振込データ.銀行名カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set銀行名カナNull()
            Me(Me.table振込データ.銀行名カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支店名カナNull() As Boolean
            Return Me.IsNull(Me.table振込データ.支店名カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支店名カナNull()
            Me(Me.table振込データ.支店名カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is合計金額Null() As Boolean
            Return Me.IsNull(Me.table振込データ.合計金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set合計金額Null()
            Me(Me.table振込データ.合計金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Get店舗Rows() As 店舗Row()
            If (Me.Table.ChildRelations("FK_店舗_口座1") Is Nothing) Then
                Return New 店舗Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_店舗_口座1")),店舗Row())
            End If
        End Function
        
        Public Function Build全銀協フォーマットRow() As String
            
            Dim result As String = "2"
            
            result &= 銀行コード
            result &= StringFormat.HankakuKatakanaToUpper(StringFormat.TrimToLength(銀行名カナ, 15, " "c))
            result &= 支店コード
            result &= StringFormat.HankakuKatakanaToUpper(StringFormat.TrimToLength(支店名カナ, 15, " "c))
            result &= Space(4)
            result &= 口座種別
            result &= 口座番号.PadLeft(7, "0"c)
            result &= StringFormat.HankakuKatakanaToUpper(StringFormat.TrimToLength(口座名義, 30, " "c))
            result &= 合計金額.ToString("d10")
            result &= " "
            result &= Space(20)
            result &= " "
            result &= " "
            result &= Space(7)
            
            Return result
            
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class 銀行Row
        Inherits Global.System.Data.DataRow
        
        Private table銀行 As 銀行DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table銀行 = CType(Me.Table,銀行DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銀行コード() As String
            Get
                Return CType(Me(Me.table銀行.銀行コードColumn),String)
            End Get
            Set
                Me(Me.table銀行.銀行コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銀行名カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table銀行.銀行名カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '銀行' にある列 '銀行名カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table銀行.銀行名カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 銀行名() As String
            Get
                Try 
                    Return CType(Me(Me.table銀行.銀行名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '銀行' にある列 '銀行名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table銀行.銀行名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is銀行名カナNull() As Boolean
            Return Me.IsNull(Me.table銀行.銀行名カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set銀行名カナNull()
            Me(Me.table銀行.銀行名カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is銀行名Null() As Boolean
            Return Me.IsNull(Me.table銀行.銀行名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set銀行名Null()
            Me(Me.table銀行.銀行名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Get銀行マスタRows() As 銀行マスタRow()
            If (Me.Table.ChildRelations("銀行_銀行マスタ") Is Nothing) Then
                Return New 銀行マスタRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("銀行_銀行マスタ")),銀行マスタRow())
            End If
        End Function
        
        Public ReadOnly Property 銀行マスタ() As 銀行マスタRow()
            Get
                Return Me.Get銀行マスタRows
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 店舗RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 店舗Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 店舗Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 店舗Row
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
    Public Class 銀行マスタRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 銀行マスタRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 銀行マスタRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 銀行マスタRow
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
    Public Class 口座RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 口座Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 口座Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 口座Row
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
    Public Class 請求RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 請求Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 請求Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 請求Row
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
    Public Class 振込データRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 振込データRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 振込データRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 振込データRow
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
    Public Class 銀行RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 銀行Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 銀行Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 銀行Row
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
