' Sends one XML node as the whole SOAP body of the nfeRecepcaoLote2 operation and returns the node
' the service answers with. It offers two ways to call: a blocking call, or an event-based
' asynchronous call. Before each call, NfeRecepcao2 attaches the nfeCabecMsg object held in
' nfeCabecMsgValue as a request header, so callers fill that property first. Asynchronous calls go
' through a lazily created callback that wraps the completion data in
' nfeRecepcaoLote2CompletedEventArgs and raises nfeRecepcaoLote2Completed. The Url and
' UseDefaultCredentials properties share one flag, so default credentials that were switched on
' for a localhost address are switched off again when the URL moves to another host, unless the
' caller set them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Recepcao
    
    ''' <summary>
    ''' The client proxy for the NfeRecepcao2Soap binding; the base class handles the HTTP transport
    ''' and the XML serialization of requests and responses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="NfeRecepcao2Soap", [Namespace]:="http://www.portalfiscal.inf.br/nfe/wsdl/NfeRecepcao2")>  _
    Public Class NfeRecepcao2
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the header sent with each nfeRecepcaoLote2 call; it stays Nothing until the caller
        ''' assigns nfeCabecMsgValue.
        ''' </summary>
        Private nfeCabecMsgValueField As nfeCabecMsg
        
        ''' <summary>
        ''' Completion callback for the asynchronous call, created on first use and reused for every
        ''' later call.
        ''' </summary>
        Private nfeRecepcaoLote2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials come from the localhost rule in the constructor;
        ''' once it is True, the Url setter leaves credentials alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Default credentials are switched on only when the starting URL is localhost on port 1024
        ''' or higher; any other URL, including a missing one, takes the Else branch.
        ''' </summary>
        Public Sub New()
            MyBase.New
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This must follow the line above, because the UseDefaultCredentials setter has
                ' just set the flag to True; clearing it marks the choice as automatic.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' The SoapHeader attribute on nfeRecepcaoLote2 names this property, and the framework
        ''' reads it when building the request, so renaming it breaks the header.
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
                ' This test uses the old address still held in MyBase.Url. For example, moving
                ' from localhost:8080 to a remote host with no caller choice clears default
                ' credentials; moving between two localhost ports keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly, so the explicit flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even of the current value, marks credentials as chosen by the caller, so
        ''' later URL changes keep them.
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
        ''' Raised after nfeRecepcaoLote2Async finishes, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Public Event nfeRecepcaoLote2Completed As nfeRecepcaoLote2CompletedEventHandler
        
        ''' <summary>
        ''' Blocking call: the literal, bare style sends nfeDadosMsg as the body element itself and
        ''' adds nfeCabecMsgValue as a request header; a SOAP fault comes back as an exception
        ''' thrown by Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("nfeCabecMsgValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.portalfiscal.inf.br/nfe/wsdl/NfeRecepcao2/nfeRecepcaoLote2", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function nfeRecepcaoLote2(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.portalfiscal.inf.br/nfe/wsdl/NfeRecepcao2")> ByVal nfeDadosMsg As System.Xml.XmlNode) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.portalfiscal.inf.br/nfe/wsdl/NfeRecepcao2")> System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("nfeRecepcaoLote2", New Object() {nfeDadosMsg})
            ' The single return value is the response body element.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub nfeRecepcaoLote2Async(ByVal nfeDadosMsg As System.Xml.XmlNode)
            Me.nfeRecepcaoLote2Async(nfeDadosMsg, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the base class runs the request and later posts the outcome to
        ''' OnnfeRecepcaoLote2OperationCompleted, with userState carried through to the event args
        ''' and usable with CancelAsync.
        ''' </summary>
        Public Overloads Sub nfeRecepcaoLote2Async(ByVal nfeDadosMsg As System.Xml.XmlNode, ByVal userState As Object)
            If (Me.nfeRecepcaoLote2OperationCompleted Is Nothing) Then
                Me.nfeRecepcaoLote2OperationCompleted = AddressOf Me.OnnfeRecepcaoLote2OperationCompleted
            End If
            Me.InvokeAsync("nfeRecepcaoLote2", New Object() {nfeDadosMsg}, Me.nfeRecepcaoLote2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' With no handler attached, the result and any error are silently dropped.
        ''' </summary>
        Private Sub OnnfeRecepcaoLote2OperationCompleted(ByVal arg As Object)
            ' The event's backing delegate field is Nothing when no handler is subscribed.
            If (Not (Me.nfeRecepcaoLote2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent nfeRecepcaoLote2Completed(Me, New nfeRecepcaoLote2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Makes the base cancellation public; pass the same userState that was given to
        ''' nfeRecepcaoLote2Async.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for host localhost, ignoring case, on port 1024 or above. Localhost on
        ''' port 8080 gives True; localhost on the default HTTP port 80 gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes this throw UriFormatException, which reaches the
            ' constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' The SOAP header type: versaoDados and cUF become child elements of a root element in the
    ''' service namespace.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portalfiscal.inf.br/nfe/wsdl/NfeRecepcao2"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.portalfiscal.inf.br/nfe/wsdl/NfeRecepcao2", IsNullable:=false),  _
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
        ''' Collects attributes that match no declared member when a header is read, and writes them
        ''' back out when one is sent.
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
    Public Class nfeRecepcaoLote2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly builds it; results is the framework's return
        ''' array, with the response node at index 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws TargetInvocationException wrapping Error after a failure, or
                ' InvalidOperationException after cancellation, so handlers should check Error and
                ' Cancelled first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for nfeRecepcaoLote2Completed; sender is the NfeRecepcao2 instance that
    ''' made the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub nfeRecepcaoLote2CompletedEventHandler(ByVal sender As Object, ByVal e As nfeRecepcaoLote2CompletedEventArgs)
    
End Namespace
