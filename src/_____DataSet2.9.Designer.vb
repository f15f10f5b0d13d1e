Option Strict Off
Option Explicit On

Partial Public Class مخازنDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _جدول_مخازن___اصنافDataTable
        Inherits Global.System.Data.TypedTableBase(Of _جدول_مخازن___اصنافRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _جدول_مخازن___اصنافRowDeleting As _جدول_مخازن___اصنافRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _جدول_مخازن___اصنافRowDeleted As _جدول_مخازن___اصنافRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add_جدول_مخازن___اصنافRow(ByVal row As _جدول_مخازن___اصنافRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add_جدول_مخازن___اصنافRow(ByVal السنه_الماليه As Date, ByVal _parentالمخزنRowByالمخزنجدول_مخازن___اصناف As المخزنRow, ByVal _parentبطاقة_الصنفRowByبطاقة_الصنفجدول_مخازن___اصناف As بطاقة_الصنفRow, ByVal _parentالاذنRowByالاذنجدول_مخازن___اصناف As الاذنRow, ByVal الكمية_الافتتاحية As Long, ByVal الكمية_الواردة As Long, ByVal الكمية_المنصرفة As Long, ByVal تاريخ As Date) As _جدول_مخازن___اصنافRow
            Dim row0 As _جدول_مخازن___اصنافRow = CType(Me.NewRow,_جدول_مخازن___اصنافRow)
            Dim columnValuesArray() As Object = New Object() {السنه_الماليه, Nothing, Nothing, Nothing, الكمية_الافتتاحية, الكمية_الواردة, الكمية_المنصرفة, تاريخ}
            If (Not (_parentالمخزنRowByالمخزنجدول_مخازن___اصناف) Is Nothing) Then
                columnValuesArray(1) = _parentالمخزنRowByالمخزنجدول_مخازن___اصناف(0)
            End If
            If (Not (_parentبطاقة_الصنفRowByبطاقة_الصنفجدول_مخازن___اصناف) Is Nothing) Then
                columnValuesArray(2) = _parentبطاقة_الصنفRowByبطاقة_الصنفجدول_مخازن___اصناف(0)
            End If
            If (Not (_parentالاذنRowByالاذنجدول_مخازن___اصناف) Is Nothing) Then
                columnValuesArray(3) = _parentالاذنRowByالاذنجدول_مخازن___اصناف(0)
            End If
            row0.ItemArray = columnValuesArray
            Me.Rows.Add(row0)
            Return row0
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _جدول_مخازن___اصنافDataTable = CType(MyBase.Clone,_جدول_مخازن___اصنافDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _جدول_مخازن___اصنافDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnالسنه_الماليه = MyBase.Columns("السنه الماليه")
            Me.columnرقم_المخزن = MyBase.Columns("رقم المخزن")
            Me.columnرقم_الصنف = MyBase.Columns("رقم الصنف")
            Me.columnرقم_الاذن = MyBase.Columns("رقم الاذن")
            Me.columnالكمية_الافتتاحية = MyBase.Columns("الكمية الافتتاحية")
            Me.columnالكمية_الواردة = MyBase.Columns("الكمية الواردة")
            Me.columnالكمية_المنصرفة = MyBase.Columns("الكمية المنصرفة")
            Me.columnتاريخ = MyBase.Columns("تاريخ")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnالسنه_الماليه = New Global.System.Data.DataColumn("السنه الماليه", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالسنه_الماليه)
            Me.columnرقم_المخزن = New Global.System.Data.DataColumn("رقم المخزن", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnرقم_المخزن)
            Me.columnرقم_الصنف = New Global.System.Data.DataColumn("رقم الصنف", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnرقم_الصنف)
            Me.columnرقم_الاذن = New Global.System.Data.DataColumn("رقم الاذن", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnرقم_الاذن)
            Me.columnالكمية_الافتتاحية = New Global.System.Data.DataColumn("الكمية الافتتاحية", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالكمية_الافتتاحية)
            Me.columnالكمية_الواردة = New Global.System.Data.DataColumn("الكمية الواردة", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالكمية_الواردة)
            Me.columnالكمية_المنصرفة = New Global.System.Data.DataColumn("الكمية المنصرفة", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالكمية_المنصرفة)
            Me.columnتاريخ = New Global.System.Data.DataColumn("تاريخ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnتاريخ)
            Me.ExtendedProperties.Add("Generator_TableVarName", "_tableجدول_مخازن___اصناف")
            Me.ExtendedProperties.Add("Generator_UserTableName", "جدول مخازن - اصناف")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New_جدول_مخازن___اصنافRow() As _جدول_مخازن___اصنافRow
            Return CType(Me.NewRow,_جدول_مخازن___اصنافRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _جدول_مخازن___اصنافRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_جدول_مخازن___اصنافRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._جدول_مخازن___اصنافRowChangedEvent) Is Nothing) Then
                RaiseEvent _جدول_مخازن___اصنافRowChanged(Me, New _جدول_مخازن___اصنافRowChangeEvent(CType(e.Row,_جدول_مخازن___اصنافRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._جدول_مخازن___اصنافRowChangingEvent) Is Nothing) Then
                RaiseEvent _جدول_مخازن___اصنافRowChanging(Me, New _جدول_مخازن___اصنافRowChangeEvent(CType(e.Row,_جدول_مخازن___اصنافRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._جدول_مخازن___اصنافRowDeletedEvent) Is Nothing) Then
                RaiseEvent _جدول_مخازن___اصنافRowDeleted(Me, New _جدول_مخازن___اصنافRowChangeEvent(CType(e.Row,_جدول_مخازن___اصنافRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._جدول_مخازن___اصنافRowDeletingEvent) Is Nothing) Then
                RaiseEvent _جدول_مخازن___اصنافRowDeleting(Me, New _جدول_مخازن___اصنافRowChangeEvent(CType(e.Row,_جدول_مخازن___اصنافRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove_جدول_مخازن___اصنافRow(ByVal row As _جدول_مخازن___اصنافRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As مخازنDataSet2 = New مخازنDataSet2()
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
            attribute2.FixedValue = "_جدول_مخازن___اصنافDataTable"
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
    Partial Public Class طلبات_الصرفDataTable
        Inherits Global.System.Data.TypedTableBase(Of طلبات_الصرفRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "طلبات الصرف"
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
        Public ReadOnly Property رقم_الطلبColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnرقم_الطلب
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property تاريخهColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnتاريخه
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _الادارة_الطالبه_مخزنColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnالادارة_الطالبه_مخزن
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As طلبات_الصرفRow
            Get
                Return CType(Me.Rows(index),طلبات_الصرفRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addطلبات_الصرفRow(ByVal row As طلبات_الصرفRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addطلبات_الصرفRow(ByVal رقم_الطلب As Long, ByVal تاريخه As Date, ByVal _الادارة_الطالبه_مخزن As String) As طلبات_الصرفRow
            Dim row0 As طلبات_الصرفRow = CType(Me.NewRow,طلبات_الصرفRow)
            Dim columnValuesArray() As Object = New Object() {رقم_الطلب, تاريخه, _الادارة_الطالبه_مخزن}
            row0.ItemArray = columnValuesArray
            Me.Rows.Add(row0)
            Return row0
        End Function
        
    End Class
    
End Class
