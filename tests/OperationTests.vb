#If NETFRAMEWORK Then
''' <summary>The library's operations, called under Mono through the client's flat members and the application config.</summary>
<Collection("stand-in")>
Public Class OperationTests
    ''' <summary>
    ''' Built with the parameterless constructor, so its endpoint comes from the application config;
    ''' the StandIn address kept below is needed only by the test that passes it to the other
    ''' constructors.
    ''' </summary>
    Private ReadOnly client As New GPApiClientLibrary_v3SoapClient()
    Private ReadOnly address As String

    Public Sub New(standIn As StandIn)
        address = standIn.Address
    End Sub

    Private Function AddContact(name As String, category As String, Optional inactive As Integer = 0) As String
        Return client.setContact(Key, User, Password, "", name, name & "@example.com", "", "", 1, 2, 1990, inactive, category, "")
    End Function

    ''' <summary>
    ''' Adds an open task and returns its key; SetTaskAddsThenChangesTheTask repeats these same
    ''' values with only the status changed.
    ''' </summary>
    Private Function AddTask() As String
        Return client.setTask(Key, User, Password, "", "CALL", "P-1", "Call back", "", "open", 2, "P-1", "P-2", "", "2026-12-01", "2026-12-20", "", "")
    End Function

    ''' <summary>
    ''' Reads a named table back as DataSet XML through getQData's ByRef argument and drops the
    ''' count that the call returns.
    ''' </summary>
    Private Function Table(name As String) As String
        Dim result As String = Nothing
        client.getQData(Key, User, Password, result, name)
        Return result
    End Function

    ''' <summary>The row of the stand-in's table whose column holds the key, read back through getQData.</summary>
    Private Function Row(name As String, column As String, key As String) As DataRow
        ' Values are compared as text, and FirstOrDefault gives Nothing when no row holds the key,
        ' which TaskContactIsRelatedThenRemoved checks after removal.
        Return Rows(Table(name)).FirstOrDefault(Function(r) r(column).ToString() = key)
    End Function

    <Fact>
    Public Sub ConfigConstructorsReachTheConfiguredEndpoint()
        ' Each of the four configuration-based constructors must reach the same service: the named
        ' endpoint alone, or with the address as a string or as an EndpointAddress.
        For Each configured In {New GPApiClientLibrary_v3SoapClient(), New GPApiClientLibrary_v3SoapClient("GPApiClientLibrary_v3Soap"), New GPApiClientLibrary_v3SoapClient("GPApiClientLibrary_v3Soap", address), New GPApiClientLibrary_v3SoapClient("GPApiClientLibrary_v3Soap", New EndpointAddress(address))}
            Assert.Equal("CNX-1", configured.getCNXPKbyName("Main", User, Password))
        Next
    End Sub

    <Fact>
    Public Sub GlobalContactListsTheFilteredContactsInOrder()
        AddContact("Zoe", "list")
        AddContact("Adam", "list")
        AddContact("Mia", "list", inactive:=1)
        ' Mia is left out by Inactive = 0, and sorting by Name puts Adam ahead of Zoe although Zoe
        ' was added first.
        Dim xml = client.getGlobalContact(Key, User, Password, "CategoryID = 'list' AND Inactive = 0", "Name")
        Assert.Equal({"Adam", "Zoe"}, Column(xml, "Name"))
    End Sub

    <Fact>
    Public Sub GlobalContactDSBringsTheRowsBackInDsData()
        AddContact("Dora", "dataset")
        Dim data As DataSet = Nothing
        ' The answer "1" is the row count, while the rows themselves come back in the ByRef
        ' DataSet.
        Assert.Equal("1", client.getGlobalContactDS(Key, User, Password, data, "CategoryID = 'dataset'", "Name"))
        Assert.Equal("Dora@example.com", data.Tables(0).Rows(0)("Email"))
    End Sub

    <Fact>
    Public Sub SetContactAddsThenChangesTheContact()
        Dim id = AddContact("Eva", "change")
        ' Passing the existing id makes this an update: the same id comes back, and the category
        ' still holds one contact, now named Eva Lind.
        Assert.Equal(id, client.setContact(Key, User, Password, id, "Eva Lind", "eva@example.com", "555", "Main St", 3, 4, 1985, 0, "change", ""))
        Assert.Equal({"Eva Lind"}, Column(client.getGlobalContact(Key, User, Password, "CategoryID = 'change'", ""), "Name"))
    End Sub

    <Fact>
    Public Sub ContactCustomFieldIsStored()
        Dim id = AddContact("Finn", "field")
        Assert.Equal("OK", client.setContactCustomFieldValue(Key, User, Password, id, "COLOR", "blue"))
        ' Contains, since the whole ContactFields table is read rather than only this contact's
        ' rows.
        Assert.Contains("blue", Column(Table("ContactFields"), "Value"))
    End Sub

    <Fact>
    Public Sub QDataAnswersTheNamedTable()
        Dim result As String = Nothing
        Assert.Equal("2", client.getQData(Key, User, Password, result, "Connections"))
        Assert.Equal({"Main", "Archive"}, Column(result, "Name"))
    End Sub

    <Fact>
    Public Sub UploadToDBWritesAtTheOffsetOrStartsAnew()
        ' Three bytes from offset 0 with a last argument of 1 make a three-byte file.
        Assert.Equal("3", client.setUploadFileToDB(Key, User, Password, "chunks.bin", {1, 2, 3}, 0, 1))
        ' Two more bytes at offset 3 with 0 extend it to 5, so 0 keeps the existing content.
        Assert.Equal("5", client.setUploadFileToDB(Key, User, Password, "chunks.bin", {4, 5}, 3, 0))
        ' Offset 0 with 1 again starts anew: one byte, size 1, not the earlier five.
        Assert.Equal("1", client.setUploadFileToDB(Key, User, Password, "chunks.bin", {9}, 0, 1))
    End Sub

    <Fact>
    Public Sub UploadToPathAnswersTheSizeAndFolder()
        Dim folder = "incoming/today"
        Assert.Equal("4", client.setUploadFileToPath(Key, User, Password, folder, "a.txt", {1, 2, 3, 4}, 0, 1))
        ' folder is passed ByRef and comes back with its slash turned into the platform's
        ' separator.
        Assert.Equal(Path.Combine("incoming", "today"), folder)
    End Sub

    <Fact>
    Public Sub DateTimeIsFormatted()
        Dim answer = Date.ParseExact(client.getDateTime("yyyy-MM-dd HH:mm:ss"), "yyyy-MM-dd HH:mm:ss", Nothing)
        ' A window of one minute either side, because the service runs on the same machine and
        ' formats from its own clock.
        Assert.InRange(answer, Date.Now.AddMinutes(-1), Date.Now.AddMinutes(1))
    End Sub

    <Fact>
    Public Sub DocFileAttachStoresTheAttachment()
        ' The size 3000000000 is above Int32's range, so it has to travel as a 64-bit value to
        ' come back intact.
        Dim fileKey = client.setDocFileAttach(Key, User, Password, "D-1", "", 1, "scan.pdf", "pdf", "application/pdf", 3000000000L, True, False)
        ' Passing back the returned key replaces the attachment, so the table then holds one row,
        ' scan2.pdf, rather than two.
        Assert.Equal(fileKey, client.setDocFileAttach(Key, User, Password, "D-1", fileKey, 1, "scan2.pdf", "pdf", "application/pdf", 3000000000L, True, False))
        Assert.Equal({"scan2.pdf"}, Column(Table("DocFiles"), "FileName"))
        Assert.Equal({"3000000000"}, Column(Table("DocFiles"), "Size"))
    End Sub

    <Fact>
    Public Sub ConnectionInfoIsOneLine()
        Assert.Equal("Main;CNX-1", client.getCNXInfo(Key, User, Password))
    End Sub

    <Fact>
    Public Sub ConnectionDataIsTheAccountsConnection()
        Assert.Equal({"CNX-1"}, Column(client.getCNXData(Key, User, Password), "Key"))
    End Sub

    <Fact>
    Public Sub ConnectionsComeAsADataSet()
        Assert.Equal(2, client.getCNX(Key, User, Password).Tables(0).Rows.Count)
    End Sub

    <Fact>
    Public Sub ConnectionByKeyComesAsADataSet()
        Assert.Equal("Main", client.getCNXbyPK(Key, User, Password).Tables(0).Rows(0)("Name"))
    End Sub

    <Fact>
    Public Sub ConnectionKeyByName()
        Assert.Equal("CNX-2", client.getCNXPKbyName("Archive", User, Password))
        Assert.Equal("", client.getCNXPKbyName("Nowhere", User, Password))
    End Sub

    <Fact>
    Public Sub LicenseIsRefused()
        Assert.StartsWith("refused", client.getLicense(Key, User, Password, "", "EQ-1", "desk", "", "", True, "", ""))
    End Sub

    <Fact>
    Public Sub AppIDKeepsOneRegistrationPerToken()
        ' The same token gives the same registration even with another platform and flag, while a
        ' new token gives a new one.
        Dim first = client.setAppID(Key, User, Password, "TOKEN-1", "android", "APP", "P-1", "", False)
        Assert.Equal(first, client.setAppID(Key, User, Password, "TOKEN-1", "ios", "APP", "P-1", "", True))
        Assert.NotEqual(first, client.setAppID(Key, User, Password, "TOKEN-2", "ios", "APP", "P-1", "", False))
    End Sub

    <Fact>
    Public Sub XMLDocHoldsTheLinesInOrderOrNothingWithoutLines()
        Dim invoice As String = Nothing
        ' invoice is filled ByRef, and the document's Region attribute and Line elements keep the
        ' given values in order.
        Assert.True(client.getXMLDoc(Key, User, Password, invoice, "EU", "", "", {"chair", "table"}))
        Dim doc = XElement.Parse(invoice)
        Assert.Equal("EU", doc.@Region)
        Assert.Equal({"chair", "table"}, doc.<Line>.Select(Function(line) line.Value))
        ' With no lines the call answers False and sets invoice to Nothing, replacing the earlier
        ' document.
        Assert.False(client.getXMLDoc(Key, User, Password, invoice, "EU", "", "", {}))
        Assert.Null(invoice)
    End Sub

    <Fact>
    Public Sub ERPDataFiltersOrdersCutsPagesAndGroups()
        Dim result As String = Nothing
        ' Acme's documents sorted by Total descending, with 1 as the sixth argument, leave only
        ' D-2.
        Assert.True(client.getERPData(Key, User, Password, 1, result, 1, "Customer = 'Acme'", "Total DESC", "", "", 0, 0))
        Assert.Equal({"D-2"}, Column(result, "DocKey"))
        ' Total > 50 given in the later filter argument, sorted by Total, with the last two
        ' arguments 1 and 2, leaves only D-1.
        client.getERPData(Key, User, Password, 1, result, 0, "", "Total", "", "Total > 50", 1, 2)
        Assert.Equal({"D-1"}, Column(result, "DocKey"))
        ' Grouping by Customer gives one row per customer, sorted by name.
        client.getERPData(Key, User, Password, 1, result, 0, "", "Customer", "Customer", "", 0, 0)
        Assert.Equal({"Acme", "Globex"}, Column(result, "Customer"))
    End Sub

    <Fact>
    Public Sub CatalogProductsAreFilteredAndSearched()
        Dim result As String = Nothing
        Assert.True(client.getCatalogProds(Key, User, Password, result, "Family = 'Chairs'", "Oak", False))
        Assert.Equal({"PR-1"}, Column(result, "ProductKey"))
    End Sub

    <Fact>
    Public Sub CatalogProductImagesAreFiltered()
        Dim result As String = Nothing
        Assert.True(client.getCatalogProdImgs(Key, User, Password, result, "ProductKey = 'PR-2'"))
        Assert.Equal({"oak-table.png"}, Column(result, "Image"))
    End Sub

    <Fact>
    Public Sub CatalogProductStockIsFiltered()
        Dim result As String = Nothing
        Assert.True(client.getCatalogProdStock(Key, User, Password, result, "ProductKey = 'PR-1'"))
        ' Both stock rows of PR-1 are expected, 7 before 3.
        Assert.Equal({"7", "3"}, Column(result, "Quantity"))
    End Sub

    <Fact>
    Public Sub SalesRankingPutsTheMostSoldFirst()
        Dim result As String = Nothing
        Assert.True(client.getSalesRanking(Key, User, Password, result, "Year = 2026"))
        ' PR-2 is expected ahead of PR-1, as the ranking puts the most sold product first.
        Assert.Equal({"PR-2", "PR-1"}, Column(result, "ProductKey"))
    End Sub

    <Fact>
    Public Sub UserAccessBringsBackEveryByRefValue()
        ' license starts True and equipment starts as EQ-7, so the test can see what the ByRef
        ' arguments carry back: license turns False, and equipment is left as sent.
        Dim result As String = Nothing, license = True, equipment = "EQ-7"
        Assert.True(client.getUserAccess(Key, User, Password, result, "P-1", "", "", license, equipment))
        Assert.Equal({"Ana Ruiz"}, Column(result, "Name"))
        Assert.False(license)
        Assert.Equal("EQ-7", equipment)
        ' An unknown person key answers False.
        Assert.False(client.getUserAccess(Key, User, Password, result, "P-404", "", "", license, equipment))
    End Sub

    <Fact>
    Public Sub LoginIsAnsweredAsText()
        Assert.Equal({"ana@example.com"}, Column(client.validateAccountByLoginXML(Key, User, Password, "ana", "ana-pw"), "Email"))
    End Sub

    <Fact>
    Public Sub LoginIsAnsweredAsAnArray()
        Dim info() As Object = Nothing
        Assert.Equal("OK", client.validateAccountByLogin(Key, User, Password, "ana", "ana-pw", info))
        ' info is filled ByRef with the person key, name and email, in that order.
        Assert.Equal(New Object() {"P-1", "Ana Ruiz", "ana@example.com"}, info)
    End Sub

    <Fact>
    Public Sub DocDataSelectsTheDocumentByKey()
        Dim result As String = Nothing
        ' Only the document key D-3 is given; the other filters are empty or 0.
        Assert.True(client.getDocData(Key, User, Password, 1, result, "D-3", "", 0, "", "", "", "", 0, 0))
        Assert.Equal({"Globex"}, Column(result, "Customer"))
    End Sub

    <Fact>
    Public Sub SetTaskAddsThenChangesTheTask()
        Dim task = AddTask()
        Assert.Equal(task, client.setTask(Key, User, Password, task, "CALL", "P-1", "Call back", "", "done", 2, "P-1", "P-2", "", "2026-12-01", "2026-12-20", "", ""))
        ' Row reads the task back through getQData, so the status is checked as the service stored
        ' it.
        Assert.Equal("done", Row("Tasks", "TaskKey", task)("Status"))
    End Sub

    <Fact>
    Public Sub TaskContactIsRelatedThenRemoved()
        Dim task = AddTask()
        Assert.Equal("OK", client.setTaskContactRelated(Key, User, Password, task, "P-2", 1))
        Assert.Equal("P-2", Row("TaskContacts", "TaskKey", task)("PersonKey"))
        ' Flag 0 removes the relation made with 1, so Row finds nothing for the task afterwards.
        client.setTaskContactRelated(Key, User, Password, task, "P-2", 0)
        Assert.Null(Row("TaskContacts", "TaskKey", task))
    End Sub

    <Fact>
    Public Sub TaskIsMarkedNotified()
        Dim task = AddTask()
        Assert.Equal("OK", client.setTaskNotify(Key, User, Password, task))
        ' Notified is stored as the text true.
        Assert.Equal("true", Row("Tasks", "TaskKey", task)("Notified"))
    End Sub

    <Fact>
    Public Sub TaskCustomFieldIsStored()
        Dim task = AddTask()
        Assert.Equal("OK", client.setTaskCustomFieldValue(Key, User, Password, task, "ROOM", "B12"))
        Assert.Equal("B12", Row("TaskFields", "OwnerKey", task)("Value"))
    End Sub

    <Fact>
    Public Sub WrongCredentialsAndBadFiltersAnswerFaults()
        ' A wrong password surfaces as a FaultException whose message is access denied; ThrowsAny
        ' also accepts its generic subclasses.
        Assert.Equal("access denied", Assert.ThrowsAny(Of FaultException)(Function() client.getCNXInfo(Key, User, "wrong")).Message)
        ' An incomplete filter expression is reported as a fault as well, rather than as an empty
        ' list.
        Assert.ThrowsAny(Of FaultException)(Function() client.getGlobalContact(Key, User, Password, "Name =", ""))
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedByBothLoginChecks()
        Assert.StartsWith("refused", client.validateAccountByLoginXML(Key, User, Password, "ana", "wrong"))
        Dim info() As Object = {"stale"}
        Assert.StartsWith("refused", client.validateAccountByLogin(Key, User, Password, "ana", "wrong", info))
        ' A refused login clears info, even though it held a value before the call.
        Assert.Null(info)
    End Sub

    <Fact>
    Public Sub EveryMessageIsQualifiedByTheContractNamespace()
        Dim contract = client.Endpoint.Contract
        ' Walks every message of every operation, request and reply, and checks that the wrapper
        ' and each part carry the contract namespace.
        For Each message In contract.Operations.SelectMany(Function(operation) operation.Messages)
            Assert.Equal(contract.Namespace, message.Body.WrapperNamespace)
            Assert.All(message.Body.Parts, Sub(part) Assert.Equal(contract.Namespace, part.Namespace))
        Next
    End Sub
End Class
#End If
