Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Client proxy for a SOAP profile web service. It exposes each remote operation in two forms: a
''' blocking call through Invoke, and a Begin/End pair through BeginInvoke and EndInvoke. Every
''' method packs its arguments into an Object array in declaration order and sends it as a
''' document-literal, wrapped message. It returns the first element of the response array, cast to
''' the declared type. The only state the methods share is inherited from SoapHttpClientProtocol,
''' such as Url, which the constructor sets and every call uses. The XmlInclude of Object() lets the
''' serializer handle the untyped array that GetCarriers returns.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Object())),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ProfileServiceSoap", [Namespace]:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ProfileService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each new proxy starts with a fixed default endpoint, so no call needs extra setup before it
    ''' is made.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Url is an inherited, settable property, so callers can point this instance at another
        ' host after construction and before any call.
        Me.Url = "http://203.0.113.10/profileapi/ProfileService.asmx"
    End Sub
    
    ''' <summary>
    ''' The SOAPAction and namespaces here must match the server's contract exactly, or the service
    ''' will not recognise the request. Wrapped style puts the parameters inside an element named
    ''' after the operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService/GetCarriers",  _
     RequestNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     ResponseNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
     ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCarriers() As Object()
        ' Invoke finds the attributed method by this name, so the string must match the .NET
        ' method name. New Object(-1) {} is a zero-length array because the operation takes no
        ' arguments.
        Dim results() As Object = Me.Invoke("GetCarriers", New Object(-1) {})
        ' Index 0 of the response array holds the return value. Under Option Strict Off, CType
        ' casts it to Object(), and a null element comes back as Nothing.
        Return CType(results(0),Object())
    End Function
    
    ''' <summary>
    ''' Returns at once. The callback runs when the call completes, and asyncState is carried
    ''' through to IAsyncResult.AsyncState for the caller's own use.
    ''' </summary>
    Public Function BeginGetCarriers(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name and the empty argument array must mirror GetCarriers so that
        ' BeginInvoke builds the same message.
        Return Me.BeginInvoke("GetCarriers", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pass in the IAsyncResult returned by BeginGetCarriers on this same proxy.
    ''' </summary>
    Public Function EndGetCarriers(ByVal asyncResult As System.IAsyncResult) As Object()
        ' EndInvoke waits if the call has not finished yet. It rethrows any failure from the call,
        ' such as a SoapException, here rather than in Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Object())
    End Function
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService/GetProfiles",  _
     RequestNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     ResponseNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
     ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProfiles(ByVal password As String, ByVal ProducerId As Integer) As String
        ' Arguments are matched to parameters by position, so the array order (password,
        ' ProducerId) must follow the method signature. For example, a producer id of 7 becomes
        ' element 1.
        Dim results() As Object = Me.Invoke("GetProfiles", New Object() {password, ProducerId})
        ' The result is whatever string the server returns. The proxy does not parse or validate
        ' it.
        Return CType(results(0),String)
    End Function
    
    Public Function BeginGetProfiles(ByVal password As String, ByVal ProducerId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same two-element argument array as GetProfiles, so the asynchronous and
        ' blocking paths send identical requests.
        Return Me.BeginInvoke("GetProfiles", New Object() {password, ProducerId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The result must be collected with the IAsyncResult from BeginGetProfiles. Casting the first
    ''' response element to String mirrors the blocking call.
    ''' </summary>
    Public Function EndGetProfiles(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService/GetProfile",  _
     RequestNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     ResponseNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
     ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProfile(ByVal password As String, ByVal ProducerId As Integer, ByVal profileId As Integer) As String
        ' Three arguments in signature order: password at 0, ProducerId at 1 and profileId at 2.
        ' Swapping the two integers would still compile but would send the wrong ids.
        Dim results() As Object = Me.Invoke("GetProfile", New Object() {password, ProducerId, profileId})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginGetProfile(ByVal password As String, ByVal ProducerId As Integer, ByVal profileId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must stay identical to GetProfile, because the position of each value
        ' decides which message element it becomes.
        Return Me.BeginInvoke("GetProfile", New Object() {password, ProducerId, profileId}, callback, asyncState)
    End Function
    
    Public Function EndGetProfile(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The profile comes back as a single string, taken from index 0 of the response array.
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService/DeleteProfile",  _
     RequestNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     ResponseNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
     ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteProfile(ByVal password As String, ByVal ProducerId As Integer, ByVal profileId As Integer) As String
        ' Same password, producer and profile argument layout as GetProfile, sent under the
        ' DeleteProfile operation name.
        Dim results() As Object = Me.Invoke("DeleteProfile", New Object() {password, ProducerId, profileId})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginDeleteProfile(ByVal password As String, ByVal ProducerId As Integer, ByVal profileId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only the operation name separates this request from BeginGetProfile, so a wrong name
        ' here would call a different remote operation.
        Return Me.BeginInvoke("DeleteProfile", New Object() {password, ProducerId, profileId}, callback, asyncState)
    End Function
    
    Public Function EndDeleteProfile(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService/UpdateProfile",  _
     RequestNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     ResponseNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
     ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateProfile(ByVal password As String, ByVal ProducerId As Integer, ByVal xml As String) As String
        ' The xml argument travels as an ordinary string element. The serializer escapes markup
        ' characters, so the server receives the document as text, not as nested XML nodes.
        Dim results() As Object = Me.Invoke("UpdateProfile", New Object() {password, ProducerId, xml})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginUpdateProfile(ByVal password As String, ByVal ProducerId As Integer, ByVal xml As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateProfile", New Object() {password, ProducerId, xml}, callback, asyncState)
    End Function
    
    Public Function EndUpdateProfile(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the server's reply to the update as a plain string, taken from index 0 of the
        ' response array.
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService/InsertProfile",  _
     RequestNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     ResponseNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
     ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertProfile(ByVal password As String, ByVal ProducerId As Integer, ByVal xml As String) As String
        ' Same argument layout as UpdateProfile (password, ProducerId, xml), sent under the
        ' InsertProfile operation name.
        Dim results() As Object = Me.Invoke("InsertProfile", New Object() {password, ProducerId, xml})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginInsertProfile(ByVal password As String, ByVal ProducerId As Integer, ByVal xml As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("InsertProfile", New Object() {password, ProducerId, xml}, callback, asyncState)
    End Function
    
    Public Function EndInsertProfile(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke must get the handle from BeginInsertProfile, and the first element of its
        ' result is the reply string.
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService/ApplyProfile",  _
     RequestNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     ResponseNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
     ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ApplyProfile(ByVal password As String, ByVal ProducerId As Integer, ByVal profileId As Integer) As String
        ' Uses the same three-argument layout as GetProfile and DeleteProfile, sent under the
        ' ApplyProfile operation name.
        Dim results() As Object = Me.Invoke("ApplyProfile", New Object() {password, ProducerId, profileId})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginApplyProfile(ByVal password As String, ByVal ProducerId As Integer, ByVal profileId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Calls are matched by operation name, so keeping this in step with ApplyProfile keeps the
        ' two paths equivalent.
        Return Me.BeginInvoke("ApplyProfile", New Object() {password, ProducerId, profileId}, callback, asyncState)
    End Function
    
    Public Function EndApplyProfile(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService/GetLogicOperators",  _
     RequestNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     ResponseNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
     ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLogicOperators(ByVal password As String) As String
        ' Only the password is sent: a one-element array.
        Dim results() As Object = Me.Invoke("GetLogicOperators", New Object() {password})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginGetLogicOperators(ByVal password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same one-element argument array as GetLogicOperators.
        Return Me.BeginInvoke("GetLogicOperators", New Object() {password}, callback, asyncState)
    End Function
    
    Public Function EndGetLogicOperators(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService/GetProfileIdsUsingCategory",  _
     RequestNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     ResponseNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
     ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProfileIdsUsingCategory(ByVal password As String, ByVal categoryId As Integer) As String
        ' The second argument is a category id, not a producer id, so the message holds password
        ' and categoryId in that order.
        Dim results() As Object = Me.Invoke("GetProfileIdsUsingCategory", New Object() {password, categoryId})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginGetProfileIdsUsingCategory(ByVal password As String, ByVal categoryId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The request mirrors GetProfileIdsUsingCategory. The ids come back later through
        ' EndGetProfileIdsUsingCategory as one string.
        Return Me.BeginInvoke("GetProfileIdsUsingCategory", New Object() {password, categoryId}, callback, asyncState)
    End Function
    
    Public Function EndGetProfileIdsUsingCategory(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService/GetProfileIdsUsingField",  _
     RequestNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     ResponseNamespace:="http://www.TelteRo.com/TelteRo.Profiling.WebService/ProfileService",  _
     Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
     ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProfileIdsUsingField(ByVal password As String, ByVal fieldId As Integer) As String
        ' Same two-argument shape as the category lookup, but the integer is sent as fieldId under
        ' a different operation name.
        Dim results() As Object = Me.Invoke("GetProfileIdsUsingField", New Object() {password, fieldId})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginGetProfileIdsUsingField(ByVal password As String, ByVal fieldId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The request mirrors GetProfileIdsUsingField. Results are read through
        ' EndGetProfileIdsUsingField.
        Return Me.BeginInvoke("GetProfileIdsUsingField", New Object() {password, fieldId}, callback, asyncState)
    End Function
    
    Public Function EndGetProfileIdsUsingField(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Like every other End method here, it returns element 0 of the response array, cast to
        ' String.
        Return CType(results(0),String)
    End Function
End Class
