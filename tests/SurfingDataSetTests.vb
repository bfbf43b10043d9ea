Imports System.Collections.Generic
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports Xunit

Public Class SurfingDataSetTests

    ''' <summary>
    ''' Builds the fixture used by the round-trip tests: the first row fills all nine columns
    ''' through the value overload, while the second sets only Dcount, Ucount and QQ, leaving the
    ''' other six columns null.
    ''' </summary>
    Private Shared Function TwoTallies() As SurfingDataSet
        Dim ds As New SurfingDataSet()
        ds.Surfing.AddSurfingRow(1, 2, 3, 4, 5, 6, 7, 8, 9)
        Dim row = ds.Surfing.NewSurfingRow()
        row.Dcount = 10
        row.Ucount = 11
        row.QQ = 17
        ds.Surfing.AddSurfingRow(row)
        Return ds
    End Function

    ''' <summary>
    ''' Compares row counts and each row's boxed ItemArray in order, then checks that the unset
    ''' Huajun of the second fixture row is still null, so it fits only data built by TwoTallies.
    ''' </summary>
    Private Shared Sub AssertSameRows(expected As SurfingDataSet, actual As SurfingDataSet)
        Assert.Equal(expected.Surfing.Count, actual.Surfing.Count)
        For i = 0 To expected.Surfing.Count - 1
            Assert.Equal(expected.Surfing(i).ItemArray, actual.Surfing(i).ItemArray)
        Next
        Assert.True(actual.Surfing(1).IsHuajunNull())
    End Sub

    <Fact>
    Public Sub RecordsReadsAndRemovesTallies()
        Dim ds As New SurfingDataSet()
        ' The value overload takes the columns in the order Dcount, Ucount, Huajun, Duote, Sky,
        ' Wmyl, S360, QQ, Jinshan, as the read-back below confirms, and returns the added row.
        Dim first = ds.Surfing.AddSurfingRow(1, 2, 3, 4, 5, 6, 7, 8, 9)
        Dim second = ds.Surfing.NewSurfingRow()
        second.Dcount = 10
        second.Ucount = 11
        second.Huajun = 12
        second.Duote = 13
        second.Sky = 14
        second.Wmyl = 15
        second.S360 = 16
        second.QQ = 17
        second.Jinshan = 18
        ds.Surfing.AddSurfingRow(second)

        Dim read = ds.Surfing(0)
        Assert.Equal({1, 2, 3, 4, 5, 6, 7, 8, 9},
                     {read.Dcount, read.Ucount, read.Huajun, read.Duote, read.Sky, read.Wmyl, read.S360, read.QQ, read.Jinshan})
        ' ItemArray holds boxed Integers, so the expected values are given as an Object array
        ' rather than an Integer array.
        Assert.Equal(New Object() {10, 11, 12, 13, 14, 15, 16, 17, 18}, ds.Surfing(1).ItemArray)

        ' Removing the first row shifts the second row down to index 0.
        ds.Surfing.RemoveSurfingRow(first)
        Assert.Equal(1, ds.Surfing.Count)
        Assert.Same(second, ds.Surfing(0))
    End Sub

    <Fact>
    Public Sub RequiredAndEmptyCountsFailAsTheCodeSays()
        Dim table = New SurfingDataSet().Surfing
        Dim row = table.NewSurfingRow()
        row.Ucount = 1
        row.Sky = 5
        ' Dcount was never set and refuses null, so the add throws and the table stays empty;
        ' Ucount being set does not help.
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddSurfingRow(row))
        Assert.Equal(0, table.Count)

        row.Dcount = 2
        table.AddSurfingRow(row)
        ' Only Sky was set besides the two counts, so it alone reports non-null among the optional
        ' columns.
        Assert.Equal({False, True, True, True, True, True, True},
                     {row.IsSkyNull(), row.IsHuajunNull(), row.IsDuoteNull(), row.IsWmylNull(), row.IsS360Null(), row.IsQQNull(), row.IsJinshanNull()})

        row.SetSkyNull()
        Assert.True(row.IsSkyNull())
        ' Reading a null column through its typed property throws rather than returning a default,
        ' and the message names the column.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() row.Sky)
        Assert.Contains("Sky", ex.Message)
    End Sub

    <Fact>
    Public Sub RowChangesRaiseTheTypedEvents()
        Dim table = New SurfingDataSet().Surfing
        Dim seen As New List(Of String)
        Dim target As SurfingDataSet.SurfingRow = Nothing
        ' Each handler is tagged with an event name and checks that the sender is the table and
        ' that e.Row is target; target is read when the event fires, so assigning it later still
        ' works.
        Dim record = Function(name As String) _
            New SurfingDataSet.SurfingRowChangeEventHandler(
                Sub(sender, e)
                    Assert.Same(table, sender)
                    Assert.Same(target, e.Row)
                    seen.Add(name & " " & e.Action.ToString())
                End Sub)
        AddHandler table.SurfingRowChanging, record("Changing")
        AddHandler table.SurfingRowChanged, record("Changed")
        AddHandler table.SurfingRowDeleting, record("Deleting")
        AddHandler table.SurfingRowDeleted, record("Deleted")

        target = table.NewSurfingRow()
        target.Dcount = 1
        target.Ucount = 2
        table.AddSurfingRow(target)
        ' Changing a column on a row that is already in the table raises the Change pair of
        ' events.
        target.Dcount = 3
        table.RemoveSurfingRow(target)

        ' NewSurfingRow raises nothing, so the list begins with the Add events.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub WriteXmlAndReadXmlGiveBackTheCounts()
        Dim ds = TwoTallies()
        Dim text As New StringWriter()
        ' The schema is written inline ahead of the rows, and nulls are checked to survive the
        ' round trip.
        ds.WriteXml(text, XmlWriteMode.WriteSchema)

        Dim back As New SurfingDataSet()
        back.ReadXml(New StringReader(text.ToString()))

        AssertSameRows(ds, back)
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripsThroughTheTypedSchema()
        Dim ds = TwoTallies()
        Dim serializer As New XmlSerializer(GetType(SurfingDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)

        Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), SurfingDataSet)

        AssertSameRows(ds, back)
    End Sub

    <Fact>
    Public Sub TypedSchemaIsAddedToASchemaSetOnce()
        Dim schemas As New XmlSchemaSet()
        SurfingDataSet.GetTypedDataSetSchema(schemas)
        ' The second call finds the schema already in the set and does not add it again.
        SurfingDataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Count)
    End Sub

    <Fact>
    Public Sub CloneGivesAnEmptyTypedDataSet()
        Dim ds = TwoTallies()
        ' Clone copies the structure but no rows, and it still returns the typed class.
        Dim copy = Assert.IsType(Of SurfingDataSet)(ds.Clone())
        Assert.Equal(0, copy.Surfing.Count)

        copy.Surfing.AddSurfingRow(1, 2, 3, 4, 5, 6, 7, 8, 9)
        Assert.Equal(9, copy.Surfing(0).Jinshan)
        ' Rows added to the copy leave the original's two rows untouched.
        Assert.Equal(2, ds.Surfing.Count)
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterGivesBackATypedCopy(format As SerializationFormat, mode As SchemaSerializationMode)
        Dim ds = TwoTallies()
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' The stream must be rewound, or Deserialize would start reading at its end.
        stream.Position = 0

        Dim back = Assert.IsType(Of SurfingDataSet)(formatter.Deserialize(stream))

        AssertSameRows(ds, back)
        ' After deserialization the typed Surfing property must point to the same table as the
        ' lookup by name.
        Assert.Same(back.Tables("Surfing"), back.Surfing)
    End Sub
End Class
