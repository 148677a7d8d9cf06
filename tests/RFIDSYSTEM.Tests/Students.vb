Imports System.Data

' Builds a small roster in either data set type and describes it back through the typed properties.
Public Module Students
    ''' <summary>
    ''' Returns Object so that callers work late-bound with either type. The row order is fixed, and
    ''' only the third row (Ana, index 2) has no image, which RosterText and the tests rely on.
    ''' </summary>
    Public Function NewRoster(dataSetType As Type) As Object
        Dim ds = Activator.CreateInstance(dataSetType)
        ds.StudentInfo.AddStudentInfoRow("04A1B2C3", "Maria Santos", "136512090045", "Grade 10", "Junior High", "photos/maria.jpg")
        ds.StudentInfo.AddStudentInfoRow("04D4E5F6", "Jose Reyes", "136512090046", "Grade 11", "Senior High", "photos/jose.jpg")
        ds.StudentInfo.AddStudentInfoRow("04F7A8B9", "Ana Cruz", "136512090047", "Grade 12", "Senior High", Nothing)
        Return ds
    End Function

    ''' <summary>
    ''' Reads rows by index and joins the six fields with "|" and the rows with vbLf, leaving no
    ''' trailing newline. An empty table gives "". A null IMAGE prints "(no image)" because reading
    ''' it would throw.
    ''' </summary>
    Public Function Describe(table As Object) As String
        Dim lines As New List(Of String)
        For i = 0 To table.Count - 1
            Dim row = table(i)
            lines.Add(String.Join("|", row.RFID, row.NAME, row.LRN, row.GRADE, row.DEPARTMENT,
                                  If(row.IsIMAGENull(), "(no image)", row.IMAGE)))
        Next
        Return String.Join(vbLf, lines)
    End Function

    ''' <summary>
    ''' This is the exact Describe output for NewRoster's three rows, in insertion order.
    ''' </summary>
    Public ReadOnly RosterText As String = String.Join(vbLf,
        "04A1B2C3|Maria Santos|136512090045|Grade 10|Junior High|photos/maria.jpg",
        "04D4E5F6|Jose Reyes|136512090046|Grade 11|Senior High|photos/jose.jpg",
        "04F7A8B9|Ana Cruz|136512090047|Grade 12|Senior High|(no image)")
End Module
