''' <summary>
''' Checks the typed data set TypeRightDataSet1 and its six tables. Filled builds a set with one
''' group, one button in that group and one sender from AddSender, plus a row each in senderButton,
''' settings and smtp. Every test except the schema and resource ones starts from it. The tests
''' check generated keys and key lookups, null handling, and the NoNull, length and unique
''' constraints. They also check the typed row change events, round trips through the RoundTrip
''' helpers with and without an inline schema, Clone, schema registration, and the TypeRight
''' resources.
''' </summary>
Public Class TypeRightTests

    ''' <summary>
    ''' Every sender field except the username is fixed, so two senders made here differ only in
    ''' username and in the SenderId the table generates.
    ''' </summary>
    Private Shared Function AddSender(ds As TypeRightDataSet1, username As String) As TypeRightDataSet1.sendersRow
        Return ds.senders.AddsendersRow("Mr", "John", "Smith", "1 High Street", "", "Leeds", "West Yorkshire", "UK", "LS1 1AA",
                                        New Date(1970, 5, 4), "john@example.com", "0113 000000", "07700 900000", "secret", "word",
                                        "male", "clerk", "married", username)
    End Function

    Private Shared Function Filled() As TypeRightDataSet1
        Dim ds As New TypeRightDataSet1()
        Dim letters = ds.buttongroups.AddbuttongroupsRow("Letters")
        ds.button.AddbuttonRow(letters.buttongroupid, 1, "greeting", "Dear Sir", "Arial", 1, 12D, 0, 0, "Dear")
        AddSender(ds, "jsmith")
        ds.senderButton.AddsenderButtonRow("FirstName", 1, 0, "Arial", 10D, 0)
        ds.settings.AddsettingsRow("startup", "true", "bool", "general")
        ds.smtp.AddsmtpRow("jsmith", "secret", "localhost", 25, 1, 1)
        Return ds
    End Function

    <Fact>
    Public Sub KeepsAllSixTables()
        Dim ds = Filled()
        Dim second = ds.buttongroups.AddbuttongroupsRow("Closings")
        ds.button.AddbuttonRow(second.buttongroupid, 1, "closing", "Yours faithfully", "Tahoma", 0, 9D, 1, 1, "Yours")

        ' Group ids are generated from 1 stepping by 1, and the second button's own id follows the
        ' same pattern, giving 2.
        Assert.Equal({1, 2}, ds.buttongroups.Select(Function(g) g.buttongroupid))
        Assert.Equal("Closings", ds.buttongroups(1).groupname)
        Assert.Equal(2, ds.button(1).buttonId)
        Assert.Equal(2, ds.button(1).buttonGroup)
        Assert.Equal("Yours faithfully", ds.button(1).buttonValue)
        Dim sender = ds.senders.FindBySenderId(1)
        Assert.Same(ds.senders(0), sender)
        Assert.Equal("jsmith", sender.Username)
        Assert.Equal(New Date(1970, 5, 4), sender.dob)
        ' FindBySenderId returns Nothing rather than throwing for a key that isn't there.
        Assert.Null(ds.senders.FindBySenderId(2))
        Assert.Equal("Arial", ds.senderButton(0).buttonFontName)
        Assert.Equal("true", ds.settings(0).pValue)
        Assert.Equal(CShort(1), ds.smtp(0).smtpId)
        Assert.Equal(25, ds.smtp(0).smtpPort)
    End Sub

    <Fact>
    Public Sub SavesAndLoads()
        Dim ds = Filled()
        AssertSameRows(ds, ThroughXmlFile(ds))
        AssertSameRows(ds, ThroughXmlSerializer(ds))
        Dim copy = ThroughBinaryFormatter(ds)
        AssertSameRows(ds, copy)
        ' The primary key must survive binary serialization for the lookup on the copy to work.
        Assert.Equal(1, copy.senders.FindBySenderId(1).SenderId)

        Dim cln = CType(ds.Clone(), TypeRightDataSet1)
        ' Clone keeps all six tables but no rows, and the typed smtp property points into the
        ' clone's own Tables collection.
        Assert.Equal(6, cln.Tables.Count)
        Assert.Equal(0, cln.senders.Count)
        Assert.Same(cln.Tables("smtp"), cln.smtp)
    End Sub

    <Fact>
    Public Sub NullColumnsAreTold()
        Dim ds = Filled()
        Dim button = ds.button(0)
        button.SetbuttonGroupNull()
        Assert.True(button.IsbuttonGroupNull())
        Assert.Throws(Of StrongTypingException)(Function() button.buttonGroup)

        ' A fresh row starts with dob null but LastName filled from a default, so the two null
        ' checks differ before any SetLastNameNull call.
        Dim sender = ds.senders.NewsendersRow()
        Assert.True(sender.IsdobNull())
        Assert.Throws(Of StrongTypingException)(Function() sender.dob)
        Assert.False(sender.IsLastNameNull())
        sender.SetLastNameNull()
        sender.SetUsernameNull()
        Assert.True(sender.IsLastNameNull())
        Assert.True(sender.IsUsernameNull())
        Assert.Throws(Of StrongTypingException)(Function() sender.LastName)
        Assert.Throws(Of StrongTypingException)(Function() sender.Username)
        ' Nulls in LastName and Username don't stop the add, and the row gets SenderId 2, the next
        ' after Filled's sender.
        ds.senders.AddsendersRow(sender)
        Assert.Equal(2, sender.SenderId)
    End Sub

    <Fact>
    Public Sub ConstraintsAreKept()
        Dim ds = Filled()
        ' An untouched group row has a null groupname, which the table rejects.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.buttongroups.AddbuttongroupsRow(ds.buttongroups.NewbuttongroupsRow()))
        Assert.Throws(Of ArgumentException)(Sub() ds.buttongroups(0).groupname = New String("x"c, 21))
        ' AddSender succeeds and gets SenderId 2; moving it to 1 collides with the first sender.
        Assert.Throws(Of ConstraintException)(Sub() AddSender(ds, "other").SenderId = 1)
        ' This row repeats the existing settings row except for the value, so the uniqueness rule
        ' must cover some of the other three columns.
        Assert.Throws(Of ConstraintException)(Sub() ds.settings.AddsettingsRow("startup", "false", "bool", "general"))
        ' This row differs from Filled's senderButton row only in its second argument and still
        ' collides.
        Assert.Throws(Of ConstraintException)(Sub() ds.senderButton.AddsenderButtonRow("FirstName", 0, 0, "Arial", 10D, 0))
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRow()
        Dim ds = Filled()
        ' Committing first makes the row Unchanged; RemovesendersRow then deletes it and commits
        ' the deletion, which adds a Commit pair after the Delete pair.
        ds.AcceptChanges()
        Dim row = ds.senders(0)
        Dim seen As New List(Of String)
        Dim record = Function(name As String) New TypeRightDataSet1.sendersRowChangeEventHandler(
            Sub(sender, e) If e.Row Is row Then seen.Add(name & " " & e.Action.ToString()))
        AddHandler ds.senders.sendersRowChanging, record("Changing")
        AddHandler ds.senders.sendersRowChanged, record("Changed")
        AddHandler ds.senders.sendersRowDeleting, record("Deleting")
        AddHandler ds.senders.sendersRowDeleted, record("Deleted")
        row.Town = "York"
        ds.senders.RemovesendersRow(row)
        Assert.Equal({"Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete", "Changing Commit", "Changed Commit"}, seen)
    End Sub

    <Fact>
    Public Sub ReadsXmlSerializedWithoutSchema()
        Dim ds = Filled()
        ' With the schema left out, the copy must rely on its compiled schema and still point the
        ' typed senders property at the loaded table.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim copy = ThroughXmlSerializer(ds)
        AssertSameRows(ds, copy)
        Assert.Same(copy.Tables("senders"), copy.senders)
    End Sub

    <Fact>
    Public Sub AddsItsSchemaOnce()
        Dim schemas As New XmlSchemaSet()
        TypeRightDataSet1.GetTypedDataSetSchema(schemas)
        ' The second call finds the namespace already present and adds nothing.
        TypeRightDataSet1.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Count)
        Assert.True(schemas.Contains("http://tempuri.org/TypeRightDataSet1.xsd"))
    End Sub

    <Fact>
    Public Sub FindsItsResources()
        ' Each generated resource property of the TypeRight project must resolve to the expected
        ' value or type.
        Assert.Equal("TypeRight", Global.TypeRight.My.Resources.APP_STRING)
        Assert.IsType(Of Bitmap)(Global.TypeRight.My.Resources.tackup)
        Assert.IsType(Of Icon)(Global.TypeRight.My.Resources.CLOCK01)
    End Sub

End Class
