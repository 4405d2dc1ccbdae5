' Calls the SOAP operation GetAnnai, which returns a string array, through SoapHttpClientProtocol.
' The endpoint comes from the application settings. GetAnnai blocks on Invoke, while GetAnnaiAsync
' starts InvokeAsync with a callback that raises GetAnnaiCompleted, whose event args hand out the
' array. The class also tracks whether UseDefaultCredentials was set by the caller: a localhost
' endpoint on port 1024 or above gets default credentials automatically, and moving Url away from
' such an endpoint turns them off again unless the caller chose them.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WsAnnai
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="AnnaiSoap", [Namespace]:="http://service.invoice-app.example")>  _
    Public Class Annai
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first asynchronous call and reused by later ones.
        ''' </summary>
        Private GetAnnaiOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has set UseDefaultCredentials, or when the constructor found a
        ''' non-local endpoint; only while it is False may the Url setter switch default credentials
        ''' off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigned through the shadowing Url property, so its credential check runs here too.
            Me.Url = My.MySettings.Default.KantanSeikyusyo_WsAnnai_Annai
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
                ' Default credentials are dropped only when moving from a local endpoint to a
                ' non-local one and the caller never set them, for example from localhost on port
                ' 8080 to a remote host.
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
                ' Marks the choice as the caller's, so later Url changes leave it alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event GetAnnaiCompleted As GetAnnaiCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.invoice-app.example/GetAnnai", RequestNamespace:="http://service.invoice-app.example", ResponseNamespace:="http://service.invoice-app.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAnnai() As String()
            ' The operation takes no parameters, hence the empty argument array; its first result
            ' is the string array.
            Dim results() As Object = Me.Invoke("GetAnnai", New Object(-1) {})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub GetAnnaiAsync()
            Me.GetAnnaiAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetAnnaiAsync(ByVal userState As Object)
            If (Me.GetAnnaiOperationCompleted Is Nothing) Then
                Me.GetAnnaiOperationCompleted = AddressOf Me.OnGetAnnaiOperationCompleted
            End If
            Me.InvokeAsync("GetAnnai", New Object(-1) {}, Me.GetAnnaiOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAnnaiOperationCompleted(ByVal arg As Object)
            ' GetAnnaiCompletedEvent is the backing field that VB creates for the event, so
            ' nothing is raised when no handler is attached.
            If (Not (Me.GetAnnaiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAnnaiCompleted(Me, New GetAnnaiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty string counts as not local; any other value must be an absolute
            ' URI for the Uri constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Local means the host "localhost" in any letter case with a port of 1024 or higher,
            ' so port 80 on localhost does not count.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetAnnaiCompletedEventHandler(ByVal sender As Object, ByVal e As GetAnnaiCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAnnaiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String()
            Get
                ' Throws if the call failed or was cancelled, before the results are read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
End Namespace
