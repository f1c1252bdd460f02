' Declares the request and response message contracts a WCF client uses to call a SOAP service.
' Each operation has a Request class whose public fields become the elements of one wrapped body,
' and a Response class whose Order 0 field holds the operation's return value. Any further
' response fields reuse request-field names to carry values back. Every request starts with
' strApiKey, strApiUser and strApiPassword at Order 0 to 2, then adds its own inputs. The classes
' hold no logic, so the serializer reads and writes the fields directly, and field names, types
' and Order values alone define the wire format.
Option Strict On
Option Explicit On



''' <summary>
''' IsWrapped=True puts every body member inside a single element named by WrapperName in the given
''' namespace, so that element name, not the class name, is what appears in the message. Renaming
''' the class leaves the wire format unchanged, but editing WrapperName does not.
''' DebuggerStepThrough makes the debugger step over this class's constructors instead of into them.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getGlobalContactDS", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getGlobalContactDSRequest
    
    ''' <summary>
    ''' A body member's element name defaults to its field name, so renaming strApiKey changes the
    ''' XML element sent. Order fixes the element's position in the wrapper, and each request here
    ''' places the three credential fields at Order 0, 1 and 2.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public strApiKey As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strApiUser As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=2)>  _
    Public strApiPassword As String
    
    ''' <summary>
    ''' A DataSet serializes itself as XML, schema included. The same name appears at Order 1 of
    ''' getGlobalContactDSResponse, so the returned value arrives as a separately deserialized
    ''' object in the reply and cannot be read back from this request instance.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public dsData As Global.System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=4)>  _
    Public strWhere As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=5)>  _
    Public strOrderBy As String
    
    ''' <summary>
    ''' Leaves every field at its default, Nothing for the strings and the DataSet, so a request
    ''' built with this overload must have its fields assigned before it is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns each argument to the field of the same name. The parameters run in the same sequence
    ''' as the Order values, 0 through 5, so positional calls line up with the element order on the
    ''' wire.
    ''' </summary>
    Public Sub New(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal dsData As Global.System.Data.DataSet, ByVal strWhere As String, ByVal strOrderBy As String)
        MyBase.New
        ' Me. is required because each parameter shadows the field it shares a name with; without
        ' it the assignment would store the parameter into itself and leave the field at Nothing.
        Me.strApiKey = strApiKey
        Me.strApiUser = strApiUser
        Me.strApiPassword = strApiPassword
        Me.dsData = dsData
        Me.strWhere = strWhere
        Me.strOrderBy = strOrderBy
    End Sub
End Class

''' <summary>
''' The wrapper element is the request's WrapperName with Response appended, and a reply body must
''' use that name and namespace to deserialize into this class.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getGlobalContactDSResponse", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getGlobalContactDSResponse
    
    ''' <summary>
    ''' Holds the operation's return value, typed String here, and Order 0 places it ahead of the
    ''' returned dsData.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public getGlobalContactDSResult As String
    
    ''' <summary>
    ''' After a round trip this is a different instance from the request's dsData, so changing it
    ''' does not alter the DataSet the caller sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public dsData As Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal getGlobalContactDSResult As String, ByVal dsData As Global.System.Data.DataSet)
        MyBase.New
        Me.getGlobalContactDSResult = getGlobalContactDSResult
        Me.dsData = dsData
    End Sub
End Class

