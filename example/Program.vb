' Adds one student to a roster kept in an XML file, then lists the roster.
Module Program
    Function Main(args As String()) As Integer
        ' Six arguments are required: the file path and five student fields. An optional seventh
        ' becomes the image, and Nothing is passed when it is absent.
        If args.Length < 6 Then
            Console.WriteLine("usage: example ROSTER.xml RFID NAME LRN GRADE DEPARTMENT [IMAGE]")
            Return 1
        End If
        Dim roster As New RFIDdatabaseDataSet()
        ' A missing file starts an empty roster, and WriteXml below then creates the file.
        If IO.File.Exists(args(0)) Then roster.ReadXml(args(0))
        roster.StudentInfo.AddStudentInfoRow(args(1), args(2), args(3), args(4), args(5), If(args.Length > 6, args(6), Nothing))
        ' Writes the whole roster, new row included, back over the same path it was read from.
        roster.WriteXml(args(0))
        For Each student In roster.StudentInfo
            ' IsIMAGENull is checked first because reading a null column through the typed
            ' property throws, so a row without an image prints "(no image)" instead.
            Console.WriteLine(String.Join(vbTab, student.RFID, student.NAME, student.LRN, student.GRADE, student.DEPARTMENT,
                                          If(student.IsIMAGENull(), "(no image)", student.IMAGE)))
        Next
        Return 0
    End Function
End Module
