Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization
Imports Xunit

Public Class SerializationTests
    <Theory, InlineData(GetType(RFIDdatabaseDataSet)), InlineData(GetType(RFIDdatabaseDataSet1))>
    Public Sub SavesTheRosterToAnXmlFileAndLoadsItBack(dataSetType As Type)
        ' GetTempFileName creates an empty file. Finally deletes it whether or not the assertions
        ' pass.
        Dim path = IO.Path.GetTempFileName()
        Try
            NewRoster(dataSetType).WriteXml(path)
            ' A fresh instance of the same type ensures the rows can come only from the file.
            Dim loaded = Activator.CreateInstance(dataSetType)
            loaded.ReadXml(path)
            Assert.Equal(RosterText, Describe(loaded.StudentInfo))
        Finally
            File.Delete(path)
        End Try
    End Sub

    ''' <summary>
    ''' Pairs each data set type with both schema modes, giving four cases for each round-trip test
    ''' that uses it.
    ''' </summary>
    Public Shared ReadOnly TypesAndModes As Object()() = {
        New Object() {GetType(RFIDdatabaseDataSet), SchemaSerializationMode.IncludeSchema},
        New Object() {GetType(RFIDdatabaseDataSet), SchemaSerializationMode.ExcludeSchema},
        New Object() {GetType(RFIDdatabaseDataSet1), SchemaSerializationMode.IncludeSchema},
        New Object() {GetType(RFIDdatabaseDataSet1), SchemaSerializationMode.ExcludeSchema}}

    <Theory, MemberData(NameOf(TypesAndModes))>
    Public Sub PassesThroughXmlSerializer(dataSetType As Type, mode As SchemaSerializationMode)
        Dim ds = NewRoster(dataSetType)
        ' ExcludeSchema leaves the schema out of the serialized form, so the typed class must
        ' rebuild it on reading. IncludeSchema writes the schema along with the data.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(dataSetType)
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)

        ' Deserializing must give back the typed class itself, not a plain DataSet, with all three
        ' rows.
        Dim copy = serializer.Deserialize(New StringReader(writer.ToString()))
        Assert.IsType(dataSetType, copy)
        Assert.Equal(RosterText, Describe(copy.StudentInfo))
    End Sub

    <Theory, MemberData(NameOf(TypesAndModes))>
    Public Sub PassesThroughBinaryFormatter(dataSetType As Type, mode As SchemaSerializationMode)
        Dim ds = NewRoster(dataSetType)
        ds.SchemaSerializationMode = mode
        Dim copy = RoundTrip(ds)
        Assert.IsType(dataSetType, copy)
        Assert.Equal(RosterText, Describe(copy.StudentInfo))
    End Sub

    <Theory, InlineData(GetType(RFIDdatabaseDataSet)), InlineData(GetType(RFIDdatabaseDataSet1))>
    Public Sub PassesTheTableAloneThroughBinaryFormatter(dataSetType As Type)
        ' The table is serialized apart from its data set and must still come back as its typed
        ' table class.
        Dim table = NewRoster(dataSetType).StudentInfo
        Dim copy = RoundTrip(table)
        Assert.IsType(table.GetType(), copy)
        Assert.Equal(RosterText, Describe(copy))
    End Sub

    ''' <summary>
    ''' Serializes the graph into memory and reads it back, returning a separate object graph built
    ''' from the bytes alone.
    ''' </summary>
    Private Shared Function RoundTrip(graph As Object) As Object
        Dim formatter As New BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, graph)
            ' Rewinding is needed because Serialize leaves the position at the end, where
            ' Deserialize would find nothing to read.
            stream.Position = 0
            Return formatter.Deserialize(stream)
        End Using
    End Function
End Class
