' Stand-in for the document server: its Management service, answering from the Store. Every kind
' it saves is kept alike by Id (Store.Save and Store.Delete).
Imports Info = DocsServer_API.InformationService
Imports Mgmt = DocsServer_API.ManagementService

''' <summary>
''' Answers the Management contract from a Store, with WCF routing every call to this single
''' instance. The generic All, Save and Delete helpers call Store.Caller and then read, save or
''' remove records of one kind by Id, and each Get, Save and Delete member wraps one of them for its
''' type. Audit searches filter the Store's audit lists and return at most maxResults: an id or user
''' of zero or less, or the None audit type, drops that filter. Undeletes move indexes and images
''' from DeletedIndexes and DeletedImages back into Indexes, restoring a deleted index before its
''' image when the option allows it, and audit each restore.
''' </summary>
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class ManagementServer
    Implements IManagementService

    Private ReadOnly mStore As Store

    Public Sub New(ByVal store As Store)
        mStore = store
    End Sub

    Private Function All(Of T)() As T()
        mStore.Caller()
        Return mStore.Kind(Of T).ToArray()
    End Function

    Private Function Save(Of T)(ByVal item As T) As T
        mStore.Caller()
        Return mStore.Save(item)
    End Function

    Private Sub Delete(Of T)(ByVal id As Integer)
        mStore.Caller()
        mStore.Delete(Of T)(id)
    End Sub

    Public Function IsUserAdministrator() As Boolean Implements IManagementService.IsUserAdministrator
        Return mStore.Administrators.Contains(mStore.Caller().Id)
    End Function

    Public Function FindIndexInProject(ByVal projectId As Integer, ByVal indexId As Integer) As Boolean Implements IManagementService.FindIndexInProject
        mStore.Caller()
        Return mStore.Indexes.Any(Function(i) i.Id = indexId AndAlso i.ProjectId = projectId)
    End Function

#Region "Audits"

    Public Function SearchImageAudits(ByVal fromDate As Date, ByVal toDate As Date, ByVal imageId As Integer, ByVal auditType As Mgmt.EnumImageAuditType, ByVal userId As Integer, ByVal maxResults As Integer) As Mgmt.ImageAudit() Implements IManagementService.SearchImageAudits
        mStore.Caller()
        Return mStore.ImageAudits.Where(Function(a) Store.InRange(a.AuditDate, fromDate, toDate) AndAlso (imageId <= 0 OrElse a.ImageId = imageId) AndAlso
                                            (auditType = Mgmt.EnumImageAuditType.None OrElse a.ImageAuditAction = auditType) AndAlso (userId <= 0 OrElse a.UserId = userId)).Take(maxResults).ToArray()
    End Function

    Public Function SearchIndexAudits(ByVal fromDate As Date, ByVal toDate As Date, ByVal indexId As Integer, ByVal auditType As Mgmt.EnumIndexAuditType, ByVal userId As Integer, ByVal maxResults As Integer) As Mgmt.IndexAudit() Implements IManagementService.SearchIndexAudits
        mStore.Caller()
        Return mStore.IndexAudits.Where(Function(a) Store.InRange(a.AuditDate, fromDate, toDate) AndAlso (indexId <= 0 OrElse a.IndexId = indexId) AndAlso
                                            (auditType = Mgmt.EnumIndexAuditType.None OrElse a.IndexAuditAction = auditType) AndAlso (userId <= 0 OrElse a.UserId = userId)).Take(maxResults).ToArray()
    End Function

    Public Function TryUndeleteImageAudit(ByVal audit As Mgmt.ImageAudit, ByVal owner As String, ByVal machineName As String) As Mgmt.UndeleteAuditEnum Implements IManagementService.TryUndeleteImageAudit
        Return UndeleteImageAuditWithOption(audit, Mgmt.UndeleteImageAuditOption.RestoreJustImage, owner, machineName)
    End Function

    ''' <summary>
    ''' Puts a deleted image back in its index. When the index is deleted too, RestoreJustImage
    ''' answers IndexIsDeleted; the other options restore the index first, with all its images
    ''' for RestoreIndexWithAllImages.
    ''' </summary>
    Public Function UndeleteImageAuditWithOption(ByVal audit As Mgmt.ImageAudit, ByVal undeleteOption As Mgmt.UndeleteImageAuditOption, ByVal owner As String, ByVal machineName As String) As Mgmt.UndeleteAuditEnum Implements IManagementService.UndeleteImageAuditWithOption
        mStore.Caller()
        Dim image As Info.Image = Nothing
        If Not mStore.DeletedImages.TryGetValue(audit.ImageId, image) Then
            Return If(mStore.Indexes.Any(Function(i) i.Images.Any(Function(m) m.Id = audit.ImageId)), Mgmt.UndeleteAuditEnum.ImageAlreadyExists, Mgmt.UndeleteAuditEnum.WrongCall)
        End If
        If Not mStore.Indexes.Any(Function(i) i.Id = image.IndexId) Then
            If Not mStore.DeletedIndexes.ContainsKey(image.IndexId) Then Return Mgmt.UndeleteAuditEnum.IndexNotFound
            If undeleteOption = Mgmt.UndeleteImageAuditOption.RestoreJustImage Then Return Mgmt.UndeleteAuditEnum.IndexIsDeleted
            Restore(mStore.DeletedIndexes(image.IndexId), undeleteOption = Mgmt.UndeleteImageAuditOption.RestoreIndexWithAllImages)
        End If
        Dim index = mStore.Index(image.IndexId)
        index.Images = index.Images.Concat({image}).ToArray()
        mStore.DeletedImages.Remove(image.Id)
        mStore.AuditImage(image, Mgmt.EnumImageAuditType.Undelete)
        Return Mgmt.UndeleteAuditEnum.Success
    End Function

    Public Function UndeleteIndexAudit(ByVal audit As Mgmt.IndexAudit, ByVal undeleteOption As Mgmt.UndeleteIndexAuditOption, ByVal owner As String, ByVal machineName As String) As Mgmt.UndeleteAuditEnum Implements IManagementService.UndeleteIndexAudit
        mStore.Caller()
        If mStore.Indexes.Any(Function(i) i.Id = audit.IndexId) Then Return Mgmt.UndeleteAuditEnum.IndexAlreadyUndeleted
        If Not mStore.DeletedIndexes.ContainsKey(audit.IndexId) Then Return Mgmt.UndeleteAuditEnum.IndexNotFound
        Restore(mStore.DeletedIndexes(audit.IndexId), undeleteOption = Mgmt.UndeleteIndexAuditOption.RestoreIndexWithAllImages)
        Return Mgmt.UndeleteAuditEnum.Success
    End Function

    ''' <summary>
    ''' Puts a deleted index back; without its images, they stay deleted for an image undelete.
    ''' </summary>
    Private Sub Restore(ByVal index As Info.Index, ByVal withImages As Boolean)
        If Not withImages Then
            For Each image In index.Images
                mStore.DeletedImages(image.Id) = image
            Next
            index.Images = New Info.Image() {}
        End If
        mStore.DeletedIndexes.Remove(index.Id)
        mStore.Indexes.Add(index)
        mStore.AuditIndex(index, Mgmt.EnumIndexAuditType.Undelete)
    End Sub

#End Region

#Region "Saved kinds"

    Public Function GetProjects() As Mgmt.Project() Implements IManagementService.GetProjects
        Return All(Of Mgmt.Project)()
    End Function

    Public Function SaveProject(ByVal request As Mgmt.SaveProjectRequest) As Mgmt.SaveProjectResponse Implements IManagementService.SaveProject
        Return New Mgmt.SaveProjectResponse(Save(request.project), request.pathsUpdated)
    End Function

    Public Function DeleteProject(ByVal projectId As Integer) As Integer Implements IManagementService.DeleteProject
        Delete(Of Mgmt.Project)(projectId)
        Return 0
    End Function

    Public Function GetUsers() As Mgmt.User() Implements IManagementService.GetUsers
        Return All(Of Mgmt.User)()
    End Function

    Public Function SaveUser(ByVal request As Mgmt.SaveUserRequest) As Mgmt.SaveUserResponse Implements IManagementService.SaveUser
        Return New Mgmt.SaveUserResponse(Save(request.user))
    End Function

    Public Sub DeleteUser(ByVal userId As Integer) Implements IManagementService.DeleteUser
        Delete(Of Mgmt.User)(userId)
    End Sub

    Public Function GetGroups() As Mgmt.Group() Implements IManagementService.GetGroups
        Return All(Of Mgmt.Group)()
    End Function

    Public Function SaveGroup(ByVal request As Mgmt.SaveGroupRequest) As Mgmt.SaveGroupResponse Implements IManagementService.SaveGroup
        Return New Mgmt.SaveGroupResponse(Save(request.group))
    End Function

    Public Sub DeleteGroup(ByVal groupId As Integer) Implements IManagementService.DeleteGroup
        Delete(Of Mgmt.Group)(groupId)
    End Sub

    Public Function GetStamps() As Mgmt.Stamp() Implements IManagementService.GetStamps
        Return All(Of Mgmt.Stamp)()
    End Function

    Public Function SaveStamp(ByVal request As Mgmt.SaveStampRequest) As Mgmt.SaveStampResponse Implements IManagementService.SaveStamp
        Return New Mgmt.SaveStampResponse(Save(request.stamp))
    End Function

    Public Sub DeleteStamp(ByVal stampId As Integer) Implements IManagementService.DeleteStamp
        Delete(Of Mgmt.Stamp)(stampId)
    End Sub

    Public Function GetDocumentTypes() As Mgmt.DocumentType() Implements IManagementService.GetDocumentTypes
        Return All(Of Mgmt.DocumentType)()
    End Function

    Public Function SaveDocumentType(ByVal request As Mgmt.SaveDocumentTypeRequest) As Mgmt.SaveDocumentTypeResponse Implements IManagementService.SaveDocumentType
        Return New Mgmt.SaveDocumentTypeResponse(Save(request.documentType))
    End Function

    Public Sub DeleteDocumentType(ByVal documentTypeId As Integer) Implements IManagementService.DeleteDocumentType
        Delete(Of Mgmt.DocumentType)(documentTypeId)
    End Sub

    Public Function GetDocumentTabs() As Mgmt.DocumentTab() Implements IManagementService.GetDocumentTabs
        Return All(Of Mgmt.DocumentTab)()
    End Function

    Public Function SaveDocumentTab(ByVal request As Mgmt.SaveDocumentTabRequest) As Mgmt.SaveDocumentTabResponse Implements IManagementService.SaveDocumentTab
        Dim saved = Save(request.documentTab)
        Return New Mgmt.SaveDocumentTabResponse(saved, saved)
    End Function

    Public Sub DeleteDocumentTab(ByVal documentTabId As Integer) Implements IManagementService.DeleteDocumentTab
        Delete(Of Mgmt.DocumentTab)(documentTabId)
    End Sub

    Public Function GetFields() As Mgmt.Field() Implements IManagementService.GetFields
        Return All(Of Mgmt.Field)()
    End Function

    Public Function SaveField(ByVal request As Mgmt.SaveFieldRequest) As Mgmt.SaveFieldResponse Implements IManagementService.SaveField
        Return New Mgmt.SaveFieldResponse(Save(request.field))
    End Function

    Public Sub DeleteField(ByVal fieldId As Integer) Implements IManagementService.DeleteField
        Delete(Of Mgmt.Field)(fieldId)
    End Sub

    Public Function GetFieldFormats() As Mgmt.FieldFormat() Implements IManagementService.GetFieldFormats
        Return All(Of Mgmt.FieldFormat)()
    End Function

    Public Function GetIndexTypes() As Mgmt.IndexType() Implements IManagementService.GetIndexTypes
        Return All(Of Mgmt.IndexType)()
    End Function

    Public Function SaveIndexType(ByVal request As Mgmt.SaveIndexTypeRequest) As Mgmt.SaveIndexTypeResponse Implements IManagementService.SaveIndexType
        Return New Mgmt.SaveIndexTypeResponse(Save(request.indexType))
    End Function

    Public Sub DeleteIndexType(ByVal indexTypeId As Integer) Implements IManagementService.DeleteIndexType
        Delete(Of Mgmt.IndexType)(indexTypeId)
    End Sub

    Public Function GetSpecifications() As Mgmt.Specification() Implements IManagementService.GetSpecifications
        Return All(Of Mgmt.Specification)()
    End Function

    Public Function SaveSpecification(ByVal request As Mgmt.SaveSpecificationRequest) As Mgmt.SaveSpecificationResponse Implements IManagementService.SaveSpecification
        Return New Mgmt.SaveSpecificationResponse(Save(request.specification))
    End Function

    Public Sub DeleteSpecification(ByVal specificationId As Integer) Implements IManagementService.DeleteSpecification
        Delete(Of Mgmt.Specification)(specificationId)
    End Sub

    Public Function GetWatermarkOptions() As Mgmt.WatermarkOptions() Implements IManagementService.GetWatermarkOptions
        Return All(Of Mgmt.WatermarkOptions)()
    End Function

    Public Function SaveWatermarkOption(ByVal request As Mgmt.SaveWatermarkOptionRequest) As Mgmt.SaveWatermarkOptionResponse Implements IManagementService.SaveWatermarkOption
        Return New Mgmt.SaveWatermarkOptionResponse(Save(request.watermark))
    End Function

    Public Sub DeleteWatermarkOption(ByVal optionId As Integer) Implements IManagementService.DeleteWatermarkOption
        Delete(Of Mgmt.WatermarkOptions)(optionId)
    End Sub

    Public Function GetMultiProjects() As Mgmt.MultiProject() Implements IManagementService.GetMultiProjects
        Return All(Of Mgmt.MultiProject)()
    End Function

    Public Function SaveMultiProject(ByVal request As Mgmt.SaveMultiProjectRequest) As Mgmt.SaveMultiProjectResponse Implements IManagementService.SaveMultiProject
        Return New Mgmt.SaveMultiProjectResponse(Save(request.project))
    End Function

    Public Sub DeleteMultiProject(ByVal projectId As Integer) Implements IManagementService.DeleteMultiProject
        Delete(Of Mgmt.MultiProject)(projectId)
    End Sub

    Public Function GetDispositionInstructions() As Mgmt.DispositionInstruction() Implements IManagementService.GetDispositionInstructions
        Return All(Of Mgmt.DispositionInstruction)()
    End Function

    Public Function SaveDispositionInstruction(ByVal request As Mgmt.SaveDispositionInstructionRequest) As Mgmt.SaveDispositionInstructionResponse Implements IManagementService.SaveDispositionInstruction
        Return New Mgmt.SaveDispositionInstructionResponse(Save(request.instruction))
    End Function

    Public Sub DeleteDispositionInstruction(ByVal instructionId As Integer) Implements IManagementService.DeleteDispositionInstruction
        Delete(Of Mgmt.DispositionInstruction)(instructionId)
    End Sub

    Public Function GetRecordCategories() As Mgmt.RecordCategory() Implements IManagementService.GetRecordCategories
        Return All(Of Mgmt.RecordCategory)()
    End Function

    Public Function SaveRecordCategory(ByVal request As Mgmt.SaveRecordCategoryRequest) As Mgmt.SaveRecordCategoryResponse Implements IManagementService.SaveRecordCategory
        Return New Mgmt.SaveRecordCategoryResponse(Save(request.category))
    End Function

    Public Sub DeleteRecordCategory(ByVal typeId As Integer) Implements IManagementService.DeleteRecordCategory
        Delete(Of Mgmt.RecordCategory)(typeId)
    End Sub

#End Region

End Class
