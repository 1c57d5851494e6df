' Under Mono, data sets that write their schemas at the same time in two threads can write them
' differently (an msdata:DisplayExpression attribute comes and goes), so the classes run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The three ways the typed data sets are saved and loaded: an XML file with its schema,
' the XmlSerializer (IXmlSerializable) and the BinaryFormatter (ISerializable, default XML format);
' and the check that a copy holds the same rows in every table.
Friend Module RoundTrip

    Sub AssertSameRows(expected As DataSet, actual As DataSet)
        For Each table As DataTable In expected.Tables
            Dim copy = actual.Tables(table.TableName)
            Assert.Equal(table.Rows.Count, copy.Rows.Count)
            For i As Integer = 0 To table.Rows.Count - 1
                Assert.Equal(table.Rows(i).ItemArray, copy.Rows(i).ItemArray)
            Next
        Next
    End Sub

    Function ThroughXmlFile(Of T As {DataSet, New})(ds As T) As T
        Dim stream As New MemoryStream()
        ds.WriteXml(stream, XmlWriteMode.WriteSchema)
        stream.Position = 0
        Dim copy As New T()
        copy.ReadXml(stream)
        Return copy
    End Function

    Function ThroughXmlSerializer(Of T As DataSet)(ds As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim stream As New MemoryStream()
        serializer.Serialize(stream, ds)
        stream.Position = 0
        Return CType(serializer.Deserialize(stream), T)
    End Function

    Function ThroughBinaryFormatter(Of T As DataSet)(ds As T) As T
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        stream.Position = 0
        Return CType(formatter.Deserialize(stream), T)
    End Function

End Module
