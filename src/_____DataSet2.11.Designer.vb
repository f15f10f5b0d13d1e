Partial Public Class مخازنDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class المخزنRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetملاحظاتNull()
            Me(Me.tableالمخزن.ملاحظاتColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isبلد_المخزنNull() As Boolean
            Return Me.IsNull(Me.tableالمخزن.بلد_المخزنColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setبلد_المخزنNull()
            Me(Me.tableالمخزن.بلد_المخزنColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getالارصدة_الافتتاحيةRows() As الارصدة_الافتتاحيةRow()
            If (Me.Table.ChildRelations("المخزنالارصدة الافتتاحية") Is Nothing) Then
                Return New الارصدة_الافتتاحيةRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("المخزنالارصدة الافتتاحية")),الارصدة_الافتتاحيةRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function _Getجدول_مخازن___اصنافRows() As _جدول_مخازن___اصنافRow()
            If (Me.Table.ChildRelations("المخزنجدول مخازن - اصناف") Is Nothing) Then
                Return New _جدول_مخازن___اصنافRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("المخزنجدول مخازن - اصناف")),_جدول_مخازن___اصنافRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class الوحداتRow
        Inherits Global.System.Data.DataRow
        
        Private tableالوحدات As الوحداتDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableالوحدات = CType(Me.Table,الوحداتDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property رقم_الوحدة() As Integer
            Get
                Return CType(Me(Me.tableالوحدات.رقم_الوحدةColumn),Integer)
            End Get
            Set
                Me(Me.tableالوحدات.رقم_الوحدةColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property اسم_الوحدة() As String
            Get
                Try 
                    Return CType(Me(Me.tableالوحدات.اسم_الوحدةColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'اسم الوحدة' in table 'الوحدات' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableالوحدات.اسم_الوحدةColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isاسم_الوحدةNull() As Boolean
            Return Me.IsNull(Me.tableالوحدات.اسم_الوحدةColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setاسم_الوحدةNull()
            Me(Me.tableالوحدات.اسم_الوحدةColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getبطاقة_الصنفRows() As بطاقة_الصنفRow()
            If (Me.Table.ChildRelations("الوحداتبطاقة الصنف") Is Nothing) Then
                Return New بطاقة_الصنفRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("الوحداتبطاقة الصنف")),بطاقة_الصنفRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class بطاقة_الصنفRow
        Inherits Global.System.Data.DataRow
        
        Private tableبطاقة_الصنف As بطاقة_الصنفDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableبطاقة_الصنف = CType(Me.Table,بطاقة_الصنفDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property رقم_الصنف() As Integer
            Get
                Return CType(Me(Me.tableبطاقة_الصنف.رقم_الصنفColumn),Integer)
            End Get
            Set
                Me(Me.tableبطاقة_الصنف.رقم_الصنفColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property اسم_الصنف() As String
            Get
                Try 
                    Return CType(Me(Me.tableبطاقة_الصنف.اسم_الصنفColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'اسم الصنف' in table 'بطاقة الصنف' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableبطاقة_الصنف.اسم_الصنفColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property الوحدة_الخاصه_بالصنف() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableبطاقة_الصنف.الوحدة_الخاصه_بالصنفColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'الوحدة الخاصه بالصنف' in table 'بطاقة الصنف' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableبطاقة_الصنف.الوحدة_الخاصه_بالصنفColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property حد_الطلب() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableبطاقة_الصنف.حد_الطلبColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'حد الطلب' in table 'بطاقة الصنف' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableبطاقة_الصنف.حد_الطلبColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property الحد_الادني() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableبطاقة_الصنف.الحد_الادنيColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'الحد الادني' in table 'بطاقة الصنف' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableبطاقة_الصنف.الحد_الادنيColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property الحد_الاعلي() As Long
            Get
                Try 
                    Return CType(Me(Me.tableبطاقة_الصنف.الحد_الاعليColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'الحد الاعلي' in table 'بطاقة الصنف' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableبطاقة_الصنف.الحد_الاعليColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ملاحظات() As String
            Get
                Try 
                    Return CType(Me(Me.tableبطاقة_الصنف.ملاحظاتColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ملاحظات' in table 'بطاقة الصنف' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableبطاقة_الصنف.ملاحظاتColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property رقم_الكتلوج() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableبطاقة_الصنف.رقم_الكتلوجColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'رقم الكتلوج' in table 'بطاقة الصنف' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableبطاقة_الصنف.رقم_الكتلوجColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property الوحداتRow() As الوحداتRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("الوحداتبطاقة الصنف")),الوحداتRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("الوحداتبطاقة الصنف"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property كتلوج_الاصنافRow() As كتلوج_الاصنافRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("كتلوج الاصنافبطاقة الصنف")),كتلوج_الاصنافRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("كتلوج الاصنافبطاقة الصنف"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isاسم_الصنفNull() As Boolean
            Return Me.IsNull(Me.tableبطاقة_الصنف.اسم_الصنفColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setاسم_الصنفNull()
            Me(Me.tableبطاقة_الصنف.اسم_الصنفColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isالوحدة_الخاصه_بالصنفNull() As Boolean
            Return Me.IsNull(Me.tableبطاقة_الصنف.الوحدة_الخاصه_بالصنفColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setالوحدة_الخاصه_بالصنفNull()
            Me(Me.tableبطاقة_الصنف.الوحدة_الخاصه_بالصنفColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isحد_الطلبNull() As Boolean
            Return Me.IsNull(Me.tableبطاقة_الصنف.حد_الطلبColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setحد_الطلبNull()
            Me(Me.tableبطاقة_الصنف.حد_الطلبColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isالحد_الادنيNull() As Boolean
            Return Me.IsNull(Me.tableبطاقة_الصنف.الحد_الادنيColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setالحد_الادنيNull()
            Me(Me.tableبطاقة_الصنف.الحد_الادنيColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isالحد_الاعليNull() As Boolean
            Return Me.IsNull(Me.tableبطاقة_الصنف.الحد_الاعليColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setالحد_الاعليNull()
            Me(Me.tableبطاقة_الصنف.الحد_الاعليColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsملاحظاتNull() As Boolean
            Return Me.IsNull(Me.tableبطاقة_الصنف.ملاحظاتColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetملاحظاتNull()
            Me(Me.tableبطاقة_الصنف.ملاحظاتColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isرقم_الكتلوجNull() As Boolean
            Return Me.IsNull(Me.tableبطاقة_الصنف.رقم_الكتلوجColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setرقم_الكتلوجNull()
            Me(Me.tableبطاقة_الصنف.رقم_الكتلوجColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getالارصدة_الافتتاحيةRows() As الارصدة_الافتتاحيةRow()
            If (Me.Table.ChildRelations("بطاقة الصنفالارصدة الافتتاحية") Is Nothing) Then
                Return New الارصدة_الافتتاحيةRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("بطاقة الصنفالارصدة الافتتاحية")),الارصدة_الافتتاحيةRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function _Getجدول_طلبات_الصرف_اصنافRows() As _جدول_طلبات_الصرف_اصنافRow()
            If (Me.Table.ChildRelations("بطاقة الصنفجدول طلبات الصرف-اصناف") Is Nothing) Then
                Return New _جدول_طلبات_الصرف_اصنافRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("بطاقة الصنفجدول طلبات الصرف-اصناف")),_جدول_طلبات_الصرف_اصنافRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function _Getجدول_مخازن___اصنافRows() As _جدول_مخازن___اصنافRow()
            If (Me.Table.ChildRelations("بطاقة الصنفجدول مخازن - اصناف") Is Nothing) Then
                Return New _جدول_مخازن___اصنافRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("بطاقة الصنفجدول مخازن - اصناف")),_جدول_مخازن___اصنافRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _جدول_طلبات_الصرف_اصنافRow
        Inherits Global.System.Data.DataRow
        
        Private _tableجدول_طلبات_الصرف_اصناف As _جدول_طلبات_الصرف_اصنافDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableجدول_طلبات_الصرف_اصناف = CType(Me.Table,_جدول_طلبات_الصرف_اصنافDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property رقم_الصنف() As Integer
            Get
                Return CType(Me(Me._tableجدول_طلبات_الصرف_اصناف.رقم_الصنفColumn),Integer)
            End Get
            Set
                Me(Me._tableجدول_طلبات_الصرف_اصناف.رقم_الصنفColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property رقم_طلبات_الصرف() As Long
            Get
                Try 
                    Return CType(Me(Me._tableجدول_طلبات_الصرف_اصناف.رقم_طلبات_الصرفColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'رقم طلبات الصرف' in table 'جدول طلبات الصرف-اصناف' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableجدول_طلبات_الصرف_اصناف.رقم_طلبات_الصرفColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property الكمية_المطلوبة() As Long
            Get
                Try 
                    Return CType(Me(Me._tableجدول_طلبات_الصرف_اصناف.الكمية_المطلوبةColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'الكمية المطلوبة' in table 'جدول طلبات الصرف-اصناف' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableجدول_طلبات_الصرف_اصناف.الكمية_المطلوبةColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property التاريخ_التوريد_المطلوب_لصنف() As Date
            Get
                Try 
                    Return CType(Me(Me._tableجدول_طلبات_الصرف_اصناف.التاريخ_التوريد_المطلوب_لصنفColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'التاريخ التوريد المطلوب لصنف' in table 'جدول طلبات الصرف-اص"& _ 
                            "ناف' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableجدول_طلبات_الصرف_اصناف.التاريخ_التوريد_المطلوب_لصنفColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property بطاقة_الصنفRow() As بطاقة_الصنفRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("بطاقة الصنفجدول طلبات الصرف-اصناف")),بطاقة_الصنفRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("بطاقة الصنفجدول طلبات الصرف-اصناف"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property طلبات_الصرفRow() As طلبات_الصرفRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("طلبات الصرفجدول طلبات الصرف-اصناف")),طلبات_الصرفRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("طلبات الصرفجدول طلبات الصرف-اصناف"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isرقم_طلبات_الصرفNull() As Boolean
            return Me.IsNull(Me._tableجدول_طلبات_الصرف_اصناف.رقم_طلبات_الصرفColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setرقم_طلبات_الصرفNull()
            Me(Me._tableجدول_طلبات_الصرف_اصناف.رقم_طلبات_الصرفColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isالكمية_المطلوبةNull() As Boolean
            return Me.IsNull(Me._tableجدول_طلبات_الصرف_اصناف.الكمية_المطلوبةColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setالكمية_المطلوبةNull()
            Me(Me._tableجدول_طلبات_الصرف_اصناف.الكمية_المطلوبةColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isالتاريخ_التوريد_المطلوب_لصنفNull() As Boolean
            return Me.IsNull(Me._tableجدول_طلبات_الصرف_اصناف.التاريخ_التوريد_المطلوب_لصنفColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setالتاريخ_التوريد_المطلوب_لصنفNull()
            Me(Me._tableجدول_طلبات_الصرف_اصناف.التاريخ_التوريد_المطلوب_لصنفColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _جدول_مخازن___اصنافRow
        Inherits Global.System.Data.DataRow
        
        Private _tableجدول_مخازن___اصناف As _جدول_مخازن___اصنافDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableجدول_مخازن___اصناف = CType(Me.Table,_جدول_مخازن___اصنافDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property السنه_الماليه() As Date
            Get
                Try 
                    Return CType(Me(Me._tableجدول_مخازن___اصناف.السنه_الماليهColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'السنه الماليه' in table 'جدول مخازن - اصناف' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableجدول_مخازن___اصناف.السنه_الماليهColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
