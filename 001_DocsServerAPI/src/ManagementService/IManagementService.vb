' Declares the WCF service contract that a client uses to call a remote management service. It
' covers projects and their templates, users, groups, stamps, document setup, audits with
' undelete, retention rules, external data sources, mirror and repository counts, and temporary
' image and index staging. Every operation is declared twice: a blocking method and a
' Task-returning method that carry the same Action and ReplyAction, so WCF treats the pair as one
' wire operation. None of the operations sets IsOneWay, so every call is request-reply, including
' the Sub ones. The interface holds no state and enforces no call order.
Imports System.ServiceModel

Namespace ManagementService
    
    ''' <summary>
    ''' The ConfigurationName must match the contract named on the client endpoint in configuration,
    ''' or the channel cannot find its endpoint. Each Action and ReplyAction must match the service
    ''' side exactly, or calls are not dispatched. WCF pairs X with XAsync only when their names and
    ''' Actions line up. Renaming one half of a pair, or changing its Action alone, leaves two
    ''' operations sharing one Action, and the contract then fails to load. The Sub operations still
    ''' wait for an empty reply, so service faults reach the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ManagementService.IManagementService")>  _
    Public Interface IManagementService
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetProjectTemplates", ReplyAction:="http://tempuri.org/IManagementService/GetProjectTemplatesResponse")>  _
        Function GetProjectTemplates(ByVal Projectid As Integer) As tblProjectTemplate()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetProjectTemplates", ReplyAction:="http://tempuri.org/IManagementService/GetProjectTemplatesResponse")>  _
        Function GetProjectTemplatesAsync(ByVal Projectid As Integer) As System.Threading.Tasks.Task(Of tblProjectTemplate())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/IsUserAdministrator", ReplyAction:="http://tempuri.org/IManagementService/IsUserAdministratorResponse")>  _
        Function IsUserAdministrator() As Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/IsUserAdministrator", ReplyAction:="http://tempuri.org/IManagementService/IsUserAdministratorResponse")>  _
        Function IsUserAdministratorAsync() As System.Threading.Tasks.Task(Of Boolean)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetServerUniqueId", ReplyAction:="http://tempuri.org/IManagementService/GetServerUniqueIdResponse")>  _
        Function GetServerUniqueId() As String
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetServerUniqueId", ReplyAction:="http://tempuri.org/IManagementService/GetServerUniqueIdResponse")>  _
        Function GetServerUniqueIdAsync() As System.Threading.Tasks.Task(Of String)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetProjects", ReplyAction:="http://tempuri.org/IManagementService/GetProjectsResponse")>  _
        Function GetProjects() As Project()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetProjects", ReplyAction:="http://tempuri.org/IManagementService/GetProjectsResponse")>  _
        Function GetProjectsAsync() As System.Threading.Tasks.Task(Of Project())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveProject", ReplyAction:="http://tempuri.org/IManagementService/SaveProjectResponse")>  _
        Function SaveProject(ByVal request As SaveProjectRequest) As SaveProjectResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveProject", ReplyAction:="http://tempuri.org/IManagementService/SaveProjectResponse")>  _
        Function SaveProjectAsync(ByVal request As SaveProjectRequest) As System.Threading.Tasks.Task(Of SaveProjectResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteProject", ReplyAction:="http://tempuri.org/IManagementService/DeleteProjectResponse")>  _
        Function DeleteProject(ByVal projectId As Integer) As Integer
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteProject", ReplyAction:="http://tempuri.org/IManagementService/DeleteProjectResponse")>  _
        Function DeleteProjectAsync(ByVal projectId As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetUsers", ReplyAction:="http://tempuri.org/IManagementService/GetUsersResponse")>  _
        Function GetUsers() As User()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetUsers", ReplyAction:="http://tempuri.org/IManagementService/GetUsersResponse")>  _
        Function GetUsersAsync() As System.Threading.Tasks.Task(Of User())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteUser", ReplyAction:="http://tempuri.org/IManagementService/DeleteUserResponse")>  _
        Sub DeleteUser(ByVal userId As Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteUser", ReplyAction:="http://tempuri.org/IManagementService/DeleteUserResponse")>  _
        Function DeleteUserAsync(ByVal userId As Integer) As System.Threading.Tasks.Task
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveUser", ReplyAction:="http://tempuri.org/IManagementService/SaveUserResponse")>  _
        Function SaveUser(ByVal request As SaveUserRequest) As SaveUserResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveUser", ReplyAction:="http://tempuri.org/IManagementService/SaveUserResponse")>  _
        Function SaveUserAsync(ByVal request As SaveUserRequest) As System.Threading.Tasks.Task(Of SaveUserResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/Login", ReplyAction:="http://tempuri.org/IManagementService/LoginResponse")>  _
        Function Login() As EnumAuthenticationResults
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/Login", ReplyAction:="http://tempuri.org/IManagementService/LoginResponse")>  _
        Function LoginAsync() As System.Threading.Tasks.Task(Of EnumAuthenticationResults)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetGroups", ReplyAction:="http://tempuri.org/IManagementService/GetGroupsResponse")>  _
        Function GetGroups() As Group()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetGroups", ReplyAction:="http://tempuri.org/IManagementService/GetGroupsResponse")>  _
        Function GetGroupsAsync() As System.Threading.Tasks.Task(Of Group())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteGroup", ReplyAction:="http://tempuri.org/IManagementService/DeleteGroupResponse")>  _
        Sub DeleteGroup(ByVal groupId As Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteGroup", ReplyAction:="http://tempuri.org/IManagementService/DeleteGroupResponse")>  _
        Function DeleteGroupAsync(ByVal groupId As Integer) As System.Threading.Tasks.Task
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveGroup", ReplyAction:="http://tempuri.org/IManagementService/SaveGroupResponse")>  _
        Function SaveGroup(ByVal request As SaveGroupRequest) As SaveGroupResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveGroup", ReplyAction:="http://tempuri.org/IManagementService/SaveGroupResponse")>  _
        Function SaveGroupAsync(ByVal request As SaveGroupRequest) As System.Threading.Tasks.Task(Of SaveGroupResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/RegisterUser", ReplyAction:="http://tempuri.org/IManagementService/RegisterUserResponse")>  _
        Function RegisterUser(ByVal Username As String, ByVal Password As String) As Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/RegisterUser", ReplyAction:="http://tempuri.org/IManagementService/RegisterUserResponse")>  _
        Function RegisterUserAsync(ByVal Username As String, ByVal Password As String) As System.Threading.Tasks.Task(Of Boolean)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetStamps", ReplyAction:="http://tempuri.org/IManagementService/GetStampsResponse")>  _
        Function GetStamps() As Stamp()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetStamps", ReplyAction:="http://tempuri.org/IManagementService/GetStampsResponse")>  _
        Function GetStampsAsync() As System.Threading.Tasks.Task(Of Stamp())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteStamp", ReplyAction:="http://tempuri.org/IManagementService/DeleteStampResponse")>  _
        Sub DeleteStamp(ByVal stampId As Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteStamp", ReplyAction:="http://tempuri.org/IManagementService/DeleteStampResponse")>  _
        Function DeleteStampAsync(ByVal stampId As Integer) As System.Threading.Tasks.Task
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveStamp", ReplyAction:="http://tempuri.org/IManagementService/SaveStampResponse")>  _
        Function SaveStamp(ByVal request As SaveStampRequest) As SaveStampResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveStamp", ReplyAction:="http://tempuri.org/IManagementService/SaveStampResponse")>  _
        Function SaveStampAsync(ByVal request As SaveStampRequest) As System.Threading.Tasks.Task(Of SaveStampResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetDocumentTypes", ReplyAction:="http://tempuri.org/IManagementService/GetDocumentTypesResponse")>  _
        Function GetDocumentTypes() As DocumentType()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetDocumentTypes", ReplyAction:="http://tempuri.org/IManagementService/GetDocumentTypesResponse")>  _
        Function GetDocumentTypesAsync() As System.Threading.Tasks.Task(Of DocumentType())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteDocumentType", ReplyAction:="http://tempuri.org/IManagementService/DeleteDocumentTypeResponse")>  _
        Sub DeleteDocumentType(ByVal documentTypeId As Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteDocumentType", ReplyAction:="http://tempuri.org/IManagementService/DeleteDocumentTypeResponse")>  _
        Function DeleteDocumentTypeAsync(ByVal documentTypeId As Integer) As System.Threading.Tasks.Task
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveDocumentType", ReplyAction:="http://tempuri.org/IManagementService/SaveDocumentTypeResponse")>  _
        Function SaveDocumentType(ByVal request As SaveDocumentTypeRequest) As SaveDocumentTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveDocumentType", ReplyAction:="http://tempuri.org/IManagementService/SaveDocumentTypeResponse")>  _
        Function SaveDocumentTypeAsync(ByVal request As SaveDocumentTypeRequest) As System.Threading.Tasks.Task(Of SaveDocumentTypeResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetDocumentTabs", ReplyAction:="http://tempuri.org/IManagementService/GetDocumentTabsResponse")>  _
        Function GetDocumentTabs() As DocumentTab()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetDocumentTabs", ReplyAction:="http://tempuri.org/IManagementService/GetDocumentTabsResponse")>  _
        Function GetDocumentTabsAsync() As System.Threading.Tasks.Task(Of DocumentTab())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteDocumentTab", ReplyAction:="http://tempuri.org/IManagementService/DeleteDocumentTabResponse")>  _
        Sub DeleteDocumentTab(ByVal documentTabId As Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteDocumentTab", ReplyAction:="http://tempuri.org/IManagementService/DeleteDocumentTabResponse")>  _
        Function DeleteDocumentTabAsync(ByVal documentTabId As Integer) As System.Threading.Tasks.Task
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveDocumentTab", ReplyAction:="http://tempuri.org/IManagementService/SaveDocumentTabResponse")>  _
        Function SaveDocumentTab(ByVal request As SaveDocumentTabRequest) As SaveDocumentTabResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveDocumentTab", ReplyAction:="http://tempuri.org/IManagementService/SaveDocumentTabResponse")>  _
        Function SaveDocumentTabAsync(ByVal request As SaveDocumentTabRequest) As System.Threading.Tasks.Task(Of SaveDocumentTabResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/UpdateDocumentTabOrder", ReplyAction:="http://tempuri.org/IManagementService/UpdateDocumentTabOrderResponse")>  _
        Sub UpdateDocumentTabOrder(ByVal documentTabs() As DocumentTab)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/UpdateDocumentTabOrder", ReplyAction:="http://tempuri.org/IManagementService/UpdateDocumentTabOrderResponse")>  _
        Function UpdateDocumentTabOrderAsync(ByVal documentTabs() As DocumentTab) As System.Threading.Tasks.Task
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetFields", ReplyAction:="http://tempuri.org/IManagementService/GetFieldsResponse")>  _
        Function GetFields() As Field()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetFields", ReplyAction:="http://tempuri.org/IManagementService/GetFieldsResponse")>  _
        Function GetFieldsAsync() As System.Threading.Tasks.Task(Of Field())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteField", ReplyAction:="http://tempuri.org/IManagementService/DeleteFieldResponse")>  _
        Sub DeleteField(ByVal fieldId As Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteField", ReplyAction:="http://tempuri.org/IManagementService/DeleteFieldResponse")>  _
        Function DeleteFieldAsync(ByVal fieldId As Integer) As System.Threading.Tasks.Task
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveField", ReplyAction:="http://tempuri.org/IManagementService/SaveFieldResponse")>  _
        Function SaveField(ByVal request As SaveFieldRequest) As SaveFieldResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveField", ReplyAction:="http://tempuri.org/IManagementService/SaveFieldResponse")>  _
        Function SaveFieldAsync(ByVal request As SaveFieldRequest) As System.Threading.Tasks.Task(Of SaveFieldResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetFieldFormats", ReplyAction:="http://tempuri.org/IManagementService/GetFieldFormatsResponse")>  _
        Function GetFieldFormats() As FieldFormat()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetFieldFormats", ReplyAction:="http://tempuri.org/IManagementService/GetFieldFormatsResponse")>  _
        Function GetFieldFormatsAsync() As System.Threading.Tasks.Task(Of FieldFormat())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetIndexTypes", ReplyAction:="http://tempuri.org/IManagementService/GetIndexTypesResponse")>  _
        Function GetIndexTypes() As IndexType()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetIndexTypes", ReplyAction:="http://tempuri.org/IManagementService/GetIndexTypesResponse")>  _
        Function GetIndexTypesAsync() As System.Threading.Tasks.Task(Of IndexType())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteIndexType", ReplyAction:="http://tempuri.org/IManagementService/DeleteIndexTypeResponse")>  _
        Sub DeleteIndexType(ByVal indexTypeId As Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteIndexType", ReplyAction:="http://tempuri.org/IManagementService/DeleteIndexTypeResponse")>  _
        Function DeleteIndexTypeAsync(ByVal indexTypeId As Integer) As System.Threading.Tasks.Task
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveIndexType", ReplyAction:="http://tempuri.org/IManagementService/SaveIndexTypeResponse")>  _
        Function SaveIndexType(ByVal request As SaveIndexTypeRequest) As SaveIndexTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveIndexType", ReplyAction:="http://tempuri.org/IManagementService/SaveIndexTypeResponse")>  _
        Function SaveIndexTypeAsync(ByVal request As SaveIndexTypeRequest) As System.Threading.Tasks.Task(Of SaveIndexTypeResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetSpecifications", ReplyAction:="http://tempuri.org/IManagementService/GetSpecificationsResponse")>  _
        Function GetSpecifications() As Specification()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetSpecifications", ReplyAction:="http://tempuri.org/IManagementService/GetSpecificationsResponse")>  _
        Function GetSpecificationsAsync() As System.Threading.Tasks.Task(Of Specification())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteSpecification", ReplyAction:="http://tempuri.org/IManagementService/DeleteSpecificationResponse")>  _
        Sub DeleteSpecification(ByVal specificationId As Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteSpecification", ReplyAction:="http://tempuri.org/IManagementService/DeleteSpecificationResponse")>  _
        Function DeleteSpecificationAsync(ByVal specificationId As Integer) As System.Threading.Tasks.Task
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveSpecification", ReplyAction:="http://tempuri.org/IManagementService/SaveSpecificationResponse")>  _
        Function SaveSpecification(ByVal request As SaveSpecificationRequest) As SaveSpecificationResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveSpecification", ReplyAction:="http://tempuri.org/IManagementService/SaveSpecificationResponse")>  _
        Function SaveSpecificationAsync(ByVal request As SaveSpecificationRequest) As System.Threading.Tasks.Task(Of SaveSpecificationResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetWatermarkOptions", ReplyAction:="http://tempuri.org/IManagementService/GetWatermarkOptionsResponse")>  _
        Function GetWatermarkOptions() As WatermarkOptions()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetWatermarkOptions", ReplyAction:="http://tempuri.org/IManagementService/GetWatermarkOptionsResponse")>  _
        Function GetWatermarkOptionsAsync() As System.Threading.Tasks.Task(Of WatermarkOptions())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteWatermarkOption", ReplyAction:="http://tempuri.org/IManagementService/DeleteWatermarkOptionResponse")>  _
        Sub DeleteWatermarkOption(ByVal optionId As Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteWatermarkOption", ReplyAction:="http://tempuri.org/IManagementService/DeleteWatermarkOptionResponse")>  _
        Function DeleteWatermarkOptionAsync(ByVal optionId As Integer) As System.Threading.Tasks.Task
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveWatermarkOption", ReplyAction:="http://tempuri.org/IManagementService/SaveWatermarkOptionResponse")>  _
        Function SaveWatermarkOption(ByVal request As SaveWatermarkOptionRequest) As SaveWatermarkOptionResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveWatermarkOption", ReplyAction:="http://tempuri.org/IManagementService/SaveWatermarkOptionResponse")>  _
        Function SaveWatermarkOptionAsync(ByVal request As SaveWatermarkOptionRequest) As System.Threading.Tasks.Task(Of SaveWatermarkOptionResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetMultiProjects", ReplyAction:="http://tempuri.org/IManagementService/GetMultiProjectsResponse")>  _
        Function GetMultiProjects() As MultiProject()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetMultiProjects", ReplyAction:="http://tempuri.org/IManagementService/GetMultiProjectsResponse")>  _
        Function GetMultiProjectsAsync() As System.Threading.Tasks.Task(Of MultiProject())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveMultiProject", ReplyAction:="http://tempuri.org/IManagementService/SaveMultiProjectResponse")>  _
        Function SaveMultiProject(ByVal request As SaveMultiProjectRequest) As SaveMultiProjectResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveMultiProject", ReplyAction:="http://tempuri.org/IManagementService/SaveMultiProjectResponse")>  _
        Function SaveMultiProjectAsync(ByVal request As SaveMultiProjectRequest) As System.Threading.Tasks.Task(Of SaveMultiProjectResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteMultiProject", ReplyAction:="http://tempuri.org/IManagementService/DeleteMultiProjectResponse")>  _
        Sub DeleteMultiProject(ByVal projectId As Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteMultiProject", ReplyAction:="http://tempuri.org/IManagementService/DeleteMultiProjectResponse")>  _
        Function DeleteMultiProjectAsync(ByVal projectId As Integer) As System.Threading.Tasks.Task
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SearchImageAudits", ReplyAction:="http://tempuri.org/IManagementService/SearchImageAuditsResponse")>  _
        Function SearchImageAudits(ByVal fromDate As Date, ByVal toDate As Date, ByVal imageId As Integer, ByVal auditType As EnumImageAuditType, ByVal userId As Integer, ByVal maxResults As Integer) As ImageAudit()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SearchImageAudits", ReplyAction:="http://tempuri.org/IManagementService/SearchImageAuditsResponse")>  _
        Function SearchImageAuditsAsync(ByVal fromDate As Date, ByVal toDate As Date, ByVal imageId As Integer, ByVal auditType As EnumImageAuditType, ByVal userId As Integer, ByVal maxResults As Integer) As System.Threading.Tasks.Task(Of ImageAudit())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SearchIndexAudits", ReplyAction:="http://tempuri.org/IManagementService/SearchIndexAuditsResponse")>  _
        Function SearchIndexAudits(ByVal fromDate As Date, ByVal toDate As Date, ByVal indexId As Integer, ByVal auditType As EnumIndexAuditType, ByVal userId As Integer, ByVal maxResults As Integer) As IndexAudit()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SearchIndexAudits", ReplyAction:="http://tempuri.org/IManagementService/SearchIndexAuditsResponse")>  _
        Function SearchIndexAuditsAsync(ByVal fromDate As Date, ByVal toDate As Date, ByVal indexId As Integer, ByVal auditType As EnumIndexAuditType, ByVal userId As Integer, ByVal maxResults As Integer) As System.Threading.Tasks.Task(Of IndexAudit())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/TryUndeleteImageAudit", ReplyAction:="http://tempuri.org/IManagementService/TryUndeleteImageAuditResponse")>  _
        Function TryUndeleteImageAudit(ByVal audit As ImageAudit, ByVal owner As String, ByVal machineName As String) As UndeleteAuditEnum
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/TryUndeleteImageAudit", ReplyAction:="http://tempuri.org/IManagementService/TryUndeleteImageAuditResponse")>  _
        Function TryUndeleteImageAuditAsync(ByVal audit As ImageAudit, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of UndeleteAuditEnum)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/UndeleteImageAuditWithOption", ReplyAction:="http://tempuri.org/IManagementService/UndeleteImageAuditWithOptionResponse")>  _
        Function UndeleteImageAuditWithOption(ByVal audit As ImageAudit, ByVal undeleteOption As UndeleteImageAuditOption, ByVal owner As String, ByVal machineName As String) As UndeleteAuditEnum
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/UndeleteImageAuditWithOption", ReplyAction:="http://tempuri.org/IManagementService/UndeleteImageAuditWithOptionResponse")>  _
        Function UndeleteImageAuditWithOptionAsync(ByVal audit As ImageAudit, ByVal undeleteOption As UndeleteImageAuditOption, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of UndeleteAuditEnum)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/UndeleteIndexAudit", ReplyAction:="http://tempuri.org/IManagementService/UndeleteIndexAuditResponse")>  _
        Function UndeleteIndexAudit(ByVal audit As IndexAudit, ByVal undeleteOption As UndeleteIndexAuditOption, ByVal owner As String, ByVal machineName As String) As UndeleteAuditEnum
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/UndeleteIndexAudit", ReplyAction:="http://tempuri.org/IManagementService/UndeleteIndexAuditResponse")>  _
        Function UndeleteIndexAuditAsync(ByVal audit As IndexAudit, ByVal undeleteOption As UndeleteIndexAuditOption, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of UndeleteAuditEnum)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetDispositionInstruction", ReplyAction:="http://tempuri.org/IManagementService/GetDispositionInstructionResponse")>  _
        Function GetDispositionInstruction(ByVal id As Integer) As DispositionInstruction
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetDispositionInstruction", ReplyAction:="http://tempuri.org/IManagementService/GetDispositionInstructionResponse")>  _
        Function GetDispositionInstructionAsync(ByVal id As Integer) As System.Threading.Tasks.Task(Of DispositionInstruction)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetDispositionInstructions", ReplyAction:="http://tempuri.org/IManagementService/GetDispositionInstructionsResponse")>  _
        Function GetDispositionInstructions() As DispositionInstruction()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetDispositionInstructions", ReplyAction:="http://tempuri.org/IManagementService/GetDispositionInstructionsResponse")>  _
        Function GetDispositionInstructionsAsync() As System.Threading.Tasks.Task(Of DispositionInstruction())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveDispositionInstruction", ReplyAction:="http://tempuri.org/IManagementService/SaveDispositionInstructionResponse")>  _
        Function SaveDispositionInstruction(ByVal request As SaveDispositionInstructionRequest) As SaveDispositionInstructionResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveDispositionInstruction", ReplyAction:="http://tempuri.org/IManagementService/SaveDispositionInstructionResponse")>  _
        Function SaveDispositionInstructionAsync(ByVal request As SaveDispositionInstructionRequest) As System.Threading.Tasks.Task(Of SaveDispositionInstructionResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteDispositionInstruction", ReplyAction:="http://tempuri.org/IManagementService/DeleteDispositionInstructionResponse")>  _
        Sub DeleteDispositionInstruction(ByVal instructionId As Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteDispositionInstruction", ReplyAction:="http://tempuri.org/IManagementService/DeleteDispositionInstructionResponse")>  _
        Function DeleteDispositionInstructionAsync(ByVal instructionId As Integer) As System.Threading.Tasks.Task
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/ValidateRetentionSchedule", ReplyAction:="http://tempuri.org/IManagementService/ValidateRetentionScheduleResponse")>  _
        Function ValidateRetentionSchedule() As RetentionSchedule()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/ValidateRetentionSchedule", ReplyAction:="http://tempuri.org/IManagementService/ValidateRetentionScheduleResponse")>  _
        Function ValidateRetentionScheduleAsync() As System.Threading.Tasks.Task(Of RetentionSchedule())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetRecordCategories", ReplyAction:="http://tempuri.org/IManagementService/GetRecordCategoriesResponse")>  _
        Function GetRecordCategories() As RecordCategory()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetRecordCategories", ReplyAction:="http://tempuri.org/IManagementService/GetRecordCategoriesResponse")>  _
        Function GetRecordCategoriesAsync() As System.Threading.Tasks.Task(Of RecordCategory())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveRecordCategory", ReplyAction:="http://tempuri.org/IManagementService/SaveRecordCategoryResponse")>  _
        Function SaveRecordCategory(ByVal request As SaveRecordCategoryRequest) As SaveRecordCategoryResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveRecordCategory", ReplyAction:="http://tempuri.org/IManagementService/SaveRecordCategoryResponse")>  _
        Function SaveRecordCategoryAsync(ByVal request As SaveRecordCategoryRequest) As System.Threading.Tasks.Task(Of SaveRecordCategoryResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteRecordCategory", ReplyAction:="http://tempuri.org/IManagementService/DeleteRecordCategoryResponse")>  _
        Sub DeleteRecordCategory(ByVal typeId As Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteRecordCategory", ReplyAction:="http://tempuri.org/IManagementService/DeleteRecordCategoryResponse")>  _
        Function DeleteRecordCategoryAsync(ByVal typeId As Integer) As System.Threading.Tasks.Task
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/FindIndexInProject", ReplyAction:="http://tempuri.org/IManagementService/FindIndexInProjectResponse")>  _
        Function FindIndexInProject(ByVal projectId As Integer, ByVal indexId As Integer) As Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/FindIndexInProject", ReplyAction:="http://tempuri.org/IManagementService/FindIndexInProjectResponse")>  _
        Function FindIndexInProjectAsync(ByVal projectId As Integer, ByVal indexId As Integer) As System.Threading.Tasks.Task(Of Boolean)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetRecordCategoriesbyDisp", ReplyAction:="http://tempuri.org/IManagementService/GetRecordCategoriesbyDispResponse")>  _
        Function GetRecordCategoriesbyDisp(ByVal DispInstID As Integer) As RecordCategory()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetRecordCategoriesbyDisp", ReplyAction:="http://tempuri.org/IManagementService/GetRecordCategoriesbyDispResponse")>  _
        Function GetRecordCategoriesbyDispAsync(ByVal DispInstID As Integer) As System.Threading.Tasks.Task(Of RecordCategory())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetExternalDataStores", ReplyAction:="http://tempuri.org/IManagementService/GetExternalDataStoresResponse")>  _
        Function GetExternalDataStores() As ExternalDataStore()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetExternalDataStores", ReplyAction:="http://tempuri.org/IManagementService/GetExternalDataStoresResponse")>  _
        Function GetExternalDataStoresAsync() As System.Threading.Tasks.Task(Of ExternalDataStore())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveExternalDataStore", ReplyAction:="http://tempuri.org/IManagementService/SaveExternalDataStoreResponse")>  _
        Function SaveExternalDataStore(ByVal request As SaveExternalDataStoreRequest) As SaveExternalDataStoreResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveExternalDataStore", ReplyAction:="http://tempuri.org/IManagementService/SaveExternalDataStoreResponse")>  _
        Function SaveExternalDataStoreAsync(ByVal request As SaveExternalDataStoreRequest) As System.Threading.Tasks.Task(Of SaveExternalDataStoreResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteExternalDataStore", ReplyAction:="http://tempuri.org/IManagementService/DeleteExternalDataStoreResponse")>  _
        Function DeleteExternalDataStore(ByVal dataStoreId As Integer) As Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteExternalDataStore", ReplyAction:="http://tempuri.org/IManagementService/DeleteExternalDataStoreResponse")>  _
        Function DeleteExternalDataStoreAsync(ByVal dataStoreId As Integer) As System.Threading.Tasks.Task(Of Boolean)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetExternalTables", ReplyAction:="http://tempuri.org/IManagementService/GetExternalTablesResponse")>  _
        Function GetExternalTables() As ExternalTable()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetExternalTables", ReplyAction:="http://tempuri.org/IManagementService/GetExternalTablesResponse")>  _
        Function GetExternalTablesAsync() As System.Threading.Tasks.Task(Of ExternalTable())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveExternalTable", ReplyAction:="http://tempuri.org/IManagementService/SaveExternalTableResponse")>  _
        Function SaveExternalTable(ByVal request As SaveExternalTableRequest) As SaveExternalTableResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveExternalTable", ReplyAction:="http://tempuri.org/IManagementService/SaveExternalTableResponse")>  _
        Function SaveExternalTableAsync(ByVal request As SaveExternalTableRequest) As System.Threading.Tasks.Task(Of SaveExternalTableResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteExternalTable", ReplyAction:="http://tempuri.org/IManagementService/DeleteExternalTableResponse")>  _
        Function DeleteExternalTable(ByVal externalTableId As Integer) As Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteExternalTable", ReplyAction:="http://tempuri.org/IManagementService/DeleteExternalTableResponse")>  _
        Function DeleteExternalTableAsync(ByVal externalTableId As Integer) As System.Threading.Tasks.Task(Of Boolean)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetExternalTableColumns", ReplyAction:="http://tempuri.org/IManagementService/GetExternalTableColumnsResponse")>  _
        Function GetExternalTableColumns() As ExternalTableColumn()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetExternalTableColumns", ReplyAction:="http://tempuri.org/IManagementService/GetExternalTableColumnsResponse")>  _
        Function GetExternalTableColumnsAsync() As System.Threading.Tasks.Task(Of ExternalTableColumn())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveExternalTableColumn", ReplyAction:="http://tempuri.org/IManagementService/SaveExternalTableColumnResponse")>  _
        Function SaveExternalTableColumn(ByVal request As SaveExternalTableColumnRequest) As SaveExternalTableColumnResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveExternalTableColumn", ReplyAction:="http://tempuri.org/IManagementService/SaveExternalTableColumnResponse")>  _
        Function SaveExternalTableColumnAsync(ByVal request As SaveExternalTableColumnRequest) As System.Threading.Tasks.Task(Of SaveExternalTableColumnResponse)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteExternalTableColumn", ReplyAction:="http://tempuri.org/IManagementService/DeleteExternalTableColumnResponse")>  _
        Function DeleteExternalTableColumn(ByVal externalColumnId As Integer) As Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteExternalTableColumn", ReplyAction:="http://tempuri.org/IManagementService/DeleteExternalTableColumnResponse")>  _
        Function DeleteExternalTableColumnAsync(ByVal externalColumnId As Integer) As System.Threading.Tasks.Task(Of Boolean)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetDefaultStoargePath", ReplyAction:="http://tempuri.org/IManagementService/GetDefaultStoargePathResponse")>  _
        Function GetDefaultStoargePath() As String
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetDefaultStoargePath", ReplyAction:="http://tempuri.org/IManagementService/GetDefaultStoargePathResponse")>  _
        Function GetDefaultStoargePathAsync() As System.Threading.Tasks.Task(Of String)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetDefaultMirrorStoargePath", ReplyAction:="http://tempuri.org/IManagementService/GetDefaultMirrorStoargePathResponse")>  _
        Function GetDefaultMirrorStoargePath() As String
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetDefaultMirrorStoargePath", ReplyAction:="http://tempuri.org/IManagementService/GetDefaultMirrorStoargePathResponse")>  _
        Function GetDefaultMirrorStoargePathAsync() As System.Threading.Tasks.Task(Of String)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetShareFolders", ReplyAction:="http://tempuri.org/IManagementService/GetShareFoldersResponse")>  _
        Function GetShareFolders() As ProjectStoragePath()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetShareFolders", ReplyAction:="http://tempuri.org/IManagementService/GetShareFoldersResponse")>  _
        Function GetShareFoldersAsync() As System.Threading.Tasks.Task(Of ProjectStoragePath())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/AnnotationCount", ReplyAction:="http://tempuri.org/IManagementService/AnnotationCountResponse")>  _
        Function AnnotationCount(ByVal CategoryID As Integer) As Integer
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/AnnotationCount", ReplyAction:="http://tempuri.org/IManagementService/AnnotationCountResponse")>  _
        Function AnnotationCountAsync(ByVal CategoryID As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/ImageCount", ReplyAction:="http://tempuri.org/IManagementService/ImageCountResponse")>  _
        Function ImageCount(ByVal ProjectID As Integer) As Integer
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/ImageCount", ReplyAction:="http://tempuri.org/IManagementService/ImageCountResponse")>  _
        Function ImageCountAsync(ByVal ProjectID As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/IndexCount", ReplyAction:="http://tempuri.org/IManagementService/IndexCountResponse")>  _
        Function IndexCount(ByVal CategoryID As Integer) As Integer
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/IndexCount", ReplyAction:="http://tempuri.org/IManagementService/IndexCountResponse")>  _
        Function IndexCountAsync(ByVal CategoryID As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/ImageStatus", ReplyAction:="http://tempuri.org/IManagementService/ImageStatusResponse")>  _
        Function ImageStatus(ByVal CategoryID As Integer, ByVal status As Integer) As Integer
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/ImageStatus", ReplyAction:="http://tempuri.org/IManagementService/ImageStatusResponse")>  _
        Function ImageStatusAsync(ByVal CategoryID As Integer, ByVal status As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/RepositorySize", ReplyAction:="http://tempuri.org/IManagementService/RepositorySizeResponse")>  _
        Function RepositorySize(ByVal CategoryID As Integer) As Integer
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/RepositorySize", ReplyAction:="http://tempuri.org/IManagementService/RepositorySizeResponse")>  _
        Function RepositorySizeAsync(ByVal CategoryID As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetMirrorIndexCount", ReplyAction:="http://tempuri.org/IManagementService/GetMirrorIndexCountResponse")>  _
        Function GetMirrorIndexCount(ByVal UniqueServerID As String, ByVal ProjectID As Integer) As Integer
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetMirrorIndexCount", ReplyAction:="http://tempuri.org/IManagementService/GetMirrorIndexCountResponse")>  _
        Function GetMirrorIndexCountAsync(ByVal UniqueServerID As String, ByVal ProjectID As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetMirrorAnnotationCount", ReplyAction:="http://tempuri.org/IManagementService/GetMirrorAnnotationCountResponse")>  _
        Function GetMirrorAnnotationCount(ByVal UniqueServerID As String, ByVal ProjectID As Integer) As Integer
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetMirrorAnnotationCount", ReplyAction:="http://tempuri.org/IManagementService/GetMirrorAnnotationCountResponse")>  _
        Function GetMirrorAnnotationCountAsync(ByVal UniqueServerID As String, ByVal ProjectID As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetMirrorImageCount", ReplyAction:="http://tempuri.org/IManagementService/GetMirrorImageCountResponse")>  _
        Function GetMirrorImageCount(ByVal UniqueServerID As String, ByVal ProjectID As Integer) As Integer
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetMirrorImageCount", ReplyAction:="http://tempuri.org/IManagementService/GetMirrorImageCountResponse")>  _
        Function GetMirrorImageCountAsync(ByVal UniqueServerID As String, ByVal ProjectID As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetMirrorObjects", ReplyAction:="http://tempuri.org/IManagementService/GetMirrorObjectsResponse")>  _
        Function GetMirrorObjects(ByVal UniqueServerID As String, ByVal ProjectID As Integer, ByVal ObjectType As Integer) As MirrorObjectTranslations()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetMirrorObjects", ReplyAction:="http://tempuri.org/IManagementService/GetMirrorObjectsResponse")>  _
        Function GetMirrorObjectsAsync(ByVal UniqueServerID As String, ByVal ProjectID As Integer, ByVal ObjectType As Integer) As System.Threading.Tasks.Task(Of MirrorObjectTranslations())
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/PurgeTempImages", ReplyAction:="http://tempuri.org/IManagementService/PurgeTempImagesResponse")>  _
        Function PurgeTempImages() As Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/PurgeTempImages", ReplyAction:="http://tempuri.org/IManagementService/PurgeTempImagesResponse")>  _
        Function PurgeTempImagesAsync() As System.Threading.Tasks.Task(Of Boolean)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/PurgeTempIndex", ReplyAction:="http://tempuri.org/IManagementService/PurgeTempIndexResponse")>  _
        Function PurgeTempIndex() As Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/PurgeTempIndex", ReplyAction:="http://tempuri.org/IManagementService/PurgeTempIndexResponse")>  _
        Function PurgeTempIndexAsync() As System.Threading.Tasks.Task(Of Boolean)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveTempIndex", ReplyAction:="http://tempuri.org/IManagementService/SaveTempIndexResponse")>  _
        Function SaveTempIndex(ByVal index As Integer) As Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveTempIndex", ReplyAction:="http://tempuri.org/IManagementService/SaveTempIndexResponse")>  _
        Function SaveTempIndexAsync(ByVal index As Integer) As System.Threading.Tasks.Task(Of Boolean)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveTempImage", ReplyAction:="http://tempuri.org/IManagementService/SaveTempImageResponse")>  _
        Function SaveTempImage(ByVal image As Integer) As Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/SaveTempImage", ReplyAction:="http://tempuri.org/IManagementService/SaveTempImageResponse")>  _
        Function SaveTempImageAsync(ByVal image As Integer) As System.Threading.Tasks.Task(Of Boolean)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/AuditSite", ReplyAction:="http://tempuri.org/IManagementService/AuditSiteResponse")>  _
        Function AuditSite(ByVal ProjectID As Integer) As Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/AuditSite", ReplyAction:="http://tempuri.org/IManagementService/AuditSiteResponse")>  _
        Function AuditSiteAsync(ByVal ProjectID As Integer) As System.Threading.Tasks.Task(Of Boolean)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/BulkInsertTempImages", ReplyAction:="http://tempuri.org/IManagementService/BulkInsertTempImagesResponse")>  _
        Function BulkInsertTempImages(ByVal Filename As String) As Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/BulkInsertTempImages", ReplyAction:="http://tempuri.org/IManagementService/BulkInsertTempImagesResponse")>  _
        Function BulkInsertTempImagesAsync(ByVal Filename As String) As System.Threading.Tasks.Task(Of Boolean)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/BulkInsertTempIndex", ReplyAction:="http://tempuri.org/IManagementService/BulkInsertTempIndexResponse")>  _
        Function BulkInsertTempIndex(ByVal Filename As String) As Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/BulkInsertTempIndex", ReplyAction:="http://tempuri.org/IManagementService/BulkInsertTempIndexResponse")>  _
        Function BulkInsertTempIndexAsync(ByVal Filename As String) As System.Threading.Tasks.Task(Of Boolean)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteTemplate", ReplyAction:="http://tempuri.org/IManagementService/DeleteTemplateResponse")>  _
        Function DeleteTemplate(ByVal templateId As Integer) As Integer
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/DeleteTemplate", ReplyAction:="http://tempuri.org/IManagementService/DeleteTemplateResponse")>  _
        Function DeleteTemplateAsync(ByVal templateId As Integer) As System.Threading.Tasks.Task(Of Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/UpdateTemplate", ReplyAction:="http://tempuri.org/IManagementService/UpdateTemplateResponse")>  _
        Function UpdateTemplate(ByVal ProjectTemplate As tblProjectTemplate) As tblProjectTemplate
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/UpdateTemplate", ReplyAction:="http://tempuri.org/IManagementService/UpdateTemplateResponse")>  _
        Function UpdateTemplateAsync(ByVal ProjectTemplate As tblProjectTemplate) As System.Threading.Tasks.Task(Of tblProjectTemplate)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetProjectTemplate", ReplyAction:="http://tempuri.org/IManagementService/GetProjectTemplateResponse")>  _
        Function GetProjectTemplate(ByVal templateId As Integer) As tblProjectTemplate()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IManagementService/GetProjectTemplate", ReplyAction:="http://tempuri.org/IManagementService/GetProjectTemplateResponse")>  _
        Function GetProjectTemplateAsync(ByVal templateId As Integer) As System.Threading.Tasks.Task(Of tblProjectTemplate())
        
    End Interface
    
End Namespace
