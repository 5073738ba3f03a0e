''' <summary>
''' Exercises the typed GoodDiary DataSet and its two typed tables, one for diary entries and one
''' for users, through typed add/remove methods, row properties, null handling, row events, cloning
''' and round trips via an XML file, XmlSerializer and BinaryFormatter. NewDiary builds a fixed
''' one-entry, one-user fixture, and AssertSameRows checks exactly that content. Each round-trip
''' test therefore serializes a NewDiary and hands the restored DataSet to AssertSameRows. Every
''' test creates its own DataSet, so tests share no state and can run in any order.
''' </summary>
Public Class GoodDiaryTests

    ''' <summary>
    ''' AssertSameRows expects exactly these values, so changing the fixture means changing that
    ''' check too.
    ''' </summary>
    Private Shared Function NewDiary() As GoodDiary
        Dim diary As New GoodDiary()
        diary.DataGoodDiary.AddDataGoodDiaryRow("2026-12-15", "Snow", "First snow of the year.")
        diary.User.AddUserRow("anna", "secret")
        Return diary
    End Function

    ''' <summary>
    ''' Counts are checked as well as values, so a round trip that drops or duplicates a row fails
    ''' here.
    ''' </summary>
    Private Shared Sub AssertSameRows(ByVal diary As GoodDiary)
        Assert.Equal(1, diary.DataGoodDiary.Count)
        Dim entry As GoodDiary.DataGoodDiaryRow = diary.DataGoodDiary(0)
        Assert.Equal("2026-12-15", entry._Date)
        Assert.Equal("Snow", entry.Title)
        Assert.Equal("First snow of the year.", entry.Content)
        Assert.Equal(1, diary.User.Count)
        Assert.Equal("anna", diary.User(0).Username)
        Assert.Equal("secret", diary.User(0).Password)
    End Sub

    <Fact>
    Public Sub Entries_AreAddedReadChangedAndRemoved()
        Dim diary As GoodDiary = NewDiary()
        Dim entries As GoodDiary.DataGoodDiaryDataTable = diary.DataGoodDiary
        ' The new row follows the table's schema but stays detached and uncounted until
        ' AddDataGoodDiaryRow appends it, which is why it then sits at index 1.
        Dim second As GoodDiary.DataGoodDiaryRow = entries.NewDataGoodDiaryRow()
        second._Date = "2026-12-16"
        second.Title = "Rain"
        second.Content = "It rained."
        entries.AddDataGoodDiaryRow(second)
        Assert.Equal(2, entries.Count)
        Assert.Same(second, entries(1))
        Assert.Equal("Snow", entries(0).Title)
        entries(0).Title = "Deep snow"
        Assert.Equal("Deep snow", entries(0).Title)
        ' Removing the first row shifts the remaining row down to index 0 and lowers Count, as the
        ' asserts below show.
        entries.RemoveDataGoodDiaryRow(entries(0))
        Assert.Equal(1, entries.Count)
        Assert.Equal("2026-12-16", entries(0)._Date)
        Assert.Equal("It rained.", entries(0).Content)
    End Sub

    <Fact>
    Public Sub Users_AreAddedReadAndRemoved()
        Dim users As GoodDiary.UserDataTable = New GoodDiary().User
        ' AddUserRow returns the attached row, the same object later handed to RemoveUserRow.
        Dim user As GoodDiary.UserRow = users.AddUserRow("ben", "pass")
        Assert.Equal("ben", users(0).Username)
        Assert.Equal("pass", users(0).Password)
        users.RemoveUserRow(user)
        Assert.Equal(0, users.Count)
    End Sub

    <Fact>
    Public Sub EmptyFields_ReadAsNullAndThrowNamingColumnAndTable()
        Dim diary As New GoodDiary()
        ' Passing Nothing stores a null content value, which IsContentNull reports, while the
        ' typed Content getter throws StrongTypingException.
        Dim entry As GoodDiary.DataGoodDiaryRow = diary.DataGoodDiary.AddDataGoodDiaryRow("2026-12-15", "No text", Nothing)
        Assert.True(entry.IsContentNull())
        Assert.False(entry.IsTitleNull())
        Dim e As StrongTypingException = Assert.Throws(Of StrongTypingException)(Function() entry.Content)
        Assert.Contains("'Content'", e.Message)
        Assert.Contains("'DataGoodDiary'", e.Message)
        entry.Set_DateNull()
        Assert.True(entry.Is_DateNull())
        ' The property is named _Date but the column it reads is named Date, so the message names
        ' 'Date'.
        Assert.Contains("'Date'", Assert.Throws(Of StrongTypingException)(Function() entry._Date).Message)

        Dim user As GoodDiary.UserRow = diary.User.AddUserRow("anna", "secret")
        user.SetPasswordNull()
        Assert.True(user.IsPasswordNull())
        e = Assert.Throws(Of StrongTypingException)(Function() user.Password)
        Assert.Contains("'Password'", e.Message)
        Assert.Contains("'User'", e.Message)
    End Sub

    <Fact>
    Public Sub RowEvents_ReachHandlersWithTypedRowAndAction()
        Dim diary As New GoodDiary()
        Dim seen As New List(Of String)
        ' Each handler records the event kind, the action and a row field, so the final list pins
        ' down both order and payload; reading e.Row.Title works only because the arguments carry
        ' typed rows.
        AddHandler diary.DataGoodDiary.DataGoodDiaryRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.Title)
        AddHandler diary.DataGoodDiary.DataGoodDiaryRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.Title)
        AddHandler diary.DataGoodDiary.DataGoodDiaryRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.Title)
        ' The Deleted handlers record no row field, since the row has already been deleted when
        ' they run.
        AddHandler diary.DataGoodDiary.DataGoodDiaryRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString())
        AddHandler diary.User.UserRowChanging, Sub(s, e) seen.Add("User Changing " & e.Action.ToString() & " " & e.Row.Username)
        AddHandler diary.User.UserRowChanged, Sub(s, e) seen.Add("User Changed " & e.Action.ToString() & " " & e.Row.Username)
        AddHandler diary.User.UserRowDeleting, Sub(s, e) seen.Add("User Deleting " & e.Action.ToString() & " " & e.Row.Username)
        AddHandler diary.User.UserRowDeleted, Sub(s, e) seen.Add("User Deleted " & e.Action.ToString())

        Dim entry As GoodDiary.DataGoodDiaryRow = diary.DataGoodDiary.AddDataGoodDiaryRow("2026-12-15", "Snow", Nothing)
        ' Deleting a freshly added row raises Deleting then Deleted with action Delete, after the
        ' Changing/Changed pair raised by the add.
        entry.Delete()
        Dim user As GoodDiary.UserRow = diary.User.AddUserRow("anna", "secret")
        user.Delete()

        Assert.Equal(New String() {
            "Changing Add Snow", "Changed Add Snow", "Deleting Delete Snow", "Deleted Delete",
            "User Changing Add anna", "User Changed Add anna", "User Deleting Delete anna", "User Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub XmlFile_WrittenAndReadBackIntoTypedRows()
        ' A unique name in the temp folder keeps runs from colliding, and the Finally block
        ' removes the file even when an assert fails.
        Dim path As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        Try
            NewDiary().WriteXml(path)
            Dim diary As New GoodDiary()
            diary.ReadXml(path)
            AssertSameRows(diary)
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub XmlSerializer_RoundTripsInBothSchemaModesAndTablesAlone()
        Dim serializer As New XmlSerializer(GetType(GoodDiary))
        ' IncludeSchema writes the schema along with the data and ExcludeSchema leaves it to the
        ' typed class; both modes must restore the same rows.
        For Each mode As SchemaSerializationMode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim diary As GoodDiary = NewDiary()
            diary.SchemaSerializationMode = mode
            Dim text As New StringWriter()
            serializer.Serialize(text, diary)
            AssertSameRows(CType(serializer.Deserialize(New StringReader(text.ToString())), GoodDiary))
        Next

        ' A table outside any DataSet must also serialize and deserialize as its own typed table.
        Dim table As New GoodDiary.DataGoodDiaryDataTable()
        table.AddDataGoodDiaryRow("2026-12-15", "Alone", "A table on its own.")
        Dim tableSerializer As New XmlSerializer(GetType(GoodDiary.DataGoodDiaryDataTable))
        Dim tableText As New StringWriter()
        tableSerializer.Serialize(tableText, table)
        Dim back As GoodDiary.DataGoodDiaryDataTable = CType(tableSerializer.Deserialize(New StringReader(tableText.ToString())), GoodDiary.DataGoodDiaryDataTable)
        Assert.Equal("Alone", back(0).Title)
        Assert.Equal("A table on its own.", back(0).Content)

        Dim schemas As New XmlSchemaSet()
        ' Called twice on the same set, and the assert requires a single schema under the
        ' GoodDiary namespace, so repeated calls must not add duplicates.
        GoodDiary.GetTypedDataSetSchema(schemas)
        GoodDiary.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Schemas("http://tempuri.org/GoodDiary.xsd").Count)
    End Sub

    <Fact>
    Public Sub Formatter_RoundTripsInBothSchemaModesAndTablesAlone()
#Disable Warning SYSLIB0011
        Dim formatter As New BinaryFormatter()
        For Each mode As SchemaSerializationMode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim diary As GoodDiary = NewDiary()
            diary.SchemaSerializationMode = mode
            Dim stream As New MemoryStream()
            formatter.Serialize(stream, diary)
            ' Serialize leaves the stream at its end, so it is rewound before deserializing.
            stream.Position = 0
            AssertSameRows(CType(formatter.Deserialize(stream), GoodDiary))
        Next

        Dim tableStream As New MemoryStream()
        ' This table still belongs to a DataSet, unlike the standalone table in the XmlSerializer
        ' test.
        formatter.Serialize(tableStream, NewDiary().DataGoodDiary)
        tableStream.Position = 0
        Dim table As GoodDiary.DataGoodDiaryDataTable = CType(formatter.Deserialize(tableStream), GoodDiary.DataGoodDiaryDataTable)
#Enable Warning SYSLIB0011
        Assert.Equal("Snow", table(0).Title)
        Assert.Equal("First snow of the year.", table(0).Content)
    End Sub

    <Fact>
    Public Sub Clones_StayTypedAndRemovedTablesLeaveNothing()
        Dim diary As GoodDiary = NewDiary()
        diary.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone copies structure and schema mode but no rows, and the typed property must point at
        ' the same table object as the clone's Tables collection.
        Dim clone As GoodDiary = CType(diary.Clone(), GoodDiary)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        Assert.Equal(0, clone.DataGoodDiary.Count)
        Assert.Equal(0, clone.User.Count)
        Assert.Same(clone.Tables("DataGoodDiary"), clone.DataGoodDiary)
        ' Copy, unlike Clone, carries the rows over.
        AssertSameRows(CType(diary.Copy(), GoodDiary))

        Dim tableClone As GoodDiary.DataGoodDiaryDataTable = CType(diary.DataGoodDiary.Clone(), GoodDiary.DataGoodDiaryDataTable)
        ' A cloned table keeps its typed column properties bound to its own columns, so typed adds
        ' work on it.
        Assert.Same(tableClone.Columns("Title"), tableClone.TitleColumn)
        Assert.Equal("Cloned", tableClone.AddDataGoodDiaryRow("2026-12-17", "Cloned", Nothing).Title)

        ' Once User is removed from the collection, the typed User property returns Nothing, while
        ' the other table is unaffected.
        diary.Tables.Remove("User")
        Assert.Null(diary.User)
        Assert.NotNull(diary.DataGoodDiary)
    End Sub

End Class
