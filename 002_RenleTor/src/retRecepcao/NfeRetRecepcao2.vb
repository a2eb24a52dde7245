' Calls the nfeRetRecepcao2 SOAP operation with one XML node as the bare body and returns the node
' the service replies with. Callers can block, or start the call and receive
' nfeRetRecepcao2Completed later. NfeRetRecepcao2 sends the nfeCabecMsg held in nfeCabecMsgValue
' as a request header on every call. The async overloads share a callback that is created on first
' use; it turns the framework's completion data into nfeRetRecepcao2CompletedEventArgs and raises
' the event. Url and UseDefaultCredentials coordinate through one flag, so default credentials
' enabled for a localhost URL are disabled again when the URL changes to a non-local host, unless
' the caller chose them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace retRecepcao
    
    ''' <summary>
    ''' Proxy bound to NfeRetRecepcao2Soap; the base class performs the HTTP exchange and the XML
    ''' mapping.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="NfeRetRecepcao2Soap", [Namespace]:="http://www.portalfiscal.inf.br/nfe/wsdl/NfeRetRecepcao2"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NfeRetRecepcao2
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The header attached to nfeRetRecepcao2 requests; it is Nothing until assigned.
        ''' </summary>
        Private nfeCabecMsgValueField As nfeCabecMsg
        
        ''' <summary>
        ''' Created on the first asynchronous call, then reused.
        ''' </summary>
        Private nfeRetRecepcao2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True when credentials are the caller's choice and must survive a URL change; False when
        ''' they came from the localhost check.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Only a starting URL on localhost at port 1024 or higher gets default credentials; any
        ''' other URL, or none, leaves the flag True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must follow the setter call above, which set the flag to True.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' The SoapHeader attribute on nfeRetRecepcao2 refers to this property by name; keep the
        ''' name in step with that attribute.
        ''' </summary>
        Public Property nfeCabecMsgValue() As nfeCabecMsg
            Get
                Return Me.nfeCabecMsgValueField
            End Get
            Set
                Me.nfeCabecMsgValueField = value
            End Set
        End Property
        
        Public Overloads Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Tests the current base URL before it is replaced. For example, going from
                ' localhost:5000 to a remote host with the flag False turns default credentials
                ' off; going from one localhost port to another does not.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Assigns the base property so the explicit flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every set marks credentials as explicit, which stops the Url setter from changing them.
        ''' </summary>
        Public Overloads Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once for each nfeRetRecepcao2Async call, on success, error or cancellation.
        ''' </summary>
        Public Event nfeRetRecepcao2Completed As nfeRetRecepcao2CompletedEventHandler
        
        ''' <summary>
        ''' Blocking call; nfeDadosMsg is written as the literal body element with no wrapper, and a
        ''' SOAP fault surfaces as an exception from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("nfeCabecMsgValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.portalfiscal.inf.br/nfe/wsdl/NfeRetRecepcao2/nfeRetRecepcao2", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function nfeRetRecepcao2(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.portalfiscal.inf.br/nfe/wsdl/NfeRetRecepcao2")> ByVal nfeDadosMsg As System.Xml.XmlNode) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.portalfiscal.inf.br/nfe/wsdl/NfeRetRecepcao2")> System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("nfeRetRecepcao2", New Object() {nfeDadosMsg})
            ' Index 0 of the results is the response body node.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub nfeRetRecepcao2Async(ByVal nfeDadosMsg As System.Xml.XmlNode)
            Me.nfeRetRecepcao2Async(nfeDadosMsg, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request and returns; the base class later posts the result to
        ''' OnnfeRetRecepcao2OperationCompleted along with userState.
        ''' </summary>
        Public Overloads Sub nfeRetRecepcao2Async(ByVal nfeDadosMsg As System.Xml.XmlNode, ByVal userState As Object)
            If (Me.nfeRetRecepcao2OperationCompleted Is Nothing) Then
                Me.nfeRetRecepcao2OperationCompleted = AddressOf Me.OnnfeRetRecepcao2OperationCompleted
            End If
            Me.InvokeAsync("nfeRetRecepcao2", New Object() {nfeDadosMsg}, Me.nfeRetRecepcao2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Without a subscriber, the result and any error go nowhere.
        ''' </summary>
        Private Sub OnnfeRetRecepcao2OperationCompleted(ByVal arg As Object)
            If (Not (Me.nfeRetRecepcao2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the framework's completion data into the typed event args.
                RaiseEvent nfeRetRecepcao2Completed(Me, New nfeRetRecepcao2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Exposes the base cancellation; use the userState given to nfeRetRecepcao2Async.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for host localhost, ignoring case, with port 1024 or higher. Port 8080
        ''' gives True; the default port 80 gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL throws UriFormatException out of the constructor or the
            ' Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Header element in the NfeRetRecepcao2 namespace; versaoDados and cUF serialize as its child
    ''' elements.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portalfiscal.inf.br/nfe/wsdl/NfeRetRecepcao2"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.portalfiscal.inf.br/nfe/wsdl/NfeRetRecepcao2", IsNullable:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5476")>  _
    Public Class nfeCabecMsg
        Inherits System.Web.Services.Protocols.SoapHeader
        
        Private versaoDadosField As String
        
        Private cUFField As String
        
        Private anyAttrField() As System.Xml.XmlAttribute
        
        Public Property versaoDados() As String
            Get
                Return Me.versaoDadosField
            End Get
            Set
                Me.versaoDadosField = value
            End Set
        End Property
        
        Public Property cUF() As String
            Get
                Return Me.cUFField
            End Get
            Set
                Me.cUFField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Keeps any unknown attributes from a header that was read, and writes them back when the
        ''' header is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set
                Me.anyAttrField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class nfeRetRecepcao2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array from the framework, with the response node at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws rather than returns after a failed or cancelled call, so check Error and
        ''' Cancelled first.
        ''' </summary>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Raises TargetInvocationException wrapping Error, or InvalidOperationException
                ' when cancelled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for nfeRetRecepcao2Completed; sender is the proxy that ran the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub nfeRetRecepcao2CompletedEventHandler(ByVal sender As Object, ByVal e As nfeRetRecepcao2CompletedEventArgs)
    
End Namespace
