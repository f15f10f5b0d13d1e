' The library's example: a day of the stores in a مخازنDataSet, printed through the
' typed parent and child members, then written as XML with its schema.
Module Program

    Sub Main(ByVal args() As String)
        ' Parent rows are added before their children because each child's Add method takes the
        ' parent row itself; the Nothing arguments leave those optional columns null.
        Dim ds As New مخازنDataSet()
        Dim country = ds.البلد.AddالبلدRow(20, "مصر", Nothing)
        ' Passing the country row as the last argument fills the store's country column from that
        ' row's key, here 20.
        Dim store = ds.المخزن.AddالمخزنRow(1, "المخزن الرئيسي", Nothing, country)
        Dim unit = ds.الوحدات.AddالوحداتRow("قطعة")
        Dim catalog = ds.كتلوج_الاصناف.Addكتلوج_الاصنافRow("أدوات مكتبية", Nothing)
        ' Each item card takes its unit and catalog rows as parents, so those rows must already
        ' exist in the dataset.
        Dim pen = ds.بطاقة_الصنف.Addبطاقة_الصنفRow("قلم", unit, 10, 5, 100, Nothing, catalog)
        Dim paper = ds.بطاقة_الصنف.Addبطاقة_الصنفRow("ورق", unit, 20, 10, 500, Nothing, catalog)
        Dim request = ds.طلبات_الصرف.Addطلبات_الصرفRow(7, #1/5/2026#, "الشؤون الادارية")
        ds._جدول_طلبات_الصرف_اصناف.Add_جدول_طلبات_الصرف_اصنافRow(pen, request, 3, #1/10/2026#)
        ds._جدول_طلبات_الصرف_اصناف.Add_جدول_طلبات_الصرف_اصنافRow(paper, request, 4, #1/12/2026#)
        Dim voucher = ds.الاذن.AddالاذنRow(100, "الشؤون الادارية", "المخزن الرئيسي", request, #1/6/2026#, "صرف")
        ' Both movement lines point at the same voucher, store and year, and differ only in item
        ' and issued quantity (3 and 4).
        ds._جدول_مخازن___اصناف.Add_جدول_مخازن___اصنافRow(#1/1/2026#, store, pen, voucher, 0, 0, 3, #1/6/2026#)
        ds._جدول_مخازن___اصناف.Add_جدول_مخازن___اصنافRow(#1/1/2026#, store, paper, voucher, 0, 0, 4, #1/6/2026#)
        ds.الارصدة_الافتتاحية.Addالارصدة_الافتتاحيةRow(pen, store, #1/1/2026#, 50D)

        ' Each request prints its item lines, which the relation finds through the generated child
        ' getter.
        For Each r As مخازنDataSet.طلبات_الصرفRow In ds.طلبات_الصرف
            ' Reading the department column throws StrongTypingException when it is null; every
            ' request added above sets it.
            Console.WriteLine("طلب {0} بتاريخ {1:yyyy-MM-dd} من {2}", r.رقم_الطلب, r.تاريخه, r._الادارة_الطالبه_مخزن)
            For Each line In r._Getجدول_طلبات_الصرف_اصنافRows()
                Console.WriteLine("  {0}: {1} {2}", line.بطاقة_الصنفRow.اسم_الصنف, line.الكمية_المطلوبة, line.بطاقة_الصنفRow.الوحداتRow.اسم_الوحدة)
            Next
        Next
        ' For each store, the country name comes through its parent country row and the vouchers
        ' through its movement children.
        For Each s As مخازنDataSet.المخزنRow In ds.المخزن
            Console.WriteLine("مخزن {0} في {1}", s.اسم_المخزن, s.البلدRow.اسم_البلد)
            For Each m In s._Getجدول_مخازن___اصنافRows()
                Console.WriteLine("  اذن {0}: {1} منصرف {2}", m.الاذنRow.رقم_الاذن, m.بطاقة_الصنفRow.اسم_الصنف, m.الكمية_المنصرفة)
            Next
        Next

        ' The output goes to the file named by the first argument, or to the console when there is
        ' none; WriteSchema puts the schema in front of the rows so ReadXml can rebuild the typed
        ' tables.
        If args.Length > 0 Then
            ds.WriteXml(args(0), Global.System.Data.XmlWriteMode.WriteSchema)
        Else
            ds.WriteXml(Console.Out, Global.System.Data.XmlWriteMode.WriteSchema)
        End If
    End Sub

End Module