''' <summary>
''' Five members: the credentials, then strResult at Order 3 and strQuery at Order 4. strResult also
''' appears in getQDataResponse, so a value goes out under that element name and another comes back
''' under it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getQData", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getQDataRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public strApiKey As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strApiUser As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=2)>  _
    Public strApiPassword As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public strResult As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=4)>  _
    Public strQuery As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' strResult and strQuery are adjacent String parameters, so passing them in swapped order
    ''' still compiles under Option Strict and sends each value in the other's element. Named
    ''' arguments avoid that.
    ''' </summary>
    Public Sub New(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strResult As String, ByVal strQuery As String)
        MyBase.New
        Me.strApiKey = strApiKey
        Me.strApiUser = strApiUser
        Me.strApiPassword = strApiPassword
        Me.strResult = strResult
        Me.strQuery = strQuery
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getQDataResponse", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getQDataResponse
    
    ''' <summary>
    ''' getQDataResult and strResult are both Strings, so the two are easy to confuse: the first is
    ''' the operation's return value, the second the reply's copy of the request field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public getQDataResult As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Both parameters are Strings, so supplying strResult first compiles and silently swaps the
    ''' two fields.
    ''' </summary>
    Public Sub New(ByVal getQDataResult As String, ByVal strResult As String)
        MyBase.New
        Me.getQDataResult = getQDataResult
        Me.strResult = strResult
    End Sub
End Class

