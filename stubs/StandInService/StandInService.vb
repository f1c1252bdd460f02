''' <summary>
''' Stand-in for the SOAP back end that GPApiClientLibrary_v3SoapClient calls, which can't be
''' reached from here. It is not that service: it hosts the library's own contract with
''' ServiceHost and answers each operation from what it is sent and from one DataSet held in
''' memory for the life of the process, seeded from StandInData.xml. Its licence operation
''' always refuses. Start: mono StandInService.exe [address] [data file].
''' Mono's dispatcher turns every exception into an internal fault, so the fault's text is sent
''' as the exception's detail.
''' </summary>
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, IncludeExceptionDetailInFaults:=True)>
Public Class StandInService
    Implements GPApiClientLibrary_v3Soap

    Private Const Refused As String = "refused: wrong login or password"
    Private ReadOnly db As New DataSet()
    Private ReadOnly uploadFolder As String = Path.Combine(Path.GetTempPath(), "standin-uploads-" & Guid.NewGuid().ToString("N"))

    Public Sub New(dataFile As String)
        db.ReadXml(dataFile, XmlReadMode.InferTypedSchema)
        Table("Files").Columns.Add("Name")
        Table("Files").Columns.Add("Content", GetType(Byte()))
    End Sub

    ''' <summary>Listens at args(0), by default the endpoint of the application config, until stopped.</summary>
    Public Shared Sub Main(args() As String)
        Dim address = If(args.Length > 0, args(0), New GPApiClientLibrary_v3SoapClient().Endpoint.Address.Uri.AbsoluteUri)
        Dim dataFile = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "StandInData.xml"))
        Dim host As New ServiceHost(New StandInService(dataFile))
        host.AddServiceEndpoint(GetType(GPApiClientLibrary_v3Soap), New BasicHttpBinding(), address)
        host.Open()
        Console.WriteLine("Stand-in service listening at " & address)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Private Function Table(name As String) As DataTable
        Return If(db.Tables(name), db.Tables.Add(name))
    End Function

    ''' <summary>The first row of the table whose columns hold the values given as column, value pairs.</summary>
    Private Function Find(table As String, ParamArray pairs() As String) As DataRow
        Return Me.Table(table).Rows.Cast(Of DataRow)().FirstOrDefault(
            Function(r) Enumerable.Range(0, pairs.Length \ 2).All(Function(i) r(pairs(2 * i)).ToString() = pairs(2 * i + 1)))
    End Function

    ''' <summary>Sets column, value pairs on the row, adding a column of the value's type where the table has none.</summary>
    Private Function Store(row As DataRow, ParamArray pairs() As Object) As DataRow
        For i = 0 To pairs.Length - 1 Step 2
            Dim name = CStr(pairs(i))
            If Not row.Table.Columns.Contains(name) Then row.Table.Columns.Add(name, If(pairs(i + 1), "").GetType())
            row(name) = If(pairs(i + 1), DBNull.Value)
        Next
        Return row
    End Function

    ''' <summary>The row whose key column holds key, else a new row under key, or under a new key when key is empty.</summary>
    Private Function Upsert(table As String, keyColumn As String, key As String) As DataRow
        Dim row = If(String.IsNullOrEmpty(key), Nothing, Find(table, keyColumn, key))
        Return If(row, Store(Me.Table(table).Rows.Add(), keyColumn, If(String.IsNullOrEmpty(key), Guid.NewGuid().ToString("N"), key)))
    End Function

    Private Function Existing(table As String, keyColumn As String, key As String) As DataRow
        Dim row = Find(table, keyColumn, key)
        If row Is Nothing Then Throw New FaultException("unknown " & keyColumn & " " & key)
        Return row
    End Function

    ''' <summary>The account row when the given column, value pairs match it; "access denied" otherwise.</summary>
    Private Function Account(ParamArray pairs() As String) As DataRow
        Dim row = Find("Account", pairs)
        If row Is Nothing Then Throw New FaultException("access denied")
        Return row
    End Function

    Private Function Account(strApiKey As String, strApiUser As String, strApiPassword As String) As DataRow
        Return Account("ApiKey", strApiKey, "User", strApiUser, "Password", strApiPassword)
    End Function

    Private Function Connection(account As DataRow) As DataRow
        Return Find("Connections", "Key", account("CnxKey").ToString())
    End Function

    ''' <summary>The rows that the filter selects, in the order's order; one that doesn't parse answers a fault.</summary>
    Private Function Pick(table As String, filter As String, order As String) As DataRow()
        Try
            Return Me.Table(table).Select(filter, order)
        Catch ex As Exception
            Throw New FaultException(ex.Message)
        End Try
    End Function

    Private Shared Function Subset(table As DataTable, rows As IEnumerable(Of DataRow)) As DataSet
        Dim copy = table.Clone()
        For Each row In rows
            copy.ImportRow(row)
        Next
        Dim result As New DataSet()
        result.Tables.Add(copy)
        Return result
    End Function

    Private Function AsXml(table As String, ParamArray rows() As DataRow) As String
        Return Subset(Me.Table(table), rows).GetXml()
    End Function

    Private Function SetField(table As String, owner As String, field As String, value As String) As String
        Store(If(Find(table, "OwnerKey", owner, "FieldPK", field), Store(Me.Table(table).Rows.Add(), "OwnerKey", owner, "FieldPK", field)), "Value", value)
        Return "OK"
    End Function

    ''' <summary>Writes the buffer at the offset and answers the stream's length after the write.</summary>
    Private Shared Function WriteChunk(stream As Stream, buffer() As Byte, offset As Long) As String
        stream.Position = offset
        stream.Write(buffer, 0, buffer.Length)
        Return stream.Length.ToString()
    End Function

    Private Function Documents(intType As Integer, strPKReg As String, intTop As Integer, strWhere As String, strOrderBy As String, strGroupBy As String, strWhereAdc As String, intPageSize As Integer, intPageNumber As Integer) As String
        Dim filter = String.Join(" AND ", From f In {strWhere, strWhereAdc} Where Not String.IsNullOrEmpty(f) Select "(" & f & ")")
        Dim rows = From r In Pick("Documents", filter, strOrderBy)
                   Where r("Type").ToString() = intType.ToString() AndAlso (String.IsNullOrEmpty(strPKReg) OrElse r("DocKey").ToString() = strPKReg)
        Dim found = Subset(Table("Documents"), rows).Tables(0)
        If Not String.IsNullOrEmpty(strGroupBy) Then found = found.DefaultView.ToTable(True, (From c In strGroupBy.Split(","c) Select c.Trim()).ToArray())
        Dim kept = found.Select().AsEnumerable()
        If intTop > 0 Then
            kept = kept.Take(intTop)
        ElseIf intPageSize > 0 Then
            kept = kept.Skip((intPageNumber - 1) * intPageSize).Take(intPageSize)
        End If
        Return Subset(found, kept).GetXml()
    End Function

    Public Function getGlobalContact(strApiKey As String, strApiUser As String, strApiPassword As String, strWhere As String, strOrderBy As String) As String Implements GPApiClientLibrary_v3Soap.getGlobalContact
        Account(strApiKey, strApiUser, strApiPassword)
        Return AsXml("Contacts", Pick("Contacts", strWhere, strOrderBy))
    End Function

    Public Function getGlobalContactAsync(strApiKey As String, strApiUser As String, strApiPassword As String, strWhere As String, strOrderBy As String) As Task(Of String) Implements GPApiClientLibrary_v3Soap.getGlobalContactAsync
        Return Task.FromResult(getGlobalContact(strApiKey, strApiUser, strApiPassword, strWhere, strOrderBy))
    End Function

    Public Function getGlobalContactDS(request As getGlobalContactDSRequest) As getGlobalContactDSResponse Implements GPApiClientLibrary_v3Soap.getGlobalContactDS
        Account(request.strApiKey, request.strApiUser, request.strApiPassword)
        Dim rows = Pick("Contacts", request.strWhere, request.strOrderBy)
        Return New getGlobalContactDSResponse(rows.Length.ToString(), Subset(Table("Contacts"), rows))
    End Function

    Public Function getGlobalContactDSAsync(request As getGlobalContactDSRequest) As Task(Of getGlobalContactDSResponse) Implements GPApiClientLibrary_v3Soap.getGlobalContactDSAsync
        Return Task.FromResult(getGlobalContactDS(request))
    End Function

    Public Function setContact(strApiKey As String, strApiUser As String, strApiPassword As String, strContactID As String, strName As String, strEmail As String, strPhone As String, strAddress As String, intBirthdayDay As Integer, intBirthdayMonth As Integer, intBirthdayYear As Integer, intInactive As Integer, strCategoryID As String, strAppID As String) As String Implements GPApiClientLibrary_v3Soap.setContact
        Account(strApiKey, strApiUser, strApiPassword)
        Return Store(Upsert("Contacts", "ContactID", strContactID), "Name", strName, "Email", strEmail, "Phone", strPhone, "Address", strAddress, "BirthdayDay", intBirthdayDay, "BirthdayMonth", intBirthdayMonth, "BirthdayYear", intBirthdayYear, "Inactive", intInactive, "CategoryID", strCategoryID, "AppID", strAppID)("ContactID").ToString()
    End Function

    Public Function setContactAsync(strApiKey As String, strApiUser As String, strApiPassword As String, strContactID As String, strName As String, strEmail As String, strPhone As String, strAddress As String, intBirthdayDay As Integer, intBirthdayMonth As Integer, intBirthdayYear As Integer, intInactive As Integer, strCategoryID As String, strAppID As String) As Task(Of String) Implements GPApiClientLibrary_v3Soap.setContactAsync
        Return Task.FromResult(setContact(strApiKey, strApiUser, strApiPassword, strContactID, strName, strEmail, strPhone, strAddress, intBirthdayDay, intBirthdayMonth, intBirthdayYear, intInactive, strCategoryID, strAppID))
    End Function

    Public Function setContactCustomFieldValue(strApiKey As String, strApiUser As String, strApiPassword As String, strContactID As String, strFieldPK As String, strValue As String) As String Implements GPApiClientLibrary_v3Soap.setContactCustomFieldValue
        Account(strApiKey, strApiUser, strApiPassword)
        Existing("Contacts", "ContactID", strContactID)
        Return SetField("ContactFields", strContactID, strFieldPK, strValue)
    End Function

    Public Function setContactCustomFieldValueAsync(strApiKey As String, strApiUser As String, strApiPassword As String, strContactID As String, strFieldPK As String, strValue As String) As Task(Of String) Implements GPApiClientLibrary_v3Soap.setContactCustomFieldValueAsync
        Return Task.FromResult(setContactCustomFieldValue(strApiKey, strApiUser, strApiPassword, strContactID, strFieldPK, strValue))
    End Function

    Public Function getQData(request As getQDataRequest) As getQDataResponse Implements GPApiClientLibrary_v3Soap.getQData
        Account(request.strApiKey, request.strApiUser, request.strApiPassword)
        If db.Tables(request.strQuery) Is Nothing Then Throw New FaultException("unknown table " & request.strQuery)
        Return New getQDataResponse(Table(request.strQuery).Rows.Count.ToString(), AsXml(request.strQuery, Table(request.strQuery).Select()))
    End Function

    Public Function getQDataAsync(request As getQDataRequest) As Task(Of getQDataResponse) Implements GPApiClientLibrary_v3Soap.getQDataAsync
        Return Task.FromResult(getQData(request))
    End Function

    Public Function setUploadFileToDB(request As setUploadFileToDBRequest) As setUploadFileToDBResponse Implements GPApiClientLibrary_v3Soap.setUploadFileToDB
        Account(request.strApiKey, request.strApiUser, request.strApiPassword)
        Dim file = Upsert("Files", "Name", request.strFileName)
        Using content As New MemoryStream()
            Dim old = TryCast(file("Content"), Byte())
            If request.intOverwrite = 0 AndAlso old IsNot Nothing Then content.Write(old, 0, old.Length)
            Dim size = WriteChunk(content, request.bBuffer, request.lngOffset)
            file("Content") = content.ToArray()
            Return New setUploadFileToDBResponse(size)
        End Using
    End Function

    Public Function setUploadFileToDBAsync(request As setUploadFileToDBRequest) As Task(Of setUploadFileToDBResponse) Implements GPApiClientLibrary_v3Soap.setUploadFileToDBAsync
        Return Task.FromResult(setUploadFileToDB(request))
    End Function

    Public Function setUploadFileToPath(request As setUploadFileToPathRequest) As setUploadFileToPathResponse Implements GPApiClientLibrary_v3Soap.setUploadFileToPath
        Account(request.strApiKey, request.strApiUser, request.strApiPassword)
        Dim folder = Path.GetFullPath(Path.Combine(uploadFolder, If(request.strToVirtualFolder, "")))
        Directory.CreateDirectory(folder)
        Using file As New FileStream(Path.Combine(folder, request.strFileName), If(request.intOverwrite <> 0, FileMode.Create, FileMode.OpenOrCreate))
            Return New setUploadFileToPathResponse(WriteChunk(file, request.bBuffer, request.lngOffset), folder.Substring(uploadFolder.Length).TrimStart(Path.DirectorySeparatorChar))
        End Using
    End Function

    Public Function setUploadFileToPathAsync(request As setUploadFileToPathRequest) As Task(Of setUploadFileToPathResponse) Implements GPApiClientLibrary_v3Soap.setUploadFileToPathAsync
        Return Task.FromResult(setUploadFileToPath(request))
    End Function

    Public Function getDateTime(strFormat As String) As String Implements GPApiClientLibrary_v3Soap.getDateTime
        Return DateTime.Now.ToString(strFormat)
    End Function

    Public Function getDateTimeAsync(strFormat As String) As Task(Of String) Implements GPApiClientLibrary_v3Soap.getDateTimeAsync
        Return Task.FromResult(getDateTime(strFormat))
    End Function

    Public Function setDocFileAttach(strApiKey As String, strApiUser As String, strApiPassword As String, strPKDocument As String, strPKFile As String, intAction As Integer, strFilename As String, strType As String, strContentType As String, lngSize As Long, blnZip As Boolean, blnPublic As Boolean) As String Implements GPApiClientLibrary_v3Soap.setDocFileAttach
        Account(strApiKey, strApiUser, strApiPassword)
        Return Store(Upsert("DocFiles", "FileKey", strPKFile), "DocKey", strPKDocument, "Action", intAction, "FileName", strFilename, "Type", strType, "ContentType", strContentType, "Size", lngSize, "Zip", blnZip, "Public", blnPublic)("FileKey").ToString()
    End Function

    Public Function setDocFileAttachAsync(strApiKey As String, strApiUser As String, strApiPassword As String, strPKDocument As String, strPKFile As String, intAction As Integer, strFilename As String, strType As String, strContentType As String, lngSize As Long, blnZip As Boolean, blnPublic As Boolean) As Task(Of String) Implements GPApiClientLibrary_v3Soap.setDocFileAttachAsync
        Return Task.FromResult(setDocFileAttach(strApiKey, strApiUser, strApiPassword, strPKDocument, strPKFile, intAction, strFilename, strType, strContentType, lngSize, blnZip, blnPublic))
    End Function

    Public Function getCNXInfo(strApiKey As String, strApiUser As String, strApiPassword As String) As String Implements GPApiClientLibrary_v3Soap.getCNXInfo
        Dim cnx = Connection(Account(strApiKey, strApiUser, strApiPassword))
        Return cnx("Name").ToString() & ";" & cnx("Key").ToString()
    End Function

    Public Function getCNXInfoAsync(strApiKey As String, strApiUser As String, strApiPassword As String) As Task(Of String) Implements GPApiClientLibrary_v3Soap.getCNXInfoAsync
        Return Task.FromResult(getCNXInfo(strApiKey, strApiUser, strApiPassword))
    End Function

    Public Function getCNXData(strApiKey As String, strApiUser As String, strApiPassword As String) As String Implements GPApiClientLibrary_v3Soap.getCNXData
        Return AsXml("Connections", Connection(Account(strApiKey, strApiUser, strApiPassword)))
    End Function

    Public Function getCNXDataAsync(strApiKey As String, strApiUser As String, strApiPassword As String) As Task(Of String) Implements GPApiClientLibrary_v3Soap.getCNXDataAsync
        Return Task.FromResult(getCNXData(strApiKey, strApiUser, strApiPassword))
    End Function

    Public Function getCNX(strApiKey As String, strApiUser As String, strApiPassword As String) As DataSet Implements GPApiClientLibrary_v3Soap.getCNX
        Account(strApiKey, strApiUser, strApiPassword)
        Return Subset(Table("Connections"), Table("Connections").Select())
    End Function

    Public Function getCNXAsync(strApiKey As String, strApiUser As String, strApiPassword As String) As Task(Of DataSet) Implements GPApiClientLibrary_v3Soap.getCNXAsync
        Return Task.FromResult(getCNX(strApiKey, strApiUser, strApiPassword))
    End Function

    Public Function getCNXbyPK(strApiKey As String, strApiUser As String, strApiPassword As String) As DataSet Implements GPApiClientLibrary_v3Soap.getCNXbyPK
        Return Subset(Table("Connections"), {Connection(Account(strApiKey, strApiUser, strApiPassword))})
    End Function

    Public Function getCNXbyPKAsync(strApiKey As String, strApiUser As String, strApiPassword As String) As Task(Of DataSet) Implements GPApiClientLibrary_v3Soap.getCNXbyPKAsync
        Return Task.FromResult(getCNXbyPK(strApiKey, strApiUser, strApiPassword))
    End Function

    Public Function getCNXPKbyName(strBase As String, strApiUser As String, strApiPassword As String) As String Implements GPApiClientLibrary_v3Soap.getCNXPKbyName
        Account("User", strApiUser, "Password", strApiPassword)
        Dim cnx = Find("Connections", "Name", strBase)
        Return If(cnx Is Nothing, "", cnx("Key").ToString())
    End Function

    Public Function getCNXPKbyNameAsync(strBase As String, strApiUser As String, strApiPassword As String) As Task(Of String) Implements GPApiClientLibrary_v3Soap.getCNXPKbyNameAsync
        Return Task.FromResult(getCNXPKbyName(strBase, strApiUser, strApiPassword))
    End Function

    ''' <summary>A licence server's stand-in: it grants nothing, whatever it is sent.</summary>
    Public Function getLicense(strApiKey As String, strApiUser As String, strApiPassword As String, strStag As String, strEquip As String, strEquipDescrip As String, strRes As String, strContractType As String, blnReDown As Boolean, strDirec As String, strGeoCoor As String) As String Implements GPApiClientLibrary_v3Soap.getLicense
        Account(strApiKey, strApiUser, strApiPassword)
        Return "refused: no licence is granted"
    End Function

    Public Function getLicenseAsync(strApiKey As String, strApiUser As String, strApiPassword As String, strStag As String, strEquip As String, strEquipDescrip As String, strRes As String, strContractType As String, blnReDown As Boolean, strDirec As String, strGeoCoor As String) As Task(Of String) Implements GPApiClientLibrary_v3Soap.getLicenseAsync
        Return Task.FromResult(getLicense(strApiKey, strApiUser, strApiPassword, strStag, strEquip, strEquipDescrip, strRes, strContractType, blnReDown, strDirec, strGeoCoor))
    End Function

    Public Function setAppID(strApiKey As String, strApiUser As String, strApiPassword As String, strAppTokenID As String, strOSType As String, strAppID As String, strUserID As String, strStag As String, blnInactive As Boolean) As String Implements GPApiClientLibrary_v3Soap.setAppID
        Account(strApiKey, strApiUser, strApiPassword)
        Dim app = If(Find("Apps", "AppTokenID", strAppTokenID), Upsert("Apps", "AppKey", ""))
        Return Store(app, "AppTokenID", strAppTokenID, "OSType", strOSType, "AppID", strAppID, "UserID", strUserID, "Stag", strStag, "Inactive", blnInactive)("AppKey").ToString()
    End Function

    Public Function setAppIDAsync(strApiKey As String, strApiUser As String, strApiPassword As String, strAppTokenID As String, strOSType As String, strAppID As String, strUserID As String, strStag As String, blnInactive As Boolean) As Task(Of String) Implements GPApiClientLibrary_v3Soap.setAppIDAsync
        Return Task.FromResult(setAppID(strApiKey, strApiUser, strApiPassword, strAppTokenID, strOSType, strAppID, strUserID, strStag, blnInactive))
    End Function

    Public Function getXMLDoc(request As getXMLDocRequest) As getXMLDocResponse Implements GPApiClientLibrary_v3Soap.getXMLDoc
        Account(request.strApiKey, request.strApiUser, request.strApiPassword)
        If request.arrStrDocLines Is Nothing OrElse request.arrStrDocLines.Length = 0 Then Return New getXMLDocResponse(False, Nothing)
        Dim invoice = <Invoice Region=<%= request.strRegion %>><%= From line In request.arrStrDocLines Select <Line><%= line %></Line> %></Invoice>
        Return New getXMLDocResponse(True, invoice.ToString())
    End Function

    Public Function getXMLDocAsync(request As getXMLDocRequest) As Task(Of getXMLDocResponse) Implements GPApiClientLibrary_v3Soap.getXMLDocAsync
        Return Task.FromResult(getXMLDoc(request))
    End Function

    Public Function getERPData(request As getERPDataRequest) As getERPDataResponse Implements GPApiClientLibrary_v3Soap.getERPData
        With request
            Account(.strApiKey, .strApiUser, .strApiPassword)
            Return New getERPDataResponse(True, Documents(.intType, Nothing, .intTop, .strWhere, .strOrderBy, .strGroupBy, .strWhereAdc, .intPageSize, .intPageNumber))
        End With
    End Function

    Public Function getERPDataAsync(request As getERPDataRequest) As Task(Of getERPDataResponse) Implements GPApiClientLibrary_v3Soap.getERPDataAsync
        Return Task.FromResult(getERPData(request))
    End Function

    Public Function getCatalogProds(request As getCatalogProdsRequest) As getCatalogProdsResponse Implements GPApiClientLibrary_v3Soap.getCatalogProds
        Account(request.strApiKey, request.strApiUser, request.strApiPassword)
        Dim rows = From r In Pick("Products", request.strFilter, Nothing) Where r("Name").ToString().Contains(If(request.strSearch, ""))
        Return New getCatalogProdsResponse(True, AsXml("Products", rows.ToArray()))
    End Function

    Public Function getCatalogProdsAsync(request As getCatalogProdsRequest) As Task(Of getCatalogProdsResponse) Implements GPApiClientLibrary_v3Soap.getCatalogProdsAsync
        Return Task.FromResult(getCatalogProds(request))
    End Function

    Public Function getCatalogProdImgs(request As getCatalogProdImgsRequest) As getCatalogProdImgsResponse Implements GPApiClientLibrary_v3Soap.getCatalogProdImgs
        Account(request.strApiKey, request.strApiUser, request.strApiPassword)
        Return New getCatalogProdImgsResponse(True, AsXml("ProductImages", Pick("ProductImages", request.strWhere, Nothing)))
    End Function

    Public Function getCatalogProdImgsAsync(request As getCatalogProdImgsRequest) As Task(Of getCatalogProdImgsResponse) Implements GPApiClientLibrary_v3Soap.getCatalogProdImgsAsync
        Return Task.FromResult(getCatalogProdImgs(request))
    End Function

    Public Function getCatalogProdStock(request As getCatalogProdStockRequest) As getCatalogProdStockResponse Implements GPApiClientLibrary_v3Soap.getCatalogProdStock
        Account(request.strApiKey, request.strApiUser, request.strApiPassword)
        Return New getCatalogProdStockResponse(True, AsXml("Stock", Pick("Stock", request.strWhere, Nothing)))
    End Function

    Public Function getCatalogProdStockAsync(request As getCatalogProdStockRequest) As Task(Of getCatalogProdStockResponse) Implements GPApiClientLibrary_v3Soap.getCatalogProdStockAsync
        Return Task.FromResult(getCatalogProdStock(request))
    End Function

    Public Function getSalesRanking(request As getSalesRankingRequest) As getSalesRankingResponse Implements GPApiClientLibrary_v3Soap.getSalesRanking
        Account(request.strApiKey, request.strApiUser, request.strApiPassword)
        Return New getSalesRankingResponse(True, AsXml("Sales", Pick("Sales", request.strWhere, "Quantity DESC")))
    End Function

    Public Function getSalesRankingAsync(request As getSalesRankingRequest) As Task(Of getSalesRankingResponse) Implements GPApiClientLibrary_v3Soap.getSalesRankingAsync
        Return Task.FromResult(getSalesRanking(request))
    End Function

    Public Function getUserAccess(request As getUserAccessRequest) As getUserAccessResponse Implements GPApiClientLibrary_v3Soap.getUserAccess
        Account(request.strApiKey, request.strApiUser, request.strApiPassword)
        Dim person = Find("Logins", "PersonKey", request.strUserPK)
        Return New getUserAccessResponse(person IsNot Nothing, If(person Is Nothing, Nothing, AsXml("Logins", person)), False, request.strEquipmentPK)
    End Function

    Public Function getUserAccessAsync(request As getUserAccessRequest) As Task(Of getUserAccessResponse) Implements GPApiClientLibrary_v3Soap.getUserAccessAsync
        Return Task.FromResult(getUserAccess(request))
    End Function

    Public Function validateAccountByLoginXML(strApiKey As String, strApiUser As String, strApiPassword As String, strLogin As String, strPass As String) As String Implements GPApiClientLibrary_v3Soap.validateAccountByLoginXML
        Account(strApiKey, strApiUser, strApiPassword)
        Dim person = Find("Logins", "Login", strLogin, "Password", strPass)
        Return If(person Is Nothing, Refused, AsXml("Logins", person))
    End Function

    Public Function validateAccountByLoginXMLAsync(strApiKey As String, strApiUser As String, strApiPassword As String, strLogin As String, strPass As String) As Task(Of String) Implements GPApiClientLibrary_v3Soap.validateAccountByLoginXMLAsync
        Return Task.FromResult(validateAccountByLoginXML(strApiKey, strApiUser, strApiPassword, strLogin, strPass))
    End Function

    Public Function validateAccountByLogin(request As validateAccountByLoginRequest) As validateAccountByLoginResponse Implements GPApiClientLibrary_v3Soap.validateAccountByLogin
        Account(request.strApiKey, request.strApiUser, request.strApiPassword)
        Dim person = Find("Logins", "Login", request.strLogin, "Password", request.strPass)
        If person Is Nothing Then Return New validateAccountByLoginResponse(Refused, Nothing)
        Return New validateAccountByLoginResponse("OK", {person("PersonKey"), person("Name"), person("Email")})
    End Function

    Public Function validateAccountByLoginAsync(request As validateAccountByLoginRequest) As Task(Of validateAccountByLoginResponse) Implements GPApiClientLibrary_v3Soap.validateAccountByLoginAsync
        Return Task.FromResult(validateAccountByLogin(request))
    End Function

    Public Function getDocData(request As getDocDataRequest) As getDocDataResponse Implements GPApiClientLibrary_v3Soap.getDocData
        With request
            Account(.strApiKey, .strApiUser, .strApiPassword)
            Return New getDocDataResponse(True, Documents(.intType, .strPKReg, .intTop, .strWhere, .strOrderBy, .strGroupBy, .strWhereAdc, .intPageSize, .intPageNumber))
        End With
    End Function

    Public Function getDocDataAsync(request As getDocDataRequest) As Task(Of getDocDataResponse) Implements GPApiClientLibrary_v3Soap.getDocDataAsync
        Return Task.FromResult(getDocData(request))
    End Function

    Public Function setTask(strApiKey As String, strApiUser As String, strApiPassword As String, strPKTask As String, strPKType As String, strPKPers As String, strSubject As String, strDescrip As String, strStatus As String, intPriority As Integer, strPKUsrFrom As String, strPKUsrTo As String, strPKProcess As String, strDateIni As String, strDateDue As String, strPKExpedient As String, strPKRef As String) As String Implements GPApiClientLibrary_v3Soap.setTask
        Account(strApiKey, strApiUser, strApiPassword)
        Return Store(Upsert("Tasks", "TaskKey", strPKTask), "Type", strPKType, "PersonKey", strPKPers, "Subject", strSubject, "Descrip", strDescrip, "Status", strStatus, "Priority", intPriority, "UserFrom", strPKUsrFrom, "UserTo", strPKUsrTo, "Process", strPKProcess, "DateIni", strDateIni, "DateDue", strDateDue, "Expedient", strPKExpedient, "Ref", strPKRef)("TaskKey").ToString()
    End Function

    Public Function setTaskAsync(strApiKey As String, strApiUser As String, strApiPassword As String, strPKTask As String, strPKType As String, strPKPers As String, strSubject As String, strDescrip As String, strStatus As String, intPriority As Integer, strPKUsrFrom As String, strPKUsrTo As String, strPKProcess As String, strDateIni As String, strDateDue As String, strPKExpedient As String, strPKRef As String) As Task(Of String) Implements GPApiClientLibrary_v3Soap.setTaskAsync
        Return Task.FromResult(setTask(strApiKey, strApiUser, strApiPassword, strPKTask, strPKType, strPKPers, strSubject, strDescrip, strStatus, intPriority, strPKUsrFrom, strPKUsrTo, strPKProcess, strDateIni, strDateDue, strPKExpedient, strPKRef))
    End Function

    Public Function setTaskContactRelated(strApiKey As String, strApiUser As String, strApiPassword As String, strPKTask As String, strPKPers As String, intAction As Integer) As String Implements GPApiClientLibrary_v3Soap.setTaskContactRelated
        Account(strApiKey, strApiUser, strApiPassword)
        Existing("Tasks", "TaskKey", strPKTask)
        Dim link = Find("TaskContacts", "TaskKey", strPKTask, "PersonKey", strPKPers)
        If intAction = 1 AndAlso link Is Nothing Then Store(Table("TaskContacts").Rows.Add(), "TaskKey", strPKTask, "PersonKey", strPKPers)
        If intAction = 0 AndAlso link IsNot Nothing Then Table("TaskContacts").Rows.Remove(link)
        Return "OK"
    End Function

    Public Function setTaskContactRelatedAsync(strApiKey As String, strApiUser As String, strApiPassword As String, strPKTask As String, strPKPers As String, intAction As Integer) As Task(Of String) Implements GPApiClientLibrary_v3Soap.setTaskContactRelatedAsync
        Return Task.FromResult(setTaskContactRelated(strApiKey, strApiUser, strApiPassword, strPKTask, strPKPers, intAction))
    End Function

    Public Function setTaskNotify(strApiKey As String, strApiUser As String, strApiPassword As String, strPKTask As String) As String Implements GPApiClientLibrary_v3Soap.setTaskNotify
        Account(strApiKey, strApiUser, strApiPassword)
        Store(Existing("Tasks", "TaskKey", strPKTask), "Notified", True)
        Return "OK"
    End Function

    Public Function setTaskNotifyAsync(strApiKey As String, strApiUser As String, strApiPassword As String, strPKTask As String) As Task(Of String) Implements GPApiClientLibrary_v3Soap.setTaskNotifyAsync
        Return Task.FromResult(setTaskNotify(strApiKey, strApiUser, strApiPassword, strPKTask))
    End Function

    Public Function setTaskCustomFieldValue(strApiKey As String, strApiUser As String, strApiPassword As String, strPKTask As String, strFieldPK As String, strValue As String) As String Implements GPApiClientLibrary_v3Soap.setTaskCustomFieldValue
        Account(strApiKey, strApiUser, strApiPassword)
        Existing("Tasks", "TaskKey", strPKTask)
        Return SetField("TaskFields", strPKTask, strFieldPK, strValue)
    End Function

    Public Function setTaskCustomFieldValueAsync(strApiKey As String, strApiUser As String, strApiPassword As String, strPKTask As String, strFieldPK As String, strValue As String) As Task(Of String) Implements GPApiClientLibrary_v3Soap.setTaskCustomFieldValueAsync
        Return Task.FromResult(setTaskCustomFieldValue(strApiKey, strApiUser, strApiPassword, strPKTask, strFieldPK, strValue))
    End Function
End Class
