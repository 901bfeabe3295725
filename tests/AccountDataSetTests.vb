'''<summary>
'''The tests of each job of AccountDataSet; each part's tests project compiles this file against its own Login.
'''</summary>
Public Class AccountDataSetTests

    ''' <summary>
    ''' Builds a set where alice gets id 0 and bob id 1, following the numbering KeepsAccounts
    ''' asserts, so later checks can find bob by id 1.
    ''' </summary>
    Private Shared Function TwoAccounts() As AccountDataSet
        Dim accounts As New AccountDataSet()
        accounts.User.AddUserRow("alice", "secret", True)
        accounts.User.AddUserRow("bob", "hunter2", False)
        Return accounts
    End Function

    ''' <summary>
    ''' Checks that a deserialized object is the typed set, that its User property points at the
    ''' same table as Tables("User"), and that both rows from TwoAccounts survived.
    ''' </summary>
    Private Shared Sub AssertCameBackTyped(result As Object)
        Dim back = Assert.IsType(Of AccountDataSet)(result)
        Assert.Same(back.Tables("User"), back.User)
        Assert.Equal(2, back.User.Count)
        Assert.Equal("bob", back.User.FindByid_user(1).User_Name)
    End Sub

    <Fact>
    Public Sub KeepsAccounts()
        Dim accounts As New AccountDataSet()
        Dim alice = accounts.User.AddUserRow("alice", "secret", True)
        Dim bob = accounts.User.NewUserRow()
        bob.User_Name = "bob"
        bob.Password = "hunter2"
        bob.Admin = False
        accounts.User.AddUserRow(bob)
        Dim carol = accounts.User.AddUserRow("carol", "pw", False)

        ' Ids are expected to start at 0 and rise by one per added row, whether the row came from
        ' the three-argument AddUserRow or from NewUserRow followed by AddUserRow(row).
        Assert.Equal({0, 1, 2}, {alice.id_user, bob.id_user, carol.id_user})
        Assert.Equal(3, accounts.User.Count)
        ' The indexer and For Each both follow insertion order, so bob sits at position 1 between
        ' alice and carol.
        Assert.Same(bob, accounts.User(1))
        Dim names As New List(Of String)
        For Each row As AccountDataSet.UserRow In accounts.User
            names.Add(row.User_Name)
        Next
        Assert.Equal({"alice", "bob", "carol"}, names)
        Assert.Same(alice, accounts.User.FindByid_user(0))
        ' An id that was never assigned gives Nothing rather than an exception.
        Assert.Null(accounts.User.FindByid_user(7))

        ' After bob is removed, looking up id 1 finds nothing and the other two rows remain.
        accounts.User.RemoveUserRow(bob)
        Assert.Equal(2, accounts.User.Count)
        Assert.Null(accounts.User.FindByid_user(1))
    End Sub

    <Fact>
    Public Sub RefusesWhatTheTableForbids()
        Dim accounts As New AccountDataSet()
        ' A null name raises NoNullAllowedException, and a 51-character name raises
        ' ArgumentException because it exceeds the table's limit on names.
        Assert.Throws(Of NoNullAllowedException)(Sub() accounts.User.AddUserRow(Nothing, "secret", False))
        Assert.Throws(Of ArgumentException)(Sub() accounts.User.AddUserRow(New String("x"c, 51), "secret", False))
        Dim alice = accounts.User.AddUserRow("alice", "secret", True)
        Dim id = alice.id_user
        ' The id column is read-only, so the refused assignment keeps the old id. The count of 1
        ' shows that none of the refused adds left a row behind.
        Assert.Throws(Of ReadOnlyException)(Sub() alice.id_user = id + 1)
        Assert.Equal(id, alice.id_user)
        Assert.Equal(1, accounts.User.Count)
    End Sub

    <Fact>
    Public Sub RaisesTypedChangeEvents()
        Dim accounts As New AccountDataSet()
        Dim seen As New List(Of (String, AccountDataSet.UserRow, DataRowAction))
        ' Each handler records the event name, the typed row and the action. The expected order is
        ' Add on insert, Change when Admin is set, then Deleting before Deleted.
        AddHandler accounts.User.UserRowChanged, Sub(sender, e) seen.Add(("Changed", e.Row, e.Action))
        AddHandler accounts.User.UserRowDeleting, Sub(sender, e) seen.Add(("Deleting", e.Row, e.Action))
        AddHandler accounts.User.UserRowDeleted, Sub(sender, e) seen.Add(("Deleted", e.Row, e.Action))

        Dim alice = accounts.User.AddUserRow("alice", "secret", False)
        alice.Admin = True
        alice.Delete()

        Assert.Equal({("Changed", alice, DataRowAction.Add), ("Changed", alice, DataRowAction.Change),
                      ("Deleting", alice, DataRowAction.Delete), ("Deleted", alice, DataRowAction.Delete)}, seen)
    End Sub

    <Fact>
    Public Sub ClonesTheSchemaAndCopiesTheRows()
        Dim accounts = TwoAccounts()

        ' Clone copies the schema, including column order and the typed column properties, but no
        ' rows; Copy carries the rows as well.
        Dim clone = Assert.IsType(Of AccountDataSet)(accounts.Clone())
        Assert.Same(clone.Tables("User"), clone.User)
        Assert.Equal(0, clone.User.Count)
        Assert.Equal({"id_user", "User_Name", "Password", "Admin"}, clone.User.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName))
        Assert.Same(clone.User.Columns("User_Name"), clone.User.User_NameColumn)

        Dim copy = Assert.IsType(Of AccountDataSet)(accounts.Copy())
        Assert.Equal(2, copy.User.Count)
        Assert.Equal("bob", copy.User.FindByid_user(1).User_Name)
    End Sub

    <Fact>
    Public Sub WritesAndReadsXmlWithItsSchema()
        Dim xml As New StringWriter()
        ' WriteSchema puts the schema into the XML, so a fresh set can read back the values
        ' TwoAccounts stored.
        TwoAccounts().WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim back As New AccountDataSet()
        back.ReadXml(New StringReader(xml.ToString()))
        Assert.Equal(2, back.User.Count)
        Assert.True(back.User.FindByid_user(0).Admin)
        Assert.Equal("hunter2", back.User.FindByid_user(1).Password)

        Dim schemas As New XmlSchemaSet()
        ' Both calls add to one schema set, and only one schema is expected under the dataset's
        ' namespace.
        AccountDataSet.GetTypedDataSetSchema(schemas)
        AccountDataSet.UserDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(1, schemas.Schemas(back.Namespace).Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub GoesThroughXmlSerializer(mode As SchemaSerializationMode)
        Dim accounts = TwoAccounts()
        ' Runs in both modes; even with ExcludeSchema, the result must come back typed and hold
        ' both rows.
        accounts.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(AccountDataSet))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, accounts)

        AssertCameBackTyped(serializer.Deserialize(New StringReader(xml.ToString())))
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub GoesThroughBinaryFormatter(mode As SchemaSerializationMode)
        Dim accounts = TwoAccounts()
        accounts.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, accounts)
        ' Rewinding is needed because Serialize leaves the position at the end, where Deserialize
        ' would find nothing to read.
        stream.Position = 0

        AssertCameBackTyped(formatter.Deserialize(stream))
    End Sub
End Class
