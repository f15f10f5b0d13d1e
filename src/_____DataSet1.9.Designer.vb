Partial Public Class مخازنDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class بطاقة_الصنفDataTable
        Inherits Global.System.Data.TypedTableBase(Of بطاقة_الصنفRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property الحد_الاعليColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالحد_الاعلي
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ملاحظاتColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnملاحظات
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property رقم_الكتلوجColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnرقم_الكتلوج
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As بطاقة_الصنفRow
            Get
                Return CType(Me.Rows(index),بطاقة_الصنفRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addبطاقة_الصنفRow(ByVal row As بطاقة_الصنفRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addبطاقة_الصنفRow(ByVal اسم_الصنف As String, ByVal parentالوحداتRowByالوحداتبطاقة_الصنف As الوحداتRow, ByVal حد_الطلب As Integer, ByVal الحد_الادني As Integer, ByVal الحد_الاعلي As Long, ByVal ملاحظات As String, ByVal parentكتلوج_الاصنافRowByكتلوج_الاصنافبطاقة_الصنف As كتلوج_الاصنافRow) As بطاقة_الصنفRow
            Dim rowبطاقة_الصنفRow As بطاقة_الصنفRow = CType(Me.NewRow,بطاقة_الصنفRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, اسم_الصنف, Nothing, حد_الطلب, الحد_الادني, الحد_الاعلي, ملاحظات, Nothing}
            If (Not (parentالوحداتRowByالوحداتبطاقة_الصنف) Is Nothing) Then
                columnValuesArray(2) = parentالوحداتRowByالوحداتبطاقة_الصنف(0)
            End If
            If (Not (parentكتلوج_الاصنافRowByكتلوج_الاصنافبطاقة_الصنف) Is Nothing) Then
                columnValuesArray(7) = parentكتلوج_الاصنافRowByكتلوج_الاصنافبطاقة_الصنف(0)
            End If
            rowبطاقة_الصنفRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowبطاقة_الصنفRow)
            Return rowبطاقة_الصنفRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByرقم_الصنف(ByVal رقم_الصنف As Integer) As بطاقة_الصنفRow
            Return CType(Me.Rows.Find(New Object() {رقم_الصنف}),بطاقة_الصنفRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As بطاقة_الصنفDataTable = CType(MyBase.Clone,بطاقة_الصنفDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New بطاقة_الصنفDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnرقم_الصنف = MyBase.Columns("رقم الصنف")
            Me.columnاسم_الصنف = MyBase.Columns("اسم الصنف")
            Me.columnالوحدة_الخاصه_بالصنف = MyBase.Columns("الوحدة الخاصه بالصنف")
            Me.columnحد_الطلب = MyBase.Columns("حد الطلب")
            Me.columnالحد_الادني = MyBase.Columns("الحد الادني")
            Me.columnالحد_الاعلي = MyBase.Columns("الحد الاعلي")
            Me.columnملاحظات = MyBase.Columns("ملاحظات")
            Me.columnرقم_الكتلوج = MyBase.Columns("رقم الكتلوج")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnرقم_الصنف = New Global.System.Data.DataColumn("رقم الصنف", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnرقم_الصنف)
            Me.columnاسم_الصنف = New Global.System.Data.DataColumn("اسم الصنف", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnاسم_الصنف)
            Me.columnالوحدة_الخاصه_بالصنف = New Global.System.Data.DataColumn("الوحدة الخاصه بالصنف", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالوحدة_الخاصه_بالصنف)
            Me.columnحد_الطلب = New Global.System.Data.DataColumn("حد الطلب", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnحد_الطلب)
            Me.columnالحد_الادني = New Global.System.Data.DataColumn("الحد الادني", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالحد_الادني)
            Me.columnالحد_الاعلي = New Global.System.Data.DataColumn("الحد الاعلي", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالحد_الاعلي)
            Me.columnملاحظات = New Global.System.Data.DataColumn("ملاحظات", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnملاحظات)
            Me.columnرقم_الكتلوج = New Global.System.Data.DataColumn("رقم الكتلوج", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnرقم_الكتلوج)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnرقم_الصنف}, true))
            Me.columnرقم_الصنف.AutoIncrement = true
            Me.columnرقم_الصنف.AutoIncrementSeed = -1
            Me.columnرقم_الصنف.AutoIncrementStep = -1
            Me.columnرقم_الصنف.AllowDBNull = false
            Me.columnرقم_الصنف.Unique = true
            Me.columnاسم_الصنف.MaxLength = 255
            Me.columnملاحظات.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newبطاقة_الصنفRow() As بطاقة_الصنفRow
            Return CType(Me.NewRow,بطاقة_الصنفRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New بطاقة_الصنفRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(بطاقة_الصنفRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.بطاقة_الصنفRowChangedEvent) Is Nothing) Then
                RaiseEvent بطاقة_الصنفRowChanged(Me, New بطاقة_الصنفRowChangeEvent(CType(e.Row,بطاقة_الصنفRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.بطاقة_الصنفRowChangingEvent) Is Nothing) Then
                RaiseEvent بطاقة_الصنفRowChanging(Me, New بطاقة_الصنفRowChangeEvent(CType(e.Row,بطاقة_الصنفRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.بطاقة_الصنفRowDeletedEvent) Is Nothing) Then
                RaiseEvent بطاقة_الصنفRowDeleted(Me, New بطاقة_الصنفRowChangeEvent(CType(e.Row,بطاقة_الصنفRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.بطاقة_الصنفRowDeletingEvent) Is Nothing) Then
                RaiseEvent بطاقة_الصنفRowDeleting(Me, New بطاقة_الصنفRowChangeEvent(CType(e.Row,بطاقة_الصنفRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeبطاقة_الصنفRow(ByVal row As بطاقة_الصنفRow)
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
            attribute2.FixedValue = "بطاقة_الصنفDataTable"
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
    Partial Public Class _جدول_طلبات_الصرف_اصنافDataTable
        Inherits Global.System.Data.TypedTableBase(Of _جدول_طلبات_الصرف_اصنافRow)
        
        Private columnرقم_الصنف As Global.System.Data.DataColumn
        
        Private columnرقم_طلبات_الصرف As Global.System.Data.DataColumn
        
        Private columnالكمية_المطلوبة As Global.System.Data.DataColumn
        
        Private columnالتاريخ_التوريد_المطلوب_لصنف As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "جدول طلبات الصرف-اصناف"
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
        Public ReadOnly Property رقم_الصنفColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnرقم_الصنف
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property رقم_طلبات_الصرفColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnرقم_طلبات_الصرف
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property الكمية_المطلوبةColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالكمية_المطلوبة
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property التاريخ_التوريد_المطلوب_لصنفColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالتاريخ_التوريد_المطلوب_لصنف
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _جدول_طلبات_الصرف_اصنافRow
            Get
                Return CType(Me.Rows(index),_جدول_طلبات_الصرف_اصنافRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _جدول_طلبات_الصرف_اصنافRowChanging As _جدول_طلبات_الصرف_اصنافRowChangeEventHandler
        
    End Class
    
End Class
