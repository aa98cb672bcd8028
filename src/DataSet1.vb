'''<summary>
'''The typed DataSet that DataSet1TableAdapters.DataTableTableAdapter loads and saves:
'''one table, "DataTable", with the columns of "public"."calendarevents".
'''</summary>
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' This field is created once in the constructor and never replaced, so DataTable always
    ''' returns the same table that Tables holds.
    ''' </summary>
    Private ReadOnly _dataTable As DataTableDataTable

    Public Sub New()
        MyBase.New("DataSet1")
        Me._dataTable = New DataTableDataTable()
        ' Registering the table in Tables makes it part of this DataSet, so operations on the
        ' whole DataSet see its rows.
        Me.Tables.Add(Me._dataTable)
    End Sub

    Public ReadOnly Property DataTable() As DataTableDataTable
        Get
            Return Me._dataTable
        End Get
    End Property

    '''<summary>
    '''The calendar events, keyed by eventid. Rows added here take negative ids,
    '''so that they never meet an id that the database gives.
    '''</summary>
    Partial Public Class DataTableDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DataTable")
            Dim eventid As Global.System.Data.DataColumn = Me.Columns.Add("eventid", GetType(Integer))
            ' Seed -1 with step -1 numbers new rows -1, -2, -3 and so on. Ids loaded from the
            ' database are positive, so two rows added before a save get -1 and -2 and cannot
            ' clash with a loaded eventid 1.
            eventid.AutoIncrement = True
            eventid.AutoIncrementSeed = -1
            eventid.AutoIncrementStep = -1
            ' eventid may never be null, which its use as the primary key also requires.
            eventid.AllowDBNull = False
            ' The primary key lets Rows.Find look rows up by eventid. It also makes a Fill of rows
            ' already held update those rows rather than add duplicates.
            Me.PrimaryKey = New Global.System.Data.DataColumn() {eventid}
            ' The remaining columns allow null and have no default, so a new row leaves each of
            ' them DBNull until it is set.
            Me.Columns.Add("startdatetime", GetType(Date))
            Me.Columns.Add("enddatetime", GetType(Date))
            Me.Columns.Add("recurrencestate", GetType(Integer))
            Me.Columns.Add("subject", GetType(String))
            Me.Columns.Add("location", GetType(String))
            Me.Columns.Add("body", GetType(String))
            Me.Columns.Add("busystatus", GetType(Integer))
            Me.Columns.Add("importancelevel", GetType(Integer))
            Me.Columns.Add("labelid", GetType(Integer))
            Me.Columns.Add("scheduleid", GetType(Integer))
            Me.Columns.Add("recurrencepatternid", GetType(Integer))
            Me.Columns.Add("isrecurrenceexceptiondeleted", GetType(Integer))
            Me.Columns.Add("rexceptionstarttimeorig", GetType(Date))
            Me.Columns.Add("rexceptionendtimeorig", GetType(Date))
            Me.Columns.Add("isalldayevent", GetType(Integer))
            Me.Columns.Add("ismeeting", GetType(Integer))
            Me.Columns.Add("isprivate", GetType(Integer))
            Me.Columns.Add("isreminder", GetType(Integer))
            Me.Columns.Add("reminderminutesbeforestart", GetType(Integer))
            Me.Columns.Add("remaindersoundfile", GetType(String))
            Me.Columns.Add("custompropertiesxmldata", GetType(String))
            Me.Columns.Add("customiconsids", GetType(String))
            Me.Columns.Add("created", GetType(Date))
            Me.Columns.Add("modified", GetType(Date))
            Me.Columns.Add("uid", GetType(String))
            Me.Columns.Add("identifiant_sync", GetType(String))
            Me.Columns.Add("etag", GetType(String))
        End Sub
    End Class
End Class
