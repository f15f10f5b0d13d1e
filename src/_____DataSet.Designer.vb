'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("مخازنDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class مخازنDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableالاذن As الاذنDataTable
    
    Private tableالارصدة_الافتتاحية As الارصدة_الافتتاحيةDataTable
    
    Private tableالبلد As البلدDataTable
    
    Private tableالمخزن As المخزنDataTable
    
    Private tableالوحدات As الوحداتDataTable
    
    Private tableبطاقة_الصنف As بطاقة_الصنفDataTable
    
    Private _tableجدول_طلبات_الصرف_اصناف As _جدول_طلبات_الصرف_اصنافDataTable
    
    Private _tableجدول_مخازن___اصناف As _جدول_مخازن___اصنافDataTable
    
    Private tableطلبات_الصرف As طلبات_الصرفDataTable
    
    Private tableكتلوج_الاصناف As كتلوج_الاصنافDataTable
    
    Private relationطلبات_الصرفالاذن As Global.System.Data.DataRelation
    
    Private relationالمخزنالارصدة_الافتتاحية As Global.System.Data.DataRelation
    
    Private relationبطاقة_الصنفالارصدة_الافتتاحية As Global.System.Data.DataRelation
    
    Private relationالبلدالمخزن As Global.System.Data.DataRelation
    
    Private relationالوحداتبطاقة_الصنف As Global.System.Data.DataRelation
    
    Private relationكتلوج_الاصنافبطاقة_الصنف As Global.System.Data.DataRelation
    
    Private _relationبطاقة_الصنفجدول_طلبات_الصرف_اصناف As Global.System.Data.DataRelation
    
    Private _relationطلبات_الصرفجدول_طلبات_الصرف_اصناف As Global.System.Data.DataRelation
    
    Private _relationالاذنجدول_مخازن___اصناف As Global.System.Data.DataRelation
    
    Private _relationالمخزنجدول_مخازن___اصناف As Global.System.Data.DataRelation
    
    Private _relationبطاقة_الصنفجدول_مخازن___اصناف As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("الاذن")) Is Nothing) Then
                MyBase.Tables.Add(New الاذنDataTable(ds.Tables("الاذن")))
            End If
            If (Not (ds.Tables("الارصدة الافتتاحية")) Is Nothing) Then
                MyBase.Tables.Add(New الارصدة_الافتتاحيةDataTable(ds.Tables("الارصدة الافتتاحية")))
            End If
            If (Not (ds.Tables("البلد")) Is Nothing) Then
                MyBase.Tables.Add(New البلدDataTable(ds.Tables("البلد")))
            End If
            If (Not (ds.Tables("المخزن")) Is Nothing) Then
                MyBase.Tables.Add(New المخزنDataTable(ds.Tables("المخزن")))
            End If
            If (Not (ds.Tables("الوحدات")) Is Nothing) Then
                MyBase.Tables.Add(New الوحداتDataTable(ds.Tables("الوحدات")))
            End If
            If (Not (ds.Tables("بطاقة الصنف")) Is Nothing) Then
                MyBase.Tables.Add(New بطاقة_الصنفDataTable(ds.Tables("بطاقة الصنف")))
            End If
            If (Not (ds.Tables("جدول طلبات الصرف-اصناف")) Is Nothing) Then
                MyBase.Tables.Add(New _جدول_طلبات_الصرف_اصنافDataTable(ds.Tables("جدول طلبات الصرف-اصناف")))
            End If
            If (Not (ds.Tables("جدول مخازن - اصناف")) Is Nothing) Then
                MyBase.Tables.Add(New _جدول_مخازن___اصنافDataTable(ds.Tables("جدول مخازن - اصناف")))
            End If
            If (Not (ds.Tables("طلبات الصرف")) Is Nothing) Then
                MyBase.Tables.Add(New طلبات_الصرفDataTable(ds.Tables("طلبات الصرف")))
            End If
            If (Not (ds.Tables("كتلوج الاصناف")) Is Nothing) Then
                MyBase.Tables.Add(New كتلوج_الاصنافDataTable(ds.Tables("كتلوج الاصناف")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property الاذن() As الاذنDataTable
        Get
            Return Me.tableالاذن
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property الارصدة_الافتتاحية() As الارصدة_الافتتاحيةDataTable
        Get
            Return Me.tableالارصدة_الافتتاحية
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property البلد() As البلدDataTable
        Get
            Return Me.tableالبلد
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property المخزن() As المخزنDataTable
        Get
            Return Me.tableالمخزن
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property الوحدات() As الوحداتDataTable
        Get
            Return Me.tableالوحدات
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property بطاقة_الصنف() As بطاقة_الصنفDataTable
        Get
            Return Me.tableبطاقة_الصنف
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _جدول_طلبات_الصرف_اصناف() As _جدول_طلبات_الصرف_اصنافDataTable
        Get
            Return Me._tableجدول_طلبات_الصرف_اصناف
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _جدول_مخازن___اصناف() As _جدول_مخازن___اصنافDataTable
        Get
            Return Me._tableجدول_مخازن___اصناف
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property طلبات_الصرف() As طلبات_الصرفDataTable
        Get
            Return Me.tableطلبات_الصرف
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property كتلوج_الاصناف() As كتلوج_الاصنافDataTable
        Get
            Return Me.tableكتلوج_الاصناف
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As مخازنDataSet = CType(MyBase.Clone,مخازنDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("الاذن")) Is Nothing) Then
                MyBase.Tables.Add(New الاذنDataTable(ds.Tables("الاذن")))
            End If
            If (Not (ds.Tables("الارصدة الافتتاحية")) Is Nothing) Then
                MyBase.Tables.Add(New الارصدة_الافتتاحيةDataTable(ds.Tables("الارصدة الافتتاحية")))
            End If
            If (Not (ds.Tables("البلد")) Is Nothing) Then
                MyBase.Tables.Add(New البلدDataTable(ds.Tables("البلد")))
            End If
            If (Not (ds.Tables("المخزن")) Is Nothing) Then
                MyBase.Tables.Add(New المخزنDataTable(ds.Tables("المخزن")))
            End If
            If (Not (ds.Tables("الوحدات")) Is Nothing) Then
                MyBase.Tables.Add(New الوحداتDataTable(ds.Tables("الوحدات")))
            End If
            If (Not (ds.Tables("بطاقة الصنف")) Is Nothing) Then
                MyBase.Tables.Add(New بطاقة_الصنفDataTable(ds.Tables("بطاقة الصنف")))
            End If
            If (Not (ds.Tables("جدول طلبات الصرف-اصناف")) Is Nothing) Then
                MyBase.Tables.Add(New _جدول_طلبات_الصرف_اصنافDataTable(ds.Tables("جدول طلبات الصرف-اصناف")))
            End If
            If (Not (ds.Tables("جدول مخازن - اصناف")) Is Nothing) Then
                MyBase.Tables.Add(New _جدول_مخازن___اصنافDataTable(ds.Tables("جدول مخازن - اصناف")))
            End If
            If (Not (ds.Tables("طلبات الصرف")) Is Nothing) Then
                MyBase.Tables.Add(New طلبات_الصرفDataTable(ds.Tables("طلبات الصرف")))
            End If
            If (Not (ds.Tables("كتلوج الاصناف")) Is Nothing) Then
                MyBase.Tables.Add(New كتلوج_الاصنافDataTable(ds.Tables("كتلوج الاصناف")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableالاذن = CType(MyBase.Tables("الاذن"),الاذنDataTable)
        If (initTable = true) Then
            If (Not (Me.tableالاذن) Is Nothing) Then
                Me.tableالاذن.InitVars
            End If
        End If
        Me.tableالارصدة_الافتتاحية = CType(MyBase.Tables("الارصدة الافتتاحية"),الارصدة_الافتتاحيةDataTable)
        If (initTable = true) Then
            If (Not (Me.tableالارصدة_الافتتاحية) Is Nothing) Then
                Me.tableالارصدة_الافتتاحية.InitVars
            End If
        End If
        Me.tableالبلد = CType(MyBase.Tables("البلد"),البلدDataTable)
        If (initTable = true) Then
            If (Not (Me.tableالبلد) Is Nothing) Then
                Me.tableالبلد.InitVars
            End If
        End If
        Me.tableالمخزن = CType(MyBase.Tables("المخزن"),المخزنDataTable)
        If (initTable = true) Then
            If (Not (Me.tableالمخزن) Is Nothing) Then
                Me.tableالمخزن.InitVars
            End If
        End If
        Me.tableالوحدات = CType(MyBase.Tables("الوحدات"),الوحداتDataTable)
        If (initTable = true) Then
            If (Not (Me.tableالوحدات) Is Nothing) Then
                Me.tableالوحدات.InitVars
            End If
        End If
        Me.tableبطاقة_الصنف = CType(MyBase.Tables("بطاقة الصنف"),بطاقة_الصنفDataTable)
        If (initTable = true) Then
            If (Not (Me.tableبطاقة_الصنف) Is Nothing) Then
                Me.tableبطاقة_الصنف.InitVars
            End If
        End If
        Me._tableجدول_طلبات_الصرف_اصناف = CType(MyBase.Tables("جدول طلبات الصرف-اصناف"),_جدول_طلبات_الصرف_اصنافDataTable)
        If (initTable = true) Then
            If (Not (Me._tableجدول_طلبات_الصرف_اصناف) Is Nothing) Then
                Me._tableجدول_طلبات_الصرف_اصناف.InitVars
            End If
        End If
        Me._tableجدول_مخازن___اصناف = CType(MyBase.Tables("جدول مخازن - اصناف"),_جدول_مخازن___اصنافDataTable)
        If (initTable = true) Then
            If (Not (Me._tableجدول_مخازن___اصناف) Is Nothing) Then
                Me._tableجدول_مخازن___اصناف.InitVars
            End If
        End If
        Me.tableطلبات_الصرف = CType(MyBase.Tables("طلبات الصرف"),طلبات_الصرفDataTable)
        If (initTable = true) Then
            If (Not (Me.tableطلبات_الصرف) Is Nothing) Then
                Me.tableطلبات_الصرف.InitVars
            End If
        End If
        Me.tableكتلوج_الاصناف = CType(MyBase.Tables("كتلوج الاصناف"),كتلوج_الاصنافDataTable)
        If (initTable = true) Then
            If (Not (Me.tableكتلوج_الاصناف) Is Nothing) Then
                Me.tableكتلوج_الاصناف.InitVars
            End If
        End If
        Me.relationطلبات_الصرفالاذن = Me.Relations("طلبات الصرفالاذن")
        Me.relationالمخزنالارصدة_الافتتاحية = Me.Relations("المخزنالارصدة الافتتاحية")
        Me.relationبطاقة_الصنفالارصدة_الافتتاحية = Me.Relations("بطاقة الصنفالارصدة الافتتاحية")
        Me.relationالبلدالمخزن = Me.Relations("البلدالمخزن")
        Me.relationالوحداتبطاقة_الصنف = Me.Relations("الوحداتبطاقة الصنف")
        Me.relationكتلوج_الاصنافبطاقة_الصنف = Me.Relations("كتلوج الاصنافبطاقة الصنف")
        Me._relationبطاقة_الصنفجدول_طلبات_الصرف_اصناف = Me.Relations("بطاقة الصنفجدول طلبات الصرف-اصناف")
        Me._relationطلبات_الصرفجدول_طلبات_الصرف_اصناف = Me.Relations("طلبات الصرفجدول طلبات الصرف-اصناف")
        Me._relationالاذنجدول_مخازن___اصناف = Me.Relations("الاذنجدول مخازن - اصناف")
        Me._relationالمخزنجدول_مخازن___اصناف = Me.Relations("المخزنجدول مخازن - اصناف")
        Me._relationبطاقة_الصنفجدول_مخازن___اصناف = Me.Relations("بطاقة الصنفجدول مخازن - اصناف")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "مخازنDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/مخازنDataSet.xsd"
        Me.CaseSensitive = true
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableالاذن = New الاذنDataTable()
        MyBase.Tables.Add(Me.tableالاذن)
        Me.tableالارصدة_الافتتاحية = New الارصدة_الافتتاحيةDataTable()
        MyBase.Tables.Add(Me.tableالارصدة_الافتتاحية)
        Me.tableالبلد = New البلدDataTable()
        MyBase.Tables.Add(Me.tableالبلد)
        Me.tableالمخزن = New المخزنDataTable()
        MyBase.Tables.Add(Me.tableالمخزن)
        Me.tableالوحدات = New الوحداتDataTable()
        MyBase.Tables.Add(Me.tableالوحدات)
        Me.tableبطاقة_الصنف = New بطاقة_الصنفDataTable()
        MyBase.Tables.Add(Me.tableبطاقة_الصنف)
        Me._tableجدول_طلبات_الصرف_اصناف = New _جدول_طلبات_الصرف_اصنافDataTable()
        MyBase.Tables.Add(Me._tableجدول_طلبات_الصرف_اصناف)
        Me._tableجدول_مخازن___اصناف = New _جدول_مخازن___اصنافDataTable()
        MyBase.Tables.Add(Me._tableجدول_مخازن___اصناف)
        Me.tableطلبات_الصرف = New طلبات_الصرفDataTable()
        MyBase.Tables.Add(Me.tableطلبات_الصرف)
        Me.tableكتلوج_الاصناف = New كتلوج_الاصنافDataTable()
        MyBase.Tables.Add(Me.tableكتلوج_الاصناف)
        Me.relationطلبات_الصرفالاذن = New Global.System.Data.DataRelation("طلبات الصرفالاذن", New Global.System.Data.DataColumn() {Me.tableطلبات_الصرف.رقم_الطلبColumn}, New Global.System.Data.DataColumn() {Me.tableالاذن.طلب_الصرفColumn}, false)
        Me.Relations.Add(Me.relationطلبات_الصرفالاذن)
        Me.relationالمخزنالارصدة_الافتتاحية = New Global.System.Data.DataRelation("المخزنالارصدة الافتتاحية", New Global.System.Data.DataColumn() {Me.tableالمخزن.رقم_المخزنColumn}, New Global.System.Data.DataColumn() {Me.tableالارصدة_الافتتاحية.رقم_المخزنColumn}, false)
        Me.Relations.Add(Me.relationالمخزنالارصدة_الافتتاحية)
        Me.relationبطاقة_الصنفالارصدة_الافتتاحية = New Global.System.Data.DataRelation("بطاقة الصنفالارصدة الافتتاحية", New Global.System.Data.DataColumn() {Me.tableبطاقة_الصنف.رقم_الصنفColumn}, New Global.System.Data.DataColumn() {Me.tableالارصدة_الافتتاحية.رقم_الصنفColumn}, false)
        Me.Relations.Add(Me.relationبطاقة_الصنفالارصدة_الافتتاحية)
        Me.relationالبلدالمخزن = New Global.System.Data.DataRelation("البلدالمخزن", New Global.System.Data.DataColumn() {Me.tableالبلد.رقم_البلدColumn}, New Global.System.Data.DataColumn() {Me.tableالمخزن.بلد_المخزنColumn}, false)
        Me.Relations.Add(Me.relationالبلدالمخزن)
        Me.relationالوحداتبطاقة_الصنف = New Global.System.Data.DataRelation("الوحداتبطاقة الصنف", New Global.System.Data.DataColumn() {Me.tableالوحدات.رقم_الوحدةColumn}, New Global.System.Data.DataColumn() {Me.tableبطاقة_الصنف.الوحدة_الخاصه_بالصنفColumn}, false)
        Me.Relations.Add(Me.relationالوحداتبطاقة_الصنف)
        Me.relationكتلوج_الاصنافبطاقة_الصنف = New Global.System.Data.DataRelation("كتلوج الاصنافبطاقة الصنف", New Global.System.Data.DataColumn() {Me.tableكتلوج_الاصناف.رقم_الكتلوجColumn}, New Global.System.Data.DataColumn() {Me.tableبطاقة_الصنف.رقم_الكتلوجColumn}, false)
        Me.Relations.Add(Me.relationكتلوج_الاصنافبطاقة_الصنف)
        Me._relationبطاقة_الصنفجدول_طلبات_الصرف_اصناف = New Global.System.Data.DataRelation("بطاقة الصنفجدول طلبات الصرف-اصناف", New Global.System.Data.DataColumn() {Me.tableبطاقة_الصنف.رقم_الصنفColumn}, New Global.System.Data.DataColumn() {Me._tableجدول_طلبات_الصرف_اصناف.رقم_الصنفColumn}, false)
        Me.Relations.Add(Me._relationبطاقة_الصنفجدول_طلبات_الصرف_اصناف)
        Me._relationطلبات_الصرفجدول_طلبات_الصرف_اصناف = New Global.System.Data.DataRelation("طلبات الصرفجدول طلبات الصرف-اصناف", New Global.System.Data.DataColumn() {Me.tableطلبات_الصرف.رقم_الطلبColumn}, New Global.System.Data.DataColumn() {Me._tableجدول_طلبات_الصرف_اصناف.رقم_طلبات_الصرفColumn}, false)
        Me.Relations.Add(Me._relationطلبات_الصرفجدول_طلبات_الصرف_اصناف)
        Me._relationالاذنجدول_مخازن___اصناف = New Global.System.Data.DataRelation("الاذنجدول مخازن - اصناف", New Global.System.Data.DataColumn() {Me.tableالاذن.رقم_الاذنColumn}, New Global.System.Data.DataColumn() {Me._tableجدول_مخازن___اصناف.رقم_الاذنColumn}, false)
        Me.Relations.Add(Me._relationالاذنجدول_مخازن___اصناف)
        Me._relationالمخزنجدول_مخازن___اصناف = New Global.System.Data.DataRelation("المخزنجدول مخازن - اصناف", New Global.System.Data.DataColumn() {Me.tableالمخزن.رقم_المخزنColumn}, New Global.System.Data.DataColumn() {Me._tableجدول_مخازن___اصناف.رقم_المخزنColumn}, false)
        Me.Relations.Add(Me._relationالمخزنجدول_مخازن___اصناف)
        Me._relationبطاقة_الصنفجدول_مخازن___اصناف = New Global.System.Data.DataRelation("بطاقة الصنفجدول مخازن - اصناف", New Global.System.Data.DataColumn() {Me.tableبطاقة_الصنف.رقم_الصنفColumn}, New Global.System.Data.DataColumn() {Me._tableجدول_مخازن___اصناف.رقم_الصنفColumn}, false)
        Me.Relations.Add(Me._relationبطاقة_الصنفجدول_مخازن___اصناف)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeالاذن() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeالارصدة_الافتتاحية() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeالبلد() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeالمخزن() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeالوحدات() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeبطاقة_الصنف() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_جدول_طلبات_الصرف_اصناف() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_جدول_مخازن___اصناف() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeطلبات_الصرف() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeكتلوج_الاصناف() As Boolean
        Return false
    End Function
    
End Class
