''' <summary>
''' Loads each command-line argument as a row of the p180 table, then passes the data set through
''' XmlSerializer by way of an in-memory string. It prints the table counts of the data set and of a
''' clone, followed by every answer read back.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim ds As New priroLorDataSet()
        ds.p180.Columns.Add("Respuesta", GetType(String))
        For Each arg In args
            ds.p180.Rows.Add(arg)
        Next
        Dim copy = ds.Clone()
        Dim serializer As New XmlSerializer(GetType(priroLorDataSet))
        Dim writer As New IO.StringWriter()
        serializer.Serialize(writer, ds)
        Dim back = CType(serializer.Deserialize(New IO.StringReader(writer.ToString())), priroLorDataSet)
        Console.WriteLine("Tables: " & ds.Tables.Count & ", clone: " & copy.Tables.Count)
        For Each row As DataRow In back.p180.Rows
            Console.WriteLine("p180: " & row("Respuesta"))
        Next
    End Sub
End Module
