' Gives the program a typed SOAP client: each remote operation appears as a blocking method plus a
' Begin/End pair. All of them pass the operation's name and an argument array to Invoke,
' BeginInvoke or EndInvoke, which are inherited from SoapHttpClientProtocol. The base class uses
' that name to find the method's SoapDocumentMethod attribute, serializes the arguments as a
' document-literal wrapped request, posts it to Url, and returns the reply's values as an object
' array. Each method returns slot 0 of that array, either as String or as untyped Object depending
' on the operation. The constructor sets Url from application settings, and the base class calls
' the GetWebRequest override for every request, so its keep-alive choice covers all operations.
' Option Strict Off permits implicit narrowing and late binding in this file, though every String
' result here is converted explicitly.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' DebuggerStepThrough makes the debugger step over these members rather than into them, so
''' stepping from caller code lands on the line after the call. DesignerCategory "code" stops the
''' design tools from opening this component subclass as a design surface. The binding named here
''' carries the service namespace, and each SoapDocumentMethod attribute below repeats it as its own
''' request and response namespace. Those literals are separate copies, so changing the namespace
''' means editing the binding and every attribute together, or some requests go out under the old
''' one.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ContentProducerAPIWebServiceSoap", [Namespace]:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1")>  _
Public Class ContentProducerAPIWebService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Runs before any operation can be called, so every instance starts with a Url. A caller may
    ''' still assign Url afterwards, and each later request uses whatever value Url holds at that
    ''' moment.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' The setting is read twice, once to test and once to assign, under a key spelled as this
        ' class's full name. That key is a fixed literal, so moving or renaming the class leaves
        ' the key unchanged. Only a missing key returns Nothing and triggers the fallback. A key
        ' that is present is copied into Url as is, with no check that it holds an http or https
        ' address.
        If (Not (System.Configuration.ConfigurationSettings.AppSettings("TelteRo.ContentProducerAPIs.ObjectInterfaces.ContentProducerAPI.ContentProducerAPIWebService")) Is Nothing) Then
            Me.Url = System.Configuration.ConfigurationSettings.AppSettings("TelteRo.ContentProducerAPIs.ObjectInterfaces.ContentProducerAPI.ContentProducerAPIWebService")
        Else
            ' Without the setting, every call from this instance goes to a service on the local
            ' machine. This default uses http, which satisfies the cast in GetWebRequest; a
            ' configured address with another scheme would not.
            Me.Url = "http://localhost/TelteRo.ContentProducerAPIs.Webservice/main.asmx"
        End If
    End Sub
    
    ''' <summary>
    ''' Document style with Literal use and Wrapped parameters means the request body is one element
    ''' named DuplicateEpisode in the service namespace. It holds one child per parameter in
    ''' declaration order and no SOAP encoding attributes, and this action string is sent as the
    ''' SOAPAction header. The children take the parameter names, so renaming sourceEpisodeId,
    ''' destinationEpisodeId or deleteOperation changes what goes on the wire, even though
    ''' positional callers still compile unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/DuplicateEpisode", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DuplicateEpisode(ByVal sourceEpisodeId As Integer, ByVal destinationEpisodeId As Integer, ByVal deleteOperation As String) As Object
        ' Invoke finds this method by the name given, matches the array against its parameter list
        ' by position, posts to Url, and blocks until a reply arrives or Timeout elapses (100
        ' seconds unless changed). A SOAP fault is thrown as SoapException and a transport failure
        ' as WebException. For example, sourceEpisodeId 12 and destinationEpisodeId 40 go out as
        ' the texts 12 and 40 in their elements, followed by deleteOperation as escaped text.
        Dim results() As Object = Me.Invoke("DuplicateEpisode", New Object() {sourceEpisodeId, destinationEpisodeId, deleteOperation})
        ' results holds the return value first, then any out values; there are none here, so slot
        ' 0 is the whole reply. The declared return is Object, so the serializer hands back
        ' whatever it built for an untyped element, and the caller must test its runtime type
        ' before use. A nil return element comes back as Nothing.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking and returns at once. callback may be Nothing if the
    ''' caller waits on the result instead; otherwise it runs once the reply is in, on a thread the
    ''' runtime chooses. asyncState is never sent and only comes back as AsyncState on the
    ''' IAsyncResult. Each call must be paired with one EndDuplicateEpisode taking the object
    ''' returned here.
    ''' </summary>
    Public Function BeginDuplicateEpisode(ByVal sourceEpisodeId As Integer, ByVal destinationEpisodeId As Integer, ByVal deleteOperation As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DuplicateEpisode", New Object() {sourceEpisodeId, destinationEpisodeId, deleteOperation}, callback, asyncState)
    End Function
    
    Public Function EndDuplicateEpisode(ByVal asyncResult As System.IAsyncResult) As Object
        ' EndInvoke blocks until the call completes if it has not already, and rethrows a
        ' service fault as SoapException. Pass only the IAsyncResult from
        ' BeginDuplicateEpisode. A result started by another Begin method of this class holds
        ' that operation's reply, which is then returned as if it were this one's.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A callback can pass its own IAsyncResult argument straight to this method, since it is
        ' the same object BeginDuplicateEpisode returned. Slot 0 holds the untyped reply exactly
        ' as in the blocking form.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Two Integer parameters and no string: the wrapper element DuplicateContentItem holds
    ''' contentItemId, then destinationEpisodeId. For contentItemId 7 and destinationEpisodeId 40,
    ''' the body carries an element contentItemId with text 7 followed by an element
    ''' destinationEpisodeId with text 40.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/DuplicateContentItem", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DuplicateContentItem(ByVal contentItemId As Integer, ByVal destinationEpisodeId As Integer) As Object
        ' The string passed to Invoke must equal this method's own name, because the base class
        ' finds the method, its attribute and its parameter list by that name. Renaming the method
        ' without the string still compiles but fails at run time. The same rule holds for every
        ' Invoke and BeginInvoke call in the class.
        Dim results() As Object = Me.Invoke("DuplicateContentItem", New Object() {contentItemId, destinationEpisodeId})
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Builds the same argument array as the blocking form at call time. The returned IAsyncResult
    ''' is the only handle to this request, so the caller has to keep it until it calls
    ''' EndDuplicateContentItem.
    ''' </summary>
    Public Function BeginDuplicateContentItem(ByVal contentItemId As Integer, ByVal destinationEpisodeId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DuplicateContentItem", New Object() {contentItemId, destinationEpisodeId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The reply is expected to be the single return value of DuplicateContentItem.
    ''' Passing an IAsyncResult from another Begin method breaks that assumption.
    ''' </summary>
    Public Function EndDuplicateContentItem(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' No conversion is applied to the reply. If the request failed, EndInvoke has already
        ' thrown and this line is not reached.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Same two-integer shape as DuplicateContentItem, but a separate operation with its own action
    ''' and wrapper element. The first child here is named contentItemGroupId. Calling this method
    ''' with an item identifier, or the other with a group identifier, still sends a well-formed
    ''' request, and nothing on the client side catches the mix-up.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/DuplicateContentItemGroup", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DuplicateContentItemGroup(ByVal contentItemGroupId As Integer, ByVal destinationEpisodeId As Integer) As Object
        ' The two integers go out in the order listed here, which must stay the parameter order of
        ' this method, because the base class pairs values with parameters by position.
        Dim results() As Object = Me.Invoke("DuplicateContentItemGroup", New Object() {contentItemGroupId, destinationEpisodeId})
        Return results(0)
    End Function
    
    Public Function BeginDuplicateContentItemGroup(ByVal contentItemGroupId As Integer, ByVal destinationEpisodeId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DuplicateContentItemGroup", New Object() {contentItemGroupId, destinationEpisodeId}, callback, asyncState)
    End Function
    
    Public Function EndDuplicateContentItemGroup(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Mixes two Object arrays with one Integer. Each array becomes an element holding one anyType
    ''' child per entry, and because the entries are untyped, each child carries an xsi:type
    ''' attribute naming its runtime type. For contentItems holding 3 and 5, the contentItems
    ''' element holds two children typed as int, with texts 3 and 5, before the contentItemGroups
    ''' element and the destinationEpisodeId element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/DuplicateContentItems", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DuplicateContentItems(ByVal contentItems() As Object, ByVal contentItemGroups() As Object, ByVal destinationEpisodeId As Integer) As Object
        ' Array entries must be types the serializer knows without extra declarations, such as
        ' Integer or String. An instance of an application class it has not been told about cannot
        ' be written, and the call throws InvalidOperationException while serializing. An empty
        ' array sends an empty element, whereas a Nothing array leaves the element out.
        Dim results() As Object = Me.Invoke("DuplicateContentItems", New Object() {contentItems, contentItemGroups, destinationEpisodeId})
        Return results(0)
    End Function
    
    ''' <summary>
    ''' asyncState rides along untouched and is handed back on the IAsyncResult. That lets one
    ''' callback serve several overlapping DuplicateContentItems requests and tell them apart.
    ''' </summary>
    Public Function BeginDuplicateContentItems(ByVal contentItems() As Object, ByVal contentItemGroups() As Object, ByVal destinationEpisodeId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DuplicateContentItems", New Object() {contentItems, contentItemGroups, destinationEpisodeId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks if the request has not finished yet. The untyped reply is returned with no check, so
    ''' the caller decides how to read it.
    ''' </summary>
    Public Function EndDuplicateContentItems(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Takes a single String and returns an untyped reply. Input is written as the text of one
    ''' element, so any markup it contains is escaped and arrives as characters, not as child
    ''' elements. For example, a less-than sign in Input goes out as the lt character entity.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/ReceiveEMCGPublishedXML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ReceiveEMCGPublishedXML(ByVal Input As String) As Object
        ' One-element argument array; slot 0 of results is the reply, and there are no out values
        ' to read.
        Dim results() As Object = Me.Invoke("ReceiveEMCGPublishedXML", New Object() {Input})
        Return results(0)
    End Function
    
    ''' <summary>
    ''' This Begin method and the other single-string ones differ only in the operation name they
    ''' pass. Their argument array always holds just the Input entry.
    ''' </summary>
    Public Function BeginReceiveEMCGPublishedXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ReceiveEMCGPublishedXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndReceiveEMCGPublishedXML(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function
    
    ''' <summary>
    ''' The action string is split over two lines and joined with &amp;, which still yields one
    ''' constant, as attribute arguments require. The split point means nothing, and the joined text
    ''' ends in RecieveDataListNodeXML, the same name passed to Invoke below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveDataListNodeX" &  _
        "ML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveDataListNodeXML(ByVal Input As String) As String
        ' Unlike the Object-returning operations above, this one declares String, so the
        ' serializer reads the return element as text.
        Dim results() As Object = Me.Invoke("RecieveDataListNodeXML", New Object() {Input})
        ' CType from Object to String goes through the Visual Basic runtime conversion: Nothing
        ' stays Nothing, a String passes through, a boxed primitive would become its text, and
        ' anything else throws InvalidCastException. Since the return is declared String, the
        ' value here is normally a String or Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Instead of using callback, which may then be Nothing, the caller can wait on the
    ''' IAsyncResult through AsyncWaitHandle or poll it through IsCompleted.
    ''' </summary>
    Public Function BeginRecieveDataListNodeXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveDataListNodeXML", New Object() {Input}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns String like its blocking twin, using the same runtime conversion on slot 0.
    ''' </summary>
    Public Function EndRecieveDataListNodeXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' RecieveDataListNodeXML2 is a separate operation from RecieveDataListNodeXML, though alike in
    ''' shape. The two share no state in this class, and which one is called is decided by the
    ''' caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveDataListNodeX" &  _
        "ML2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveDataListNodeXML2(ByVal Input As String) As String
        ' A new argument array is built on each call, so concurrent calls with different Input
        ' values never share one.
        Dim results() As Object = Me.Invoke("RecieveDataListNodeXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveDataListNodeXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveDataListNodeXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveDataListNodeXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Action string joined from two literals; the joined text ends in
    ''' RecieveDataListNodeDefinitionXML, matching the operation name given to Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveDataListNodeD" &  _
        "efinitionXML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveDataListNodeDefinitionXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveDataListNodeDefinitionXML", New Object() {Input})
        ' A nil return element yields Nothing here rather than any string value, so callers must
        ' test for Nothing before using the result.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The asynchronous form of the same operation; its IAsyncResult belongs with
    ''' EndRecieveDataListNodeDefinitionXML and with no other End method.
    ''' </summary>
    Public Function BeginRecieveDataListNodeDefinitionXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveDataListNodeDefinitionXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveDataListNodeDefinitionXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' This suffixed counterpart differs from the unsuffixed operation only by the trailing 2. That
    ''' suffix appears in the action, the wrapper element and the Invoke string alike.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveDataListNodeD" &  _
        "efinitionXML2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveDataListNodeDefinitionXML2(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveDataListNodeDefinitionXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveDataListNodeDefinitionXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveDataListNodeDefinitionXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveDataListNodeDefinitionXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Here the action string fits on one line; it still ends in the operation name,
    ''' RecieveFieldsXML, passed to Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveFieldsXML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveFieldsXML(ByVal Input As String) As String
        ' The request body is a RecieveFieldsXML element with one Input child holding the escaped
        ' string.
        Dim results() As Object = Me.Invoke("RecieveFieldsXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveFieldsXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveFieldsXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveFieldsXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Same one-string-in, string-out shape as RecieveFieldsXML under a separate name. Swapping the
    ''' two name strings would send the request to the other operation with no compile-time error.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveFieldsXML2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveFieldsXML2(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveFieldsXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveFieldsXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveFieldsXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveFieldsXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The Input parameter name becomes the element name in the request. It is therefore Input,
    ''' with a capital I, on the wire for this and every other single-string operation, and renaming
    ''' the parameter changes that element name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveRegistration" &  _
        "XML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveRegistrationXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveRegistrationXML", New Object() {Input})
        ' The conversion runs only after Invoke has returned normally. A fault or transport error
        ' leaves this line unreached, and the exception travels to the caller.
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveRegistrationXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveRegistrationXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveRegistrationXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' RecieveRegistrationXML2 has its own action and wrapper element; apart from the suffix, its
    ''' request is built exactly like RecieveRegistrationXML's.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveRegistration" &  _
        "XML2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveRegistrationXML2(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveRegistrationXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveRegistrationXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveRegistrationXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveRegistrationXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' RecieveFusionEnvironmentXML2 is declared before RecieveFusionEnvironmentXML. Member order
    ''' has no effect, because the base class finds each method by name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveFusionEnviro" &  _
        "nmentXML2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveFusionEnvironmentXML2(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveFusionEnvironmentXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveFusionEnvironmentXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveFusionEnvironmentXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveFusionEnvironmentXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The action literal is split inside the operation name; joined, it ends in
    ''' RecieveFusionScriptSpawnerXML, as the Invoke call below expects.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveFusionScrip" &  _
        "tSpawnerXML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveFusionScriptSpawnerXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveFusionScriptSpawnerXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveFusionScriptSpawnerXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveFusionScriptSpawnerXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveFusionScriptSpawnerXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Suffixed twin of RecieveFusionScriptSpawnerXML, with the same String result and the same
    ''' runtime conversion of slot 0.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveFusionScrip" &  _
        "tSpawnerXML2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveFusionScriptSpawnerXML2(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveFusionScriptSpawnerXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveFusionScriptSpawnerXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveFusionScriptSpawnerXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveFusionScriptSpawnerXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The unsuffixed RecieveFusionEnvironmentXML is distinct both from
    ''' RecieveFusionEnvironmentXML2 and from RecieveEnvironmentXML further down. Each has its own
    ''' action and wrapper element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveFusionEnviro" &  _
        "nmentXML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveFusionEnvironmentXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveFusionEnvironmentXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveFusionEnvironmentXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveFusionEnvironmentXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveFusionEnvironmentXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' RecieveSubscriberXML2 is declared ahead of its unsuffixed twin, which again has no effect on
    ''' lookup. Its joined action ends in the suffix 2.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveSubscriberXML" &  _
        "2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveSubscriberXML2(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveSubscriberXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveSubscriberXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveSubscriberXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveSubscriberXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The action is joined from two literals and ends in RecieveSubscriberXML, matching the Invoke
    ''' string; the unsuffixed and suffixed operations stay separate on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveSubscriberXML" &  _
        "", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveSubscriberXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveSubscriberXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveSubscriberXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveSubscriberXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveSubscriberXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Episodes have only this String-returning operation under this spelling; the class has no
    ''' suffixed variant of it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveEpisodeXML" &  _
        "", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveEpisodeXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveEpisodeXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveEpisodeXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveEpisodeXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveEpisodeXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' RecieveScheduleXML and RecieveScheduleXML2 form a pair. Both take one escaped string and
    ''' return text converted with CType.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveScheduleXML" &  _
        "", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveScheduleXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveScheduleXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveScheduleXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveScheduleXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveScheduleXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The suffix 2 is part of the operation name sent as the action and used as the wrapper
    ''' element, so the service sees this as a separate operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveScheduleXML" &  _
        "2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveScheduleXML2(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveScheduleXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveScheduleXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveScheduleXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveScheduleXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' RecieveSequenceXML returns String and has no suffixed twin under this spelling.
    ''' ReceiveSequenceXML and ReceiveSequenceXML2 below are different operations that return
    ''' Object, so choosing between them by name also chooses the result type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveSequenceXML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveSequenceXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveSequenceXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveSequenceXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveSequenceXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveSequenceXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The joined action ends in RecieveEnvironmentXML. This is not the same operation as either
    ''' RecieveFusionEnvironmentXML variant, and it has no suffixed twin.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveEnvironmentXM" &  _
        "L", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveEnvironmentXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveEnvironmentXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveEnvironmentXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveEnvironmentXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveEnvironmentXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' RecieveCustomTypeXML is a separate operation from RecieveCustomTypeGroupRoleXML, though the
    ''' names share a prefix. The base class matches full method names, never prefixes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveCustomTypeXML" &  _
        "", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveCustomTypeXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveCustomTypeXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveCustomTypeXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveCustomTypeXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveCustomTypeXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Suffixed twin of RecieveCustomTypeXML; the same one-string request, with String conversion
    ''' of the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveCustomTypeXML" &  _
        "2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveCustomTypeXML2(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveCustomTypeXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveCustomTypeXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveCustomTypeXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveCustomTypeXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' RecieveProducerXML and its suffixed twin follow the common single-string pattern: an Input
    ''' element in the wrapper, and a String result or Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveProducerXML" &  _
        "", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveProducerXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveProducerXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveProducerXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveProducerXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveProducerXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Distinct from RecieveProducerXML only by the suffix in its action, wrapper element and
    ''' Invoke name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveProducerXML" &  _
        "2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveProducerXML2(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveProducerXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveProducerXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveProducerXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveProducerXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Event types have only this unsuffixed operation in the class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveEventTypeXML" &  _
        "", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveEventTypeXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveEventTypeXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveEventTypeXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveEventTypeXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveEventTypeXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The action literal is split inside the name; joined, it ends in RecieveEventVariableNameXML,
    ''' the Invoke string below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveEventVariable" &  _
        "NameXML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveEventVariableNameXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveEventVariableNameXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveEventVariableNameXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveEventVariableNameXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveEventVariableNameXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Suffixed twin of RecieveEventVariableNameXML, built the same way apart from the name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveEventVariable" &  _
        "NameXML2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveEventVariableNameXML2(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveEventVariableNameXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveEventVariableNameXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveEventVariableNameXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveEventVariableNameXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' RecieveContentItemXML takes content item data as one escaped string. That differs from
    ''' DuplicateContentItem, which sends integer identifiers and returns Object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveContentItem" &  _
        "XML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveContentItemXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveContentItemXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveContentItemXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveContentItemXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveContentItemXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Has no suffixed twin in this class; it returns String like its neighbours.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveOldProfileXML" &  _
        "", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveOldProfileXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveOldProfileXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveOldProfileXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveOldProfileXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveOldProfileXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' RecieveContentItemXML2 sits apart from RecieveContentItemXML, with another operation
    ''' declared between them. Lookup is by name, so that placement is harmless.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveContentItem" &  _
        "XML2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveContentItemXML2(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveContentItemXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveContentItemXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveContentItemXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveContentItemXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The action literal is split before its last letter; the joined text ends in
    ''' RecieveContactRoleXML.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveContactRoleXM" &  _
        "L", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveContactRoleXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveContactRoleXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveContactRoleXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveContactRoleXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveContactRoleXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Suffixed twin of RecieveContactRoleXML, with the same conversion of the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveContactRoleXM" &  _
        "L2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveContactRoleXML2(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveContactRoleXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveContactRoleXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveContactRoleXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveContactRoleXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Single-line action ending in RecieveEMCGSiteXML. There is no suffixed twin, and it returns
    ''' String, unlike ReceiveEMCGPublishedXML, which returns Object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveEMCGSiteXML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveEMCGSiteXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveEMCGSiteXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveEMCGSiteXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveEMCGSiteXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveEMCGSiteXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Returns Object, not String, so the caller receives the deserialized untyped reply and must
    ''' check its runtime type itself.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/ReceiveMediumFolder" &  _
        "XML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ReceiveMediumFolderXML(ByVal Input As String) As Object
        ' The reply is not converted here, so any text result stays inside whatever object the
        ' serializer produced.
        Dim results() As Object = Me.Invoke("ReceiveMediumFolderXML", New Object() {Input})
        Return results(0)
    End Function
    
    Public Function BeginReceiveMediumFolderXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ReceiveMediumFolderXML", New Object() {Input}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the untyped reply, matching the blocking ReceiveMediumFolderXML, so both paths hand
    ''' the caller the same kind of object.
    ''' </summary>
    Public Function EndReceiveMediumFolderXML(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Suffixed twin of ReceiveMediumFolderXML, also returning Object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/ReceiveMediumFolder" &  _
        "XML2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ReceiveMediumFolderXML2(ByVal Input As String) As Object
        Dim results() As Object = Me.Invoke("ReceiveMediumFolderXML2", New Object() {Input})
        Return results(0)
    End Function
    
    Public Function BeginReceiveMediumFolderXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ReceiveMediumFolderXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndReceiveMediumFolderXML2(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function
    
    ''' <summary>
    ''' ReceiveSequenceXML, spelled this way, returns Object. RecieveSequenceXML above is a separate
    ''' operation returning String, and mixing up the two spellings changes both the target
    ''' operation and the result type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/ReceiveSequenceXML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ReceiveSequenceXML(ByVal Input As String) As Object
        Dim results() As Object = Me.Invoke("ReceiveSequenceXML", New Object() {Input})
        Return results(0)
    End Function
    
    Public Function BeginReceiveSequenceXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ReceiveSequenceXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndReceiveSequenceXML(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function
    
    ''' <summary>
    ''' ReceiveSequenceXML2 pairs with ReceiveSequenceXML, not with RecieveSequenceXML, and likewise
    ''' returns Object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/ReceiveSequenceXML2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ReceiveSequenceXML2(ByVal Input As String) As Object
        Dim results() As Object = Me.Invoke("ReceiveSequenceXML2", New Object() {Input})
        Return results(0)
    End Function
    
    Public Function BeginReceiveSequenceXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ReceiveSequenceXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndReceiveSequenceXML2(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function
    
    ''' <summary>
    ''' The joined action ends in RecieveReportingRoleXML; the request carries one Input element,
    ''' and the reply is converted to String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveReportingRole" &  _
        "XML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveReportingRoleXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveReportingRoleXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveReportingRoleXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveReportingRoleXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveReportingRoleXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Suffixed twin of RecieveReportingRoleXML.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveReportingRole" &  _
        "XML2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveReportingRoleXML2(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveReportingRoleXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveReportingRoleXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveReportingRoleXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveReportingRoleXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The action literal is split inside the name; joined, it ends in RecieveBaseContentTypeXML,
    ''' the name given to Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveBaseContentTy" &  _
        "peXML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveBaseContentTypeXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveBaseContentTypeXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveBaseContentTypeXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveBaseContentTypeXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveBaseContentTypeXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Suffixed twin of RecieveBaseContentTypeXML, with the same String conversion.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveBaseContentTy" &  _
        "peXML2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveBaseContentTypeXML2(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveBaseContentTypeXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveBaseContentTypeXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveBaseContentTypeXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveBaseContentTypeXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The joined action ends in RecieveCustomTypeGroupRoleXML, which the base class tells apart
    ''' from RecieveCustomTypeXML by the full name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveCustomTypeGro" &  _
        "upRoleXML", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveCustomTypeGroupRoleXML(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveCustomTypeGroupRoleXML", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveCustomTypeGroupRoleXML(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveCustomTypeGroupRoleXML", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveCustomTypeGroupRoleXML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Suffixed twin of RecieveCustomTypeGroupRoleXML and the last operation in the class; it
    ''' follows the same pattern as the others.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1/RecieveCustomTypeGro" &  _
        "upRoleXML2", RequestNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", ResponseNamespace:="http://services.example/Teltero.ContentProducerAPIs.Webservice/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RecieveCustomTypeGroupRoleXML2(ByVal Input As String) As String
        Dim results() As Object = Me.Invoke("RecieveCustomTypeGroupRoleXML2", New Object() {Input})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginRecieveCustomTypeGroupRoleXML2(ByVal Input As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RecieveCustomTypeGroupRoleXML2", New Object() {Input}, callback, asyncState)
    End Function
    
    Public Function EndRecieveCustomTypeGroupRoleXML2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The base class calls this for every request, synchronous or asynchronous, before anything is
    ''' written, so settings made here apply to all operations.
    ''' </summary>
    Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest
        ' The cast assumes an http or https Url. For another scheme, the base class returns a
        ' different request type, and CType throws InvalidCastException before anything is sent.
        Dim request As System.Net.HttpWebRequest = CType(MyBase.GetWebRequest(uri),System.Net.HttpWebRequest)
        ' Turning off keep-alive sends a Connection close header and makes each call open its own
        ' connection instead of reusing one from the pool. Each call then pays for a new TCP
        ' connection, plus a TLS handshake for https, and no connection is ever reused between
        ' calls.
        request.KeepAlive = False
        ' Everything else about the request stays as the base class set it up.
        Return request
    End Function
End Class
