' The records and the exception passed on by binary serialization, as the Serializable classes are.
Public Class SerializationTests

    Private Shared Function RoundTrip(Of T)(ByVal value As T) As T
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, value)
            ' The stream is rewound after writing so that Deserialize reads from the first byte.
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), T)
        End Using
    End Function

    <Fact>
    Public Sub BinaryRoundTrip_RecordsStillCheckTheirTextLengths()
        Dim client = RoundTrip(New DispatchGateClient With {.cliCompany = "Acme Ltd"})
        ' This is set after the round trip, so the deserialized copy must still check lengths:
        ' sixty characters are cut to the 50-character maximum and an error is recorded.
        client.cliContact = New String("C"c, 60)
        Assert.Equal("Acme Ltd", client.cliCompany)
        Assert.Equal(New String("C"c, 50), client.cliContact)
        Assert.Contains("cliContact has a maximum length of 50", client.ValidationErrors)

        ' The job record is checked the same way, on jobToSuburb.
        Dim job = RoundTrip(New DispatchGateJobRecord With {.jobClientRef = "REF-1"})
        job.jobToSuburb = New String("S"c, 60)
        Assert.Equal("REF-1", job.jobClientRef)
        Assert.Equal(New String("S"c, 50), job.jobToSuburb)
        Assert.Contains("jobToSuburb has a maximum length of 50", job.ValidationErrors)
    End Sub

    <Fact>
    Public Sub BinaryRoundTrip_ExceptionKeepsItsErrorCode()
        ' The error code must survive serialization along with the message.
        Dim back = RoundTrip(New DispatchGateJobException(DGJErrorCode.OleDbConnectionFailed, "no database"))
        Assert.Equal(DGJErrorCode.OleDbConnectionFailed, back.ErrorCode)
        Assert.Equal("no database", back.Message)
    End Sub

End Class
