' SOAP client for a remote operation named cep, which takes one string and returns a DataSet from
' the endpoint whose URL is read from application settings. Callers use cep to wait for the
' answer, or cepAsync and then handle the cepCompleted event, which delivers a
' cepCompletedEventArgs. The Url and UseDefaultCredentials properties share the
' useDefaultCredentialsSetExplicitly flag, which decides whether changing the URL may turn
' credentials off.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wscep
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wscepSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class wscep
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for cepAsync, created on the first asynchronous call and reused by
        ''' every later one.
        ''' </summary>
        Private cepOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor turned default credentials on by itself for a local URL,
        ''' and no caller has set them since.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.WelroRen_wscep_wscep
            ' A localhost URL on port 1024 or above gets default credentials automatically, but
            ' the flag stays false so that a later Url change can undo them.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are dropped only when moving from an automatically configured local
                ' URL to a non-local one. For example, going from localhost:8080 to a remote host
                ' sets UseDefaultCredentials to false, unless a caller had set it explicitly.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even true, sets the flag, so later Url changes no longer touch
                ' credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event cepCompleted As cepCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/cep", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cep(ByVal strcep As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("cep", New Object() {strcep})
            ' The response parts come back as an array, and the first element holds the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub cepAsync(ByVal strcep As String)
            Me.cepAsync(strcep, Nothing)
        End Sub
        
        Public Overloads Sub cepAsync(ByVal strcep As String, ByVal userState As Object)
            If (Me.cepOperationCompleted Is Nothing) Then
                Me.cepOperationCompleted = AddressOf Me.OncepOperationCompleted
            End If
            ' userState is handed back in the event args, and the same value can be passed to
            ' CancelAsync.
            Me.InvokeAsync("cep", New Object() {strcep}, Me.cepOperationCompleted, userState)
        End Sub
        
        Private Sub OncepOperationCompleted(ByVal arg As Object)
            ' With no subscriber the completion is dropped, including any error it carries.
            If (Not (Me.cepCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cepCompleted(Me, New cepCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Nothing or an empty string counts as not local; any other text that is not a valid URI
        ''' makes the Uri constructor throw.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub cepCompletedEventHandler(ByVal sender As Object, ByVal e As cepCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cepCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response parts from the finished call, where index 0 is the DataSet.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws if the call failed or was cancelled, so reading Result after an error
                ' raises it instead of returning a value.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
End Namespace