''' <summary>
''' EditorBrowsable(Advanced) hides this class from IntelliSense when the editor is set to hide
''' advanced members. It still compiles, serializes and can be referenced like the other contracts.
''' It is the only class here that carries this attribute.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="setUploadFileToDB", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class setUploadFileToDBRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public strApiKey As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strApiUser As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=2)>  _
    Public strApiPassword As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public strFileName As String
    
    ''' <summary>
    ''' DataType base64Binary makes XmlSerializer write the bytes as base64 text, four characters
    ''' for every three bytes. A 3000-byte buffer becomes 4000 characters, and a 1000-byte one
    ''' becomes 1336 after padding to a multiple of four.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public bBuffer() As Byte
    
    ''' <summary>
    ''' A Long holds values beyond Integer's 2,147,483,647 limit. As a value type it is always
    ''' written, so an unset field is sent as 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=5)>  _
    Public lngOffset As Long
    
    ''' <summary>
    ''' An Integer rather than a Boolean, so any 32-bit value can be sent. Nothing in this class
    ''' limits its range, and an unset field goes out as 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=6)>  _
    Public intOverwrite As Integer
    
    ''' <summary>
    ''' Leaves bBuffer as Nothing and lngOffset and intOverwrite at 0, so a request built this way
    ''' carries no bytes until bBuffer is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference as passed, without copying it. If the caller changes the array's
    ''' contents before the message is serialized, the changed bytes are what get sent.
    ''' </summary>
    Public Sub New(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strFileName As String, ByVal bBuffer() As Byte, ByVal lngOffset As Long, ByVal intOverwrite As Integer)
        MyBase.New
        Me.strApiKey = strApiKey
        Me.strApiUser = strApiUser
        Me.strApiPassword = strApiPassword
        Me.strFileName = strFileName
        Me.bBuffer = bBuffer
        Me.lngOffset = lngOffset
        Me.intOverwrite = intOverwrite
    End Sub
End Class

''' <summary>
''' Has no EditorBrowsable attribute, so it stays visible in IntelliSense even where its request
''' class is hidden.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="setUploadFileToDBResponse", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class setUploadFileToDBResponse
    
    ''' <summary>
    ''' The only body member of this reply. No request field comes back, so this String is all the
    ''' caller receives, unlike the path upload, which also returns strToVirtualFolder.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public setUploadFileToDBResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal setUploadFileToDBResult As String)
        MyBase.New
        Me.setUploadFileToDBResult = setUploadFileToDBResult
    End Sub
End Class

''' <summary>
''' Holds the same members as setUploadFileToDBRequest, plus strToVirtualFolder at Order 3. That
''' shifts strFileName to 4, bBuffer to 5, lngOffset to 6 and intOverwrite to 7, so the two classes
''' do not produce the same element sequence.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="setUploadFileToPath", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class setUploadFileToPathRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public strApiKey As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strApiUser As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=2)>  _
    Public strApiPassword As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public strToVirtualFolder As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=4)>  _
    Public strFileName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public bBuffer() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=6)>  _
    Public lngOffset As Long
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=7)>  _
    Public intOverwrite As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' strToVirtualFolder and strFileName are adjacent String parameters, so swapping them compiles
    ''' without error. Only the argument order decides which element each value lands in.
    ''' </summary>
    Public Sub New(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strToVirtualFolder As String, ByVal strFileName As String, ByVal bBuffer() As Byte, ByVal lngOffset As Long, ByVal intOverwrite As Integer)
        MyBase.New
        Me.strApiKey = strApiKey
        Me.strApiUser = strApiUser
        Me.strApiPassword = strApiPassword
        Me.strToVirtualFolder = strToVirtualFolder
        Me.strFileName = strFileName
        Me.bBuffer = bBuffer
        Me.lngOffset = lngOffset
        Me.intOverwrite = intOverwrite
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="setUploadFileToPathResponse", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class setUploadFileToPathResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public setUploadFileToPathResult As String
    
    ''' <summary>
    ''' Returned beside the String result as a separately deserialized value, so the reply's
    ''' strToVirtualFolder must be read from here, not from the request that was sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strToVirtualFolder As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal setUploadFileToPathResult As String, ByVal strToVirtualFolder As String)
        MyBase.New
        Me.setUploadFileToPathResult = setUploadFileToPathResult
        Me.strToVirtualFolder = strToVirtualFolder
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getXMLDoc", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getXMLDocRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public strApiKey As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strApiUser As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=2)>  _
    Public strApiPassword As String
    
    ''' <summary>
    ''' A String input at Order 3 whose name reappears at Order 1 of getXMLDocResponse, so one
    ''' element name carries a value in each direction.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public strReturnXMLInvoice As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=4)>  _
    Public strRegion As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=5)>  _
    Public strKeyPrivate As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=6)>  _
    Public strKeyPublic As String
    
    ''' <summary>
    ''' A String array serialized as a sequence of child elements. Element order within the array is
    ''' kept on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=7)>  _
    Public arrStrDocLines() As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Seven String parameters come before the array, so any two of them can be swapped without a
    ''' compile error. Named arguments such as strRegion:= guard against that.
    ''' </summary>
    Public Sub New(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strReturnXMLInvoice As String, ByVal strRegion As String, ByVal strKeyPrivate As String, ByVal strKeyPublic As String, ByVal arrStrDocLines() As String)
        MyBase.New
        Me.strApiKey = strApiKey
        Me.strApiUser = strApiUser
        Me.strApiPassword = strApiPassword
        Me.strReturnXMLInvoice = strReturnXMLInvoice
        Me.strRegion = strRegion
        Me.strKeyPrivate = strKeyPrivate
        Me.strKeyPublic = strKeyPublic
        Me.arrStrDocLines = arrStrDocLines
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getXMLDocResponse", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getXMLDocResponse
    
    ''' <summary>
    ''' The result here is a Boolean, not a String as in the four operations declared above. The
    ''' string content comes back separately in strReturnXMLInvoice at Order 1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public getXMLDocResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strReturnXMLInvoice As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal getXMLDocResult As Boolean, ByVal strReturnXMLInvoice As String)
        MyBase.New
        Me.getXMLDocResult = getXMLDocResult
        Me.strReturnXMLInvoice = strReturnXMLInvoice
    End Sub
End Class

''' <summary>
''' Twelve members at Order 0 to 11: the credentials, then intType and strResult, then intTop and
''' four String members, then intPageSize and intPageNumber.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getERPData", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getERPDataRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public strApiKey As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strApiUser As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=2)>  _
    Public strApiPassword As String
    
    ''' <summary>
    ''' Value-type members such as intType, intTop, intPageSize and intPageNumber are always
    ''' written. A caller that leaves one unset sends 0, which cannot be told apart from an explicit
    ''' 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public intType As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=4)>  _
    Public strResult As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=5)>  _
    Public intTop As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=6)>  _
    Public strWhere As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=7)>  _
    Public strOrderBy As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=8)>  _
    Public strGroupBy As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=9)>  _
    Public strWhereAdc As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=10)>  _
    Public intPageSize As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=11)>  _
    Public intPageNumber As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The twelve parameters run in Order sequence. strWhere, strOrderBy, strGroupBy and
    ''' strWhereAdc are four adjacent Strings, so Option Strict rejects a String passed for intTop
    ''' but not two of those Strings swapped.
    ''' </summary>
    Public Sub New(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal intType As Integer, ByVal strResult As String, ByVal intTop As Integer, ByVal strWhere As String, ByVal strOrderBy As String, ByVal strGroupBy As String, ByVal strWhereAdc As String, ByVal intPageSize As Integer, ByVal intPageNumber As Integer)
        MyBase.New
        Me.strApiKey = strApiKey
        Me.strApiUser = strApiUser
        Me.strApiPassword = strApiPassword
        Me.intType = intType
        Me.strResult = strResult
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
 System.ServiceModel.MessageContractAttribute(WrapperName:="getERPDataResponse", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getERPDataResponse
    
    ''' <summary>
    ''' A Boolean defaults to False, so a reply without this element deserializes the same as one
    ''' that states False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public getERPDataResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal getERPDataResult As Boolean, ByVal strResult As String)
        MyBase.New
        Me.getERPDataResult = getERPDataResult
        Me.strResult = strResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getCatalogProds", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getCatalogProdsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public strApiKey As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strApiUser As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=2)>  _
    Public strApiPassword As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public strResult As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=4)>  _
    Public strFilter As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=5)>  _
    Public strSearch As String
    
    ''' <summary>
    ''' Written as xs:boolean text, and False when the parameterless constructor is used and the
    ''' field is never set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=6)>  _
    Public blnMarketplaceCfg As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Six String parameters in a row precede the Boolean, namely the three credentials, strResult,
    ''' strFilter and strSearch, so their order is not checked at compile time.
    ''' </summary>
    Public Sub New(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strResult As String, ByVal strFilter As String, ByVal strSearch As String, ByVal blnMarketplaceCfg As Boolean)
        MyBase.New
        Me.strApiKey = strApiKey
        Me.strApiUser = strApiUser
        Me.strApiPassword = strApiPassword
        Me.strResult = strResult
        Me.strFilter = strFilter
        Me.strSearch = strSearch
        Me.blnMarketplaceCfg = blnMarketplaceCfg
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getCatalogProdsResponse", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getCatalogProdsResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public getCatalogProdsResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal getCatalogProdsResult As Boolean, ByVal strResult As String)
        MyBase.New
        Me.getCatalogProdsResult = getCatalogProdsResult
        Me.strResult = strResult
    End Sub
End Class

''' <summary>
''' Has the same five members and Orders as getCatalogProdStockRequest and getSalesRankingRequest,
''' but a different wrapper element, so the three produce different message bodies even though their
''' fields match.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getCatalogProdImgs", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getCatalogProdImgsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public strApiKey As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strApiUser As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=2)>  _
    Public strApiPassword As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public strResult As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=4)>  _
    Public strWhere As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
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
''' The same two-member reply as the stock and ranking responses, a Boolean result at Order 0 and
''' strResult at Order 1, told apart only by the wrapper element name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getCatalogProdImgsResponse", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getCatalogProdImgsResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public getCatalogProdImgsResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal getCatalogProdImgsResult As Boolean, ByVal strResult As String)
        MyBase.New
        Me.getCatalogProdImgsResult = getCatalogProdImgsResult
        Me.strResult = strResult
    End Sub
End Class

''' <summary>
''' Matches the image request field for field, so only WrapperName decides which operation's element
''' this body carries.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getCatalogProdStock", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getCatalogProdStockRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public strApiKey As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strApiUser As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=2)>  _
    Public strApiPassword As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public strResult As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=4)>  _
    Public strWhere As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strResult As String, ByVal strWhere As String)
        MyBase.New
        Me.strApiKey = strApiKey
        Me.strApiUser = strApiUser
        Me.strApiPassword = strApiPassword
        Me.strResult = strResult
        Me.strWhere = strWhere
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getCatalogProdStockResponse", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getCatalogProdStockResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public getCatalogProdStockResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal getCatalogProdStockResult As Boolean, ByVal strResult As String)
        MyBase.New
        Me.getCatalogProdStockResult = getCatalogProdStockResult
        Me.strResult = strResult
    End Sub
