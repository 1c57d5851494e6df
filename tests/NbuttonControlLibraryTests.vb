''' <summary>
''' Checks the typed data set from NbuttonControlLibrary. TwoButtons builds a fresh set with two
''' rows in its button table, and each test starts from it. The tests cover generated ids and column
''' defaults, null checks on the group column, the NoNull, length and unique constraints, and the
''' typed row change events. They also cover round trips through the RoundTrip helpers with and
''' without an inline schema, Clone, and how the set registers its schema.
''' </summary>
Public Class NbuttonControlLibraryTests

    Private Shared Function TwoButtons() As TypeRightDataSet
        Dim ds As New TypeRightDataSet()
        ds.button.AddbuttonRow(2, 1, "greeting", "Dear Sir", "Arial", 1, 12D, 0, 0, "Dear")
        ds.button.AddbuttonRow(2, 2, "closing", "Yours faithfully", "Tahoma", 0, 9D, 1, 1, "Yours")
        Return ds
    End Function

    <Fact>
    Public Sub KeepsButtons()
        Dim ds = TwoButtons()
        Dim row = ds.button.NewbuttonRow()
        row.buttonSeq = 3
        row.buttonFont = "Arial"
        row.buttonItalic = 0
        ds.button.AddbuttonRow(row)

        ' Ids are generated starting at -1 and stepping by -1, so the third row added gets -3.
        Assert.Equal({-1, -2, -3}, ds.button.Select(Function(b) b.buttonId))
        Assert.Equal("Yours faithfully", ds.button(1).buttonValue)
        Assert.Equal(9D, ds.button(1).buttonFontSize)
        Dim added = ds.button(2)
        ' Columns left unset take their defaults: group -1, the text columns the two-character
        ' string of apostrophes, the flag columns 0 and font size 10.
        Assert.Equal(-1, added.buttonGroup)
        Assert.Equal("''", added.buttonHint)
        Assert.Equal("''", added.buttonValue)
        Assert.Equal("''", added.buttonText)
        Assert.Equal(CByte(0), added.buttonBold)
        Assert.Equal(CByte(0), added.buttonEncrypt)
        Assert.Equal(10D, added.buttonFontSize)

        ds.button.RemovebuttonRow(ds.button(0))
        ' Removing a row leaves the other ids as they were; they are not renumbered.
        Assert.Equal({-2, -3}, ds.button.Select(Function(b) b.buttonId))
    End Sub

    <Fact>
    Public Sub SavesAndLoads()
        Dim ds = TwoButtons()
        AssertSameRows(ds, ThroughXmlFile(ds))
        AssertSameRows(ds, ThroughXmlSerializer(ds))
        Dim copy = ThroughBinaryFormatter(ds)
        AssertSameRows(ds, copy)
        ' After binary deserialization the typed button property must point to the same table that
        ' the Tables collection holds.
        Assert.Same(copy.Tables("button"), copy.button)

        Dim cln = CType(ds.Clone(), TypeRightDataSet)
        ' Clone copies the schema but no rows, and the clone's typed accessors and typed row
        ' factory still work.
        Assert.Equal(0, cln.button.Count)
        Assert.Same(cln.Tables("button"), cln.button)
        Assert.IsType(Of TypeRightDataSet.buttonRow)(cln.button.AddbuttonRow(1, 1, "", "", "Arial", 0, 10D, 0, 0, "x"))
    End Sub

    <Fact>
    Public Sub NullGroupIsTold()
        Dim row = TwoButtons().button(0)
        Assert.False(row.IsbuttonGroupNull())
        row.SetbuttonGroupNull()
        Assert.True(row.IsbuttonGroupNull())
        Assert.Throws(Of StrongTypingException)(Function() row.buttonGroup)
    End Sub

    <Fact>
    Public Sub ConstraintsAreKept()
        Dim ds = TwoButtons()
        Dim row = ds.button.NewbuttonRow()
        row.buttonSeq = 3
        row.buttonItalic = 0
        ' Only buttonFont is left unset here; it has no default and must not be null, so the add
        ' fails, whereas KeepsButtons set it and succeeded.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.button.AddbuttonRow(row))
        ' buttonText holds at most 20 characters.
        Assert.Throws(Of ArgumentException)(Sub() ds.button(0).buttonText = New String("x"c, 21))
        ' Row 1 taking row 0's id of -1 breaks the uniqueness of buttonId.
        Assert.Throws(Of ConstraintException)(Sub() ds.button(1).buttonId = -1)
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRow()
        Dim ds = TwoButtons()
        ' Committing first puts the row in the Unchanged state, so the edit and the Delete each
        ' raise their own pair of events; no Commit pair follows because the row is only deleted,
        ' not removed.
        ds.AcceptChanges()
        Dim row = ds.button(0)
        Dim seen As New List(Of String)
        Dim record = Function(name As String) New TypeRightDataSet.buttonRowChangeEventHandler(
            Sub(sender, e) If e.Row Is row Then seen.Add(name & " " & e.Action.ToString()))
        AddHandler ds.button.buttonRowChanging, record("Changing")
        AddHandler ds.button.buttonRowChanged, record("Changed")
        AddHandler ds.button.buttonRowDeleting, record("Deleting")
        AddHandler ds.button.buttonRowDeleted, record("Deleted")
        row.buttonText = "Hello"
        row.Delete()
        Assert.Equal({"Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub ReadsXmlSerializedWithoutSchema()
        Dim ds = TwoButtons()
        ' Without the schema in the XML, the copy must rely on its own compiled schema and still
        ' wire the typed button property to the loaded table.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim copy = ThroughXmlSerializer(ds)
        AssertSameRows(ds, copy)
        Assert.Same(copy.Tables("button"), copy.button)
    End Sub

    <Fact>
    Public Sub AddsItsSchemaOnce()
        Dim schemas As New XmlSchemaSet()
        TypeRightDataSet.GetTypedDataSetSchema(schemas)
        ' The second call must find the namespace already in the set and add nothing.
        TypeRightDataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Count)
        Assert.True(schemas.Contains("http://tempuri.org/TypeRightDataSet.xsd"))
    End Sub

End Class
