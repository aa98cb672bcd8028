Namespace DataSet1TableAdapters

    Partial Public Class DataTableTableAdapter

        '''<summary>
        '''Gives a row that Update has just inserted the eventid and the values that the database stored,
        '''so that the row can be changed or deleted when it is saved again.
        '''</summary>
        Private Sub _adapter_RowUpdated(ByVal sender As Object, ByVal e As Global.Npgsql.NpgsqlRowUpdatedEventArgs) Handles _adapter.RowUpdated
            If ((e.StatementType <> Global.System.Data.StatementType.Insert) OrElse (e.RecordsAffected <> 1)) Then
                Return
            End If
            Using command As Global.Npgsql.NpgsqlCommand = New Global.Npgsql.NpgsqlCommand("SELECT * FROM ""public"".""calendarevents"" WHERE ""eventid"" = lastval()", Me.Adapter.InsertCommand.Connection, Me.Adapter.InsertCommand.Transaction)
                Using reader As Global.Npgsql.NpgsqlDataReader = command.ExecuteReader
                    reader.Read
                    Dim i As Integer = 0
                    Do While (i < reader.FieldCount)
                        e.Row(reader.GetName(i)) = reader.GetValue(i)
                        i = (i + 1)
                    Loop
                End Using
            End Using
        End Sub
    End Class
End Namespace
