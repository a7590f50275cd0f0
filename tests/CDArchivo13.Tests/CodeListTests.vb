''' <summary>
''' Checks that each code-list enum writes and reads its exact code text through XmlSerializer:
''' months as two-digit numbers, bank codes with leading zeros, and grouping codes with a dot. Write
''' and Read share one serializer setup, and AssertCode joins them into write, match, read back.
''' Other tests cover codes a list lacks, typed reading, and member integers.
''' </summary>
Public Class CodeListTests

    Private Shared Function Serializer(Of T)() As XmlSerializer
        ' Renaming the root to v gives every enum the same element, so AssertCode can match the
        ' tail <v>code</v> whatever the type.
        Return New XmlSerializer(GetType(T), New XmlRootAttribute("v"))
    End Function

    Private Shared Function Write(Of T)(value As T) As String
        Using writer As New StringWriter()
            Serializer(Of T)().Serialize(writer, value)
            Return writer.ToString()
        End Using
    End Function

    Private Shared Function Read(Of T)(xml As String) As T
        Using reader As New StringReader(xml)
            Return CType(Serializer(Of T)().Deserialize(reader), T)
        End Using
    End Function

    ''' <summary>Writes the value, checks that only the code stands in the element, and reads it back.</summary>
    Private Shared Sub AssertCode(Of T)(value As T, code As String)
        Dim xml = Write(value)
        ' EndsWith rather than Equal, because the written text begins with an XML declaration.
        Assert.EndsWith("<v>" & code & "</v>", xml)
        Assert.Equal(value, Read(Of T)(xml))
    End Sub

    Private Shared Sub AssertMonths(Of T)(count As Integer)
        ' GetValues sorts by underlying integer, so index i must write i+1 padded to two digits;
        ' for BalanzaMes, i = 12 gives 13.
        Dim values = [Enum].GetValues(GetType(T))
        Assert.Equal(count, values.Length)
        For i = 0 To count - 1
            AssertCode(CType(values.GetValue(i), T), (i + 1).ToString("00"))
        Next
    End Sub

    <Fact>
    Public Sub MonthsOfEachFileTypeWriteAndReadTheirCodes()
        AssertMonths(Of AuxiliarCtasMes)(12)
        AssertMonths(Of CatalogoMes)(12)
        AssertMonths(Of PolizasMes)(12)
        AssertMonths(Of RepAuxFolMes)(12)
        AssertMonths(Of BalanzaMes)(13)
    End Sub

    <Fact>
    Public Sub BankCodesKeepTheirLeadingZeros()
        AssertCode(c_Banco.Item002, "002")
        AssertCode(c_Banco.Item670, "670")
        ' A typed bank code names the catalog schema's namespace, the one c_CodAgrup also has.
        Dim typed = "<v xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:c=""http://www.sat.gob.mx/esquemas/ContabilidadE/1_3/CatalogosParaEsqContE"" xsi:type=""c:c_Banco"">002</v>"
        Using reader As New StringReader(typed)
            ' Passing c_Banco as an extra type lets the object serializer resolve the xsi:type
            ' name to that enum.
            Dim objectSerializer As New XmlSerializer(GetType(Object), Nothing, {GetType(c_Banco)}, New XmlRootAttribute("v"), Nothing)
            Assert.Equal(Of Object)(c_Banco.Item002, objectSerializer.Deserialize(reader))
        End Using
    End Sub

    <Fact>
    Public Sub GroupingCodesWriteAndReadTheirText()
        AssertCode(c_CodAgrup.Item10002, "100.02")
        AssertCode(c_CodAgrup.Item10201, "102.01")
        AssertCode(c_CodAgrup.Item10910, "109.10")
        AssertCode(c_CodAgrup.Item89902, "899.02")
    End Sub

    <Fact>
    Public Sub CodesThatAListDoesNotHoldFailToRead()
        ' A text outside the list makes Deserialize throw InvalidOperationException; 13 is a
        ' member only of BalanzaMes among the month lists.
        Assert.Throws(Of InvalidOperationException)(Function() Read(Of AuxiliarCtasMes)("<v>13</v>"))
        Assert.Throws(Of InvalidOperationException)(Function() Read(Of CatalogoMes)("<v>13</v>"))
        Assert.Throws(Of InvalidOperationException)(Function() Read(Of PolizasMes)("<v>13</v>"))
        Assert.Throws(Of InvalidOperationException)(Function() Read(Of RepAuxFolMes)("<v>13</v>"))
        Assert.Throws(Of InvalidOperationException)(Function() Read(Of c_Banco)("<v>003</v>"))
        For Each code In {"100.1", "122", "300.01"}
            Assert.Throws(Of InvalidOperationException)(Function() Read(Of c_CodAgrup)("<v>" & code & "</v>"))
        Next
    End Sub

    <Fact>
    Public Sub StoredIntegersKeepTheDeclaredOrder()
        ' The integers follow declaration position, not code text: 121.01 is 110 while 100.02 is
        ' 111, so inserting or reordering members shifts them.
        Assert.Equal(110, CInt(c_CodAgrup.Item12101))
        Assert.Equal(111, CInt(c_CodAgrup.Item10002))
        Assert.Equal(1075, CInt(c_CodAgrup.Item89902))
        Assert.Equal(12, CInt(BalanzaMes.Item13))
        Assert.Equal(91, CInt(c_Banco.Item670))
    End Sub
End Class
