' ListEvents [<start> <end> <subject>]
' Adds the event given (if any) to the calendar, then lists every event.
Module Program
    ''' <summary>
    ''' Fewer than three arguments skips the insert and only lists the stored events; arguments
    ''' after the third are ignored.
    ''' </summary>
    Sub Main(ByVal args As String())
        Dim adapter As New DataSet1TableAdapters.DataTableTableAdapter()
        Dim events As New DataSet1()
        If args.Length >= 3 Then
            Dim row As DataRow = events.DataTable.NewRow()
            ' Parsing with the invariant culture makes the accepted date format the same on every
            ' machine. A string that cannot be read throws before anything is saved.
            row("startdatetime") = Date.Parse(args(0), Globalization.CultureInfo.InvariantCulture)
            row("enddatetime") = Date.Parse(args(1), Globalization.CultureInfo.InvariantCulture)
            row("subject") = args(2)
            events.DataTable.Rows.Add(row)
            ' Update saves the new row before Fill runs, so the listing that follows includes it.
            adapter.Update(events)
        End If
        adapter.Fill(events.DataTable)
        For Each row As DataRow In events.DataTable.Rows
            Console.WriteLine("{0}  {1:yyyy-MM-dd HH:mm}  {2:yyyy-MM-dd HH:mm}  {3}",
                              row("eventid"), row("startdatetime"), row("enddatetime"), row("subject"))
        Next
    End Sub
End Module
