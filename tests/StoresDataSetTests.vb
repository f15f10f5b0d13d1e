' The jobs of ../shared/JOBS.md on مخازنDataSet, then the rules they rest on.
Public Class StoresDataSetTests

    ' A country, a warehouse, a unit, a catalog, two item cards, a request with two item
    ' lines, a voucher for it with two movement lines, and an opening balance.
    Private Shared Function Filled() As مخازنDataSet
        ' Every parent row is added before any row that takes it as an argument, so each child's
        ' key columns are copied from a live row.
        Dim ds As New مخازنDataSet()
        Dim country = ds.البلد.AddالبلدRow(20, "مصر", Nothing)
        Dim store = ds.المخزن.AddالمخزنRow(1, "الرئيسي", Nothing, country)
        Dim unit = ds.الوحدات.AddالوحداتRow("قطعة")
        Dim catalog = ds.كتلوج_الاصناف.Addكتلوج_الاصنافRow("أدوات", Nothing)
        Dim pen = ds.بطاقة_الصنف.Addبطاقة_الصنفRow("قلم", unit, 10, 5, 100, Nothing, catalog)
        Dim paper = ds.بطاقة_الصنف.Addبطاقة_الصنفRow("ورق", unit, 20, 10, 500, Nothing, catalog)
        Dim request = ds.طلبات_الصرف.Addطلبات_الصرفRow(7, #1/5/2026#, "الادارة")
        ds._جدول_طلبات_الصرف_اصناف.Add_جدول_طلبات_الصرف_اصنافRow(pen, request, 3, #1/10/2026#)
        ds._جدول_طلبات_الصرف_اصناف.Add_جدول_طلبات_الصرف_اصنافRow(paper, request, 4, #1/12/2026#)
        Dim voucher = ds.الاذن.AddالاذنRow(100, "الادارة", "الرئيسي", request, #1/6/2026#, "صرف")
        ' The quantities here are opening 0, incoming 0 and issued 3; the stock tests read these
        ' values back.
        ds._جدول_مخازن___اصناف.Add_جدول_مخازن___اصنافRow(#1/1/2026#, store, pen, voucher, 0, 0, 3, #1/6/2026#)
        ds._جدول_مخازن___اصناف.Add_جدول_مخازن___اصنافRow(#1/1/2026#, store, paper, voucher, 0, 0, 4, #1/6/2026#)
        ds.الارصدة_الافتتاحية.Addالارصدة_الافتتاحيةRow(pen, store, #1/1/2026#, 50D)
        Return ds
    End Function

    <Fact>
    Public Sub MasterRowsAreAddedFoundReadAndWritten()
        Dim ds As New مخازنDataSet()
        Dim country = ds.البلد.AddالبلدRow(20, "مصر", Nothing)
        Dim store = ds.المخزن.AddالمخزنRow(1, "الرئيسي", Nothing, country)
        Dim unit = ds.الوحدات.AddالوحداتRow("قطعة")
        Dim catalog = ds.كتلوج_الاصناف.Addكتلوج_الاصنافRow("أدوات", "للمكاتب")
        Dim pen = ds.بطاقة_الصنف.Addبطاقة_الصنفRow("قلم", unit, 10, 5, 100, Nothing, catalog)

        ' The store's country column was never passed as a number: it is copied from the key of
        ' the country row given to Add.
        Assert.Equal(20L, store.بلد_المخزن)
        Assert.Same(store, ds.المخزن.FindByرقم_المخزن(1))
        Assert.Same(country, ds.البلد.FindByرقم_البلد(20))
        ' Units, catalogs and item cards number their own keys, so the key is read back from the
        ' row before it is used for the lookup.
        Assert.Same(unit, ds.الوحدات.FindByرقم_الوحدة(unit.رقم_الوحدة))
        Assert.Same(catalog, ds.كتلوج_الاصناف.FindByرقم_الكتلوج(catalog.رقم_الكتلوج))
        Assert.Same(pen, ds.بطاقة_الصنف.FindByرقم_الصنف(pen.رقم_الصنف))
        Assert.Equal(catalog.رقم_الكتلوج, pen.رقم_الكتلوج)
        Assert.Same(catalog, pen.كتلوج_الاصنافRow)
        ' The child getter returns an array of the catalog's item cards found through the
        ' relation; only the pen has been added.
        Assert.Equal({pen}, catalog.Getبطاقة_الصنفRows())
        Assert.Equal("للمكاتب", catalog.ملاحظات)
        catalog.اسم_الكتلوج = "قرطاسية"
        ' Setting a typed property writes into the row held by the table, so the same value reads
        ' back through the table's indexer.
        Assert.Equal("قرطاسية", ds.كتلوج_الاصناف(0).اسم_الكتلوج)
        Assert.False(catalog.IsملاحظاتNull())
        catalog.SetملاحظاتNull()
        Assert.True(catalog.IsملاحظاتNull())
        ' The pen was added with Nothing for its notes, so that column starts out null without any
        ' call to SetملاحظاتNull.
        Assert.True(pen.IsملاحظاتNull())
    End Sub

    <Fact>
    Public Sub StockOperationsReachTheirParentsAndChildren()
        Dim ds = Filled()
        Dim request = ds.طلبات_الصرف.FindByرقم_الطلب(7)
        Dim voucher = ds.الاذن.FindByرقم_الاذن(100)
        Dim store = ds.المخزن.FindByرقم_المخزن(1)
        ' Index 0 is the pen, because rows keep the order in which they were added.
        Dim pen = ds.بطاقة_الصنف(0)

        Assert.Equal(#1/5/2026#, request.تاريخه)
        Assert.Equal("الادارة", request._الادارة_الطالبه_مخزن)
        Dim lines = request._Getجدول_طلبات_الصرف_اصنافRows()
        Assert.Equal(2, lines.Length)
        ' The second line is the paper line, which shows that children come back in the order they
        ' were added.
        Assert.Same(request, lines(1).طلبات_الصرفRow)
        Assert.Equal("ورق", lines(1).بطاقة_الصنفRow.اسم_الصنف)
        Assert.Equal({voucher}, request.GetالاذنRows())
        Assert.Same(request, voucher.طلبات_الصرفRow)

        Dim moves = voucher._Getجدول_مخازن___اصنافRows()
        Assert.Equal(2, moves.Length)
        ' The voucher and the store reach the same two movement lines in the same order, each
        ' through its own relation.
        Assert.Equal(moves, store._Getجدول_مخازن___اصنافRows())
        Dim move = moves(0)
        Assert.Same(voucher, move.الاذنRow)
        Assert.Same(store, move.المخزنRow)
        Assert.Same(pen, move.بطاقة_الصنفRow)
        Assert.Equal({move}, pen._Getجدول_مخازن___اصنافRows())
        Assert.Equal(#1/1/2026#, move.السنه_الماليه)
        ' The foreign key columns hold the keys copied from the parents: store 1 and voucher 100.
        Assert.Equal(1L, move.رقم_المخزن)
        Assert.Equal(pen.رقم_الصنف, move.رقم_الصنف)
        Assert.Equal(100L, move.رقم_الاذن)
        Assert.Equal(0L, move.الكمية_الافتتاحية)
        Assert.Equal(0L, move.الكمية_الواردة)
        Assert.Equal(3L, move.الكمية_المنصرفة)
        Assert.Equal(#1/6/2026#, move.تاريخ)

        Dim balance = ds.الارصدة_الافتتاحية(0)
        Assert.Same(store, balance.المخزنRow)
        Assert.Same(pen, balance.بطاقة_الصنفRow)
        Assert.Equal({balance}, store.Getالارصدة_الافتتاحيةRows())

        ' Setting the parent row to Nothing nulls the store key column, which also drops the move
        ' from the store's children and leaves one.
        move.المخزنRow = Nothing
        Assert.True(move.Isرقم_المخزنNull())
        Assert.Single(store._Getجدول_مخازن___اصنافRows())
    End Sub

    <Fact>
    Public Sub ChangeEventsHandTheTypedRowAndAction()
        Dim ds As New مخازنDataSet()
        Dim seen As New List(Of String)
        Dim rows As New List(Of مخازنDataSet.طلبات_الصرفRow)
        ' Every handler feeds this one lambda, so the order of events and the row each one carried
        ' can be checked together.
        Dim record = Sub(name As String, e As مخازنDataSet.طلبات_الصرفRowChangeEvent)
                         seen.Add(name & " " & e.Action.ToString())
                         rows.Add(e.Row)
                     End Sub
        AddHandler ds.طلبات_الصرف.طلبات_الصرفRowChanging, Sub(s, e) record("Changing", e)
        AddHandler ds.طلبات_الصرف.طلبات_الصرفRowChanged, Sub(s, e) record("Changed", e)
        AddHandler ds.طلبات_الصرف.طلبات_الصرفRowDeleting, Sub(s, e) record("Deleting", e)
        AddHandler ds.طلبات_الصرف.طلبات_الصرفRowDeleted, Sub(s, e) record("Deleted", e)

        ' Adding raises Changing and then Changed with action Add; removing raises Deleting and
        ' then Deleted with action Delete.
        Dim request = ds.طلبات_الصرف.Addطلبات_الصرفRow(7, #1/5/2026#, Nothing)
        ds.طلبات_الصرف.Removeطلبات_الصرفRow(request)

        Assert.Equal({"Changing Add", "Changed Add", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(request, r))
        ' Removing takes the row out of the table at once, unlike Delete, which only marks it
        ' until AcceptChanges.
        Assert.Equal(0, ds.طلبات_الصرف.Count)
    End Sub

    <Fact>
    Public Sub XmlWithSchemaAndDiffGramBringTheRowsBack()
        Dim ds = Filled()
        Dim text As New StringWriter()
        ' WriteSchema puts the schema in front of the rows, so the fresh dataset reads every table
        ' and relation back.
        ds.WriteXml(text, Global.System.Data.XmlWriteMode.WriteSchema)
        Dim back As New مخازنDataSet()
        back.ReadXml(New StringReader(text.ToString()))
        ' Row counts are compared table by table, looking each table up by its name.
        For Each table As Global.System.Data.DataTable In ds.Tables
            Assert.Equal(table.Rows.Count, back.Tables(table.TableName).Rows.Count)
        Next
        Assert.Equal("ورق", back.طلبات_الصرف(0)._Getجدول_طلبات_الصرف_اصنافRows()(1).بطاقة_الصنفRow.اسم_الصنف)

        ' AcceptChanges marks every row Unchanged, so the three edits below produce exactly one
        ' Modified, one Deleted and one Added row.
        ds.AcceptChanges()
        ds.طلبات_الصرف(0).تاريخه = #2/1/2026#
        ds.الارصدة_الافتتاحية(0).Delete()
        ds.البلد.AddالبلدRow(30, "ليبيا", Nothing)
        Dim diff As New StringWriter()
        ' A DiffGram carries each row's state and the original values of changed rows, which a
        ' plain XML write drops.
        ds.WriteXml(diff, Global.System.Data.XmlWriteMode.DiffGram)
        back = New مخازنDataSet()
        back.ReadXml(New StringReader(diff.ToString()), Global.System.Data.XmlReadMode.DiffGram)
        Dim request = back.طلبات_الصرف(0)
        Assert.Equal(Global.System.Data.DataRowState.Modified, request.RowState)
        ' The original version still holds 1/5/2026, while the current value is 2/1/2026.
        Assert.Equal(#1/5/2026#, request(back.طلبات_الصرف.تاريخهColumn, Global.System.Data.DataRowVersion.Original))
        Assert.Equal(Global.System.Data.DataRowState.Deleted, back.الارصدة_الافتتاحية.Rows(0).RowState)
        Assert.Equal(Global.System.Data.DataRowState.Added, back.البلد.FindByرقم_البلد(30).RowState)
        ' Rows left alone, such as the voucher, come back Unchanged.
        Assert.Equal(Global.System.Data.DataRowState.Unchanged, back.الاذن(0).RowState)
    End Sub

    <Fact>
    Public Sub XmlSerializerBringsBackTheTypedDataSet()
        Dim serializer As New XmlSerializer(GetType(مخازنDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, Filled())
        ' The serializer goes through the typed dataset's own XML support, so the typed tables
        ' come back with their relations.
        Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), مخازنDataSet)

        Assert.Equal(2, back.بطاقة_الصنف.Count)
        Assert.Equal(11, back.Relations.Count)
        Dim move = back._جدول_مخازن___اصناف(1)
        Assert.Equal("ورق", move.بطاقة_الصنفRow.اسم_الصنف)
        ' Following two parent links, from the movement to its voucher and then to its request,
        ' reaches request 7.
        Assert.Equal(7L, move.الاذنRow.طلبات_الصرفRow.رقم_الطلب)
    End Sub

    <Fact>
    Public Sub BinaryFormatterBringsBackTheTypedDataSet()
        Dim ds = Filled()
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' The stream is rewound so that Deserialize reads from the first byte written.
        stream.Position = 0
        Dim back = CType(formatter.Deserialize(stream), مخازنDataSet)

        Assert.Equal(11, back.Relations.Count)
        Assert.Equal(2, back._جدول_طلبات_الصرف_اصناف.Count)
        Dim request = back.طلبات_الصرف.FindByرقم_الطلب(7)
        Assert.Equal(2, request._Getجدول_طلبات_الصرف_اصنافRows().Length)
        Assert.Equal("ورق", back._جدول_مخازن___اصناف(1).بطاقة_الصنفRow.اسم_الصنف)
        ' The catalog's self-numbered key of -1 survives the round trip and is not numbered again.
        Assert.Equal(-1, back.كتلوج_الاصناف(0).رقم_الكتلوج)
    End Sub

    <Fact>
    Public Sub CloneAndCopyWireEveryTypedTableAndRelation()
        Dim ds = Filled()
        ' Copy brings rows as well as schema, so the typed child and parent members work on the
        ' copy's own rows.
        Dim copy = CType(ds.Copy(), مخازنDataSet)
        Assert.Equal(2, copy.طلبات_الصرف(0)._Getجدول_طلبات_الصرف_اصنافRows().Length)
        Assert.Same(copy.الاذن(0), copy._جدول_مخازن___اصناف(0).الاذنRow)

        ' Clone copies only the schema: no rows, but all eleven relations and the typed table
        ' members.
        Dim clone = CType(ds.Clone(), مخازنDataSet)
        Assert.Equal(0, clone.الاذن.Count)
        Assert.Equal(11, clone.Relations.Count)
        ' The stored table names contain spaces and a dash, and the typed properties still map to
        ' those tables.
        Assert.Same(clone.Tables("كتلوج الاصناف"), clone.كتلوج_الاصناف)
        Assert.Same(clone.Tables("جدول مخازن - اصناف"), clone._جدول_مخازن___اصناف)
        Dim country = clone.البلد.AddالبلدRow(30, "ليبيا", Nothing)
        Assert.Same(country, clone.المخزن.AddالمخزنRow(2, "الفرعي", Nothing, country).البلدRow)

        ' Both relations that use the requests table are removed first, because a table that is
        ' still part of a relation cannot be removed.
        clone.Relations.Remove("طلبات الصرفالاذن")
        clone.Relations.Remove("طلبات الصرفجدول طلبات الصرف-اصناف")
        clone.Tables.Remove("طلبات الصرف")
        ' Once the table is gone, its typed property returns Nothing while the other tables stay
        ' reachable.
        Assert.Null(clone.طلبات_الصرف)
        Assert.NotNull(clone.الاذن)
    End Sub

    <Fact>
    Public Sub KeysNumberThemselvesFromMinusOne()
        Dim ds As New مخازنDataSet()
        ' Self-numbered keys start at -1 and step down by 1 in the order rows are added, and each
        ' table keeps its own count.
        Dim unit1 = ds.الوحدات.AddالوحداتRow("قطعة")
        Dim unit2 = ds.الوحدات.AddالوحداتRow("علبة")
        Dim catalog1 = ds.كتلوج_الاصناف.Addكتلوج_الاصنافRow("أدوات", Nothing)
        Dim catalog2 = ds.كتلوج_الاصناف.Addكتلوج_الاصنافRow("ورقيات", Nothing)
        Dim card1 = ds.بطاقة_الصنف.Addبطاقة_الصنفRow("قلم", unit1, 1, 1, 1, Nothing, catalog1)
        Dim card2 = ds.بطاقة_الصنف.Addبطاقة_الصنفRow("ورق", unit2, 1, 1, 1, Nothing, catalog2)
        Assert.Equal({-1, -2}, {unit1.رقم_الوحدة, unit2.رقم_الوحدة})
        Assert.Equal({-1, -2}, {catalog1.رقم_الكتلوج, catalog2.رقم_الكتلوج})
        Assert.Equal({-1, -2}, {card1.رقم_الصنف, card2.رقم_الصنف})
    End Sub

    <Fact>
    Public Sub NullTypedColumnsThrowStrongTypingException()
        Dim ds As New مخازنDataSet()
        Dim request = ds.طلبات_الصرف.Addطلبات_الصرفRow(7, #1/5/2026#, Nothing)
        ' Reading a typed column that holds DBNull throws StrongTypingException, and the message
        ' names both the column and its table.
        request.SetتاريخهNull()
        Assert.True(request.IsتاريخهNull())
        Assert.True(request._Isالادارة_الطالبه_مخزنNull())
        Dim e = Assert.Throws(Of Global.System.Data.StrongTypingException)(Function() request.تاريخه)
        Assert.Equal("The value for column 'تاريخه' in table 'طلبات الصرف' is DBNull.", e.Message)
        Assert.Throws(Of Global.System.Data.StrongTypingException)(Function() request._الادارة_الطالبه_مخزن)

        ' A new row added without any values has all of its columns null, including its foreign
        ' keys.
        Dim move = ds._جدول_مخازن___اصناف.New_جدول_مخازن___اصنافRow()
        ds._جدول_مخازن___اصناف.Add_جدول_مخازن___اصنافRow(move)
        Assert.True(move.Isالكمية_الواردةNull())
        e = Assert.Throws(Of Global.System.Data.StrongTypingException)(Function() move.الكمية_الواردة)
        Assert.Equal("The value for column 'الكمية الواردة' in table 'جدول مخازن - اصناف' is DBNull.", e.Message)
        Assert.Throws(Of Global.System.Data.StrongTypingException)(Function() move.السنه_الماليه)
        ' A parent member returns Nothing for a null key instead of throwing.
        Assert.Null(move.الاذنRow)
    End Sub

    <Fact>
    Public Sub SecondRowWithTheSameKeyThrowsConstraintException()
        Dim ds As New مخازنDataSet()
        ds.البلد.AddالبلدRow(20, "مصر", Nothing)
        ds.طلبات_الصرف.Addطلبات_الصرفRow(7, #1/5/2026#, Nothing)
        ' A second row with an existing primary key throws ConstraintException, and the failed add
        ' leaves the table unchanged.
        Assert.Throws(Of Global.System.Data.ConstraintException)(Function() ds.البلد.AddالبلدRow(20, "مكرر", Nothing))
        Assert.Throws(Of Global.System.Data.ConstraintException)(Function() ds.طلبات_الصرف.Addطلبات_الصرفRow(7, #1/6/2026#, Nothing))
        Assert.Equal(1, ds.طلبات_الصرف.Count)
    End Sub

    <Fact>
    Public Sub SchemaGoesIntoTheSchemaSetOnce()
        ' After twelve calls that each add a schema to the set, the set holds only one.
        Dim xs As New XmlSchemaSet()
        مخازنDataSet.GetTypedDataSetSchema(xs)
        مخازنDataSet.GetTypedDataSetSchema(xs)
        مخازنDataSet.الاذنDataTable.GetTypedTableSchema(xs)
        مخازنDataSet.الارصدة_الافتتاحيةDataTable.GetTypedTableSchema(xs)
        مخازنDataSet.البلدDataTable.GetTypedTableSchema(xs)
        مخازنDataSet.المخزنDataTable.GetTypedTableSchema(xs)
        مخازنDataSet.الوحداتDataTable.GetTypedTableSchema(xs)
        مخازنDataSet.بطاقة_الصنفDataTable.GetTypedTableSchema(xs)
        مخازنDataSet._جدول_طلبات_الصرف_اصنافDataTable.GetTypedTableSchema(xs)
        مخازنDataSet._جدول_مخازن___اصنافDataTable.GetTypedTableSchema(xs)
        مخازنDataSet.طلبات_الصرفDataTable.GetTypedTableSchema(xs)
        مخازنDataSet.كتلوج_الاصنافDataTable.GetTypedTableSchema(xs)
        Assert.Equal(1, xs.Count)
    End Sub

End Class
