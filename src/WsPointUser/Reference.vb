' A SOAP client proxy for the single web method AjoutPoint, offering a blocking call and an
' event-based asynchronous call. The constructor reads the endpoint from application settings. The
' shadowed Url and UseDefaultCredentials share one flag that records whether credentials were
' chosen explicitly. Default credentials switched on automatically for a localhost endpoint are
' therefore dropped when the endpoint moves elsewhere. The asynchronous path runs AjoutPointAsync,
' then InvokeAsync, then OnAjoutPointOperationCompleted, which raises AjoutPointCompleted with an
' AjoutPointCompletedEventArgs whose Result rethrows any failure.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WsPointUser
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WsPointUserSoap", [Namespace]:="http://www.points-service.example/WebServices/")>  _
    Public Class WsPointUser
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first asynchronous call and reused by every later one.
        ''' </summary>
        Private AjoutPointOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor switched default credentials on by itself. Any
        ''' assignment through the shadowed UseDefaultCredentials sets it True.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' This assignment runs through the shadowed Url setter below while the flag still
            ' holds its initial False.
            Me.Url = Global.Tr_Explorer.My.MySettings.Default.Tr_Explorer_WsPointUser_WsPointUser
            ' For example, host localhost on port 8080 counts as local. Default credentials are
            ' enabled, but the flag stays False so a later Url change may undo them.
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
                ' Example: the constructor chose localhost:8080 and the caller then sets a remote
                ' host on port 80. All three tests pass and default credentials are turned off. If
                ' the caller had set UseDefaultCredentials themselves, the flag would be True and
                ' nothing would change.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Goes through MyBase, so the flag is not flipped to True.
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
                ' Marks the choice as deliberate, so later Url changes leave it alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event AjoutPointCompleted As AjoutPointCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.points-service.example/WebServices/AjoutPoint", RequestNamespace:="http://www.points-service.example/WebServices/", ResponseNamespace:="http://www.points-service.example/WebServices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AjoutPoint(ByVal CLE_LOGICIEL As String, ByVal UTI_LOGIN As String, ByVal UTI_PWD As String, ByVal MAP_ID As Integer, ByVal TPT_ID As Integer, ByVal COORD_X As String, ByVal COORD_Y As String, ByVal TITRE_FR As String, ByVal TITRE_ENG As String, ByVal COMMENTAIRES_FR As String, ByVal COMMENTAIRES_ENG As String, ByVal PTU_INSERT As Boolean, ByVal PTU_UPDATE As Boolean, ByVal PTU_DELETE As Boolean, ByVal PTU_DATE As Date, ByVal PTB_ID As Integer) As Object
            ' Invoke finds the SOAP metadata of the method named by the string on this class. The
            ' name and the attribute above must stay in step, and the array must follow the
            ' parameter order. The single return value is the first element of the results.
            Dim results() As Object = Me.Invoke("AjoutPoint", New Object() {CLE_LOGICIEL, UTI_LOGIN, UTI_PWD, MAP_ID, TPT_ID, COORD_X, COORD_Y, TITRE_FR, TITRE_ENG, COMMENTAIRES_FR, COMMENTAIRES_ENG, PTU_INSERT, PTU_UPDATE, PTU_DELETE, PTU_DATE, PTB_ID})
            Return results(0)
        End Function
        
        Public Overloads Sub AjoutPointAsync(ByVal CLE_LOGICIEL As String, ByVal UTI_LOGIN As String, ByVal UTI_PWD As String, ByVal MAP_ID As Integer, ByVal TPT_ID As Integer, ByVal COORD_X As String, ByVal COORD_Y As String, ByVal TITRE_FR As String, ByVal TITRE_ENG As String, ByVal COMMENTAIRES_FR As String, ByVal COMMENTAIRES_ENG As String, ByVal PTU_INSERT As Boolean, ByVal PTU_UPDATE As Boolean, ByVal PTU_DELETE As Boolean, ByVal PTU_DATE As Date, ByVal PTB_ID As Integer)
            ' Delegates to the full overload with no userState.
            Me.AjoutPointAsync(CLE_LOGICIEL, UTI_LOGIN, UTI_PWD, MAP_ID, TPT_ID, COORD_X, COORD_Y, TITRE_FR, TITRE_ENG, COMMENTAIRES_FR, COMMENTAIRES_ENG, PTU_INSERT, PTU_UPDATE, PTU_DELETE, PTU_DATE, PTB_ID, Nothing)
        End Sub
        
        Public Overloads Sub AjoutPointAsync(ByVal CLE_LOGICIEL As String, ByVal UTI_LOGIN As String, ByVal UTI_PWD As String, ByVal MAP_ID As Integer, ByVal TPT_ID As Integer, ByVal COORD_X As String, ByVal COORD_Y As String, ByVal TITRE_FR As String, ByVal TITRE_ENG As String, ByVal COMMENTAIRES_FR As String, ByVal COMMENTAIRES_ENG As String, ByVal PTU_INSERT As Boolean, ByVal PTU_UPDATE As Boolean, ByVal PTU_DELETE As Boolean, ByVal PTU_DATE As Date, ByVal PTB_ID As Integer, ByVal userState As Object)
            ' Lazy creation of the shared completion callback.
            If (Me.AjoutPointOperationCompleted Is Nothing) Then
                Me.AjoutPointOperationCompleted = AddressOf Me.OnAjoutPointOperationCompleted
            End If
            ' When the call finishes, the callback receives an InvokeCompletedEventArgs carrying
            ' results, error, cancellation and userState.
            Me.InvokeAsync("AjoutPoint", New Object() {CLE_LOGICIEL, UTI_LOGIN, UTI_PWD, MAP_ID, TPT_ID, COORD_X, COORD_Y, TITRE_FR, TITRE_ENG, COMMENTAIRES_FR, COMMENTAIRES_ENG, PTU_INSERT, PTU_UPDATE, PTU_DELETE, PTU_DATE, PTB_ID}, Me.AjoutPointOperationCompleted, userState)
        End Sub
        
        Private Sub OnAjoutPointOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the outcome is discarded, including any error.
            If (Not (Me.AjoutPointCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AjoutPointCompleted(Me, New AjoutPointCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending call that was started with the same userState object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A null or empty string has already returned False. A relative or malformed string
            ' makes the Uri constructor throw UriFormatException.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AjoutPointCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw result array of the finished call. Only its first element is exposed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                ' Throws if the call failed or was cancelled, so Result is read only after a
                ' successful call.
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature that handlers of AjoutPointCompleted must match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub AjoutPointCompletedEventHandler(ByVal sender As Object, ByVal e As AjoutPointCompletedEventArgs)
    
End Namespace