End Class

''' <summary>
''' The third contract with this five-field shape. Each class declares its own fields, so a change
''' to one of them does not carry over to the others.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getSalesRanking", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getSalesRankingRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public strApiKey As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strApiUser As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=2)>  _
    Public strApiPassword As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public strResult As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=4)>  _
    Public strWhere As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal strApiKey As String, ByVal strApiUser As String, ByVal strApiPassword As String, ByVal strResult As String, ByVal strWhere As String)
        MyBase.New
        Me.strApiKey = strApiKey
        Me.strApiUser = strApiUser
        Me.strApiPassword = strApiPassword
        Me.strResult = strResult
        Me.strWhere = strWhere
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getSalesRankingResponse", WrapperNamespace:="http://melsara.com/", IsWrapped:=true)>  _
Public Class getSalesRankingResponse
    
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

''' <summary>
''' Nine members. blnLicense and strEquipmentPK at Order 7 and 8 reappear in getUserAccessResponse
''' at Order 2 and 3, while strUserPK, strAccPK and strAppPK appear only in the request.
''' </summary>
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
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=3)>  _
    Public strResult As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=4)>  _
    Public strUserPK As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=5)>  _
    Public strAccPK As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=6)>  _
    Public strAppPK As String
    
    ''' <summary>
    ''' As a Boolean it is always written, and False when unset, so leaving it unassigned still
    ''' sends a value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=7)>  _
    Public blnLicense As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=8)>  _
    Public strEquipmentPK As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Seven String parameters come before blnLicense, including strUserPK, strAccPK and strAppPK
    ''' side by side, so these three swap silently if passed out of order.
    ''' </summary>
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
    
    ''' <summary>
    ''' The reply carries four members: the Boolean result, then strResult, blnLicense and
    ''' strEquipmentPK. Each is deserialized on its own, separate from the request's fields of the
    ''' same names.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public getUserAccessResult As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=1)>  _
    Public strResult As String
    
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

