' Calls a remote SOAP service through WCF by forwarding each operation of the
' GPApiClientLibrary_v3Soap contract to the channel that ClientBase creates, returning a String,
' Boolean or DataSet result. Operations whose messages travel as request and response objects also
' get an overload with plain parameters: it fills a request object, calls the interface member
' through a cast of Me, and copies response fields back into ByRef arguments. Async members hand
' back the channel's Task unchanged, so nothing here waits on it. The only shared state is the
' ClientBase channel, so a constructor must fix the endpoint before the first call, and every call
' on one instance uses that one channel.
Option Strict On
Option Explicit On



''' <summary>
''' Proxy class: it holds no fields of its own, and all state lives in ClientBase.
''' DebuggerStepThrough makes the debugger step over these bodies instead of into them. By WCF
''' rules, a client whose channel has faulted cannot carry further calls, so callers should Abort it
''' and make a new instance rather than retry on it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class GPApiClientLibrary_v3SoapClient
    Inherits System.ServiceModel.ClientBase(Of VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap)
    Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap
    
    ''' <summary>
    ''' Takes the endpoint from the application's configuration. Under ClientBase rules this works
    ''' when exactly one client endpoint for this contract is configured, and it throws when there
    ''' are none or several.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the configured client endpoint whose name matches endpointConfigurationName, so
    ''' several endpoints for the same contract can live side by side in configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the binding and behaviors of the named configured endpoint but replaces its address
    ''' with remoteAddress, given as a URI string, so one configuration entry can target different
    ''' servers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the address arrives as an EndpointAddress, which can also
    ''' carry identity and headers along with the URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client purely in code from a Binding and an address, with no configuration file
    ''' needed. The binding must suit a SOAP endpoint of this contract, or the first call fails.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Pass-through call: the five arguments go to the channel in the same order and the service's
    ''' String reply comes back unchanged. strWhere and strOrderBy travel as plain text and are not
    ''' checked here.
    ''' </summary>
    Public Function getGlobalContact(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strWhere As String, ByVal strOrderBy As String) As String Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getGlobalContact
        Return MyBase.Channel.getGlobalContact(strApiKey, strApiUser, strApiPassword, strWhere, strOrderBy)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task directly. Faults and communication errors therefore surface when
    ''' the Task is awaited or its Result is read, not when this method returns.
    ''' </summary>
    Public Function getGlobalContactAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strWhere As String, ByVal strOrderBy As String) As System.Threading.Tasks.Task(Of String) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getGlobalContactAsync
        Return MyBase.Channel.getGlobalContactAsync(strApiKey, strApiUser, strApiPassword, strWhere, strOrderBy)
    End Function
    
    ''' <summary>
    ''' Message-level form of getGlobalContactDS: the request object already holds every argument
    ''' and the response object holds both the result and the returned DataSet. The attribute marks
    ''' it Advanced, so editors may hide it in favor of the flattened overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function getGlobalContactDS(ByVal request As VisualBasic.ServiceReference1.getGlobalContactDSRequest) As VisualBasic.ServiceReference1.getGlobalContactDSResponse Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getGlobalContactDS
        Return MyBase.Channel.getGlobalContactDS(request)
    End Function
    
    ''' <summary>
    ''' Flattened getGlobalContactDS that lets callers pass plain values. dsData is ByRef, so it is
    ''' both sent to the service and replaced by whatever DataSet the response carries. The String
    ''' return is the operation's own result field.
    ''' </summary>
    Public Function getGlobalContactDS(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByRef dsData As System.Data.DataSet, ByVal strWhere As String, ByVal strOrderBy As String) As String
        Dim inValue As VisualBasic.ServiceReference1.getGlobalContactDSRequest = New VisualBasic.ServiceReference1.getGlobalContactDSRequest()
        inValue.strApiKey = strApiKey
        inValue.strApiUser = strApiUser
        inValue.strApiPassword = strApiPassword
        ' The caller's current DataSet goes out with the request as well as coming back, so
        ' whatever the variable holds now, including Nothing, is sent as is.
        inValue.dsData = dsData
        inValue.strWhere = strWhere
        inValue.strOrderBy = strOrderBy
        ' The cast to the contract interface makes the call land on the Implements member that
        ' takes a request object. That member forwards it to the channel, so a single route
        ' reaches the service for both overloads.
        Dim retVal As VisualBasic.ServiceReference1.getGlobalContactDSResponse = CType(Me,VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap).getGlobalContactDS(inValue)
        ' Overwrites the caller's variable. For example, if dsData referred to a local DataSet
        ' before the call, afterwards it refers to the DataSet from the response, and the local
        ' one is no longer reachable through this variable.
        dsData = retVal.dsData
        Return retVal.getGlobalContactDSResult
    End Function
    
    ''' <summary>
    ''' Async form exists only at message level: callers build the getGlobalContactDSRequest
    ''' themselves and read dsData and the result from the response once the Task completes, since
    ''' ByRef arguments cannot follow an asynchronous call.
    ''' </summary>
    Public Function getGlobalContactDSAsync(ByVal request As VisualBasic.ServiceReference1.getGlobalContactDSRequest) As System.Threading.Tasks.Task(Of VisualBasic.ServiceReference1.getGlobalContactDSResponse) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getGlobalContactDSAsync
        Return MyBase.Channel.getGlobalContactDSAsync(request)
    End Function
    
    ''' <summary>
    ''' Forwards all fourteen contact fields in order. The birthday arrives as three separate
    ''' Integers for day, month and year, and nothing here checks that they form a valid date.
    ''' </summary>
    Public Function setContact(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strContactID As String, ByVal strName As String, ByVal strEmail As String, ByVal strPhone As String, ByVal strAddress As String, ByVal intBirthdayDay As Integer, ByVal intBirthdayMonth As Integer, ByVal intBirthdayYear As Integer, ByVal intInactive As Integer, ByVal strCategoryID As String, ByVal strAppID As String) As String Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setContact
        Return MyBase.Channel.setContact(strApiKey, strApiUser, strApiPassword, strContactID, strName, strEmail, strPhone, strAddress, intBirthdayDay, intBirthdayMonth, intBirthdayYear, intInactive, strCategoryID, strAppID)
    End Function
    
    ''' <summary>
    ''' Async twin of setContact with the identical argument list. The returned Task yields the
    ''' service's String reply.
    ''' </summary>
    Public Function setContactAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strContactID As String, ByVal strName As String, ByVal strEmail As String, ByVal strPhone As String, ByVal strAddress As String, ByVal intBirthdayDay As Integer, ByVal intBirthdayMonth As Integer, ByVal intBirthdayYear As Integer, ByVal intInactive As Integer, ByVal strCategoryID As String, ByVal strAppID As String) As System.Threading.Tasks.Task(Of String) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setContactAsync
        Return MyBase.Channel.setContactAsync(strApiKey, strApiUser, strApiPassword, strContactID, strName, strEmail, strPhone, strAddress, intBirthdayDay, intBirthdayMonth, intBirthdayYear, intInactive, strCategoryID, strAppID)
    End Function
    
    ''' <summary>
    ''' Sends one custom field value for one contact. strFieldPK picks the field and strValue is
    ''' sent as text, whatever the field's type on the service side.
    ''' </summary>
    Public Function setContactCustomFieldValue(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strContactID As String, ByVal strFieldPK As String, ByVal strValue As String) As String Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setContactCustomFieldValue
        Return MyBase.Channel.setContactCustomFieldValue(strApiKey, strApiUser, strApiPassword, strContactID, strFieldPK, strValue)
    End Function
    
    ''' <summary>
    ''' Async twin of setContactCustomFieldValue. The Task completes with the service's String
    ''' reply, or faults when the call fails.
    ''' </summary>
    Public Function setContactCustomFieldValueAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strContactID As String, ByVal strFieldPK As String, ByVal strValue As String) As System.Threading.Tasks.Task(Of String) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setContactCustomFieldValueAsync
        Return MyBase.Channel.setContactCustomFieldValueAsync(strApiKey, strApiUser, strApiPassword, strContactID, strFieldPK, strValue)
    End Function
    
    ''' <summary>
    ''' Message-level getQData: the request carries the query text and an in/out strResult, and the
    ''' response returns both the operation result and the updated strResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function getQData(ByVal request As VisualBasic.ServiceReference1.getQDataRequest) As VisualBasic.ServiceReference1.getQDataResponse Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getQData
        Return MyBase.Channel.getQData(request)
    End Function
    
    ''' <summary>
    ''' Flattened getQData with two outputs: the function's String return and the ByRef strResult.
    ''' Callers who need the query data must read strResult after the call, not only the return
    ''' value.
    ''' </summary>
    Public Function getQData(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByRef strResult As String, ByVal strQuery As String) As String
        Dim inValue As VisualBasic.ServiceReference1.getQDataRequest = New VisualBasic.ServiceReference1.getQDataRequest()
        inValue.strApiKey = strApiKey
        inValue.strApiUser = strApiUser
        inValue.strApiPassword = strApiPassword
        ' strResult is sent as well as received. A caller that reuses a variable from an earlier
        ' call sends that old content back to the service.
        inValue.strResult = strResult
        inValue.strQuery = strQuery
        ' As in the other flattened overloads, the interface cast routes through the
        ' request-object member so the message shape matches the contract.
        Dim retVal As VisualBasic.ServiceReference1.getQDataResponse = CType(Me,VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap).getQData(inValue)
        ' Copies the response's strResult back. If the response leaves that field Nothing, the
        ' caller's variable becomes Nothing, whatever it held before.
        strResult = retVal.strResult
        Return retVal.getQDataResult
    End Function
    
    ''' <summary>
    ''' Async getQData works only on message objects: the response exposes strResult and
    ''' getQDataResult as fields instead of a ByRef argument.
    ''' </summary>
    Public Function getQDataAsync(ByVal request As VisualBasic.ServiceReference1.getQDataRequest) As System.Threading.Tasks.Task(Of VisualBasic.ServiceReference1.getQDataResponse) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getQDataAsync
        Return MyBase.Channel.getQDataAsync(request)
    End Function
    
    ''' <summary>
    ''' Message-level upload into the service's store. The request bundles credentials, file name,
    ''' byte buffer, offset and overwrite flag, and the response carries the String result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function setUploadFileToDB(ByVal request As VisualBasic.ServiceReference1.setUploadFileToDBRequest) As VisualBasic.ServiceReference1.setUploadFileToDBResponse Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setUploadFileToDB
        Return MyBase.Channel.setUploadFileToDB(request)
    End Function
    
    ''' <summary>
    ''' Flattened upload. It has no ByRef parameters, so only the String result comes back. bBuffer,
    ''' lngOffset and intOverwrite go out unchanged, and this code does not relate the buffer length
    ''' to the offset.
    ''' </summary>
    Public Function setUploadFileToDB(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strFileName As String, ByVal bBuffer() As Byte, ByVal lngOffset As Long, ByVal intOverwrite As Integer) As String
        Dim inValue As VisualBasic.ServiceReference1.setUploadFileToDBRequest = New VisualBasic.ServiceReference1.setUploadFileToDBRequest()
        inValue.strApiKey = strApiKey
        inValue.strApiUser = strApiUser
        inValue.strApiPassword = strApiPassword
        inValue.strFileName = strFileName
        ' The request holds the same array reference the caller passed in, so the caller should
        ' not change the array until the call has returned.
        inValue.bBuffer = bBuffer
        inValue.lngOffset = lngOffset
        inValue.intOverwrite = intOverwrite
        ' Synchronous: the call blocks until the service replies or WCF raises a timeout or
        ' communication exception, and any such exception reaches the caller unchanged.
        Dim retVal As VisualBasic.ServiceReference1.setUploadFileToDBResponse = CType(Me,VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap).setUploadFileToDB(inValue)
        Return retVal.setUploadFileToDBResult
    End Function
    
    ''' <summary>
    ''' Message-level async upload, marked Advanced like the other request-object members.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function setUploadFileToDBAsync(ByVal request As VisualBasic.ServiceReference1.setUploadFileToDBRequest) As System.Threading.Tasks.Task(Of VisualBasic.ServiceReference1.setUploadFileToDBResponse) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setUploadFileToDBAsync
        Return MyBase.Channel.setUploadFileToDBAsync(request)
    End Function
    
    ''' <summary>
    ''' Flattened async upload, the only flattened async member in this class. With no ByRef outputs
    ''' to copy back, it can return the response Task directly, and callers read
    ''' setUploadFileToDBResult from the completed response.
    ''' </summary>
    Public Function setUploadFileToDBAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strFileName As String, ByVal bBuffer() As Byte, ByVal lngOffset As Long, ByVal intOverwrite As Integer) As System.Threading.Tasks.Task(Of VisualBasic.ServiceReference1.setUploadFileToDBResponse)
        Dim inValue As VisualBasic.ServiceReference1.setUploadFileToDBRequest = New VisualBasic.ServiceReference1.setUploadFileToDBRequest()
        inValue.strApiKey = strApiKey
        inValue.strApiUser = strApiUser
        inValue.strApiPassword = strApiPassword
        inValue.strFileName = strFileName
        inValue.bBuffer = bBuffer
        inValue.lngOffset = lngOffset
        inValue.intOverwrite = intOverwrite
        ' Routes through the interface member that takes a request object, just as the synchronous
        ' overloads do, and returns its Task without waiting.
        Return CType(Me,VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap).setUploadFileToDBAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Message-level upload to a path on the service side. Unlike setUploadFileToDB, its response
    ''' also carries strToVirtualFolder back.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function setUploadFileToPath(ByVal request As VisualBasic.ServiceReference1.setUploadFileToPathRequest) As VisualBasic.ServiceReference1.setUploadFileToPathResponse Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setUploadFileToPath
        Return MyBase.Channel.setUploadFileToPath(request)
    End Function
    
    ''' <summary>
    ''' Flattened path upload. strToVirtualFolder is ByRef: the caller's folder goes out in the
    ''' request and the value the service returns replaces it, which lets callers see the folder
    ''' actually used.
    ''' </summary>
    Public Function setUploadFileToPath(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByRef strToVirtualFolder As String, ByVal strFileName As String, ByVal bBuffer() As Byte, ByVal lngOffset As Long, ByVal intOverwrite As Integer) As String
        Dim inValue As VisualBasic.ServiceReference1.setUploadFileToPathRequest = New VisualBasic.ServiceReference1.setUploadFileToPathRequest()
        inValue.strApiKey = strApiKey
        inValue.strApiUser = strApiUser
        inValue.strApiPassword = strApiPassword
        ' The caller's folder value is sent as given. This code does not check or normalize its
        ' form.
        inValue.strToVirtualFolder = strToVirtualFolder
        inValue.strFileName = strFileName
        inValue.bBuffer = bBuffer
        inValue.lngOffset = lngOffset
        inValue.intOverwrite = intOverwrite
        Dim retVal As VisualBasic.ServiceReference1.setUploadFileToPathResponse = CType(Me,VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap).setUploadFileToPath(inValue)
        ' Replaces the caller's folder string with the response value before the String result is
        ' returned.
        strToVirtualFolder = retVal.strToVirtualFolder
        Return retVal.setUploadFileToPathResult
    End Function
    
    ''' <summary>
    ''' Async path upload works only on message objects. The returned folder is read from the
    ''' response's strToVirtualFolder.
    ''' </summary>
    Public Function setUploadFileToPathAsync(ByVal request As VisualBasic.ServiceReference1.setUploadFileToPathRequest) As System.Threading.Tasks.Task(Of VisualBasic.ServiceReference1.setUploadFileToPathResponse) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setUploadFileToPathAsync
        Return MyBase.Channel.setUploadFileToPathAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike most operations, this one takes no API credentials, only a format string, and returns
    ''' the service's String reply.
    ''' </summary>
    Public Function getDateTime(ByVal strFormat As String) As String Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getDateTime
        Return MyBase.Channel.getDateTime(strFormat)
    End Function
    
    ''' <summary>
    ''' Async twin of getDateTime. The Task yields the reply String or faults on a communication
    ''' error.
    ''' </summary>
    Public Function getDateTimeAsync(ByVal strFormat As String) As System.Threading.Tasks.Task(Of String) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getDateTimeAsync
        Return MyBase.Channel.getDateTimeAsync(strFormat)
    End Function
    
    ''' <summary>
    ''' Sends twelve values describing a file attached to a document, in contract order. intAction,
    ''' blnZip and blnPublic are passed through untouched, and their meaning is up to the service.
    ''' </summary>
    Public Function setDocFileAttach(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKDocument As String, ByVal strPKFile As String, ByVal intAction As Integer, ByVal strFilename As String, ByVal strType As String, ByVal strContentType As String, ByVal lngSize As Long, ByVal blnZip As Boolean, ByVal blnPublic As Boolean) As String Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setDocFileAttach
        Return MyBase.Channel.setDocFileAttach(strApiKey, strApiUser, strApiPassword, strPKDocument, strPKFile, intAction, strFilename, strType, strContentType, lngSize, blnZip, blnPublic)
    End Function
    
    ''' <summary>
    ''' Async twin of setDocFileAttach with the same twelve arguments.
    ''' </summary>
    Public Function setDocFileAttachAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKDocument As String, ByVal strPKFile As String, ByVal intAction As Integer, ByVal strFilename As String, ByVal strType As String, ByVal strContentType As String, ByVal lngSize As Long, ByVal blnZip As Boolean, ByVal blnPublic As Boolean) As System.Threading.Tasks.Task(Of String) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setDocFileAttachAsync
        Return MyBase.Channel.setDocFileAttachAsync(strApiKey, strApiUser, strApiPassword, strPKDocument, strPKFile, intAction, strFilename, strType, strContentType, lngSize, blnZip, blnPublic)
    End Function
    
    ''' <summary>
    ''' Sends only the three API credentials and returns the String reply. getCNXData below has the
    ''' same signature but calls a different operation.
    ''' </summary>
    Public Function getCNXInfo(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As String Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCNXInfo
        Return MyBase.Channel.getCNXInfo(strApiKey, strApiUser, strApiPassword)
    End Function
    
    ''' <summary>
    ''' Async twin of getCNXInfo.
    ''' </summary>
    Public Function getCNXInfoAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As System.Threading.Tasks.Task(Of String) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCNXInfoAsync
        Return MyBase.Channel.getCNXInfoAsync(strApiKey, strApiUser, strApiPassword)
    End Function
    
    ''' <summary>
    ''' Same three credentials as getCNXInfo, but a separate contract operation with its own String
    ''' reply.
    ''' </summary>
    Public Function getCNXData(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As String Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCNXData
        Return MyBase.Channel.getCNXData(strApiKey, strApiUser, strApiPassword)
    End Function
    
    ''' <summary>
    ''' Async twin of getCNXData.
    ''' </summary>
    Public Function getCNXDataAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As System.Threading.Tasks.Task(Of String) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCNXDataAsync
        Return MyBase.Channel.getCNXDataAsync(strApiKey, strApiUser, strApiPassword)
    End Function
    
    ''' <summary>
    ''' Returns a System.Data.DataSet directly instead of a String, so the reply is read as a
    ''' DataSet rather than parsed from text.
    ''' </summary>
    Public Function getCNX(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As System.Data.DataSet Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCNX
        Return MyBase.Channel.getCNX(strApiKey, strApiUser, strApiPassword)
    End Function
    
    ''' <summary>
    ''' Async twin of getCNX. The Task completes with the DataSet.
    ''' </summary>
    Public Function getCNXAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCNXAsync
        Return MyBase.Channel.getCNXAsync(strApiKey, strApiUser, strApiPassword)
    End Function
    
    ''' <summary>
    ''' Same credential-only signature and DataSet return as getCNX, but calls the separate
    ''' getCNXbyPK operation.
    ''' </summary>
    Public Function getCNXbyPK(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As System.Data.DataSet Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCNXbyPK
        Return MyBase.Channel.getCNXbyPK(strApiKey, strApiUser, strApiPassword)
    End Function
    
    ''' <summary>
    ''' Async twin of getCNXbyPK.
    ''' </summary>
    Public Function getCNXbyPKAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCNXbyPKAsync
        Return MyBase.Channel.getCNXbyPKAsync(strApiKey, strApiUser, strApiPassword)
    End Function
    
    ''' <summary>
    ''' Its first parameter is strBase, not strApiKey, so callers pass a different first value here
    ''' than to the other operations. The String reply comes back unchanged.
    ''' </summary>
    Public Function getCNXPKbyName(ByVal strBase As String, ByVal strApiUser As String, ByVal strApiPassword As String) As String Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCNXPKbyName
        Return MyBase.Channel.getCNXPKbyName(strBase, strApiUser, strApiPassword)
    End Function
    
    ''' <summary>
    ''' Async twin of getCNXPKbyName with the same strBase-first argument order.
    ''' </summary>
    Public Function getCNXPKbyNameAsync(ByVal strBase As String, ByVal strApiUser As String, ByVal strApiPassword As String) As System.Threading.Tasks.Task(Of String) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCNXPKbyNameAsync
        Return MyBase.Channel.getCNXPKbyNameAsync(strBase, strApiUser, strApiPassword)
    End Function
    
    ''' <summary>
    ''' Forwards eleven values in contract order, including blnReDown and strGeoCoor. Passing them
    ''' by position means swapping two String arguments still compiles but sends the wrong data.
    ''' </summary>
    Public Function getLicense(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strStag As String, ByVal strEquip As String, ByVal strEquipDescrip As String, ByVal strRes As String, ByVal strContractType As String, ByVal blnReDown As Boolean, ByVal strDirec As String, ByVal strGeoCoor As String) As String Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getLicense
        Return MyBase.Channel.getLicense(strApiKey, strApiUser, strApiPassword, strStag, strEquip, strEquipDescrip, strRes, strContractType, blnReDown, strDirec, strGeoCoor)
    End Function
    
    ''' <summary>
    ''' Async twin of getLicense with the same eleven arguments.
    ''' </summary>
    Public Function getLicenseAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strStag As String, ByVal strEquip As String, ByVal strEquipDescrip As String, ByVal strRes As String, ByVal strContractType As String, ByVal blnReDown As Boolean, ByVal strDirec As String, ByVal strGeoCoor As String) As System.Threading.Tasks.Task(Of String) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getLicenseAsync
        Return MyBase.Channel.getLicenseAsync(strApiKey, strApiUser, strApiPassword, strStag, strEquip, strEquipDescrip, strRes, strContractType, blnReDown, strDirec, strGeoCoor)
    End Function
    
    ''' <summary>
    ''' Forwards nine values, ending with blnInactive. Several neighboring String parameters share a
    ''' type, so their order matters as much as their values.
    ''' </summary>
    Public Function setAppID(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strAppTokenID As String, ByVal strOSType As String, ByVal strAppID As String, ByVal strUserID As String, ByVal strStag As String, ByVal blnInactive As Boolean) As String Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setAppID
        Return MyBase.Channel.setAppID(strApiKey, strApiUser, strApiPassword, strAppTokenID, strOSType, strAppID, strUserID, strStag, blnInactive)
    End Function
    
    ''' <summary>
    ''' Async twin of setAppID.
    ''' </summary>
    Public Function setAppIDAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strAppTokenID As String, ByVal strOSType As String, ByVal strAppID As String, ByVal strUserID As String, ByVal strStag As String, ByVal blnInactive As Boolean) As System.Threading.Tasks.Task(Of String) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setAppIDAsync
        Return MyBase.Channel.setAppIDAsync(strApiKey, strApiUser, strApiPassword, strAppTokenID, strOSType, strAppID, strUserID, strStag, blnInactive)
    End Function
    
    ''' <summary>
    ''' Message-level getXMLDoc: the request carries the document lines as a String array, and the
    ''' response returns a Boolean result plus the in/out strReturnXMLInvoice.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function getXMLDoc(ByVal request As VisualBasic.ServiceReference1.getXMLDocRequest) As VisualBasic.ServiceReference1.getXMLDocResponse Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getXMLDoc
        Return MyBase.Channel.getXMLDoc(request)
    End Function
    
    ''' <summary>
    ''' Flattened getXMLDoc. The Boolean return reports the operation's result, while the produced
    ''' XML arrives through the ByRef strReturnXMLInvoice, so callers should check both.
    ''' </summary>
    Public Function getXMLDoc(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByRef strReturnXMLInvoice As String, ByVal strRegion As String, ByVal strKeyPrivate As String, ByVal strKeyPublic As String, ByVal arrStrDocLines() As String) As Boolean
        Dim inValue As VisualBasic.ServiceReference1.getXMLDocRequest = New VisualBasic.ServiceReference1.getXMLDocRequest()
        inValue.strApiKey = strApiKey
        inValue.strApiUser = strApiUser
        inValue.strApiPassword = strApiPassword
        inValue.strReturnXMLInvoice = strReturnXMLInvoice
        inValue.strRegion = strRegion
        inValue.strKeyPrivate = strKeyPrivate
        inValue.strKeyPublic = strKeyPublic
        ' The array reference is put in the request as given. An empty array and Nothing are both
        ' passed through without a check here.
        inValue.arrStrDocLines = arrStrDocLines
        Dim retVal As VisualBasic.ServiceReference1.getXMLDocResponse = CType(Me,VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap).getXMLDoc(inValue)
        ' Copies the returned XML into the caller's variable. For example, a caller that passed a
        ' variable holding an earlier invoice gets it replaced by the response's value, even when
        ' the Boolean result is False.
        strReturnXMLInvoice = retVal.strReturnXMLInvoice
        Return retVal.getXMLDocResult
    End Function
    
    ''' <summary>
    ''' Async getXMLDoc works only on message objects.
    ''' </summary>
    Public Function getXMLDocAsync(ByVal request As VisualBasic.ServiceReference1.getXMLDocRequest) As System.Threading.Tasks.Task(Of VisualBasic.ServiceReference1.getXMLDocResponse) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getXMLDocAsync
        Return MyBase.Channel.getXMLDocAsync(request)
    End Function
    
    ''' <summary>
    ''' Message-level getERPData: the request holds paging and filter values, and the response
    ''' returns the Boolean result plus strResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function getERPData(ByVal request As VisualBasic.ServiceReference1.getERPDataRequest) As VisualBasic.ServiceReference1.getERPDataResponse Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getERPData
        Return MyBase.Channel.getERPData(request)
    End Function
    
    ''' <summary>
    ''' Flattened getERPData. intTop, intPageSize and intPageNumber go out as given with no range
    ''' checks here, and the data comes back through the ByRef strResult beside the Boolean return.
    ''' </summary>
    Public Function getERPData(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal intType As Integer, ByRef strResult As String, ByVal intTop As Integer, ByVal strWhere As String, ByVal strOrderBy As String, ByVal strGroupBy As String, ByVal strWhereAdc As String, ByVal intPageSize As Integer, ByVal intPageNumber As Integer) As Boolean
        Dim inValue As VisualBasic.ServiceReference1.getERPDataRequest = New VisualBasic.ServiceReference1.getERPDataRequest()
        inValue.strApiKey = strApiKey
        inValue.strApiUser = strApiUser
        inValue.strApiPassword = strApiPassword
        inValue.intType = intType
        ' The incoming strResult is sent too, so it acts as an in/out field, as in getQData.
        inValue.strResult = strResult
        inValue.intTop = intTop
        inValue.strWhere = strWhere
        inValue.strOrderBy = strOrderBy
        inValue.strGroupBy = strGroupBy
        inValue.strWhereAdc = strWhereAdc
        inValue.intPageSize = intPageSize
        inValue.intPageNumber = intPageNumber
        ' Same interface-routed call as the other flattened overloads. After it returns, only
        ' strResult and the Boolean are copied back from the response.
        Dim retVal As VisualBasic.ServiceReference1.getERPDataResponse = CType(Me,VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap).getERPData(inValue)
        strResult = retVal.strResult
        Return retVal.getERPDataResult
    End Function
    
    ''' <summary>
    ''' Async getERPData works only on message objects.
    ''' </summary>
    Public Function getERPDataAsync(ByVal request As VisualBasic.ServiceReference1.getERPDataRequest) As System.Threading.Tasks.Task(Of VisualBasic.ServiceReference1.getERPDataResponse) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getERPDataAsync
        Return MyBase.Channel.getERPDataAsync(request)
    End Function
    
    ''' <summary>
    ''' Message-level getCatalogProds, with a Boolean result and in/out strResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function getCatalogProds(ByVal request As VisualBasic.ServiceReference1.getCatalogProdsRequest) As VisualBasic.ServiceReference1.getCatalogProdsResponse Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCatalogProds
        Return MyBase.Channel.getCatalogProds(request)
    End Function
    
    ''' <summary>
    ''' Flattened getCatalogProds. strFilter, strSearch and blnMarketplaceCfg go out unchanged, the
    ''' catalog data comes back through the ByRef strResult, and the Boolean is the operation's own
    ''' result.
    ''' </summary>
    Public Function getCatalogProds(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByRef strResult As String, ByVal strFilter As String, ByVal strSearch As String, ByVal blnMarketplaceCfg As Boolean) As Boolean
        Dim inValue As VisualBasic.ServiceReference1.getCatalogProdsRequest = New VisualBasic.ServiceReference1.getCatalogProdsRequest()
        inValue.strApiKey = strApiKey
        inValue.strApiUser = strApiUser
        inValue.strApiPassword = strApiPassword
        inValue.strResult = strResult
        inValue.strFilter = strFilter
        inValue.strSearch = strSearch
        inValue.blnMarketplaceCfg = blnMarketplaceCfg
        Dim retVal As VisualBasic.ServiceReference1.getCatalogProdsResponse = CType(Me,VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap).getCatalogProds(inValue)
        strResult = retVal.strResult
        Return retVal.getCatalogProdsResult
    End Function
    
    ''' <summary>
    ''' Async getCatalogProds works only on message objects.
    ''' </summary>
    Public Function getCatalogProdsAsync(ByVal request As VisualBasic.ServiceReference1.getCatalogProdsRequest) As System.Threading.Tasks.Task(Of VisualBasic.ServiceReference1.getCatalogProdsResponse) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCatalogProdsAsync
        Return MyBase.Channel.getCatalogProdsAsync(request)
    End Function
    
    ''' <summary>
    ''' Message-level getCatalogProdImgs, with the same shape as getCatalogProdStock and
    ''' getSalesRanking: credentials, in/out strResult and strWhere.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function getCatalogProdImgs(ByVal request As VisualBasic.ServiceReference1.getCatalogProdImgsRequest) As VisualBasic.ServiceReference1.getCatalogProdImgsResponse Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCatalogProdImgs
        Return MyBase.Channel.getCatalogProdImgs(request)
    End Function
    
    ''' <summary>
    ''' Flattened getCatalogProdImgs. It follows the same fill, call and copy-back sequence as the
    ''' other strResult operations, with strWhere as the only filter.
    ''' </summary>
    Public Function getCatalogProdImgs(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByRef strResult As String, ByVal strWhere As String) As Boolean
        Dim inValue As VisualBasic.ServiceReference1.getCatalogProdImgsRequest = New VisualBasic.ServiceReference1.getCatalogProdImgsRequest()
        inValue.strApiKey = strApiKey
        inValue.strApiUser = strApiUser
        inValue.strApiPassword = strApiPassword
        inValue.strResult = strResult
        inValue.strWhere = strWhere
        Dim retVal As VisualBasic.ServiceReference1.getCatalogProdImgsResponse = CType(Me,VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap).getCatalogProdImgs(inValue)
        strResult = retVal.strResult
        Return retVal.getCatalogProdImgsResult
    End Function
    
    ''' <summary>
    ''' Async getCatalogProdImgs works only on message objects.
    ''' </summary>
    Public Function getCatalogProdImgsAsync(ByVal request As VisualBasic.ServiceReference1.getCatalogProdImgsRequest) As System.Threading.Tasks.Task(Of VisualBasic.ServiceReference1.getCatalogProdImgsResponse) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCatalogProdImgsAsync
        Return MyBase.Channel.getCatalogProdImgsAsync(request)
    End Function
    
    ''' <summary>
    ''' Message-level getCatalogProdStock.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function getCatalogProdStock(ByVal request As VisualBasic.ServiceReference1.getCatalogProdStockRequest) As VisualBasic.ServiceReference1.getCatalogProdStockResponse Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCatalogProdStock
        Return MyBase.Channel.getCatalogProdStock(request)
    End Function
    
    ''' <summary>
    ''' Flattened getCatalogProdStock. Its shape matches getCatalogProdImgs exactly, so only the
    ''' operation name sets the two apart, and calling the wrong one still compiles.
    ''' </summary>
    Public Function getCatalogProdStock(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByRef strResult As String, ByVal strWhere As String) As Boolean
        Dim inValue As VisualBasic.ServiceReference1.getCatalogProdStockRequest = New VisualBasic.ServiceReference1.getCatalogProdStockRequest()
        inValue.strApiKey = strApiKey
        inValue.strApiUser = strApiUser
        inValue.strApiPassword = strApiPassword
        inValue.strResult = strResult
        inValue.strWhere = strWhere
        Dim retVal As VisualBasic.ServiceReference1.getCatalogProdStockResponse = CType(Me,VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap).getCatalogProdStock(inValue)
        strResult = retVal.strResult
        Return retVal.getCatalogProdStockResult
    End Function
    
    ''' <summary>
    ''' Async getCatalogProdStock works only on message objects.
    ''' </summary>
    Public Function getCatalogProdStockAsync(ByVal request As VisualBasic.ServiceReference1.getCatalogProdStockRequest) As System.Threading.Tasks.Task(Of VisualBasic.ServiceReference1.getCatalogProdStockResponse) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getCatalogProdStockAsync
        Return MyBase.Channel.getCatalogProdStockAsync(request)
    End Function
    
    ''' <summary>
    ''' Message-level getSalesRanking.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function getSalesRanking(ByVal request As VisualBasic.ServiceReference1.getSalesRankingRequest) As VisualBasic.ServiceReference1.getSalesRankingResponse Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getSalesRanking
        Return MyBase.Channel.getSalesRanking(request)
    End Function
    
    ''' <summary>
    ''' Flattened getSalesRanking, with the same in/out strResult and strWhere pattern as the two
    ''' catalog lookups above.
    ''' </summary>
    Public Function getSalesRanking(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByRef strResult As String, ByVal strWhere As String) As Boolean
        Dim inValue As VisualBasic.ServiceReference1.getSalesRankingRequest = New VisualBasic.ServiceReference1.getSalesRankingRequest()
        inValue.strApiKey = strApiKey
        inValue.strApiUser = strApiUser
        inValue.strApiPassword = strApiPassword
        inValue.strResult = strResult
        inValue.strWhere = strWhere
        Dim retVal As VisualBasic.ServiceReference1.getSalesRankingResponse = CType(Me,VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap).getSalesRanking(inValue)
        strResult = retVal.strResult
        Return retVal.getSalesRankingResult
    End Function
    
    ''' <summary>
    ''' Async getSalesRanking works only on message objects.
    ''' </summary>
    Public Function getSalesRankingAsync(ByVal request As VisualBasic.ServiceReference1.getSalesRankingRequest) As System.Threading.Tasks.Task(Of VisualBasic.ServiceReference1.getSalesRankingResponse) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getSalesRankingAsync
        Return MyBase.Channel.getSalesRankingAsync(request)
    End Function
    
    ''' <summary>
    ''' Message-level getUserAccess, whose response carries three outputs besides the Boolean
    ''' result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function getUserAccess(ByVal request As VisualBasic.ServiceReference1.getUserAccessRequest) As VisualBasic.ServiceReference1.getUserAccessResponse Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getUserAccess
        Return MyBase.Channel.getUserAccess(request)
    End Function
    
    ''' <summary>
    ''' Flattened getUserAccess, which has the most ByRef outputs in this class: strResult,
    ''' blnLicense and strEquipmentPK are each sent in the request and then overwritten from the
    ''' response.
    ''' </summary>
    Public Function getUserAccess(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByRef strResult As String, ByVal strUserPK As String, ByVal strAccPK As String, ByVal strAppPK As String, ByRef blnLicense As Boolean, ByRef strEquipmentPK As String) As Boolean
        Dim inValue As VisualBasic.ServiceReference1.getUserAccessRequest = New VisualBasic.ServiceReference1.getUserAccessRequest()
        inValue.strApiKey = strApiKey
        inValue.strApiUser = strApiUser
        inValue.strApiPassword = strApiPassword
        inValue.strResult = strResult
        inValue.strUserPK = strUserPK
        inValue.strAccPK = strAccPK
        inValue.strAppPK = strAppPK
        ' blnLicense is a value type, so the caller's current True or False is sent, and the
        ' response value replaces it afterwards.
        inValue.blnLicense = blnLicense
        inValue.strEquipmentPK = strEquipmentPK
        ' All three outputs are read from this one response. If the call throws, none of the
        ' caller's ByRef variables is changed, because the copy-back lines never run.
        Dim retVal As VisualBasic.ServiceReference1.getUserAccessResponse = CType(Me,VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap).getUserAccess(inValue)
        strResult = retVal.strResult
        ' The copy-back order does not matter, since each line reads a different response field
        ' into a different argument.
        blnLicense = retVal.blnLicense
        strEquipmentPK = retVal.strEquipmentPK
        Return retVal.getUserAccessResult
    End Function
    
    ''' <summary>
    ''' Async getUserAccess works only on message objects. Read blnLicense and strEquipmentPK from
    ''' the completed response.
    ''' </summary>
    Public Function getUserAccessAsync(ByVal request As VisualBasic.ServiceReference1.getUserAccessRequest) As System.Threading.Tasks.Task(Of VisualBasic.ServiceReference1.getUserAccessResponse) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getUserAccessAsync
        Return MyBase.Channel.getUserAccessAsync(request)
    End Function
    
    ''' <summary>
    ''' Checks a login and password against the service and returns a String, which by its name
    ''' carries XML. It is a separate operation from validateAccountByLogin, which returns details
    ''' through an object array.
    ''' </summary>
    Public Function validateAccountByLoginXML(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strLogin As String, ByVal strPass As String) As String Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.validateAccountByLoginXML
        Return MyBase.Channel.validateAccountByLoginXML(strApiKey, strApiUser, strApiPassword, strLogin, strPass)
    End Function
    
    ''' <summary>
    ''' Async twin of validateAccountByLoginXML.
    ''' </summary>
    Public Function validateAccountByLoginXMLAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strLogin As String, ByVal strPass As String) As System.Threading.Tasks.Task(Of String) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.validateAccountByLoginXMLAsync
        Return MyBase.Channel.validateAccountByLoginXMLAsync(strApiKey, strApiUser, strApiPassword, strLogin, strPass)
    End Function
    
    ''' <summary>
    ''' Message-level validateAccountByLogin, whose response returns a String result plus an Object
    ''' array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function validateAccountByLogin(ByVal request As VisualBasic.ServiceReference1.validateAccountByLoginRequest) As VisualBasic.ServiceReference1.validateAccountByLoginResponse Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.validateAccountByLogin
        Return MyBase.Channel.validateAccountByLogin(request)
    End Function
    
    ''' <summary>
    ''' Flattened validateAccountByLogin. arrStrPerInfo is an Object array passed ByRef: it is sent
    ''' in the request and replaced by the array in the response, whose element types depend on what
    ''' the service returns.
    ''' </summary>
    Public Function validateAccountByLogin(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strLogin As String, ByVal strPass As String, ByRef arrStrPerInfo() As Object) As String
        Dim inValue As VisualBasic.ServiceReference1.validateAccountByLoginRequest = New VisualBasic.ServiceReference1.validateAccountByLoginRequest()
        inValue.strApiKey = strApiKey
        inValue.strApiUser = strApiUser
        inValue.strApiPassword = strApiPassword
        inValue.strLogin = strLogin
        inValue.strPass = strPass
        ' The caller's current array, which may be Nothing, is sent along with the credentials.
        inValue.arrStrPerInfo = arrStrPerInfo
        Dim retVal As VisualBasic.ServiceReference1.validateAccountByLoginResponse = CType(Me,VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap).validateAccountByLogin(inValue)
        ' The caller's variable now refers to the response's array, not to the one it passed in.
        arrStrPerInfo = retVal.arrStrPerInfo
        Return retVal.validateAccountByLoginResult
    End Function
    
    ''' <summary>
    ''' Async validateAccountByLogin works only on message objects.
    ''' </summary>
    Public Function validateAccountByLoginAsync(ByVal request As VisualBasic.ServiceReference1.validateAccountByLoginRequest) As System.Threading.Tasks.Task(Of VisualBasic.ServiceReference1.validateAccountByLoginResponse) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.validateAccountByLoginAsync
        Return MyBase.Channel.validateAccountByLoginAsync(request)
    End Function
    
    ''' <summary>
    ''' Message-level getDocData, which adds strPKReg and strPKVersion to the filter and paging
    ''' fields that getERPData uses.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function getDocData(ByVal request As VisualBasic.ServiceReference1.getDocDataRequest) As VisualBasic.ServiceReference1.getDocDataResponse Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getDocData
        Return MyBase.Channel.getDocData(request)
    End Function
    
    ''' <summary>
    ''' Flattened getDocData with fourteen arguments. As in getERPData, the data comes back through
    ''' the ByRef strResult and the Boolean reports the operation result. Paging values are not
    ''' range-checked here.
    ''' </summary>
    Public Function getDocData(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal intType As Integer, ByRef strResult As String, ByVal strPKReg As String, ByVal strPKVersion As String, ByVal intTop As Integer, ByVal strWhere As String, ByVal strOrderBy As String, ByVal strGroupBy As String, ByVal strWhereAdc As String, ByVal intPageSize As Integer, ByVal intPageNumber As Integer) As Boolean
        Dim inValue As VisualBasic.ServiceReference1.getDocDataRequest = New VisualBasic.ServiceReference1.getDocDataRequest()
        inValue.strApiKey = strApiKey
        inValue.strApiUser = strApiUser
        inValue.strApiPassword = strApiPassword
        inValue.intType = intType
        inValue.strResult = strResult
        inValue.strPKReg = strPKReg
        inValue.strPKVersion = strPKVersion
        inValue.intTop = intTop
        inValue.strWhere = strWhere
        inValue.strOrderBy = strOrderBy
        inValue.strGroupBy = strGroupBy
        inValue.strWhereAdc = strWhereAdc
        inValue.intPageSize = intPageSize
        inValue.intPageNumber = intPageNumber
        ' Routes through the request-object interface member and then copies back strResult, the
        ' only ByRef argument here.
        Dim retVal As VisualBasic.ServiceReference1.getDocDataResponse = CType(Me,VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap).getDocData(inValue)
        strResult = retVal.strResult
        Return retVal.getDocDataResult
    End Function
    
    ''' <summary>
    ''' Async getDocData works only on message objects.
    ''' </summary>
    Public Function getDocDataAsync(ByVal request As VisualBasic.ServiceReference1.getDocDataRequest) As System.Threading.Tasks.Task(Of VisualBasic.ServiceReference1.getDocDataResponse) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.getDocDataAsync
        Return MyBase.Channel.getDocDataAsync(request)
    End Function
    
    ''' <summary>
    ''' Forwards seventeen task values in contract order. Dates go as Strings in strDateIni and
    ''' strDateDue, so their text format is whatever the service expects, and nothing here parses or
    ''' checks it.
    ''' </summary>
    Public Function setTask(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String, ByVal strPKType As String, ByVal strPKPers As String, ByVal strSubject As String, ByVal strDescrip As String, ByVal strStatus As String, ByVal intPriority As Integer, ByVal strPKUsrFrom As String, ByVal strPKUsrTo As String, ByVal strPKProcess As String, ByVal strDateIni As String, ByVal strDateDue As String, ByVal strPKExpedient As String, ByVal strPKRef As String) As String Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setTask
        Return MyBase.Channel.setTask(strApiKey, strApiUser, strApiPassword, strPKTask, strPKType, strPKPers, strSubject, strDescrip, strStatus, intPriority, strPKUsrFrom, strPKUsrTo, strPKProcess, strDateIni, strDateDue, strPKExpedient, strPKRef)
    End Function
    
    ''' <summary>
    ''' Async twin of setTask with the same seventeen arguments.
    ''' </summary>
    Public Function setTaskAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String, ByVal strPKType As String, ByVal strPKPers As String, ByVal strSubject As String, ByVal strDescrip As String, ByVal strStatus As String, ByVal intPriority As Integer, ByVal strPKUsrFrom As String, ByVal strPKUsrTo As String, ByVal strPKProcess As String, ByVal strDateIni As String, ByVal strDateDue As String, ByVal strPKExpedient As String, ByVal strPKRef As String) As System.Threading.Tasks.Task(Of String) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setTaskAsync
        Return MyBase.Channel.setTaskAsync(strApiKey, strApiUser, strApiPassword, strPKTask, strPKType, strPKPers, strSubject, strDescrip, strStatus, intPriority, strPKUsrFrom, strPKUsrTo, strPKProcess, strDateIni, strDateDue, strPKExpedient, strPKRef)
    End Function
    
    ''' <summary>
    ''' Links a task and a contact by their keys. intAction is passed through and interpreted by the
    ''' service.
    ''' </summary>
    Public Function setTaskContactRelated(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String, ByVal strPKPers As String, ByVal intAction As Integer) As String Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setTaskContactRelated
        Return MyBase.Channel.setTaskContactRelated(strApiKey, strApiUser, strApiPassword, strPKTask, strPKPers, intAction)
    End Function
    
    ''' <summary>
    ''' Async twin of setTaskContactRelated.
    ''' </summary>
    Public Function setTaskContactRelatedAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String, ByVal strPKPers As String, ByVal intAction As Integer) As System.Threading.Tasks.Task(Of String) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setTaskContactRelatedAsync
        Return MyBase.Channel.setTaskContactRelatedAsync(strApiKey, strApiUser, strApiPassword, strPKTask, strPKPers, intAction)
    End Function
    
    ''' <summary>
    ''' Needs only the credentials and one task key, and returns the service's String reply.
    ''' </summary>
    Public Function setTaskNotify(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String) As String Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setTaskNotify
        Return MyBase.Channel.setTaskNotify(strApiKey, strApiUser, strApiPassword, strPKTask)
    End Function
    
    ''' <summary>
    ''' Async twin of setTaskNotify.
    ''' </summary>
    Public Function setTaskNotifyAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String) As System.Threading.Tasks.Task(Of String) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setTaskNotifyAsync
        Return MyBase.Channel.setTaskNotifyAsync(strApiKey, strApiUser, strApiPassword, strPKTask)
    End Function
    
    ''' <summary>
    ''' Task counterpart of setContactCustomFieldValue: the same argument shape, keyed by strPKTask
    ''' instead of a contact ID.
    ''' </summary>
    Public Function setTaskCustomFieldValue(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String, ByVal strFieldPK As String, ByVal strValue As String) As String Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setTaskCustomFieldValue
        Return MyBase.Channel.setTaskCustomFieldValue(strApiKey, strApiUser, strApiPassword, strPKTask, strFieldPK, strValue)
    End Function
    
    ''' <summary>
    ''' Async twin of setTaskCustomFieldValue. Like every Async member here, it starts the call and
    ''' returns at once, so any exception appears only through the Task.
    ''' </summary>
    Public Function setTaskCustomFieldValueAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String, ByVal strFieldPK As String, ByVal strValue As String) As System.Threading.Tasks.Task(Of String) Implements VisualBasic.ServiceReference1.GPApiClientLibrary_v3Soap.setTaskCustomFieldValueAsync
        Return MyBase.Channel.setTaskCustomFieldValueAsync(strApiKey, strApiUser, strApiPassword, strPKTask, strFieldPK, strValue)
    End Function
End Class
