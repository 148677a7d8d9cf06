Imports System.Data
Imports Xunit

''' <summary>
''' Every test runs once for each of the two data set types. The values are held as Object and
''' reached by late binding, so one body serves both generated classes.
''' </summary>
Public Class RosterTests
    <Theory, InlineData(GetType(RFIDdatabaseDataSet)), InlineData(GetType(RFIDdatabaseDataSet1))>
    Public Sub AddsReadsChangesAndRemovesStudents(dataSetType As Type)
        Dim ds = NewRoster(dataSetType)
        Dim table = ds.StudentInfo
        ' NewStudentInfoRow gives a row that is not yet in the table. It joins only at
        ' AddStudentInfoRow, which takes the count from the three rows NewRoster seeded to 4 and
        ' puts it at index 3.
        Dim row = table.NewStudentInfoRow()
        row.RFID = "04C0FFEE"
        row.NAME = "Pedro Lim"
        row.LRN = "136512090048"
        row.GRADE = "Grade 9"
        row.DEPARTMENT = "Junior High"
        row.IMAGE = "photos/pedro.jpg"
        table.AddStudentInfoRow(row)
        Assert.Equal(4, table.Count)
        Assert.Equal("Pedro Lim", table(3).NAME)

        table(1).GRADE = "Grade 12"
        ' Removing index 0 (Maria) shifts the rest up. The expected text therefore lists Jose with
        ' the Grade 12 set at index 1, then Ana, then Pedro.
        table.RemoveStudentInfoRow(table(0))

        Assert.Equal(String.Join(vbLf,
            "04D4E5F6|Jose Reyes|136512090046|Grade 12|Senior High|photos/jose.jpg",
            "04F7A8B9|Ana Cruz|136512090047|Grade 12|Senior High|(no image)",
            "04C0FFEE|Pedro Lim|136512090048|Grade 9|Junior High|photos/pedro.jpg"), Describe(table))
    End Sub

    <Theory, InlineData(GetType(RFIDdatabaseDataSet)), InlineData(GetType(RFIDdatabaseDataSet1))>
    Public Sub ReadingAnEmptyFieldNamesTheColumnAndTable(dataSetType As Type)
        ' Index 2 is Ana Cruz, the only seeded row added with Nothing as IMAGE. Her IMAGE starts
        ' null and her other five columns start set.
        Dim row = NewRoster(dataSetType).StudentInfo(2)
        For Each column In {"RFID", "NAME", "LRN", "GRADE", "DEPARTMENT", "IMAGE"}
            ' IMAGE is already null, so it skips the first check and the Set...Null call. Every
            ' other column is first shown to be non-null and then nulled.
            If column <> "IMAGE" Then
                Assert.False(CallByName(row, "Is" & column & "Null", CallType.Method), column)
                CallByName(row, "Set" & column & "Null", CallType.Method)
            End If
            Assert.True(CallByName(row, "Is" & column & "Null", CallType.Method), column)
            ' CallType.Get reads the typed property. On a null column that read throws
            ' StrongTypingException, and its message names both the column and the table.
            Dim ex = Assert.Throws(Of StrongTypingException)(Function() CallByName(row, column, CallType.Get))
            Assert.Equal("The value for column '" & column & "' in table 'StudentInfo' is DBNull.", ex.Message)
        Next
    End Sub

    <Theory, InlineData(GetType(RFIDdatabaseDataSet)), InlineData(GetType(RFIDdatabaseDataSet1))>
    Public Sub RaisesAnEventPairForEachAddChangeAndDelete(dataSetType As Type)
        ' Activator.CreateInstance returns Object, so StudentInfo is reached late-bound and its
        ' events through reflection.
        Dim table = Activator.CreateInstance(dataSetType).StudentInfo
        Dim log As New List(Of String), rows As New List(Of Object)
        For Each name In {"StudentInfoRowChanging", "StudentInfoRowChanged", "StudentInfoRowDeleting", "StudentInfoRowDeleted"}
            Dim evt = table.GetType().GetEvent(name)
            Dim recorder As New EventRecorder With {.Name = name, .Log = log, .Rows = rows}
            ' Each delegate is built for that event's own handler type but bound to the same
            ' Record method, so one recorder class serves all four typed events.
            evt.AddEventHandler(table, [Delegate].CreateDelegate(evt.EventHandlerType, recorder, GetType(EventRecorder).GetMethod("Record")))
        Next

        ' Adding, setting IMAGE and removing must each raise a before/after pair, giving six log
        ' entries in this order.
        Dim row = table.AddStudentInfoRow("04A1B2C3", "Maria Santos", "136512090045", "Grade 10", "Junior High", Nothing)
        row.IMAGE = "photos/maria.jpg"
        table.RemoveStudentInfoRow(row)

        Assert.Equal({"StudentInfoRowChanging Add", "StudentInfoRowChanged Add",
                      "StudentInfoRowChanging Change", "StudentInfoRowChanged Change",
                      "StudentInfoRowDeleting Delete", "StudentInfoRowDeleted Delete"}, log)
        ' All six events must carry the very row object that AddStudentInfoRow returned.
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    Public Class EventRecorder
        Public Name As String, Log As List(Of String), Rows As List(Of Object)

        ''' <summary>
        ''' e is widened to Object so that Action and Row are read late-bound from whichever typed
        ''' event-args class the table raises.
        ''' </summary>
        Public Sub Record(sender As Object, e As EventArgs)
            Dim args As Object = e
            Log.Add(Name & " " & args.Action.ToString())
            Rows.Add(args.Row)
        End Sub
    End Class
End Class
