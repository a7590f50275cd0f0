Module Program

    Sub Main()
        Show(BalanzaMes.Item13)
        Show(c_Banco.Item002)
        Show(c_CodAgrup.Item10201)
    End Sub

    ' Writes the value as XML to the console, reads that XML back and prints the member read.
    Private Sub Show(Of T)(value As T)
        Dim serializer As New XmlSerializer(GetType(T))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, value)
        Dim xml = writer.ToString()
        Console.WriteLine(xml)
        Dim read = serializer.Deserialize(New StringReader(xml))
        Console.WriteLine("Read back: " & GetType(T).Name & "." & read.ToString())
        Console.WriteLine()
    End Sub
End Module
