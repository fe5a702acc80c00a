' Declares the WCF contract a client uses to publish image and index items to an integration
' service under a project name and label, and to read image and index items back for a project.
' Each operation appears twice, as a blocking call and as a Task-returning call. Both forms carry
' the same Action and ReplyAction, so they map to one service operation and a caller may use
' either.
Option Strict On
Option Explicit On


Namespace IntegrationService
    
    ''' <summary>
    ''' ConfigurationName is the name an endpoint's contract setting must use to select this
    ''' interface, so renaming it requires changing the configuration too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="IntegrationService.IIntegrationService")>  _
    Public Interface IIntegrationService
        
        ''' <summary>
        ''' The Action and ReplyAction strings identify the request and reply messages on the wire,
        ''' so they must stay equal to the service's values even if the method is renamed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIntegrationService/PublishImage", ReplyAction:="http://tempuri.org/IIntegrationService/PublishImageResponse")>  _
        Function PublishImage(ByVal value As DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorImage, ByVal projectName As String, ByVal Label As String) As Integer
        
        ''' <summary>
        ''' Because its Action matches PublishImage, WCF treats this as the asynchronous form of the
        ''' same operation, so its parameters must stay identical to PublishImage's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIntegrationService/PublishImage", ReplyAction:="http://tempuri.org/IIntegrationService/PublishImageResponse")>  _
        Function PublishImageAsync(ByVal value As DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorImage, ByVal projectName As String, ByVal Label As String) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Follows the PublishImage pattern but carries an index item instead of an image item.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIntegrationService/PublishIndex", ReplyAction:="http://tempuri.org/IIntegrationService/PublishIndexResponse")>  _
        Function PublishIndex(ByVal value As DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorIndex, ByVal projectName As String, ByVal Label As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIntegrationService/PublishIndex", ReplyAction:="http://tempuri.org/IIntegrationService/PublishIndexResponse")>  _
        Function PublishIndexAsync(ByVal value As DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorIndex, ByVal projectName As String, ByVal Label As String) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Takes only the project name, unlike the publish calls, and returns a single index item.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIntegrationService/ReadIndexQue", ReplyAction:="http://tempuri.org/IIntegrationService/ReadIndexQueResponse")>  _
        Function ReadIndexQue(ByVal ProjectName As String) As DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorIndex
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIntegrationService/ReadIndexQue", ReplyAction:="http://tempuri.org/IIntegrationService/ReadIndexQueResponse")>  _
        Function ReadIndexQueAsync(ByVal ProjectName As String) As System.Threading.Tasks.Task(Of DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorIndex)
        
        ''' <summary>
        ''' Mirrors ReadIndexQue for image items, with a Task-returning twin below sharing its
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIntegrationService/ReadImageQue", ReplyAction:="http://tempuri.org/IIntegrationService/ReadImageQueResponse")>  _
        Function ReadImageQue(ByVal ProjectName As String) As DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorImage
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIntegrationService/ReadImageQue", ReplyAction:="http://tempuri.org/IIntegrationService/ReadImageQueResponse")>  _
        Function ReadImageQueAsync(ByVal ProjectName As String) As System.Threading.Tasks.Task(Of DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorImage)
        
    End Interface
    
End Namespace
