Imports kssq

''' <summary>
''' Checks the tb adapter against kssq.mdb. Insert and the 142-argument Update overload are found by
''' reflection and invoked with positional arrays. FillBy2 reloads a fresh dataset after each write,
''' so every assertion reads stored rows rather than in-memory edits. The counts expect 116 draws
''' before the insert.
''' </summary>
Module DataStoreTests
    Private Function Fill() As kssqDataSet
        Dim ds As New kssqDataSet
        Call New kssqDataSetTableAdapters.tbTableAdapter().FillBy2(ds.tb)
        Return ds
    End Function

    Public Sub TestAdapterInsertUpdateTableAndUpdateOverloadReadBack()
        Dim ta As New kssqDataSetTableAdapters.tbTableAdapter
        Dim values(109) As Object
        ' Index 0 is snid, 1 the red draw, 2 the blue and 32 the h0 picture; every other entry
        ' stays Nothing.
        values(0) = "2009200" : values(1) = "01 02 03 04 05 06" : values(2) = "07" : values(32) = New Byte() {1, 2, 3}
        Same(1, GetType(kssqDataSetTableAdapters.tbTableAdapter).GetMethod("Insert").Invoke(ta, values), "inserted")
        Dim ds As kssqDataSet = Fill()
        Same(117, ds.tb.Rows.Count, "rows")
        ' 2009200 sorts after every stored snid, so the snid ordering puts it last, at index 116.
        Same("2009200", ds.tb.Rows(116)("snid"), "last row by snid")
        Same("01 02 03 04 05 06", ds.tb.FindBysnid("2009200")(1), "wardred")
        Same("1,2,3", String.Join(",", CType(ds.tb.FindBysnid("2009200")("h0"), Byte())), "h0")

        ds.tb.FindBysnid("2009200")(2) = "09"
        ds.tb.FindBysnid("2009040")(1) = "02 05 11 18 24 30"
        ' Each of the two rows has one modified column, so two rows are written.
        Same(2, ta.Update(ds.tb), "rows updated through Update(tb)")
        ds = Fill()
        Same("09", ds.tb.FindBysnid("2009200")(2), "wardblue")
        Same("02 05 11 18 24 30", ds.tb.FindBysnid("2009040")(1), "wardred of 2009040")

        ' The first-commit overload: new values, Original_snid, then an is-null flag and the original of each text column.
        Dim update As Reflection.MethodInfo = GetType(kssqDataSetTableAdapters.tbTableAdapter).GetMethods().First(Function(m) m.Name = "Update" AndAlso m.GetParameters().Length = 142)
        Dim args(141) As Object
        args(0) = "2009200" : args(1) = "11 12 13 14 15 16" : args(2) = "09" : args(3) = "01 02"
        args(110) = "2009200" : args(111) = "01 02 03 04 05 06" : args(112) = "09"
        Same(1, update.Invoke(ta, args), "rows changed by the overload")
        ds = Fill()
        Same("11 12 13 14 15 16", ds.tb.FindBysnid("2009200")(1), "wardred after the overload")
        Same("01 02", ds.tb.FindBysnid("2009200")(3), "k_blue after the overload")
        ' args(32), the h0 position, is left Nothing, so the overload writes a null over the
        ' stored picture.
        Check(IsDBNull(ds.tb.FindBysnid("2009200")("h0")), "h0 cleared by the overload")

        ' An original that no longer matches changes nothing.
        args(1) = "20 21 22 23 24 25" : args(111) = "01 02 03 04 05 06"
        ' The stored red draw is now 11 12 13 14 15 16, so an original of 01 02 03 04 05 06 fails
        ' the WHERE match and no row changes.
        Same(0, update.Invoke(ta, args), "rows changed with a stale original")
        Same("11 12 13 14 15 16", Fill().tb.FindBysnid("2009200")(1), "wardred kept")
    End Sub
End Module
