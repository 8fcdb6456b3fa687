' The table adapters and the TableAdapterManager against the SQL Server stand-in. Each test marks its
' rows with a new tag, so that runs on one database do not meet.
Public Class TableAdapterTests

    Private Shared Function NewTag() As String
        ' The "N" format gives 32 hex digits without dashes. The first 12 make a tag that needs no
        ' escaping inside the quoted Select filters.
        Return Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function

    <Test>
    Public Sub EventLogInsertReadUpdateDelete()
        Dim adapter As New EventLogTableAdapter()
        Dim tag As String = NewTag()
        ' A millisecond part is included, so the read-back check compares the stored time to the
        ' millisecond.
        Dim time As New Date(2030, 1, 2, 3, 4, 5, 7)
        Assert.AreEqual(1, adapter.Insert(time, tag, 2))
        Dim row As Qualatia_DataBaseDataSet.EventLogRow = adapter.GetData().Select("EventContent = '" & tag & "'").Cast(Of Qualatia_DataBaseDataSet.EventLogRow)().Single()
        Assert.AreEqual({time, 2S}, {row.EventTime, row.EventCode})
        Dim id As Integer = CInt(row("ID"))
        ' Update takes the new values, then the ID, then the original values. It changes one row
        ' only while those originals still match.
        Assert.AreEqual(1, adapter.Update(time, tag & "2", 3, id, time, tag, 2))
        ' The same originals are now stale, so no row matches and 0 is returned. Delete below
        ' behaves the same way.
        Assert.AreEqual(0, adapter.Update(time, tag & "3", 3, id, time, tag, 2))
        Assert.AreEqual(0, adapter.Delete(id, time, tag, 2))
        Assert.AreEqual(1, adapter.Delete(id, time, tag & "2", 3))
        ' A null content is refused with ArgumentNullException.
        Assert.Throws(Of ArgumentNullException)(Sub() adapter.Insert(time, Nothing, 1))
    End Sub

    <Test>
    Public Sub SheduleInsertReadUpdateDelete()
        Dim adapter As New SheduleTableAdapter()
        Dim n As TimeSpan? = Nothing
        Dim eight As TimeSpan? = New TimeSpan(8, 0, 0)
        Dim nine As TimeSpan? = New TimeSpan(9, 30, 15)
        ' The fourteen times are Mon_Start 8:00 and Mon_Stop 9:30:15, with the rest null.
        Assert.AreEqual(1, adapter.Insert(eight, nine, n, n, n, n, n, n, n, n, n, n, n, n))
        Dim table As New Qualatia_DataBaseDataSet.SheduleDataTable()
        adapter.Fill(table)
        ' The table may hold other rows, so the newest ID is taken as the one just inserted.
        Dim row As DataRow = table.Select("", "ID DESC")(0)
        Assert.AreEqual({eight.Value, nine.Value, DBNull.Value}, {row("Mon_Start"), row("Mon_Stop"), row("Sun_Stop")})
        Dim id As Integer = CInt(row("ID"))
        ' Fourteen new values come first, ending with Sun_Stop set to eight, then the ID, then
        ' fourteen originals. The null originals match the null columns.
        Assert.AreEqual(1, adapter.Update(nine, nine, n, n, n, n, n, n, n, n, n, n, n, eight, id, eight, nine, n, n, n, n, n, n, n, n, n, n, n, n))
        Assert.AreEqual(0, adapter.Update(nine, nine, n, n, n, n, n, n, n, n, n, n, n, n, id, eight, nine, n, n, n, n, n, n, n, n, n, n, n, n))
        Assert.AreEqual(0, adapter.Delete(id, nine, nine, n, n, n, n, n, n, n, n, n, n, n, n))
        ' Only the current Sun_Stop of eight lets the delete match.
        Assert.AreEqual(1, adapter.Delete(id, nine, nine, n, n, n, n, n, n, n, n, n, n, n, eight))
    End Sub

    <Test>
    Public Sub SystemSetInsertReadUpdateDelete()
        Dim adapter As New SystemSetTableAdapter()
        Dim password As String = NewTag()
        Assert.AreEqual(1, adapter.Insert(10, 20, 3, password, Nothing))
        Dim row As DataRow = adapter.GetData().Select("Password = '" & password & "'").Single()
        Assert.AreEqual({10, 20, 3, DBNull.Value}, {row("WalkTime"), row("ButtToButtTime"), row("NomberReceivers"), row("ComName")})
        Dim id As Integer = CInt(row("ID"))
        Assert.AreEqual(1, adapter.Update(11, 20, 3, password, "COM1", id, 10, 20, 3, password, Nothing))
        Assert.AreEqual(0, adapter.Update(12, 20, 3, password, "COM2", id, 10, 20, 3, password, Nothing))
        Assert.AreEqual(0, adapter.Delete(id, 11, 20, 3, password, Nothing))
        Assert.AreEqual(1, adapter.Delete(id, 11, 20, 3, password, "COM1"))
        Assert.Throws(Of ArgumentNullException)(Sub() adapter.Insert(1, 2, 3, Nothing, "COM1"))
    End Sub

    <Test>
    Public Sub UpdateAllSavesTablesInOneTransaction()
        ' Only the EventLog and SystemSet adapters are set, matching the two tables this test
        ' changes.
        Dim manager As New TableAdapterManager With {.EventLogTableAdapter = New EventLogTableAdapter(), .SystemSetTableAdapter = New SystemSetTableAdapter()}
        Dim dataSet As New Qualatia_DataBaseDataSet()
        Dim tag As String = NewTag()
        dataSet.Tables("EventLog").Rows.Add(Nothing, New Date(2033, 1, 1), tag, 1S)
        Dim settings As DataRow = dataSet.Tables("SystemSet").Rows.Add(Nothing, 1, 2, 3, tag, Nothing)
        ' One event and one settings row give 2 saved rows.
        Assert.AreEqual(2, manager.UpdateAll(dataSet))
        Assert.AreEqual(1, New EventLogTableAdapter().GetData().Select("EventContent = '" & tag & "'").Length)
        ' After a successful save, the changes are accepted, so later edits start from Unchanged.
        Assert.AreEqual(DataRowState.Unchanged, settings.RowState)

        ' The settings row is changed meanwhile, so its update fails and takes the new event with it.
        Assert.AreEqual(1, New SystemSetTableAdapter().Update(9, 2, 3, tag, Nothing, CInt(settings("ID")), 1, 2, 3, tag, Nothing))
        Dim rolledBack As DataRow = dataSet.Tables("EventLog").Rows.Add(Nothing, New Date(2033, 1, 2), tag & "2", 1S)
        settings("WalkTime") = 5
        ' The settings update matches no row, and the whole transaction is rolled back.
        Assert.Throws(Of DBConcurrencyException)(Sub() manager.UpdateAll(dataSet))
        Assert.AreEqual(0, New EventLogTableAdapter().GetData().Select("EventContent = '" & tag & "2'").Length)
        ' After the rollback, the rows keep their pending states, so a later UpdateAll would send
        ' both again.
        Assert.AreEqual({DataRowState.Added, DataRowState.Modified}, {rolledBack.RowState, settings.RowState})
    End Sub

End Class
