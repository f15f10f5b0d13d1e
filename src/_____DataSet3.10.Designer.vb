Partial Public Class مخازنDataSet3
    Inherits Global.System.Data.DataSet
    
    Partial Public Class كتلوج_الاصنافDataTable
        Inherits Global.System.Data.TypedTableBase(Of كتلوج_الاصنافRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeكتلوج_الاصنافRow(ByVal row As كتلوج_الاصنافRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As مخازنDataSet3 = New مخازنDataSet3()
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
            attribute2.FixedValue = "كتلوج_الاصنافDataTable"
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
    Public Class الاذنRow
        Inherits Global.System.Data.DataRow
        
        Private tableالاذن As الاذنDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableالاذن = CType(Me.Table,الاذنDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property رقم_الاذن() As Long
            Get
                Return CType(Me(Me.tableالاذن.رقم_الاذنColumn),Long)
            End Get
            Set
                Me(Me.tableالاذن.رقم_الاذنColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property المخزن_الطالب() As String
            Get
                Try 
                    Return CType(Me(Me.tableالاذن.المخزن_الطالبColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'المخزن الطالب' in table 'الاذن' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableالاذن.المخزن_الطالبColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property المخزن_المستلم() As String
            Get
                Try 
                    Return CType(Me(Me.tableالاذن.المخزن_المستلمColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'المخزن المستلم' in table 'الاذن' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableالاذن.المخزن_المستلمColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property طلب_الصرف() As Long
            Get
                Try 
                    Return CType(Me(Me.tableالاذن.طلب_الصرفColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'طلب الصرف' in table 'الاذن' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableالاذن.طلب_الصرفColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property تاريخ_الاذن() As Date
            Get
                Try 
                    Return CType(Me(Me.tableالاذن.تاريخ_الاذنColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'تاريخ الاذن' in table 'الاذن' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableالاذن.تاريخ_الاذنColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property نوع_الاذن() As String
            Get
                Try 
                    Return CType(Me(Me.tableالاذن.نوع_الاذنColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'نوع الاذن' in table 'الاذن' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableالاذن.نوع_الاذنColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property طلبات_الصرفRow() As طلبات_الصرفRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("طلبات الصرفالاذن")),طلبات_الصرفRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("طلبات الصرفالاذن"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isالمخزن_الطالبNull() As Boolean
            Return Me.IsNull(Me.tableالاذن.المخزن_الطالبColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setالمخزن_الطالبNull()
            Me(Me.tableالاذن.المخزن_الطالبColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isالمخزن_المستلمNull() As Boolean
            Return Me.IsNull(Me.tableالاذن.المخزن_المستلمColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setالمخزن_المستلمNull()
            Me(Me.tableالاذن.المخزن_المستلمColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isطلب_الصرفNull() As Boolean
            Return Me.IsNull(Me.tableالاذن.طلب_الصرفColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setطلب_الصرفNull()
            Me(Me.tableالاذن.طلب_الصرفColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isتاريخ_الاذنNull() As Boolean
            Return Me.IsNull(Me.tableالاذن.تاريخ_الاذنColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setتاريخ_الاذنNull()
            Me(Me.tableالاذن.تاريخ_الاذنColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isنوع_الاذنNull() As Boolean
            Return Me.IsNull(Me.tableالاذن.نوع_الاذنColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setنوع_الاذنNull()
            Me(Me.tableالاذن.نوع_الاذنColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function _Getجدول_مخازن___اصنافRows() As _جدول_مخازن___اصنافRow()
            If (Me.Table.ChildRelations("الاذنجدول مخازن - اصناف") Is Nothing) Then
                Return New _جدول_مخازن___اصنافRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("الاذنجدول مخازن - اصناف")),_جدول_مخازن___اصنافRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class الارصدة_الافتتاحيةRow
        Inherits Global.System.Data.DataRow
        
        Private tableالارصدة_الافتتاحية As الارصدة_الافتتاحيةDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableالارصدة_الافتتاحية = CType(Me.Table,الارصدة_الافتتاحيةDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property رقم_الصنف() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableالارصدة_الافتتاحية.رقم_الصنفColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'رقم الصنف' in table 'الارصدة الافتتاحية' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableالارصدة_الافتتاحية.رقم_الصنفColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property رقم_المخزن() As Long
            Get
                Try 
                    Return CType(Me(Me.tableالارصدة_الافتتاحية.رقم_المخزنColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'رقم المخزن' in table 'الارصدة الافتتاحية' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableالارصدة_الافتتاحية.رقم_المخزنColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property السنه_الماليه() As Date
            Get
                Try 
                    Return CType(Me(Me.tableالارصدة_الافتتاحية.السنه_الماليهColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'السنه الماليه' in table 'الارصدة الافتتاحية' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableالارصدة_الافتتاحية.السنه_الماليهColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property الرصيد() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableالارصدة_الافتتاحية.الرصيدColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'الرصيد' in table 'الارصدة الافتتاحية' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableالارصدة_الافتتاحية.الرصيدColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property المخزنRow() As المخزنRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("المخزنالارصدة الافتتاحية")),المخزنRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("المخزنالارصدة الافتتاحية"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property بطاقة_الصنفRow() As بطاقة_الصنفRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("بطاقة الصنفالارصدة الافتتاحية")),بطاقة_الصنفRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("بطاقة الصنفالارصدة الافتتاحية"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isرقم_الصنفNull() As Boolean
            Return Me.IsNull(Me.tableالارصدة_الافتتاحية.رقم_الصنفColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setرقم_الصنفNull()
            Me(Me.tableالارصدة_الافتتاحية.رقم_الصنفColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isرقم_المخزنNull() As Boolean
            Return Me.IsNull(Me.tableالارصدة_الافتتاحية.رقم_المخزنColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setرقم_المخزنNull()
            Me(Me.tableالارصدة_الافتتاحية.رقم_المخزنColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isالسنه_الماليهNull() As Boolean
            Return Me.IsNull(Me.tableالارصدة_الافتتاحية.السنه_الماليهColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setالسنه_الماليهNull()
            Me(Me.tableالارصدة_الافتتاحية.السنه_الماليهColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsالرصيدNull() As Boolean
            Return Me.IsNull(Me.tableالارصدة_الافتتاحية.الرصيدColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetالرصيدNull()
            Me(Me.tableالارصدة_الافتتاحية.الرصيدColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class البلدRow
        Inherits Global.System.Data.DataRow
        
        Private tableالبلد As البلدDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableالبلد = CType(Me.Table,البلدDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property رقم_البلد() As Long
            Get
                Return CType(Me(Me.tableالبلد.رقم_البلدColumn),Long)
            End Get
            Set
                Me(Me.tableالبلد.رقم_البلدColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property اسم_البلد() As String
            Get
                Try 
                    Return CType(Me(Me.tableالبلد.اسم_البلدColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'اسم البلد' in table 'البلد' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableالبلد.اسم_البلدColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ملاحظات() As String
            Get
                Try 
                    Return CType(Me(Me.tableالبلد.ملاحظاتColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ملاحظات' in table 'البلد' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableالبلد.ملاحظاتColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isاسم_البلدNull() As Boolean
            Return Me.IsNull(Me.tableالبلد.اسم_البلدColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setاسم_البلدNull()
            Me(Me.tableالبلد.اسم_البلدColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsملاحظاتNull() As Boolean
            Return Me.IsNull(Me.tableالبلد.ملاحظاتColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetملاحظاتNull()
            Me(Me.tableالبلد.ملاحظاتColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetالمخزنRows() As المخزنRow()
            If (Me.Table.ChildRelations("البلدالمخزن") Is Nothing) Then
                Return New المخزنRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("البلدالمخزن")),المخزنRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class المخزنRow
        Inherits Global.System.Data.DataRow
        
        Private tableالمخزن As المخزنDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableالمخزن = CType(Me.Table,المخزنDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property رقم_المخزن() As Long
            Get
                Return CType(Me(Me.tableالمخزن.رقم_المخزنColumn),Long)
            End Get
            Set
                Me(Me.tableالمخزن.رقم_المخزنColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property اسم_المخزن() As String
            Get
                Try 
                    Return CType(Me(Me.tableالمخزن.اسم_المخزنColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'اسم المخزن' in table 'المخزن' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableالمخزن.اسم_المخزنColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ملاحظات() As String
            Get
                Try 
                    Return CType(Me(Me.tableالمخزن.ملاحظاتColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ملاحظات' in table 'المخزن' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableالمخزن.ملاحظاتColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property بلد_المخزن() As Long
            Get
                Try 
                    Return CType(Me(Me.tableالمخزن.بلد_المخزنColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'بلد المخزن' in table 'المخزن' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableالمخزن.بلد_المخزنColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property البلدRow() As البلدRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("البلدالمخزن")),البلدRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("البلدالمخزن"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isاسم_المخزنNull() As Boolean
            Return Me.IsNull(Me.tableالمخزن.اسم_المخزنColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setاسم_المخزنNull()
            Me(Me.tableالمخزن.اسم_المخزنColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsملاحظاتNull() As Boolean
            Return Me.IsNull(Me.tableالمخزن.ملاحظاتColumn)
        End Function
        
    End Class
    
End Class
