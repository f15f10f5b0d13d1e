Option Strict Off
Option Explicit On

Partial Public Class مخازنDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _جدول_طلبات_الصرف_اصنافDataTable
        Inherits Global.System.Data.TypedTableBase(Of _جدول_طلبات_الصرف_اصنافRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _جدول_طلبات_الصرف_اصنافRowChanged As _جدول_طلبات_الصرف_اصنافRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _جدول_طلبات_الصرف_اصنافRowDeleting As _جدول_طلبات_الصرف_اصنافRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _جدول_طلبات_الصرف_اصنافRowDeleted As _جدول_طلبات_الصرف_اصنافRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add_جدول_طلبات_الصرف_اصنافRow(ByVal row As _جدول_طلبات_الصرف_اصنافRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add_جدول_طلبات_الصرف_اصنافRow(ByVal _parentبطاقة_الصنفRowByبطاقة_الصنفجدول_طلبات_الصرف_اصناف As بطاقة_الصنفRow, ByVal _parentطلبات_الصرفRowByطلبات_الصرفجدول_طلبات_الصرف_اصناف As طلبات_الصرفRow, ByVal الكمية_المطلوبة As Long, ByVal التاريخ_التوريد_المطلوب_لصنف As Date) As _جدول_طلبات_الصرف_اصنافRow
            Dim row As _جدول_طلبات_الصرف_اصنافRow = CType(Me.NewRow,_جدول_طلبات_الصرف_اصنافRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, الكمية_المطلوبة, التاريخ_التوريد_المطلوب_لصنف}
            If (Not (_parentبطاقة_الصنفRowByبطاقة_الصنفجدول_طلبات_الصرف_اصناف) Is Nothing) Then
                columnValuesArray(0) = _parentبطاقة_الصنفRowByبطاقة_الصنفجدول_طلبات_الصرف_اصناف(0)
            End If
            If (Not (_parentطلبات_الصرفRowByطلبات_الصرفجدول_طلبات_الصرف_اصناف) Is Nothing) Then
                columnValuesArray(1) = _parentطلبات_الصرفRowByطلبات_الصرفجدول_طلبات_الصرف_اصناف(0)
            End If
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByرقم_الصنف(ByVal رقم_الصنف As Integer) As _جدول_طلبات_الصرف_اصنافRow
            Return CType(Me.Rows.Find(New Object() {رقم_الصنف}),_جدول_طلبات_الصرف_اصنافRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _جدول_طلبات_الصرف_اصنافDataTable = CType(MyBase.Clone,_جدول_طلبات_الصرف_اصنافDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _جدول_طلبات_الصرف_اصنافDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnرقم_الصنف = MyBase.Columns("رقم الصنف")
            Me.columnرقم_طلبات_الصرف = MyBase.Columns("رقم طلبات الصرف")
            Me.columnالكمية_المطلوبة = MyBase.Columns("الكمية المطلوبة")
            Me.columnالتاريخ_التوريد_المطلوب_لصنف = MyBase.Columns("التاريخ التوريد المطلوب لصنف")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnرقم_الصنف = New Global.System.Data.DataColumn("رقم الصنف", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnرقم_الصنف)
            Me.columnرقم_طلبات_الصرف = New Global.System.Data.DataColumn("رقم طلبات الصرف", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnرقم_طلبات_الصرف)
            Me.columnالكمية_المطلوبة = New Global.System.Data.DataColumn("الكمية المطلوبة", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالكمية_المطلوبة)
            Me.columnالتاريخ_التوريد_المطلوب_لصنف = New Global.System.Data.DataColumn("التاريخ التوريد المطلوب لصنف", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالتاريخ_التوريد_المطلوب_لصنف)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnرقم_الصنف}, true))
            Me.columnرقم_الصنف.AllowDBNull = false
            Me.columnرقم_الصنف.Unique = true
            Me.ExtendedProperties.Add("Generator_TableVarName", "_tableجدول_طلبات_الصرف_اصناف")
            Me.ExtendedProperties.Add("Generator_UserTableName", "جدول طلبات الصرف-اصناف")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New_جدول_طلبات_الصرف_اصنافRow() As _جدول_طلبات_الصرف_اصنافRow
            Return CType(Me.NewRow,_جدول_طلبات_الصرف_اصنافRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _جدول_طلبات_الصرف_اصنافRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_جدول_طلبات_الصرف_اصنافRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _جدول_طلبات_الصرف_اصنافRowChanged(Me, New _جدول_طلبات_الصرف_اصنافRowChangeEvent(CType(e.Row,_جدول_طلبات_الصرف_اصنافRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _جدول_طلبات_الصرف_اصنافRowChanging(Me, New _جدول_طلبات_الصرف_اصنافRowChangeEvent(CType(e.Row,_جدول_طلبات_الصرف_اصنافRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _جدول_طلبات_الصرف_اصنافRowDeleted(Me, New _جدول_طلبات_الصرف_اصنافRowChangeEvent(CType(e.Row,_جدول_طلبات_الصرف_اصنافRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _جدول_طلبات_الصرف_اصنافRowDeleting(Me, New _جدول_طلبات_الصرف_اصنافRowChangeEvent(CType(e.Row,_جدول_طلبات_الصرف_اصنافRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove_جدول_طلبات_الصرف_اصنافRow(ByVal row As _جدول_طلبات_الصرف_اصنافRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As مخازنDataSet1 = New مخازنDataSet1()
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
            attribute2.FixedValue = "_جدول_طلبات_الصرف_اصنافDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _جدول_مخازن___اصنافDataTable
        Inherits Global.System.Data.TypedTableBase(Of _جدول_مخازن___اصنافRow)
        
        Private columnالسنه_الماليه As Global.System.Data.DataColumn
        
        Private columnرقم_المخزن As Global.System.Data.DataColumn
        
        Private columnرقم_الصنف As Global.System.Data.DataColumn
        
        Private columnرقم_الاذن As Global.System.Data.DataColumn
        
        Private columnالكمية_الافتتاحية As Global.System.Data.DataColumn
        
        Private columnالكمية_الواردة As Global.System.Data.DataColumn
        
        Private columnالكمية_المنصرفة As Global.System.Data.DataColumn
        
        Private columnتاريخ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "جدول مخازن - اصناف"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property السنه_الماليهColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالسنه_الماليه
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property رقم_المخزنColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnرقم_المخزن
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property رقم_الصنفColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnرقم_الصنف
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property رقم_الاذنColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnرقم_الاذن
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property الكمية_الافتتاحيةColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالكمية_الافتتاحية
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property الكمية_الواردةColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالكمية_الواردة
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property الكمية_المنصرفةColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالكمية_المنصرفة
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property تاريخColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnتاريخ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _جدول_مخازن___اصنافRow
            Get
                Return CType(Me.Rows(index),_جدول_مخازن___اصنافRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _جدول_مخازن___اصنافRowChanging As _جدول_مخازن___اصنافRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _جدول_مخازن___اصنافRowChanged As _جدول_مخازن___اصنافRowChangeEventHandler
        
    End Class
    
End Class
