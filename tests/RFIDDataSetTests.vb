''' <summary>
''' Tests the typed user table of RFIDDataSet: adding, finding and removing rows, column limits and
''' nulls, row events, and several ways to save and reload the set. Most tests start from Sample and
''' compare the table with Expected through Rows, which turns each row into one string. The
''' round-trip helpers run each serializer in both schema modes. They also check that the reloaded
''' set's Users property is the same table as its entry in Tables. Each test builds its own set.
''' </summary>
Public Class RFIDDataSetTests

    ''' <summary>
    ''' The ID column is filled in automatically, counting from 0 in the order rows are added, so
    ''' these two rows get IDs 0 and 1, as Expected shows.
    ''' </summary>
    Private Shared Function Sample() As RFIDDataSet
        Dim ds As New RFIDDataSet
        ds.Users.AddUsersRow("0001", "Ann", "Lee", "Dune")
        ds.Users.AddUsersRow("0002", "Bob", "Ray", "Emma")
        Return ds
    End Function

    ''' <summary>
    ''' Joins each row as "ID:Tag:First:Last:Book" in table order, so one array comparison checks
    ''' both contents and order. Reading a null column throws, so use it only on rows with every
    ''' field set.
    ''' </summary>
    Private Shared Function Rows(table As RFIDDataSet.UsersDataTable) As String()
        Return table.Cast(Of RFIDDataSet.UsersRow)().Select(Function(r) $"{r.ID}:{r.TagNumber}:{r.FirstName}:{r.LastName}:{r.BookName}").ToArray()
    End Function

    Private Shared ReadOnly Expected As String() = {"0:0001:Ann:Lee:Dune", "1:0002:Bob:Ray:Emma"}

    <Fact>
    Public Sub AddUsers()
        Dim ds = Sample()
        Dim row = ds.Users.NewUsersRow()
        row.TagNumber = "0003"
        row.FirstName = "Cy"
        row.LastName = "Fox"
        row.BookName = "Ulysses"
        ds.Users.AddUsersRow(row)
        ' A row made with NewUsersRow is given its ID when it is added. Here that is 2, the next
        ' after the two sample rows.
        Assert.Equal(Expected.Append("2:0003:Cy:Fox:Ulysses"), Rows(ds.Users))
    End Sub

    <Fact>
    Public Sub LookUpUsers()
        Dim ds = Sample()
        Assert.Equal("Bob", ds.Users.FindByID(1).FirstName)
        ' FindByID returns Nothing for an ID that is not in the table; it does not throw.
        Assert.Null(ds.Users.FindByID(7))
        Assert.Equal(2, ds.Users.Count)
        Assert.Equal("Emma", ds.Users(1).BookName)
        Dim tags As New List(Of String)
        For Each row As RFIDDataSet.UsersRow In ds.Users
            tags.Add(row.TagNumber)
        Next
        Assert.Equal({"0001", "0002"}, tags)
    End Sub

    <Fact>
    Public Sub RemoveUser()
        Dim ds = Sample()
        ds.Users.RemoveUsersRow(ds.Users.FindByID(0))
        ' After ID 0 is removed, the other row keeps ID 1; IDs are not renumbered.
        Assert.Equal(Expected.Skip(1), Rows(ds.Users))
        Assert.Null(ds.Users.FindByID(0))
    End Sub

    <Fact>
    Public Sub ColumnRules()
        Dim ds = Sample()
        ' TagNumber must reject 11 characters and FirstName 51, and ID must be read-only on a row
        ' already in the table.
        Assert.Throws(Of ArgumentException)(Function() ds.Users.AddUsersRow("12345678901", "Al", "Po", "It"))
        Assert.Throws(Of ArgumentException)(Function() ds.Users.AddUsersRow("0003", New String("x"c, 51), "Po", "It"))
        Assert.Throws(Of ReadOnlyException)(Sub() ds.Users(0).ID = 5)
        Dim row = ds.Users.NewUsersRow()
        row.TagNumber = "0004"
        ds.Users.AddUsersRow(row)
        ' A column left unset is null. Its typed getter throws StrongTypingException, so check
        ' IsFirstNameNull before reading it.
        Assert.True(row.IsFirstNameNull())
        Assert.Throws(Of StrongTypingException)(Function() row.FirstName)
        ds.Users(0).SetBookNameNull()
        Assert.True(ds.Users(0).IsBookNameNull())
    End Sub

    <Fact>
    Public Sub RowEventsAreRaised()
        Dim ds As New RFIDDataSet
        Dim seen As New List(Of String)
        Dim row As RFIDDataSet.UsersRow = Nothing
        Dim log = Sub(name As String, e As RFIDDataSet.UsersRowChangeEvent)
                      Assert.Same(row, e.Row)
                      seen.Add($"{name} {e.Action}")
                  End Sub
        AddHandler ds.Users.UsersRowChanging, Sub(s, e) log("Changing", e)
        AddHandler ds.Users.UsersRowChanged, Sub(s, e) log("Changed", e)
        AddHandler ds.Users.UsersRowDeleting, Sub(s, e) log("Deleting", e)
        AddHandler ds.Users.UsersRowDeleted, Sub(s, e) log("Deleted", e)
        row = ds.Users.NewUsersRow()
        row.TagNumber = "0001"
        ds.Users.AddUsersRow(row)
        row.BookName = "Dune"
        row.Delete()
        ' Changing comes before Changed for the add and again for the later field edit, then
        ' Deleting and Deleted follow Delete. Each handler also checks that the event carries the
        ' same row object.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub SaveAndLoadXml()
        ' With or without a schema written inline, ReadXml into a new typed set must rebuild the
        ' same rows.
        For Each mode In {XmlWriteMode.WriteSchema, XmlWriteMode.IgnoreSchema}
            Dim text As New StringWriter
            Sample().WriteXml(text, mode)
            Dim back As New RFIDDataSet
            back.ReadXml(New StringReader(text.ToString()))
            Assert.Equal(Expected, Rows(back.Users))
            Assert.Same(back.Tables("Users"), back.Users)
        Next
    End Sub

    Private Shared Sub AssertRoundTripInBothModes(roundTrip As Func(Of RFIDDataSet, RFIDDataSet))
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds = Sample()
            ds.SchemaSerializationMode = mode
            Dim back = roundTrip(ds)
            Assert.Equal(Expected, Rows(back.Users))
            Assert.Same(back.Tables("Users"), back.Users)
        Next
    End Sub

    ''' <summary>
    ''' Writes the value with XmlSerializer to a string and reads it back as a new T. It is used for
    ''' the whole set and for a table on its own.
    ''' </summary>
    Private Shared Function XmlRoundTrip(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim text As New StringWriter
        serializer.Serialize(text, value)
        Return CType(serializer.Deserialize(New StringReader(text.ToString())), T)
    End Function

    <Fact>
    Public Sub XmlSerializerRoundTrip()
        AssertRoundTripInBothModes(AddressOf XmlRoundTrip)
        Dim table As New RFIDDataSet.UsersDataTable
        table.AddUsersRow("0001", "Ann", "Lee", "Dune")
        table.AddUsersRow("0002", "Bob", "Ray", "Emma")
        Assert.Equal(Expected, Rows(XmlRoundTrip(table)))
    End Sub

    Private Class SerializedRFIDDataSet
        Inherits RFIDDataSet

        ''' <summary>
        ''' A public constructor that passes the serialization data on to RFIDDataSet's constructor,
        ''' so the test can call it directly.
        ''' </summary>
        Public Sub New(info As SerializationInfo, context As StreamingContext)
            MyBase.New(info, context)
        End Sub
    End Class

    <Fact>
    Public Sub FormatterSerialization()
        AssertRoundTripInBothModes(
            Function(ds)
                ' Fills a SerializationInfo through GetObjectData and rebuilds the set from it,
                ' with no formatter or stream in between.
                Dim info As New SerializationInfo(GetType(RFIDDataSet), New FormatterConverter)
                Dim context As New StreamingContext(StreamingContextStates.All)
                ds.GetObjectData(info, context)
                Return New SerializedRFIDDataSet(info, context)
            End Function)
    End Sub

    <Fact>
    Public Sub CloneAndCopy()
        Dim ds = Sample()
        ' Clone copies the structure without rows but keeps the tag length limit; Copy also brings
        ' the rows.
        Dim clone = CType(ds.Clone(), RFIDDataSet)
        Assert.Equal(0, clone.Users.Count)
        Assert.Throws(Of ArgumentException)(Function() clone.Users.AddUsersRow("12345678901", "Al", "Po", "It"))
        Assert.Equal(Expected, Rows(CType(ds.Copy(), RFIDDataSet).Users))
        ds.Tables.Remove("Users")
        ' Once the table is removed from Tables, the typed Users property returns Nothing.
        Assert.Null(ds.Users)
    End Sub
End Class
