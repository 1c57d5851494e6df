' Fills both parts' typed data sets with buttons, saves each to an XML file with its schema,
' reads the file back into a new data set and prints the buttons it holds.
Module Program

    Sub Main(args As String())
        ' The first command-line argument is the XML path and must be given; with no arguments
        ' args(0) throws IndexOutOfRangeException.
        Dim file = args(0)

        Dim ds As New TypeRight.TypeRightDataSet1()
        ' The new group row carries its generated buttongroupid, which both buttons take as their
        ' group so the lookup below can find the group's name.
        Dim letters = ds.buttongroups.AddbuttongroupsRow("Letters")
        ds.button.AddbuttonRow(letters.buttongroupid, 1, "Opening", "Dear Sir or Madam,", "Arial", 0, 10D, 0, 0, "Dear")
        ds.button.AddbuttonRow(letters.buttongroupid, 2, "Closing", "Yours faithfully,", "Arial", 0, 10D, 1, 0, "Yours")
        ds.senders.AddsendersRow("Ms", "Jane", "Doe", "1 High Street", "", "Leeds", "West Yorkshire", "UK", "LS1 1AA",
                                 New Date(1980, 1, 31), "jane@example.com", "", "", "", "", "female", "", "", "jane")
        ds.settings.AddsettingsRow("startup", "true", "bool", "general")
        ' Writing the schema inline lets ReadXml on a fresh data set rebuild the rows with their
        ' column types.
        ds.WriteXml(file, XmlWriteMode.WriteSchema)

        Dim copy As New TypeRight.TypeRightDataSet1()
        copy.ReadXml(file)
        Console.WriteLine("{0}: {1} button(s), sender {2}", file, copy.button.Count, copy.senders.FindBySenderId(1).FirstName)
        For Each button In copy.button
            ' First scans the groups and throws InvalidOperationException if a button's group id
            ' matches none of them.
            Dim group = copy.buttongroups.First(Function(g) g.buttongroupid = button.buttonGroup)
            Console.WriteLine("  [{0}] {1} = {2}", group.groupname, button.buttonText, button.buttonValue)
        Next

        ' The library set goes to a sibling file, so "out.xml" becomes "out.library.xml".
        Dim libraryFile = Path.ChangeExtension(file, "library.xml")
        Dim library As New NbuttonControlLibrary.TypeRightDataSet()
        library.button.AddbuttonRow(1, 1, "Sign-off", "Kind regards,", "Arial", 0, 10D, 0, 0, "Regards")
        library.WriteXml(libraryFile, XmlWriteMode.WriteSchema)
        Dim libraryCopy As New NbuttonControlLibrary.TypeRightDataSet()
        libraryCopy.ReadXml(libraryFile)
        Console.WriteLine("{0}: {1} button(s)", libraryFile, libraryCopy.button.Count)
        For Each button In libraryCopy.button
            Console.WriteLine("  [group {0}] {1} = {2}", button.buttonGroup, button.buttonText, button.buttonValue)
        Next
    End Sub

End Module
