' Stand-in for the document server: the server side of the service contracts, holding only the
' operations that DocsServer_API calls. Contract names, the namespace and the parameter names
' match the library's client contracts, so the Action strings and messages are the same.
Imports Info = DocsServer_API.InformationService
Imports Mgmt = DocsServer_API.ManagementService

<ServiceContract(Name:="IInformationService", [Namespace]:="http://tempuri.org/")>
Public Interface IInformationService
    <OperationContract> Function Login() As Info.EnumAuthenticationResults
    <OperationContract> Function GetProjects() As Info.Project()
    <OperationContract> Function GetProject(ByVal projectId As Integer) As Info.Project
    <OperationContract> Function GetDocumentTabs(ByVal projectId As Integer) As Info.DocumentTab()
    <OperationContract> Function GetIndexWithImages(ByVal indexId As Integer, ByVal owner As String, ByVal machineName As String, ByVal projectSecurity As Integer) As Info.Index
    <OperationContract> Function FindIndex(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As Info.Index
    <OperationContract> Function FindIndexes(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As Info.Index()
    <OperationContract> Function FindIndexesNoImages(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As Info.Index()
    <OperationContract> Function FindIndexByToken(ByVal token As String, ByVal owner As String, ByVal machineName As String, ByVal project As Info.Project) As Info.Index
    <OperationContract> Function FindIndexesByToken(ByVal token As String, ByVal owner As String, ByVal machineName As String, ByVal project As Info.Project) As Info.Index()
    <OperationContract> Function FindIndexesByTimeStamp(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String) As Info.Index()
    <OperationContract> Function GetAllImagesFromId(ByVal lastId As Integer, ByVal unavailableIds() As Integer) As Info.Image()
    <OperationContract> Function UpdateIndex(ByVal index As Info.Index, ByVal owner As String, ByVal machineName As String, ByVal lockNewIndex As Boolean, ByVal ReturnIndex As Boolean) As Info.Index
    <OperationContract> Sub DeleteIndex(ByVal indexId As Integer)
    <OperationContract> Function GetIndexLockTimeout() As Integer
    <OperationContract> Function LockIndex(ByVal request As Info.LockIndexRequest) As Info.LockIndexResponse
    <OperationContract> Function LockIndexById(ByVal request As Info.LockIndexByIdRequest) As Info.LockIndexByIdResponse
    <OperationContract> Sub RefreshLocks(ByVal indexesIds() As Integer, ByVal owner As String)
    <OperationContract> Sub UnlockIndexes(ByVal indexesIds() As Integer, ByVal owner As String)
    <OperationContract> Function GetIndexAsPdf(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String) As String
    <OperationContract> Function GetPdfRange(ByVal RangeDocument As String, ByVal documentSize As Integer) As String
    <OperationContract> Function PerformImageAudit(ByVal request As Info.PerformImageAuditRequest) As Info.PerformImageAuditResponse
    <OperationContract> Function GetStamps() As Info.Stamp()
    <OperationContract> Function GetStampImageData(ByVal stampId As Integer) As Byte()
    <OperationContract> Function GetRetentionSchedules(ByVal projectId As Integer) As Info.RetentionSchedule()
    <OperationContract> Sub UpdateRetentionSchedules(ByVal projectId As Integer, ByVal schedules() As Info.RetentionSchedule)
End Interface

<ServiceContract(Name:="IManagementService", [Namespace]:="http://tempuri.org/")>
Public Interface IManagementService
    <OperationContract> Function IsUserAdministrator() As Boolean
    <OperationContract> Function FindIndexInProject(ByVal projectId As Integer, ByVal indexId As Integer) As Boolean
    <OperationContract> Function SearchImageAudits(ByVal fromDate As Date, ByVal toDate As Date, ByVal imageId As Integer, ByVal auditType As Mgmt.EnumImageAuditType, ByVal userId As Integer, ByVal maxResults As Integer) As Mgmt.ImageAudit()
    <OperationContract> Function SearchIndexAudits(ByVal fromDate As Date, ByVal toDate As Date, ByVal indexId As Integer, ByVal auditType As Mgmt.EnumIndexAuditType, ByVal userId As Integer, ByVal maxResults As Integer) As Mgmt.IndexAudit()
    <OperationContract> Function TryUndeleteImageAudit(ByVal audit As Mgmt.ImageAudit, ByVal owner As String, ByVal machineName As String) As Mgmt.UndeleteAuditEnum
    <OperationContract> Function UndeleteImageAuditWithOption(ByVal audit As Mgmt.ImageAudit, ByVal undeleteOption As Mgmt.UndeleteImageAuditOption, ByVal owner As String, ByVal machineName As String) As Mgmt.UndeleteAuditEnum
    <OperationContract> Function UndeleteIndexAudit(ByVal audit As Mgmt.IndexAudit, ByVal undeleteOption As Mgmt.UndeleteIndexAuditOption, ByVal owner As String, ByVal machineName As String) As Mgmt.UndeleteAuditEnum
    <OperationContract> Function GetProjects() As Mgmt.Project()
    <OperationContract> Function SaveProject(ByVal request As Mgmt.SaveProjectRequest) As Mgmt.SaveProjectResponse
    <OperationContract> Function DeleteProject(ByVal projectId As Integer) As Integer
    <OperationContract> Function GetUsers() As Mgmt.User()
    <OperationContract> Function SaveUser(ByVal request As Mgmt.SaveUserRequest) As Mgmt.SaveUserResponse
    <OperationContract> Sub DeleteUser(ByVal userId As Integer)
    <OperationContract> Function GetGroups() As Mgmt.Group()
    <OperationContract> Function SaveGroup(ByVal request As Mgmt.SaveGroupRequest) As Mgmt.SaveGroupResponse
    <OperationContract> Sub DeleteGroup(ByVal groupId As Integer)
    <OperationContract> Function GetStamps() As Mgmt.Stamp()
    <OperationContract> Function SaveStamp(ByVal request As Mgmt.SaveStampRequest) As Mgmt.SaveStampResponse
    <OperationContract> Sub DeleteStamp(ByVal stampId As Integer)
    <OperationContract> Function GetDocumentTypes() As Mgmt.DocumentType()
    <OperationContract> Function SaveDocumentType(ByVal request As Mgmt.SaveDocumentTypeRequest) As Mgmt.SaveDocumentTypeResponse
    <OperationContract> Sub DeleteDocumentType(ByVal documentTypeId As Integer)
    <OperationContract> Function GetDocumentTabs() As Mgmt.DocumentTab()
    <OperationContract> Function SaveDocumentTab(ByVal request As Mgmt.SaveDocumentTabRequest) As Mgmt.SaveDocumentTabResponse
    <OperationContract> Sub DeleteDocumentTab(ByVal documentTabId As Integer)
    <OperationContract> Function GetFields() As Mgmt.Field()
    <OperationContract> Function SaveField(ByVal request As Mgmt.SaveFieldRequest) As Mgmt.SaveFieldResponse
    <OperationContract> Sub DeleteField(ByVal fieldId As Integer)
    <OperationContract> Function GetFieldFormats() As Mgmt.FieldFormat()
    <OperationContract> Function GetIndexTypes() As Mgmt.IndexType()
    <OperationContract> Function SaveIndexType(ByVal request As Mgmt.SaveIndexTypeRequest) As Mgmt.SaveIndexTypeResponse
    <OperationContract> Sub DeleteIndexType(ByVal indexTypeId As Integer)
    <OperationContract> Function GetSpecifications() As Mgmt.Specification()
    <OperationContract> Function SaveSpecification(ByVal request As Mgmt.SaveSpecificationRequest) As Mgmt.SaveSpecificationResponse
    <OperationContract> Sub DeleteSpecification(ByVal specificationId As Integer)
    <OperationContract> Function GetWatermarkOptions() As Mgmt.WatermarkOptions()
    <OperationContract> Function SaveWatermarkOption(ByVal request As Mgmt.SaveWatermarkOptionRequest) As Mgmt.SaveWatermarkOptionResponse
    <OperationContract> Sub DeleteWatermarkOption(ByVal optionId As Integer)
    <OperationContract> Function GetMultiProjects() As Mgmt.MultiProject()
    <OperationContract> Function SaveMultiProject(ByVal request As Mgmt.SaveMultiProjectRequest) As Mgmt.SaveMultiProjectResponse
    <OperationContract> Sub DeleteMultiProject(ByVal projectId As Integer)
    <OperationContract> Function GetDispositionInstructions() As Mgmt.DispositionInstruction()
    <OperationContract> Function SaveDispositionInstruction(ByVal request As Mgmt.SaveDispositionInstructionRequest) As Mgmt.SaveDispositionInstructionResponse
    <OperationContract> Sub DeleteDispositionInstruction(ByVal instructionId As Integer)
    <OperationContract> Function GetRecordCategories() As Mgmt.RecordCategory()
    <OperationContract> Function SaveRecordCategory(ByVal request As Mgmt.SaveRecordCategoryRequest) As Mgmt.SaveRecordCategoryResponse
    <OperationContract> Sub DeleteRecordCategory(ByVal typeId As Integer)
End Interface

<ServiceContract(Name:="IActionService", [Namespace]:="http://tempuri.org/")>
Public Interface IActionService
    <OperationContract> Sub ImportImage(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal imageUrl As String)
    <OperationContract> Sub CopyImages(ByVal projectId As Integer, ByVal sourceFieldValues() As String, ByVal destinationFieldValues() As String)
    <OperationContract> Sub MoveImages(ByVal projectId As Integer, ByVal sourceFieldValues() As String, ByVal destinationFieldValues() As String)
    <OperationContract> Sub DeleteImage(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal imageUrl As String)
End Interface
