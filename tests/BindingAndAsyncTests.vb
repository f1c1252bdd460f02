<Collection("stand-in")>
Public Class BindingAndAsyncTests
    Private ReadOnly client As GPApiClientLibrary_v3SoapClient

    Public Sub New(standIn As StandIn)
        client = New GPApiClientLibrary_v3SoapClient(New BasicHttpBinding(), New EndpointAddress(standIn.Address))
    End Sub

    <Fact>
    Public Sub ClientFromBindingAndAddressCallsTheService()
        Assert.Equal("CNX-2", client.getCNXPKbyName("Archive", User, Password))
    End Sub

#If Not NETFRAMEWORK Then
    <Fact>
    Public Async Function TaskBasedMembersBringBackTheAnswers() As Task
        Assert.Equal("Main;CNX-1", Await client.getCNXInfoAsync(Key, User, Password))
        Dim connections = Await client.getCNXAsync(Key, User, Password)
        Assert.Equal(2, connections.Tables(0).Rows.Count)
        ' The request object carries the ByRef values in, and the response hands them back as
        ' fields, where the flat members in OperationTests update their arguments instead.
        Dim access = Await client.getUserAccessAsync(New getUserAccessRequest(Key, User, Password, Nothing, "P-2", "", "", True, "EQ-1"))
        Assert.True(access.getUserAccessResult)
        Assert.Equal({"Ben Cole"}, Column(access.strResult, "Name"))
        Assert.False(access.blnLicense)
        Assert.Equal("EQ-1", access.strEquipmentPK)
        Dim upload = Await client.setUploadFileToDBAsync(Key, User, Password, "async.bin", {1, 2, 3}, 0, 1)
        Assert.Equal("3", upload.setUploadFileToDBResult)
    End Function
#End If
End Class
