Imports PRIVIVEX.PRIVIVEXDataSetTableAdapters
Imports DS = PRIVIVEX.PRIVIVEXDataSet

' The data layer the jobs rest on: the module's two connections, the TableAdapters and the schema they read.
Public Class DataTests

    ' Adds one row through the adapter's Update(DataTable), as the forms save theirs.
    Private Shared Sub Add(ByVal adapter As Object, ByVal table As DataTable, ByVal ParamArray values() As Object)
        ' Values come as alternating column-name and value pairs, so the loop steps by two and
        ' reads the name at i and the value at i + 1. For example, ("CAR_CODE", "C1", "SET_DAY",
        ' "2026/05/10") sets two columns, at i = 0 and i = 2. An odd count of values runs past the
        ' end of the array.
        Dim row = table.NewRow()
        For i = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        ' Adding the row leaves it in the Added state, so the Update that follows sends it as an
        ' INSERT. Rows that an earlier Update already accepted are not sent again, which is why
        ' the same table can be reused for several Add calls.
        table.Rows.Add(row)
        ' The adapter is late-bound, so any TableAdapter can be passed in. The Update overload is
        ' picked at run time from the table's actual typed class.
        CallByName(adapter, "Update", CallType.Method, table)
    End Sub

    ' The number of rows that a Fill or FillBy of the adapter reads with these arguments.
    Private Shared Function Found(ByVal adapter As Object, ByVal fill As String, ByVal table As DataTable, ByVal ParamArray args() As Object) As Integer
        ' A new, empty instance of the same typed table is filled. The count then holds only the
        ' rows this query reads, and the caller's table and its pending rows are left as they
        ' were.
        Dim fresh = CType(Activator.CreateInstance(table.GetType()), DataTable)
        ' The table goes first and the filter arguments follow, matching Fill(table, args...). For
        ' example, Found(car, "FillByDate", cars, "2026/05/10") calls FillByDate(fresh,
        ' "2026/05/10").
        CallByName(adapter, fill, CallType.Method, New Object() {fresh}.Concat(args).ToArray())
        Return fresh.Rows.Count
    End Function

    ' A row written by Access_Execute and Access_Commit, with the #date# literal and True that the code
    ' writes, is read by a TableAdapter; the other connection's open reader doesn't stop a write and commit; after an
    ' SQL error (its message shown) the same connection goes on and commits, and the other connection's work stays;
    ' after an SQL error on the other connection both go on.
    <Fact>
    Public Sub ModuleConnectionsWriteAndReadAlongsideTheTableAdapters()
        StartMain()
        Dim stamp = New Date(2026, 3, 4, 5, 6, 7)
        UI(Sub()
               ' This reader stays open while the other connection inserts and commits. Read
               ' returning True shows it really holds a row when the writes begin.
               Dim open = PRIVIVEX.Module_PRIVIVEX.Access_Execute_Sub("SELECT * FROM ZALREVAN_SYSTEM")
               Assert.True(open.Read())
               ' The seconds in stamp make the later ENTRY_DAY comparison check the whole time,
               ' not just the day, after it passes through the #...# literal.
               PRIVIVEX.Module_PRIVIVEX.Access_Execute("INSERT INTO J_CAR (CAR_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY) VALUES ('C260001', '0', '0', #" & stamp & "#)")
               PRIVIVEX.Module_PRIVIVEX.Access_Execute("INSERT INTO J_CAR_YOTEI (CAR_CODE, SET_DAY, SY_YOTEI_FLG1) VALUES ('C260001', '2026/03/04', True)")
               ' The commit runs before the reader is closed, so it proves that the open reader
               ' doesn't hold the write back.
               PRIVIVEX.Module_PRIVIVEX.Access_Commit()
               open.Close()
           End Sub)
        Dim cars As New DS.J_CARDataTable
        Dim carAdapter As New J_CARTableAdapter
        ' A new adapter, reading outside the module's connections, sees exactly the one committed
        ' row. Fill returns the number of rows it read.
        Assert.Equal(1, carAdapter.Fill(cars))
        Assert.Equal(stamp, cars(0).ENTRY_DAY)
        Dim days As New DS.J_CAR_YOTEIDataTable
        Dim dayAdapter As New J_CAR_YOTEITableAdapter
        ' The day is passed as the same string written to SET_DAY, and the True flag must come
        ' back as a Boolean.
        Assert.Equal(1, dayAdapter.FillByDate(days, "2026/03/04"))
        Assert.True(days(0).SY_YOTEI_FLG1)

        UI(Sub()
               ' C260002 is written on the connection that Access_Commit_Sub commits. The failing
               ' INSERT is then sent on the other connection.
               PRIVIVEX.Module_PRIVIVEX.Access_Execute_Sub("INSERT INTO J_CAR (CAR_CODE, HISTORY_FLG, DIVISION_FLG) VALUES ('C260002', '0', '0')")
               PRIVIVEX.Module_PRIVIVEX.Access_Execute("INSERT INTO NO_SUCH_TABLE VALUES (1)")
               PRIVIVEX.Module_PRIVIVEX.Access_Commit_Sub()
               ' This DELETE matches the row inserted earlier: no NITEI_CODE, no SY_DAY_BIKOU and
               ' a True flag. Its effect shows the connection still works after its own SQL error.
               PRIVIVEX.Module_PRIVIVEX.Access_Execute("DELETE FROM J_CAR_YOTEI WHERE NITEI_CODE Is Null And SY_DAY_BIKOU Is Null And SY_YOTEI_FLG1=True")
               PRIVIVEX.Module_PRIVIVEX.Access_Commit()
               ' The error here comes from the other connection. The INSERT after it checks that
               ' the first connection goes on regardless.
               PRIVIVEX.Module_PRIVIVEX.Access_Execute_Sub("SELECT * FROM NO_SUCH_TABLE")
               PRIVIVEX.Module_PRIVIVEX.Access_Execute("INSERT INTO J_CAR (CAR_CODE, HISTORY_FLG, DIVISION_FLG) VALUES ('C260003', '0', '0')")
               PRIVIVEX.Module_PRIVIVEX.Access_Commit()
           End Sub)
        ' Messages collects the error texts that were shown. At least one of them must name the
        ' missing table.
        Assert.Contains(Messages, Function(m) m.Contains("NO_SUCH_TABLE"))
        ' An empty J_CAR_YOTEI means the DELETE, run after the failed INSERT on the same
        ' connection, was committed.
        Assert.Equal(0, Query("SELECT * FROM J_CAR_YOTEI").Rows.Count)
        ' The three rows are C260001, C260002 (kept although the other connection failed) and
        ' C260003 (written after the error on the other connection).
        Assert.Equal(3, Query("SELECT * FROM J_CAR").Rows.Count)
    End Sub

    ' Every Fill and FillBy of every TableAdapter runs on the schema that the build makes, so do the tables
    ' and queries that only the hand-written SQL reads, and Jisya_Data_Set reads the system row.
    <Fact>
    Public Sub EveryAdapterQueryAndHandWrittenViewRunsOnTheBuiltSchema()
        StartMain()
        ' Every type in the dataset's assembly whose name ends in TableAdapter is counted. Pinning
        ' the count at 29 makes the test fail when an adapter is added or removed without the test
        ' being updated.
        Dim adapters = GetType(J_CARTableAdapter).Assembly.GetTypes().Where(Function(t) t.Name.EndsWith("TableAdapter"))
        Assert.Equal(29, adapters.Count())
        For Each type In adapters
            Dim adapter = Activator.CreateInstance(type)
            For Each fill In type.GetMethods().Where(Function(m) m.Name.StartsWith("Fill"))
                ' The first parameter gets a new, empty typed table, and every other parameter
                ' gets the string "x". The FillBy parameters are therefore expected to accept a
                ' String. Only whether each query runs is checked here, not what it returns.
                Dim args = fill.GetParameters().Select(Function(p) If(p.Position = 0, Activator.CreateInstance(p.ParameterType), CObj("x"))).ToArray()
                fill.Invoke(adapter, args)
            Next
        Next
        UI(Sub()
               For Each source In {"WIN_SET", "BPS_PURU", "VIEW_CAR_SYOHIN", "VIEW_CAR_SAGYO"}
                   ' Each reader is closed at once, so no reader stays open on the module
                   ' connection for the next query.
                   PRIVIVEX.Module_PRIVIVEX.Access_Execute("SELECT * FROM " & source).Close()
               Next
               PRIVIVEX.Module_PRIVIVEX.Jisya_Data_Set()
           End Sub)
        ' An empty Messages means none of the queries or Jisya_Data_Set raised an error that the
        ' module shows.
        Assert.Empty(Messages)
        ' Query reads straight from the database. Its DB_Ver value must equal the module's DB_Ver,
        ' compared as strings.
        Assert.Equal(CStr(Query("SELECT DB_Ver FROM ZALREVAN_SYSTEM").Rows(0)(0)), PRIVIVEX.Module_PRIVIVEX.DB_Ver)
        Assert.True(PRIVIVEX.Module_PRIVIVEX.sData_UseF_CAR)
    End Sub

    ' The five adapters that were in pieces read back what their Update(DataTable) wrote, by code and by
    ' day range, and not outside it; a changed row is written back through the update that checks the original values.
    <Fact>
    Public Sub CompletedAdaptersReadTheirRowsByCodeAndDayRange()
        Fresh()
        Dim car As New J_CAR_YOTEITableAdapter, cars As New DS.J_CAR_YOTEIDataTable
        ' Only C1 has a NITEI_CODE and a True flag. C2 sits two days later, so it falls outside
        ' the ranges tried below.
        Add(car, cars, "CAR_CODE", "C1", "SET_DAY", "2026/05/10", "NITEI_CODE", "N1", "ENTRY_DAY", Now, "SY_YOTEI_FLG1", True)
        Add(car, cars, "CAR_CODE", "C2", "SET_DAY", "2026/05/12", "ENTRY_DAY", Now)
        Assert.Equal(1, Found(car, "FillByDate", cars, "2026/05/10"))
        ' The range 05/01 to 05/10 still reads C1 on the 10th, so this query includes its end day.
        ' The next check shows that 05/11 to 05/31 leaves C1 out.
        Assert.Equal(1, Found(car, "FillBy_cCodeDayDay", cars, "C1", "2026/05/01", "2026/05/10"))
        Assert.Equal(0, Found(car, "FillBy_cCodeDayDay", cars, "C1", "2026/05/11", "2026/05/31"))
        Assert.Equal(1, Found(car, "FillBy_nCode", cars, "N1"))
        cars.Clear()
        ' The table is cleared first because Fill merges into the rows already present. The
        ' reloaded row is Unchanged until it is edited.
        car.FillBy_cCodeDayDay(cars, "C1", "2026/05/10", "2026/05/10")
        cars(0).SY_DAY_BIKOU = "remark"
        ' Update returns the number of rows written. A 1 means the update matched the row by its
        ' original values, including the ENTRY_DAY taken from Now and the null columns.
        Assert.Equal(1, car.Update(cars))
        Assert.Equal("remark", CStr(Query("SELECT SY_DAY_BIKOU FROM J_CAR_YOTEI WHERE CAR_CODE='C1'").Rows(0)(0)))

        Dim staff As New J_SYAIN_YOTEITableAdapter, staffDays As New DS.J_SYAIN_YOTEIDataTable
        Add(staff, staffDays, "SYAIN_CODE", "S1", "SET_DAY", "2026/05/10", "NITEI_CODE", "N1")
        Add(staff, staffDays, "SYAIN_CODE", "S1", "SET_DAY", "2026/06/01")
        Assert.Equal(1, Found(staff, "FillByDate", staffDays, "2026/06/01"))
        ' Both S1 rows, on 05/10 and 06/01, fall inside a range that starts and ends on those
        ' days.
        Assert.Equal(2, Found(staff, "FillBy_sCodeDayDay", staffDays, "S1", "2026/05/10", "2026/06/01"))
        Assert.Equal(0, Found(staff, "FillBy_sCodeDayDay", staffDays, "S2", "2026/05/10", "2026/06/01"))
        Assert.Equal(1, Found(staff, "FillBy_nCode", staffDays, "N1"))

        Dim site As New T_GENBATableAdapter, sites As New DS.T_GENBADataTable
        Add(site, sites, "GENBA_CODE", "G1", "TORIHIKI_CODE", "T1")
        Add(site, sites, "GENBA_CODE", "G2", "TORIHIKI_CODE", "T2")
        ' Plain Fill has no filter and reads both site rows.
        Assert.Equal(2, Found(site, "Fill", sites))
        Assert.Equal(1, Found(site, "FillBy_gCode", sites, "G2"))
        Assert.Equal(1, Found(site, "FillBy_tCode", sites, "T1"))
        Dim customer As New T_KAISYATableAdapter, customers As New DS.T_KAISYADataTable
        Add(customer, customers, "TORIHIKI_CODE", "T1")
        Add(customer, customers, "TORIHIKI_CODE", "T2")
        Assert.Equal(1, Found(customer, "FillBy_tCode", customers, "T2"))
        Dim person As New J_SYAINTableAdapter, people As New DS.J_SYAINDataTable
        Add(person, people, "SYAIN_CODE", "S1")
        Assert.Equal(1, Found(person, "Fill", people))
    End Sub

    ' Each master table's adapter reads back a row added through its Update(DataTable) with its Fill or
    ' FillBy, and a deleted row is gone.
    <Fact>
    Public Sub MasterAdaptersAddReadAndDelete()
        Fresh()
        Dim cases As New List(Of Tuple(Of Object, DataTable, String, Object(), Object()))
        ' Each tuple holds the adapter, its typed table, the name of the read method, the key
        ' column and value that Add writes, and the read method's arguments. An empty argument
        ' array means an unfiltered Fill.
        cases.Add(Tuple.Create(Of Object, DataTable, String, Object(), Object())(New J_BIHINTableAdapter, New DS.J_BIHINDataTable, "Fill", {"BIHIN_CODE", "B1"}, {}))
        cases.Add(Tuple.Create(Of Object, DataTable, String, Object(), Object())(New J_CARTableAdapter, New DS.J_CARDataTable, "Fill", {"CAR_CODE", "C1"}, {}))
        cases.Add(Tuple.Create(Of Object, DataTable, String, Object(), Object())(New J_KAISYATableAdapter, New DS.J_KAISYADataTable, "Fill", {"JISYA_NAME", "K"}, {}))
        cases.Add(Tuple.Create(Of Object, DataTable, String, Object(), Object())(New J_STATUS_MSTTableAdapter, New DS.J_STATUS_MSTDataTable, "Fill", {"ST_SERIAL", "ST1"}, {}))
        cases.Add(Tuple.Create(Of Object, DataTable, String, Object(), Object())(New ZALREVAN_SYSTEMTableAdapter, New DS.ZALREVAN_SYSTEMDataTable, "Fill", {"DB_Ver", "x"}, {}))
        cases.Add(Tuple.Create(Of Object, DataTable, String, Object(), Object())(New J_SYOHIN_MSTTableAdapter, New DS.J_SYOHIN_MSTDataTable, "FillBy_Type", {"TYPE_S", "B"}, {"B"}))
        cases.Add(Tuple.Create(Of Object, DataTable, String, Object(), Object())(New J_SYOHIN_USETableAdapter, New DS.J_SYOHIN_USEDataTable, "FillByOyaCode", {"OYA_CODE", "G1"}, {"G1"}))
        cases.Add(Tuple.Create(Of Object, DataTable, String, Object(), Object())(New T_TANTOUTableAdapter, New DS.T_TANTOUDataTable, "FillByCode", {"TORIHIKI_CODE", "T1"}, {"T1"}))
        cases.Add(Tuple.Create(Of Object, DataTable, String, Object(), Object())(New T_GENBA_SYOHINTableAdapter, New DS.T_GENBA_SYOHINDataTable, "FillBy_gCode", {"GENBA_CODE", "G1"}, {"G1"}))
        cases.Add(Tuple.Create(Of Object, DataTable, String, Object(), Object())(New T_GENBA_YOTEI_STableAdapter, New DS.T_GENBA_YOTEI_SDataTable, "FillByGcode", {"GENBA_CODE", "G1"}, {"G1"}))
        For Each c In cases
            ' before counts the rows the read already finds, so the checks below hold whatever
            ' rows earlier cases or the fresh database leave behind.
            Dim before = Found(c.Item1, c.Item3, c.Item2, c.Item5)
            Add(c.Item1, c.Item2, c.Item4)
            ' The second row repeats the key column with the value "other". A filtered read such
            ' as FillBy_Type "B" therefore finds only the first row.
            Add(c.Item1, c.Item2, c.Item4(0), "other")
            ' An unfiltered Fill grows by two and a filtered read by one. For example, J_BIHIN
            ' goes from before to before + 2, while J_SYOHIN_MST with "B" goes to before + 1.
            Assert.Equal(before + If(c.Item5.Length = 0, 2, 1), Found(c.Item1, c.Item3, c.Item2, c.Item5))
            Dim read = CType(Activator.CreateInstance(c.Item2.GetType()), DataTable)
            ' The rows are read into a separate table, so they are Unchanged and only the deleted
            ' one is sent by Update.
            CallByName(c.Item1, c.Item3, CallType.Method, New Object() {read}.Concat(c.Item5).ToArray())
            ' The filter is built from the pair, for example "BIHIN_CODE='B1'". Single throws
            ' unless exactly one row matches.
            read.Select(CStr(c.Item4(0)) & "='" & CStr(c.Item4(1)) & "'").Single().Delete()
            CallByName(c.Item1, "Update", CallType.Method, read)
            ' After the delete, an unfiltered read is left with the "other" row (before + 1), and
            ' a filtered read is back to before.
            Assert.Equal(before + If(c.Item5.Length = 0, 1, 0), Found(c.Item1, c.Item3, c.Item2, c.Item5))
        Next
    End Sub

    ' The schedule, assignment and billing adapters read the rows of their code and day range and no others;
    ' the code-and-period queries take the day after the period's end, as their callers pass it.
    <Fact>
    Public Sub ScheduleAdaptersReadByCodeAndDayRange()
        Fresh()
        Dim nitei As New NITEI_MSTTableAdapter, schedules As New DS.NITEI_MSTDataTable
        Add(nitei, schedules, "NITEI_CODE", "N1", "N_SET_DAY", "2026/05/10", "N_TORIHIKI_CODE", "T1", "N_GENBA_CODE", "G1")
        Add(nitei, schedules, "NITEI_CODE", "N2", "N_SET_DAY", "2026/05/12", "N_TORIHIKI_CODE", "T1", "N_GENBA_CODE", "G2")
        ' Both schedules, on the 10th and the 12th, lie on the ends of the range, so both ends are
        ' included.
        Assert.Equal(2, Found(nitei, "FillByDayDay", schedules, "2026/05/10", "2026/05/12"))
        Assert.Equal(1, Found(nitei, "FillByDayDay", schedules, "2026/05/11", "2026/05/31"))
        Assert.Equal(1, Found(nitei, "FillByGcodeDayDay", schedules, "G1", "2026/05/01", "2026/05/11"))
        ' T1 has rows on the 10th and the 12th, but only one is read. The end day passed here is
        ' excluded, so 05/12 leaves out N2.
        Assert.Equal(1, Found(nitei, "FillByTcodeDayDay", schedules, "T1", "2026/05/10", "2026/05/12"))
        Assert.Equal(1, Found(nitei, "FillBy_nCode", schedules, "N2"))

        Dim bill As New N_SEIKYUTableAdapter, bills As New DS.N_SEIKYUDataTable
        Add(bill, bills, "NITEI_CODE", "N1", "SET_DAY", "2026/05/10", "TORIHIKI_CODE", "T1", "GENBA_CODE", "G1")
        Add(bill, bills, "NITEI_CODE", "N2", "SET_DAY", "2026/05/12", "TORIHIKI_CODE", "T1", "GENBA_CODE", "G2")
        Assert.Equal(2, Found(bill, "FillBy_DayDay", bills, "2026/05/10", "2026/05/12"))
        ' Both rows fall inside the period. Only N2 carries both T1 and G2, so one row is read.
        Assert.Equal(1, Found(bill, "FillBy_DDTG", bills, "2026/05/01", "2026/05/31", "T1", "G2"))
        Assert.Equal(1, Found(bill, "FillBy_nCode", bills, "N1"))
        Dim pay As New N_MEISAITableAdapter, pays As New DS.N_MEISAIDataTable
        Add(pay, pays, "NITEI_CODE", "N1", "SET_DAY", "2026/05/10", "MOTO_CODE", "S1")
        Add(pay, pays, "NITEI_CODE", "N2", "SET_DAY", "2026/05/12", "MOTO_CODE", "S1")
        ' The only S1 row from the 11th onward is N2 on the 12th. This query reads it, so its end
        ' day is included.
        Assert.Equal(1, Found(pay, "FillBy_mCode_DayDay", pays, "S1", "2026/05/11", "2026/05/12"))
        Assert.Equal(1, Found(pay, "FillBy_nCode", pays, "N2"))
        Dim buai As New N_BUAITableAdapter, buais As New DS.N_BUAIDataTable
        Add(buai, buais, "BUAI_SERIAL", "N1_01", "SET_DAY", "2026/05/10")
        Add(buai, buais, "BUAI_SERIAL", "N2_01", "SET_DAY", "2026/05/12")
        Assert.Equal(1, Found(buai, "FillByDayDay", buais, "2026/05/10", "2026/05/10"))
        ' No NITEI_CODE is written to N_BUAI, yet FillBy_nCode with N2 finds one row, the N2_01
        ' one.
        Assert.Equal(1, Found(buai, "FillBy_nCode", buais, "N2"))
        Dim other As New N_OTHERTableAdapter, others As New DS.N_OTHERDataTable
        Add(other, others, "NOTHER_SERIAL", "N1_01", "SET_DAY", "2026/05/10")
        Assert.Equal(1, Found(other, "FillByDayDay", others, "2026/05/10", "2026/05/10"))
        Assert.Equal(0, Found(other, "FillBy_nCode", others, "N2"))
        Dim sub_ As New N_SITAUKETableAdapter, subs As New DS.N_SITAUKEDataTable
        Add(sub_, subs, "NITEI_CODE", "N1")
        Assert.Equal(0, Found(sub_, "FillBy_nCode", subs, "N2"))
        Dim item As New N_SYOHINTableAdapter, items As New DS.N_SYOHINDataTable
        Add(item, items, "NITEI_CODE", "N1")
        Assert.Equal(1, Found(item, "FillBy_nCode", items, "N1"))
        Dim move As New J_BIHIN_MOVETableAdapter, moves As New DS.J_BIHIN_MOVEDataTable
        Add(move, moves, "BIHIN_CODE", "B1", "SET_DAY", "2026/05/10", "NITEI_CODE", "N1")
        Add(move, moves, "BIHIN_CODE", "B1", "SET_DAY", "2026/05/12")
        Assert.Equal(1, Found(move, "FillByDayDay", moves, "2026/05/12", "2026/05/12"))
        ' Both B1 rows are on the range's days, 05/10 and 05/12, but only one is read, because the
        ' end day is excluded.
        Assert.Equal(1, Found(move, "FillBy_bCodeDayDay", moves, "B1", "2026/05/10", "2026/05/12"))
        Assert.Equal(1, Found(move, "FillBy_nCode", moves, "N1"))

        ' The views list the availability rows with the names of their schedule.
        Dim car As New J_CAR_YOTEITableAdapter, cars As New DS.J_CAR_YOTEIDataTable
        ' These rows are added to fresh tables. C1 and S1 point at schedule N1, which was added
        ' above, while C2 has no schedule.
        Add(car, cars, "CAR_CODE", "C1", "SET_DAY", "2026/05/10", "NITEI_CODE", "N1")
        Add(car, cars, "CAR_CODE", "C2", "SET_DAY", "2026/05/12")
        Dim staff As New J_SYAIN_YOTEITableAdapter, staffDays As New DS.J_SYAIN_YOTEIDataTable
        Add(staff, staffDays, "SYAIN_CODE", "S1", "SET_DAY", "2026/05/10", "NITEI_CODE", "N1")
        Dim carList As New VIEW_NITEI_CAR_LISTTableAdapter, carRows As New DS.VIEW_NITEI_CAR_LISTDataTable
        ' The view reads both car rows in the range, including C2, which has no schedule.
        Assert.Equal(2, Found(carList, "FillByDayDay", carRows, "2026/05/10", "2026/05/12"))
        ' C2's only row is on the 12th and has no NITEI_CODE, and this query reads none for it.
        Assert.Equal(0, Found(carList, "FillBy_cCodeDayDay", carRows, "C2", "2026/05/01", "2026/05/12"))
        Dim staffList As New VIEW_NITEI_SYAIN_LISTTableAdapter, staffRows As New DS.VIEW_NITEI_SYAIN_LISTDataTable
        Assert.Equal(1, Found(staffList, "FillBy_sCodeDayDay", staffRows, "S1", "2026/05/10", "2026/05/11"))
        Dim carPick As New VIEW_CAR_GENBA_LISTTableAdapter, carPicks As New DS.VIEW_CAR_GENBA_LISTDataTable
        ' Only C1 has a row on the 10th, and that row is tied to N1.
        Assert.Equal(1, carPick.FillBy_Date(carPicks, "2026/05/10"))
        Assert.Equal("C1", carPicks(0).CAR_CODE)
        Dim staffPick As New VIEW_SYAIN_GENBA_LISTTableAdapter, staffPicks As New DS.VIEW_SYAIN_GENBA_LISTDataTable
        ' No staff row is on the 12th, so the staff pick list is empty.
        Assert.Equal(0, Found(staffPick, "FillBy_Date", staffPicks, "2026/05/12"))
    End Sub

End Class
