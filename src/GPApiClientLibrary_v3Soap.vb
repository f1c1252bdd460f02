' Declares the SOAP service contract that WCF turns into a client proxy for a remote API, with a
' blocking method and an Async method for every operation. The two members of each pair send the
' same SOAP action with the same arguments, so callers can choose either form. Most operations
' pass the API key, user and password on every request, so the contract keeps no session between
' calls and needs no call order. Operations that take a single request object carry their
' arguments and results in separate wrapper types instead of in the parameter list.
Option Strict On
Option Explicit On

Imports System.Data


''' <summary>
''' ConfigurationName is the name WCF matches against the contract setting of a client endpoint in
''' configuration, so renaming it breaks endpoint lookup. Namespace sets the XML namespace used for
''' the messages and must stay equal to the one the service expects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://melsara.com/", ConfigurationName:="ServiceReference1.GPApiClientLibrary_v3Soap")>  _
Public Interface GPApiClientLibrary_v3Soap
    
    ''' <summary>
    ''' XmlSerializerFormat makes WCF encode this operation with XmlSerializer rather than the data
    ''' contract serializer, and SupportFaults extends that to fault details. The five strings are
    ''' sent as separate elements, and strWhere and strOrderBy go through verbatim, so their syntax
    ''' is whatever the service accepts.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getGlobalContact", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getGlobalContact(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strWhere As String, ByVal strOrderBy As String) As String
    
    ''' <summary>
    ''' Task-based twin of getGlobalContact: same action, same five strings, and the Task completes
    ''' with the same string result without blocking the calling thread.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getGlobalContact", ReplyAction:="*")>  _
    Function getGlobalContactAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strWhere As String, ByVal strOrderBy As String) As System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Unlike getGlobalContact, this takes one request object and returns one response object, so
    ''' changing what is sent or returned means changing those wrapper types, not this signature.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getGlobalContactDS", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getGlobalContactDS(ByVal request As getGlobalContactDSRequest) As getGlobalContactDSResponse
    
    ''' <summary>
    ''' Async form of getGlobalContactDS, sharing its action and wrapper types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getGlobalContactDS", ReplyAction:="*")>  _
    Function getGlobalContactDSAsync(ByVal request As getGlobalContactDSRequest) As System.Threading.Tasks.Task(Of getGlobalContactDSResponse)
    
    ''' <summary>
    ''' The birthday travels as three separate integers and the inactive flag as an Integer, and the
    ''' contract does no range check, so a day of 31 with a month of 2 is sent as is. All fourteen
    ''' arguments are positional and most are String, so swapping two of them still compiles.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setContact", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function setContact(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strContactID As String, ByVal strName As String, ByVal strEmail As String, ByVal strPhone As String, ByVal strAddress As String, ByVal intBirthdayDay As Integer, ByVal intBirthdayMonth As Integer, ByVal intBirthdayYear As Integer, ByVal intInactive As Integer, ByVal strCategoryID As String, ByVal strAppID As String) As String
    
    ''' <summary>
    ''' Async form of setContact with the identical fourteen-argument list, so any change to one
    ''' signature must be made to both.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setContact", ReplyAction:="*")>  _
    Function setContactAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strContactID As String, ByVal strName As String, ByVal strEmail As String, ByVal strPhone As String, ByVal strAddress As String, ByVal intBirthdayDay As Integer, ByVal intBirthdayMonth As Integer, ByVal intBirthdayYear As Integer, ByVal intInactive As Integer, ByVal strCategoryID As String, ByVal strAppID As String) As System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Sets one custom field on one contact per call, with the field picked by strFieldPK. The
    ''' value is always a String, so numbers or dates must be formatted by the caller before
    ''' sending.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setContactCustomFieldValue", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function setContactCustomFieldValue(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strContactID As String, ByVal strFieldPK As String, ByVal strValue As String) As String
    
    ''' <summary>
    ''' Async form of setContactCustomFieldValue.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setContactCustomFieldValue", ReplyAction:="*")>  _
    Function setContactCustomFieldValueAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strContactID As String, ByVal strFieldPK As String, ByVal strValue As String) As System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Request-object operation; the query arguments and returned data live in getQDataRequest and
    ''' getQDataResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getQData", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getQData(ByVal request As getQDataRequest) As getQDataResponse
    
    ''' <summary>
    ''' Async form of getQData, same action and wrapper types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getQData", ReplyAction:="*")>  _
    Function getQDataAsync(ByVal request As getQDataRequest) As System.Threading.Tasks.Task(Of getQDataResponse)
    
    ''' <summary>
    ''' Both upload operations take a request object, and in this contract they differ only in
    ''' action name and wrapper types, so whatever file content is sent is defined by those types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setUploadFileToDB", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function setUploadFileToDB(ByVal request As setUploadFileToDBRequest) As setUploadFileToDBResponse
    
    ''' <summary>
    ''' Async form of setUploadFileToDB.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setUploadFileToDB", ReplyAction:="*")>  _
    Function setUploadFileToDBAsync(ByVal request As setUploadFileToDBRequest) As System.Threading.Tasks.Task(Of setUploadFileToDBResponse)
    
    ''' <summary>
    ''' Same request-object shape as setUploadFileToDB but with its own action and wrapper pair.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setUploadFileToPath", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function setUploadFileToPath(ByVal request As setUploadFileToPathRequest) As setUploadFileToPathResponse
    
    ''' <summary>
    ''' Async form of setUploadFileToPath.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setUploadFileToPath", ReplyAction:="*")>  _
    Function setUploadFileToPathAsync(ByVal request As setUploadFileToPathRequest) As System.Threading.Tasks.Task(Of setUploadFileToPathResponse)
    
    ''' <summary>
    ''' The only operation here that carries no credentials at all; strFormat is its sole argument
    ''' and the result comes back as a String, not a DateTime.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getDateTime", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getDateTime(ByVal strFormat As String) As String
    
    ''' <summary>
    ''' Async form of getDateTime.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getDateTime", ReplyAction:="*")>  _
    Function getDateTimeAsync(ByVal strFormat As String) As System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Sends attachment metadata only: no byte content appears in this signature. lngSize is Long,
    ''' so a size of 3,000,000,000 bytes, above the Integer limit of 2,147,483,647, still fits.
    ''' intAction is passed unchanged as a plain integer code.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setDocFileAttach", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function setDocFileAttach(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKDocument As String, ByVal strPKFile As String, ByVal intAction As Integer, ByVal strFilename As String, ByVal strType As String, ByVal strContentType As String, ByVal lngSize As Long, ByVal blnZip As Boolean, ByVal blnPublic As Boolean) As String
    
    ''' <summary>
    ''' Async form of setDocFileAttach with the same twelve positional arguments.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setDocFileAttach", ReplyAction:="*")>  _
    Function setDocFileAttachAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKDocument As String, ByVal strPKFile As String, ByVal intAction As Integer, ByVal strFilename As String, ByVal strType As String, ByVal strContentType As String, ByVal lngSize As Long, ByVal blnZip As Boolean, ByVal blnPublic As Boolean) As System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Takes only the three credentials and returns a String; its signature is identical to
    ''' getCNXData, so only the action tells the two apart.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCNXInfo", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getCNXInfo(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As String
    
    ''' <summary>
    ''' Async form of getCNXInfo.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCNXInfo", ReplyAction:="*")>  _
    Function getCNXInfoAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Same credential-only signature as getCNXInfo, sent under its own action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCNXData", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getCNXData(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As String
    
    ''' <summary>
    ''' Async form of getCNXData.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCNXData", ReplyAction:="*")>  _
    Function getCNXDataAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Returns a DataSet, which XmlSerializer handles through its IXmlSerializable support, so
    ''' schema and rows arrive together in the reply; this and getCNXbyPK are the reason System.Data
    ''' is imported.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCNX", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getCNX(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As System.Data.DataSet
    
    ''' <summary>
    ''' Async form of getCNX; the Task completes with the deserialized DataSet.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCNX", ReplyAction:="*")>  _
    Function getCNXAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As System.Threading.Tasks.Task(Of System.Data.DataSet)
    
    ''' <summary>
    ''' Its parameters are the same three credentials as getCNX, with no separate key argument; it
    ''' differs from getCNX only by action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCNXbyPK", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getCNXbyPK(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As System.Data.DataSet
    
    ''' <summary>
    ''' Async form of getCNXbyPK.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCNXbyPK", ReplyAction:="*")>  _
    Function getCNXbyPKAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String) As System.Threading.Tasks.Task(Of System.Data.DataSet)
    
    ''' <summary>
    ''' The first argument is strBase rather than an API key, so this call sends strBase plus the
    ''' user and password and no key.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCNXPKbyName", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getCNXPKbyName(ByVal strBase As String, ByVal strApiUser As String, ByVal strApiPassword As String) As String
    
    ''' <summary>
    ''' Async form of getCNXPKbyName, with strBase likewise in first position.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCNXPKbyName", ReplyAction:="*")>  _
    Function getCNXPKbyNameAsync(ByVal strBase As String, ByVal strApiUser As String, ByVal strApiPassword As String) As System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Eleven positional arguments, ten of them String, so the compiler cannot catch two strings
    ''' passed in the wrong order; blnReDown is the only Boolean.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getLicense", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getLicense(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strStag As String, ByVal strEquip As String, ByVal strEquipDescrip As String, ByVal strRes As String, ByVal strContractType As String, ByVal blnReDown As Boolean, ByVal strDirec As String, ByVal strGeoCoor As String) As String
    
    ''' <summary>
    ''' Async form of getLicense with the same argument order.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getLicense", ReplyAction:="*")>  _
    Function getLicenseAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strStag As String, ByVal strEquip As String, ByVal strEquipDescrip As String, ByVal strRes As String, ByVal strContractType As String, ByVal blnReDown As Boolean, ByVal strDirec As String, ByVal strGeoCoor As String) As System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' The inactive flag is a Boolean here, while setContact takes an Integer for the same kind of
    ''' flag, so values cannot be passed between the two without conversion.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setAppID", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function setAppID(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strAppTokenID As String, ByVal strOSType As String, ByVal strAppID As String, ByVal strUserID As String, ByVal strStag As String, ByVal blnInactive As Boolean) As String
    
    ''' <summary>
    ''' Async form of setAppID.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setAppID", ReplyAction:="*")>  _
    Function setAppIDAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strAppTokenID As String, ByVal strOSType As String, ByVal strAppID As String, ByVal strUserID As String, ByVal strStag As String, ByVal blnInactive As Boolean) As System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Request-object operation; arguments and returned document travel in getXMLDocRequest and
    ''' getXMLDocResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getXMLDoc", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getXMLDoc(ByVal request As getXMLDocRequest) As getXMLDocResponse
    
    ''' <summary>
    ''' Async form of getXMLDoc.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getXMLDoc", ReplyAction:="*")>  _
    Function getXMLDocAsync(ByVal request As getXMLDocRequest) As System.Threading.Tasks.Task(Of getXMLDocResponse)
    
    ''' <summary>
    ''' Request-object operation with its own request and response wrappers.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getERPData", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getERPData(ByVal request As getERPDataRequest) As getERPDataResponse
    
    ''' <summary>
    ''' Async form of getERPData.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getERPData", ReplyAction:="*")>  _
    Function getERPDataAsync(ByVal request As getERPDataRequest) As System.Threading.Tasks.Task(Of getERPDataResponse)
    
    ''' <summary>
    ''' The three catalogue operations all use the request-object pattern, each with its own wrapper
    ''' pair and action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCatalogProds", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getCatalogProds(ByVal request As getCatalogProdsRequest) As getCatalogProdsResponse
    
    ''' <summary>
    ''' Async form of getCatalogProds.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCatalogProds", ReplyAction:="*")>  _
    Function getCatalogProdsAsync(ByVal request As getCatalogProdsRequest) As System.Threading.Tasks.Task(Of getCatalogProdsResponse)
    
    ''' <summary>
    ''' Request-object operation paired with getCatalogProdImgsResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCatalogProdImgs", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getCatalogProdImgs(ByVal request As getCatalogProdImgsRequest) As getCatalogProdImgsResponse
    
    ''' <summary>
    ''' Async form of getCatalogProdImgs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCatalogProdImgs", ReplyAction:="*")>  _
    Function getCatalogProdImgsAsync(ByVal request As getCatalogProdImgsRequest) As System.Threading.Tasks.Task(Of getCatalogProdImgsResponse)
    
    ''' <summary>
    ''' Request-object operation paired with getCatalogProdStockResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCatalogProdStock", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getCatalogProdStock(ByVal request As getCatalogProdStockRequest) As getCatalogProdStockResponse
    
    ''' <summary>
    ''' Async form of getCatalogProdStock.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getCatalogProdStock", ReplyAction:="*")>  _
    Function getCatalogProdStockAsync(ByVal request As getCatalogProdStockRequest) As System.Threading.Tasks.Task(Of getCatalogProdStockResponse)
    
    ''' <summary>
    ''' Request-object operation paired with getSalesRankingResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getSalesRanking", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getSalesRanking(ByVal request As getSalesRankingRequest) As getSalesRankingResponse
    
    ''' <summary>
    ''' Async form of getSalesRanking.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getSalesRanking", ReplyAction:="*")>  _
    Function getSalesRankingAsync(ByVal request As getSalesRankingRequest) As System.Threading.Tasks.Task(Of getSalesRankingResponse)
    
    ''' <summary>
    ''' Request-object operation paired with getUserAccessResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getUserAccess", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function getUserAccess(ByVal request As getUserAccessRequest) As getUserAccessResponse
    
    ''' <summary>
    ''' Async form of getUserAccess.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getUserAccess", ReplyAction:="*")>  _
    Function getUserAccessAsync(ByVal request As getUserAccessRequest) As System.Threading.Tasks.Task(Of getUserAccessResponse)
    
    ''' <summary>
    ''' Sends the end user's login and password as two more plain strings alongside the API
    ''' credentials and returns a String. validateAccountByLogin below sends the same kind of call
    ''' through wrapper types instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/validateAccountByLoginXML", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function validateAccountByLoginXML(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strLogin As String, ByVal strPass As String) As String
    
    ''' <summary>
    ''' Async form of validateAccountByLoginXML.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/validateAccountByLoginXML", ReplyAction:="*")>  _
    Function validateAccountByLoginXMLAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strLogin As String, ByVal strPass As String) As System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' ServiceKnownType registers Object() with the serializer, so members typed as Object or
    ''' object arrays in the messages can be written and read. The same attribute is repeated on
    ''' each blocking operation from here to the end.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/validateAccountByLogin", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
    Function validateAccountByLogin(ByVal request As validateAccountByLoginRequest) As validateAccountByLoginResponse
    
    ''' <summary>
    ''' Async form of validateAccountByLogin, with the same wrapper types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/validateAccountByLogin", ReplyAction:="*")>  _
    Function validateAccountByLoginAsync(ByVal request As validateAccountByLoginRequest) As System.Threading.Tasks.Task(Of validateAccountByLoginResponse)
    
    ''' <summary>
    ''' Request-object operation that also registers Object() as a known type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getDocData", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
    Function getDocData(ByVal request As getDocDataRequest) As getDocDataResponse
    
    ''' <summary>
    ''' Async form of getDocData.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/getDocData", ReplyAction:="*")>  _
    Function getDocDataAsync(ByVal request As getDocDataRequest) As System.Threading.Tasks.Task(Of getDocDataResponse)
    
    ''' <summary>
    ''' Both dates are plain strings, so their format is set entirely by the caller, and intPriority
    ''' is the only Integer. With seventeen mostly String parameters, argument order is the main
    ''' thing to keep right when editing calls.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setTask", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
    Function setTask(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String, ByVal strPKType As String, ByVal strPKPers As String, ByVal strSubject As String, ByVal strDescrip As String, ByVal strStatus As String, ByVal intPriority As Integer, ByVal strPKUsrFrom As String, ByVal strPKUsrTo As String, ByVal strPKProcess As String, ByVal strDateIni As String, ByVal strDateDue As String, ByVal strPKExpedient As String, ByVal strPKRef As String) As String
    
    ''' <summary>
    ''' Async form of setTask, whose seventeen-parameter list must be kept identical to the blocking
    ''' form.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setTask", ReplyAction:="*")>  _
    Function setTaskAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String, ByVal strPKType As String, ByVal strPKPers As String, ByVal strSubject As String, ByVal strDescrip As String, ByVal strStatus As String, ByVal intPriority As Integer, ByVal strPKUsrFrom As String, ByVal strPKUsrTo As String, ByVal strPKProcess As String, ByVal strDateIni As String, ByVal strDateDue As String, ByVal strPKExpedient As String, ByVal strPKRef As String) As System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Links one contact to one task per call; intAction is forwarded unchanged as an integer code.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setTaskContactRelated", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
    Function setTaskContactRelated(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String, ByVal strPKPers As String, ByVal intAction As Integer) As String
    
    ''' <summary>
    ''' Async form of setTaskContactRelated.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setTaskContactRelated", ReplyAction:="*")>  _
    Function setTaskContactRelatedAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String, ByVal strPKPers As String, ByVal intAction As Integer) As System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Needs only the credentials and the task key, and returns a String.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setTaskNotify", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
    Function setTaskNotify(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String) As String
    
    ''' <summary>
    ''' Async form of setTaskNotify.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setTaskNotify", ReplyAction:="*")>  _
    Function setTaskNotifyAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String) As System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Mirrors setContactCustomFieldValue but is keyed by task instead of contact; the value is
    ''' likewise always sent as a String.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setTaskCustomFieldValue", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
    Function setTaskCustomFieldValue(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String, ByVal strFieldPK As String, ByVal strValue As String) As String
    
    ''' <summary>
    ''' Async form of setTaskCustomFieldValue.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://melsara.com/setTaskCustomFieldValue", ReplyAction:="*")>  _
    Function setTaskCustomFieldValueAsync(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strPKTask As String, ByVal strFieldPK As String, ByVal strValue As String) As System.Threading.Tasks.Task(Of String)
End Interface
