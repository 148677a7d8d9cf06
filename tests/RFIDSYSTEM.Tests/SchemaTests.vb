Imports System.Data
Imports System.Xml.Schema
Imports Xunit

Public Class SchemaTests
    <Theory, InlineData(GetType(RFIDdatabaseDataSet)), InlineData(GetType(RFIDdatabaseDataSet1))>
    Public Sub CopiesAndClonesStayTyped(dataSetType As Type)
        Dim ds = NewRoster(dataSetType)

        ' Copy must keep both the typed class and all three rows.
        Dim copy = ds.Copy()
        Assert.IsType(dataSetType, copy)
        Assert.Equal(RosterText, Describe(copy.StudentInfo))

        ' Clone keeps the typed schema but no rows, so the clone starts at 0 and still accepts the
        ' typed AddStudentInfoRow.
        Dim clone = ds.Clone()
        Assert.IsType(dataSetType, clone)
        Assert.Equal(0, clone.StudentInfo.Count)
        clone.StudentInfo.AddStudentInfoRow("04C0FFEE", "Pedro Lim", "136512090048", "Grade 9", "Junior High", "photos/pedro.jpg")
        Assert.Equal("04C0FFEE|Pedro Lim|136512090048|Grade 9|Junior High|photos/pedro.jpg", Describe(clone.StudentInfo))

        ' The same checks apply at table level: a copied table keeps its typed class and rows, and
        ' a cloned table starts empty but stays typed.
        Dim tableCopy = ds.StudentInfo.Copy()
        Assert.IsType(ds.StudentInfo.GetType(), tableCopy)
        Assert.Equal(RosterText, Describe(tableCopy))
        Dim tableClone = ds.StudentInfo.Clone()
        tableClone.AddStudentInfoRow("04C0FFEE", "Pedro Lim", "136512090048", "Grade 9", "Junior High", Nothing)
        Assert.Equal("04C0FFEE|Pedro Lim|136512090048|Grade 9|Junior High|(no image)", Describe(tableClone))
    End Sub

    <Theory, InlineData(GetType(RFIDdatabaseDataSet)), InlineData(GetType(RFIDdatabaseDataSet1))>
    Public Sub TypedPropertyFollowsTheTableOutOfTheDataSet(dataSetType As Type)
        Dim ds = NewRoster(dataSetType)
        ' Removing the table by name from Tables must also clear the typed StudentInfo property,
        ' which then reads Nothing.
        ds.Tables.Remove("StudentInfo")
        Assert.Null(ds.StudentInfo)
    End Sub

    <Theory, InlineData(GetType(RFIDdatabaseDataSet)), InlineData(GetType(RFIDdatabaseDataSet1))>
    Public Sub ExportsTheSchemaOnceWhenAskedTwiceAndBesideAnotherOfTheSameNamespace(dataSetType As Type)
        ' The data set's namespace is where its schema is registered in the XmlSchemaSet.
        Dim ns = Activator.CreateInstance(dataSetType).Namespace
        Dim tableType = dataSetType.GetNestedType("StudentInfoDataTable")
        Dim xs As New XmlSchemaSet()

        ' The method is shared, so it is invoked with no target. The complex type it returns holds
        ' a sequence whose first item is an xs:any in the data set's namespace.
        Dim type As XmlSchemaComplexType = dataSetType.GetMethod("GetTypedDataSetSchema").Invoke(Nothing, {xs})
        dataSetType.GetMethod("GetTypedDataSetSchema").Invoke(Nothing, {xs})
        tableType.GetMethod("GetTypedTableSchema").Invoke(Nothing, {xs})

        ' Two data set calls and one table call on the same set must still leave a single schema
        ' under ns.
        Assert.Equal(1, xs.Schemas(ns).Count)
        Assert.Equal(ns, CType(CType(type.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)

        Dim withAnother As New XmlSchemaSet()
        ' This schema shares only the target namespace. It is not the data set's schema, so the
        ' table method must add its own beside it, giving 2.
        withAnother.Add(New XmlSchema With {.TargetNamespace = ns})
        tableType.GetMethod("GetTypedTableSchema").Invoke(Nothing, {withAnother})

        Assert.Equal(2, withAnother.Schemas(ns).Count)
    End Sub
End Class