''' <summary>
''' Besides the service credentials at Order 0 to 2, this request carries strLogin and strPass at
''' Order 3 and 4, and arrStrPerInfo at Order 5, which also appears in the reply.
''' </summary>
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
    ''' The array is typed Object, not String, so each element is written together with its runtime
    ''' type. An element of a type the serializer does not know makes serialization fail.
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
    ''' The result is a String, and arrStrPerInfo comes back at Order 1 as a separately deserialized
    ''' Object array whose element types are whatever the reply contains.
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

''' <summary>
''' Holds the same fields as getERPDataRequest, plus strPKReg and strPKVersion at Order 5 and 6.
''' That moves intTop from 5 to 7 and intPageSize and intPageNumber from 10 and 11 to 12 and 13, so
''' the two element sequences differ.
''' </summary>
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
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=13)>  _
    Public intPageNumber As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The fourteen parameters run in Order sequence. strResult, strPKReg and strPKVersion form one
    ''' run of Strings, and strWhere through strWhereAdc form another, so named arguments are the
    ''' only guard against silent swaps inside either run.
    ''' </summary>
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
    
    ''' <summary>
    ''' The same Boolean-plus-strResult reply as getERPDataResponse and the catalogue and ranking
    ''' responses. Only the wrapper element distinguishes it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://melsara.com/", Order:=0)>  _
    Public getDocDataResult As Boolean
    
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
