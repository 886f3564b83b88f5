' Exercises the typed dsReport dataset. Filled adds two rows, tagged "a" and "b", whose Column1 to
' Column49 hold the tag plus the column number and whose Column50 is null. AssertRows reads those
' rows back through the typed table and its typed getters. The tests run that check after a plain
' add, WriteXml/ReadXml, XmlSerializer, BinaryFormatter in both remoting formats, and Copy. Other
' tests cover null handling, row removal and the typed RowChanged event.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization
Imports lorraTo.Desiner
Imports Xunit

Public Class DsReportTests

    ''' <summary>Adds a row whose ColumnN holds tag &amp; N, with Column50 left null.</summary>
    Private Shared Function AddRow(table As dsReport.brireNexTableDataTable, tag As String) As dsReport.brireNexTableRow
        ' Index k holds tag & (k + 1), so v(0) is "a1" and fills Column1.
        Dim v As String() = Enumerable.Range(1, 49).Select(Function(n) tag & n).ToArray()
        ' The final Nothing leaves Column50 null, which AssertRows checks through IsColumn50Null.
        Return table.AddeZeeTableRow(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10), v(11), v(12),
            v(13), v(14), v(15), v(16), v(17), v(18), v(19), v(20), v(21), v(22), v(23), v(24), v(25), v(26), v(27),
            v(28), v(29), v(30), v(31), v(32), v(33), v(34), v(35), v(36), v(37), v(38), v(39), v(40), v(41), v(42),
            v(43), v(44), v(45), v(46), v(47), v(48), Nothing)
    End Function

    Private Shared Function Filled() As dsReport
        Dim ds As New dsReport()
        AddRow(ds.brireNexTable, "a")
        AddRow(ds.brireNexTable, "b")
        Return ds
    End Function

    ''' <summary>The rows of Filled, read through the typed table and its typed columns.</summary>
    Private Shared Sub AssertRows(ds As dsReport)
        ' After any round trip, the typed property must point at the same table object as the one
        ' found by name in Tables.
        Assert.Same(ds.Tables("brireNexTable"), ds.brireNexTable)
        Assert.Equal(2, ds.brireNexTable.Count)
        For i As Integer = 0 To 1
            Dim row As dsReport.brireNexTableRow = ds.brireNexTable(i)
            For n As Integer = 1 To 49
                ' "ab"(i) picks the Char 'a' or 'b', and & then appends the number; for example, i
                ' = 1 and n = 7 expects "b7". CallByName reaches each ColumnN getter by name at
                ' run time.
                Assert.Equal("ab"(i) & n, CallByName(row, "Column" & n, CallType.Get))
            Next
            Assert.True(row.IsColumn50Null())
        Next
    End Sub

    <Fact>
    Public Sub AddedRowsReadBackThroughTypedColumns()
        AssertRows(Filled())
    End Sub

    <Fact>
    Public Sub NullColumnsAgreeAndThrowOnTypedRead()
        Dim row As dsReport.brireNexTableRow = AddRow(New dsReport().brireNexTable, "a")
        ' The typed getter throws rather than returning Nothing when the column is null.
        Assert.Throws(Of StrongTypingException)(Function() row.Column50)
        row.Column50 = "x"
        Assert.False(row.IsColumn50Null())
        ' Column50 was just set, so all 50 columns start non-null. Each one is then nulled and
        ' must report null and throw on a typed read.
        For n As Integer = 1 To 50
            Assert.False(CBool(CallByName(row, "IsColumn" & n & "Null", CallType.Method)))
            CallByName(row, "SetColumn" & n & "Null", CallType.Method)
            Assert.True(CBool(CallByName(row, "IsColumn" & n & "Null", CallType.Method)))
            ' The lambda captures a per-iteration copy, because VB warns when a lambda captures
            ' the For loop variable.
            Dim column As Integer = n
            Assert.Throws(Of StrongTypingException)(Function() CallByName(row, "Column" & column, CallType.Get))
        Next
    End Sub

    <Fact>
    Public Sub RemoveeZeeTableRowRemovesTheRow()
        Dim ds As dsReport = Filled()
        Dim row As dsReport.brireNexTableRow = ds.brireNexTable(0)
        ds.brireNexTable.RemoveeZeeTableRow(row)
        Assert.Equal(1, ds.brireNexTable.Count)
        Assert.Equal("b1", ds.brireNexTable(0).Column1)
        ' The row is Detached, not Deleted: it is removed from the table outright rather than
        ' marked for deletion.
        Assert.Equal(DataRowState.Detached, row.RowState)
    End Sub

    <Fact>
    Public Sub RowChangedEventCarriesTheTypedRow()
        Dim table As dsReport.brireNexTableDataTable = New dsReport().brireNexTable
        Dim seen As New List(Of dsReport.brireNexTableRowChangeEvent)
        AddHandler table.brireNexTableRowChanged, Sub(sender, e) seen.Add(e)
        Dim row As dsReport.brireNexTableRow = AddRow(table, "a")
        ' Assert.Single also proves that adding one row raised exactly one RowChanged event.
        Dim added As dsReport.brireNexTableRowChangeEvent = Assert.Single(seen)
        Assert.Same(row, added.Row)
        Assert.Equal(DataRowAction.Add, added.Action)
    End Sub

    <Fact>
    Public Sub RowsSurviveWriteXmlAndReadXml()
        Dim xml As New StringWriter()
        ' WriteSchema puts the schema in the output alongside the rows.
        Filled().WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim read As New dsReport()
        read.ReadXml(New StringReader(xml.ToString()))
        AssertRows(read)
    End Sub

    <Fact>
    Public Sub RowsSurviveXmlSerializer()
        Dim serializer As New XmlSerializer(GetType(dsReport))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, Filled())
        AssertRows(DirectCast(serializer.Deserialize(New StringReader(xml.ToString())), dsReport))
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml)>
    <InlineData(SerializationFormat.Binary)>
    Public Sub RowsSurviveBinarySerialization(format As SerializationFormat)
        Dim ds As dsReport = Filled()
        ' Xml and Binary change only how the dataset stores itself inside the BinaryFormatter
        ' stream; both must rebuild the typed table.
        ds.RemotingFormat = format
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' The stream is rewound because Deserialize reads from the current position, which is at
        ' the end after Serialize.
        stream.Position = 0
        AssertRows(DirectCast(formatter.Deserialize(stream), dsReport))
    End Sub

    <Fact>
    Public Sub CopyClonesTheTypedTableWithItsRows()
        ' DataSet.Copy builds its copy through dsReport.Clone, then copies the rows into it.
        AssertRows(DirectCast(Filled().Copy(), dsReport))
    End Sub

End Class
