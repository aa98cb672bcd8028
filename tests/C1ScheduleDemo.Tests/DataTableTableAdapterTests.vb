' Runs DataSet1TableAdapters.DataTableTableAdapter against the PostgreSQL that start-db.sh starts.
' Every test starts from an empty calendarevents table, so the tests of this class run one at a time.
Public Class DataTableTableAdapterTests
    ''' <summary>
    ''' Only Sql uses this connection string, to prepare and inspect the table directly without
    ''' going through the adapter under test.
    ''' </summary>
    Private Const ConnectionString As String = "Host=127.0.0.1;Database=drabezo_test2;Username=postgres"

    ''' <summary>
    ''' xUnit creates a new instance for each test, so each test gets a fresh adapter and a
    ''' ClearBeforeFill change does not carry over to another test.
    ''' </summary>
    Private ReadOnly adapter As New DataSet1TableAdapters.DataTableTableAdapter()

    Public Sub New()
        ' Emptying the table and restarting its identity before each test means the first inserted
        ' row gets eventid 1, and counts and subjects start from nothing.
        Sql("TRUNCATE calendarevents RESTART IDENTITY")
    End Sub

    ' Runs one statement, with @p0, @p1 ... bound to values, and returns its first value.
    Private Shared Function Sql(ByVal text As String, ByVal ParamArray values() As Object) As Object
        ' Each call opens and disposes its own connection, so each statement runs and commits on
        ' its own.
        Using connection As New Npgsql.NpgsqlConnection(ConnectionString)
            connection.Open()
            Using command As New Npgsql.NpgsqlCommand(text, connection)
                For i As Integer = 0 To values.Length - 1
                    ' Values bind in order, so the second value becomes @p1. Nothing is bound as
                    ' DBNull.Value so that it reaches the database as SQL NULL.
                    command.Parameters.AddWithValue("p" & i, If(values(i), DBNull.Value))
                Next
                ' ExecuteScalar returns the first column of the first row, or Nothing when the
                ' statement returns no rows, as with TRUNCATE.
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Function Subjects() As Object
        ' Sorting inside string_agg makes the result independent of row order, so rows b and a
        ' give "a,b". An empty table gives DBNull.
        Return Sql("SELECT string_agg(subject, ',' ORDER BY subject) FROM calendarevents")
    End Function

    Private Shared Function Value(ByVal row As DataRow, ByVal column As String, ByVal version As DataRowVersion) As Object
        ' Turns DBNull into Nothing so the adapter methods receive Nothing for null. Asking for
        ' the Original version of a row that was never loaded or accepted throws, so callers pass
        ' loaded rows.
        Return If(row.IsNull(row.Table.Columns(column), version), Nothing, row(column, version))
    End Function

    ' The adapter's Update(...) with the row's current values and its original values.
    Private Function UpdateEvent(ByVal row As DataRow) As Integer
        ' c reads the values to write. o reads the values as loaded, which the adapter matches
        ' against the stored row, starting with eventid.
        Dim c = Function(column As String) Value(row, column, DataRowVersion.Current)
        Dim o = Function(column As String) Value(row, column, DataRowVersion.Original)
        ' The arguments follow the table's column order: current values without eventid first,
        ' then every original value starting with eventid. Shifting one argument would write or
        ' match the wrong column.
        Return adapter.Update(c("startdatetime"), c("enddatetime"), c("recurrencestate"), c("subject"), c("location"),
            c("body"), c("busystatus"), c("importancelevel"), c("labelid"), c("scheduleid"), c("recurrencepatternid"),
            c("isrecurrenceexceptiondeleted"), c("rexceptionstarttimeorig"), c("rexceptionendtimeorig"), c("isalldayevent"),
            c("ismeeting"), c("isprivate"), c("isreminder"), c("reminderminutesbeforestart"), c("remaindersoundfile"),
            c("custompropertiesxmldata"), c("customiconsids"), c("created"), c("modified"), c("uid"), c("identifiant_sync"),
            c("etag"), o("eventid"), o("startdatetime"), o("enddatetime"), o("recurrencestate"), o("subject"), o("location"),
            o("body"), o("busystatus"), o("importancelevel"), o("labelid"), o("scheduleid"), o("recurrencepatternid"),
            o("isrecurrenceexceptiondeleted"), o("rexceptionstarttimeorig"), o("rexceptionendtimeorig"), o("isalldayevent"),
            o("ismeeting"), o("isprivate"), o("isreminder"), o("reminderminutesbeforestart"), o("remaindersoundfile"),
            o("custompropertiesxmldata"), o("customiconsids"), o("created"), o("modified"), o("uid"), o("identifiant_sync"),
            o("etag"))
    End Function

    ' The adapter's Delete(...) with the row's original values.
    Private Function DeleteEvent(ByVal row As DataRow) As Integer
        Dim o = Function(column As String) Value(row, column, DataRowVersion.Original)
        ' Delete takes only original values, eventid first, in the table's column order.
        Return adapter.Delete(o("eventid"), o("startdatetime"), o("enddatetime"), o("recurrencestate"), o("subject"), o("location"),
            o("body"), o("busystatus"), o("importancelevel"), o("labelid"), o("scheduleid"), o("recurrencepatternid"),
            o("isrecurrenceexceptiondeleted"), o("rexceptionstarttimeorig"), o("rexceptionendtimeorig"), o("isalldayevent"),
            o("ismeeting"), o("isprivate"), o("isreminder"), o("reminderminutesbeforestart"), o("remaindersoundfile"),
            o("custompropertiesxmldata"), o("customiconsids"), o("created"), o("modified"), o("uid"), o("identifiant_sync"),
            o("etag"))
    End Function

    <Fact>
    Public Sub FillAndGetDataLoadEveryEventWithItsValues()
        ' RETURNING eventid hands back the id the database gave. The second insert gets the next
        ' id, which the loop finds as standup + 1.
        Dim standup = Sql("INSERT INTO calendarevents (startdatetime, busystatus, subject) VALUES (@p0, @p1, @p2) RETURNING eventid",
                          #2026-12-16 09:30#, 2, "Standup")
        Sql("INSERT INTO calendarevents (startdatetime) VALUES (@p0)", #2026-12-17 14:00#)
        Dim events As New DataSet1()
        Assert.Equal(2, adapter.Fill(events.DataTable))
        ' Checks both ways of loading, Fill into an existing table and GetData. Rows.Find works
        ' only if each table is keyed by eventid.
        For Each table As DataTable In {events.DataTable, adapter.GetData()}
            Assert.Equal(2, table.Rows.Count)
            Dim row As DataRow = table.Rows.Find(standup)
            Assert.Equal(#2026-12-16 09:30#, row("startdatetime"))
            Assert.Equal(2, row("busystatus"))
            Assert.Equal("Standup", row("subject"))
            ' The second event was inserted without a subject, so its subject must load as null.
            Assert.True(table.Rows.Find(CInt(standup) + 1).IsNull("subject"))
        Next
    End Sub

    <Fact>
    Public Sub UpdateOfTheDataSetSavesAddedChangedAndDeletedRows()
        Sql("INSERT INTO calendarevents (subject) VALUES ('kept'), ('changed'), ('deleted')")
        Dim events As New DataSet1()
        adapter.Fill(events.DataTable)
        Dim table As DataTable = events.DataTable
        table.Select("subject = 'changed'")(0)("subject") = "changed again"
        ' Delete only marks the row as deleted, so Update can still send its removal.
        table.Select("subject = 'deleted'")(0).Delete()
        Dim added As DataRow = table.NewRow()
        added("subject") = "added"
        added("startdatetime") = #2026-12-18 08:00#
        ' Until it is saved, the new row holds eventid -1 from the table's negative seed.
        table.Rows.Add(added)
        ' One insert, one update and one delete give 3; the unchanged row adds nothing.
        Assert.Equal(3, adapter.Update(events))
        Assert.Equal("added,changed again,kept", Subjects())
        ' The table in memory, sorted the same way, must agree with the database after the save.
        Assert.Equal(String.Join(",", table.Select("", "subject").Select(Function(row) row("subject"))), Subjects())
        Assert.Equal(#2026-12-18 08:00#, Sql("SELECT startdatetime FROM calendarevents WHERE subject = 'added'"))
        ' The saved row carries the eventid that the database gave it, so it can be changed and saved again.
        Assert.Equal(Sql("SELECT eventid FROM calendarevents WHERE subject = 'added'"), added("eventid"))
        added("subject") = "added, then changed"
        ' Only the edited row has changes now, so a single statement runs and Update returns 1.
        Assert.Equal(1, adapter.Update(events))
        Assert.Equal("added, then changed,changed again,kept", Subjects())
    End Sub

    <Fact>
    Public Sub InsertAddsOneEvent()
        ' Insert takes every column except eventid, in table order, and Nothing arguments are
        ' stored as null.
        Assert.Equal(1, adapter.Insert(#2026-12-16 09:00#, #2026-12-16 10:00#, Nothing, "Review", "Room 1", Nothing, 1,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, "icons", Nothing, Nothing, "uid-1", Nothing, Nothing))
        ' concat_ws skips nulls, so the body left as Nothing adds no trailing separator. The
        ' string shows that each argument landed in its column.
        Assert.Equal("2026-12-16 10:00:00|Review|Room 1|1|icons|uid-1",
                     Sql("SELECT concat_ws('|', enddatetime, subject, location, busystatus, customiconsids, uid, body) FROM calendarevents"))
    End Sub

    <Fact>
    Public Sub UpdateByOriginalValuesChangesOneEvent()
        Sql("INSERT INTO calendarevents (startdatetime, subject, location) VALUES (@p0, 'Lunch', 'Canteen')", #2026-12-16 12:00#)
        ' Rows from GetData hold the stored values as their originals, which UpdateEvent sends as
        ' the match.
        Dim row As DataRow = adapter.GetData().Rows(0)
        row("subject") = "Late lunch"
        Assert.Equal(1, UpdateEvent(row))
        Assert.Equal("Late lunch", Subjects())
    End Sub

    <Fact>
    Public Sub DeleteByOriginalValuesRemovesOneEvent()
        Sql("INSERT INTO calendarevents (startdatetime, subject, busystatus) VALUES (@p0, 'Gone', 3)", #2026-12-16 12:00#)
        ' All the original values, including busystatus 3 and the many nulls, must match for
        ' exactly one row to go.
        Assert.Equal(1, DeleteEvent(adapter.GetData().Rows(0)))
        ' count(*) yields a bigint, which arrives as Long, hence 0L.
        Assert.Equal(0L, Sql("SELECT count(*) FROM calendarevents"))
    End Sub

    <Fact>
    Public Sub ClearBeforeFillReplacesOrKeepsWhatTheTableHeld()
        Sql("INSERT INTO calendarevents (subject) VALUES ('stored')")
        Dim events As New DataSet1()
        For i As Integer = 1 To 3
            events.DataTable.Rows.Add(events.DataTable.NewRow())
        Next
        ' With clearing off, the three blank rows with ids -1, -2 and -3 stay and the one stored
        ' row is added, giving 4.
        adapter.ClearBeforeFill = False
        adapter.Fill(events.DataTable)
        Assert.Equal(4, events.DataTable.Rows.Count)
        adapter.ClearBeforeFill = True
        ' With clearing on, the table is emptied first and ends up holding only the stored row.
        adapter.Fill(events.DataTable)
        Assert.Equal(1, events.DataTable.Rows.Count)
    End Sub

    <Fact>
    Public Sub StaleOriginalValuesChangeNothing()
        Sql("INSERT INTO calendarevents (subject) VALUES ('Planning')")
        Dim events As New DataSet1()
        adapter.Fill(events.DataTable)
        ' Changing the stored subject after Fill makes the row's original subject stale.
        Sql("UPDATE calendarevents SET subject = 'Planning (moved)'")
        Dim row As DataRow = events.DataTable.Rows(0)
        row("subject") = "Planning (cancelled)"
        ' A matching update that finds no row is reported by Update as a concurrency exception
        ' rather than a count.
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(events))
        ' The direct methods return 0 instead of throwing, and neither changes the stored row.
        Assert.Equal(0, UpdateEvent(row))
        Assert.Equal(0, DeleteEvent(row))
        Assert.Equal("Planning (moved)", Subjects())
    End Sub

    <Fact>
    Public Sub NullOriginalValuesStillFindTheEvent()
        ' Every column except eventid and body is null, so matching must treat a null original as
        ' equal to a stored null.
        Sql("INSERT INTO calendarevents (body) VALUES ('a'), ('b'), ('c'), ('d')")
        Dim loaded As DataTable = adapter.GetData()
        Dim a As DataRow = loaded.Select("body = 'a'")(0)
        a("body") = "a2"
        Assert.Equal(1, UpdateEvent(a))
        Assert.Equal(1, DeleteEvent(loaded.Select("body = 'b'")(0)))
        Dim events As New DataSet1()
        adapter.Fill(events.DataTable)
        events.DataTable.Select("body = 'c'")(0)("body") = "c2"
        events.DataTable.Select("body = 'd'")(0).Delete()
        ' One modified row and one deleted row give 2, and this checks that null originals also
        ' match through Update(events).
        Assert.Equal(2, adapter.Update(events))
        Assert.Equal("a2,c2", Sql("SELECT string_agg(body, ',' ORDER BY body) FROM calendarevents"))
    End Sub
End Class
