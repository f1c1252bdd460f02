Option Strict On
Option Explicit On



''' <summary>
''' Request message for getSalesRanking. IsWrapped with this WrapperName puts the body inside an
''' element named after the operation, so the wrapper name and namespace must match what the
''' service expects or the call will not bind to that operation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getSalesRanking", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getSalesRankingRequest
    
    ''' <summary>
    ''' Order fixes the position of each element in the body. The credential fields are always
    ''' Order 0 to 2 in every request here, so renumbering or inserting a member shifts every
    ''' later element out of the sequence the service expects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public strApiKey As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strApiUser As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=2)>  _
    Public strApiPassword As String
    
    ''' <summary>
    ''' strResult is declared in both this request and its response, which is how an in/out
    ''' (ByRef) parameter is carried: the value sent here comes back in the response member of
    ''' the same name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public strResult As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=4)>  _
    Public strWhere As String
    
    ''' <summary>
    ''' The empty constructor leaves strings as Nothing and numbers as zero, so a message built
    ''' with it and only partly filled still sends the remaining fields with those defaults.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Argument order matches the Order values, so positional calls line up with the wire
    ''' sequence.
    ''' </summary>
    Public Sub New(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strResult As String, ByVal strWhere As String)
        MyBase.New
        Me.strApiKey = strApiKey
        Me.strApiUser = strApiUser
        Me.strApiPassword = strApiPassword
        Me.strResult = strResult
        Me.strWhere = strWhere
    End Sub
End Class

''' <summary>
''' The Result member at Order 0 carries the operation's return value. Members after it are the
''' in/out parameters echoed back by the service.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getSalesRankingResponse", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getSalesRankingResponse
    
    ''' <summary>
    ''' This is a Boolean value type, so if the element is missing or its namespace does not
    ''' match, it stays False. A failed call and a missing element then look the same.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public getSalesRankingResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal getSalesRankingResult As Boolean, ByVal strResult As String)
        MyBase.New
        Me.getSalesRankingResult = getSalesRankingResult
        Me.strResult = strResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getUserAccess", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getUserAccessRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public strApiKey As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strApiUser As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=2)>  _
    Public strApiPassword As String
    
    ''' <summary>
    ''' strResult is sent again here as an in/out value, like strResult in getSalesRanking.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public strResult As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=4)>  _
    Public strUserPK As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=5)>  _
    Public strAccPK As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=6)>  _
    Public strAppPK As String
    
    ''' <summary>
    ''' blnLicense and strEquipmentPK also appear in getUserAccessResponse, so both go out with
    ''' the request and come back possibly changed.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=7)>  _
    Public blnLicense As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=8)>  _
    Public strEquipmentPK As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strResult As String, ByVal strUserPK As String, ByVal strAccPK As String, ByVal strAppPK As String, ByVal blnLicense As Boolean, ByVal strEquipmentPK As String)
        MyBase.New
        Me.strApiKey = strApiKey
        Me.strApiUser = strApiUser
        Me.strApiPassword = strApiPassword
        Me.strResult = strResult
        Me.strUserPK = strUserPK
        Me.strAccPK = strAccPK
        Me.strAppPK = strAppPK
        Me.blnLicense = blnLicense
        Me.strEquipmentPK = strEquipmentPK
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getUserAccessResponse", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getUserAccessResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public getUserAccessResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strResult As String
    
    ''' <summary>
    ''' Together with strEquipmentPK, this holds the returned values of the in/out parameters
    ''' sent in the request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=2)>  _
    Public blnLicense As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public strEquipmentPK As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal getUserAccessResult As Boolean, ByVal strResult As String, ByVal blnLicense As Boolean, ByVal strEquipmentPK As String)
        MyBase.New
        Me.getUserAccessResult = getUserAccessResult
        Me.strResult = strResult
        Me.blnLicense = blnLicense
        Me.strEquipmentPK = strEquipmentPK
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="validateAccountByLogin", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class validateAccountByLoginRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public strApiKey As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strApiUser As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=2)>  _
    Public strApiPassword As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public strLogin As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=4)>  _
    Public strPass As String
    
    ''' <summary>
    ''' The array elements are typed Object, so each element's runtime type must be one the
    ''' serializer can write and read back. This array is also returned in the response, making
    ''' it an in/out parameter.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=5)>  _
    Public arrStrPerInfo() As Object
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strLogin As String, ByVal strPass As String, ByVal arrStrPerInfo() As Object)
        MyBase.New
        Me.strApiKey = strApiKey
        Me.strApiUser = strApiUser
        Me.strApiPassword = strApiPassword
        Me.strLogin = strLogin
        Me.strPass = strPass
        Me.arrStrPerInfo = arrStrPerInfo
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="validateAccountByLoginResponse", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class validateAccountByLoginResponse
    
    ''' <summary>
    ''' Unlike the other responses, the return value here is a String rather than a Boolean.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public validateAccountByLoginResult As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public arrStrPerInfo() As Object
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal validateAccountByLoginResult As String, ByVal arrStrPerInfo() As Object)
        MyBase.New
        Me.validateAccountByLoginResult = validateAccountByLoginResult
        Me.arrStrPerInfo = arrStrPerInfo
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getDocData", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getDocDataRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public strApiKey As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strApiUser As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=2)>  _
    Public strApiPassword As String
    
    ''' <summary>
    ''' Integers are value types, so intType, intTop, intPageSize and intPageNumber are always
    ''' sent, with zero when left unset. The service cannot tell an explicit zero from an
    ''' omitted one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public intType As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=4)>  _
    Public strResult As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=5)>  _
    Public strPKReg As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=6)>  _
    Public strPKVersion As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=7)>  _
    Public intTop As Integer
    
    ''' <summary>
    ''' strWhere, strOrderBy, strGroupBy and strWhereAdc are sent as plain strings with no
    ''' checks on this side. Their content is passed to the service exactly as given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=8)>  _
    Public strWhere As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=9)>  _
    Public strOrderBy As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=10)>  _
    Public strGroupBy As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=11)>  _
    Public strWhereAdc As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=12)>  _
    Public intPageSize As Integer
    
    ''' <summary>
    ''' Paging is described only by intPageSize and intPageNumber. How the service counts pages
    ''' and treats zero values is decided by the service, not by this message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=13)>  _
    Public intPageNumber As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal intType As Integer, ByVal strResult As String, ByVal strPKReg As String, ByVal strPKVersion As String, ByVal intTop As Integer, ByVal strWhere As String, ByVal strOrderBy As String, ByVal strGroupBy As String, ByVal strWhereAdc As String, ByVal intPageSize As Integer, ByVal intPageNumber As Integer)
        MyBase.New
        Me.strApiKey = strApiKey
        Me.strApiUser = strApiUser
        Me.strApiPassword = strApiPassword
        Me.intType = intType
        Me.strResult = strResult
        Me.strPKReg = strPKReg
        Me.strPKVersion = strPKVersion
        Me.intTop = intTop
        Me.strWhere = strWhere
        Me.strOrderBy = strOrderBy
        Me.strGroupBy = strGroupBy
        Me.strWhereAdc = strWhereAdc
        Me.intPageSize = intPageSize
        Me.intPageNumber = intPageNumber
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getDocDataResponse", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getDocDataResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public getDocDataResult As Boolean
    
    ''' <summary>
    ''' strResult carries back the in/out value sent in getDocDataRequest, and getDocDataResult,
    ''' at Order 0, is the operation's Boolean return.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal getDocDataResult As Boolean, ByVal strResult As String)
        MyBase.New
        Me.getDocDataResult = getDocDataResult
        Me.strResult = strResult
    End Sub
End Class
