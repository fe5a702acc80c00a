Imports System.ServiceModel
Imports DocsServer_API.ActionService
Imports DocsServer_API.InformationService
Imports DocsServer_API.ManagementService

Namespace API

    ''' <summary>
    ''' The calls a program makes to the document server. InitServices builds the service clients;
    ''' every other member opens its call through ChangeScope, so the credentials go with it, and
    ''' hands on to one client operation. A failed call is logged with XLoggerMethods.WriteError and
    ''' answers Nothing, False or -1; calls that change something answer 0 on success.
    ''' </summary>
    Public Module Common

        ''' <summary>
        ''' Flags values are powers of two so that they combine with Or: Information Or Action is 1
        ''' + 4 = 5, and All is 1 + 2 + 4 = 7. CreateClients tests each bit with And.
        ''' </summary>
        <Flags>
        Public Enum eNumServices
            Information = 1
            Management = 2
            Action = 4
            All = Information Or Management Or Action
        End Enum

        ''' <summary>
        ''' A client is Nothing when its service was not asked for in InitServices. Any wrapper that
        ''' uses it then fails inside Run's Try, because the operation dereferences Nothing, so it
        ''' is logged and gives the failure value.
        ''' </summary>
        Private mInformation As InformationServiceClient
        Private mManagement As ManagementServiceClient
        Private mAction As ActionServiceClient
        ''' <summary>
        ''' These four settings outlive InitServices so that service_Abort can rebuild the same
        ''' clients without being given them again.
        ''' </summary>
        Private mServer As String
        Private mUseWindows As Boolean
        Private mServices As eNumServices
        Private mMaxMessageSizeMB As Integer

        ''' <summary>
        ''' Builds a client for each service asked for, at http://server plus AppConfigManager's
        ''' path, and keeps userName and password for every later call (see CredentialsManager).
        ''' </summary>
        ''' <param name="useWindows">True signs in with the Windows account of this process
        ''' (transport credentials of type Windows) instead of the user name and password.</param>
        ''' <param name="maxMessageSizeMB">The largest reply accepted, in megabytes; PDFs and
        ''' images come back inside one message, so this bounds the largest document.</param>
        ''' <returns>True when every client asked for was built.</returns>
        Public Function InitServices(ByVal server As String, ByVal userName As String, ByVal password As String, ByVal useWindows As Boolean, ByVal services As eNumServices, ByVal maxMessageSizeMB As Integer) As Boolean
            Try
                ' The settings are stored before CreateClients because it reads them from these
                ' fields. If CreateClients then throws, they stay stored and the earlier clients
                ' stay in place.
                mServer = server
                mUseWindows = useWindows
                mServices = services
                mMaxMessageSizeMB = maxMessageSizeMB
                ' The credentials go to the CredentialsManager singleton, not to the clients, so
                ' rebuilt clients need no new credentials. Owner reads the user name back from
                ' there even when useWindows is True.
                CredentialsManager.Instance.UserName = userName
                CredentialsManager.Instance.Password = password
                CreateClients()
                Return True
            Catch ex As Exception
                ' False tells the caller that no client is usable for this call; the exception
                ' itself only reaches the log.
                XLoggerMethods.WriteError(ex, False)
                Return False
            End Try
        End Function

        Private Sub CreateClients()
            ' One binding instance is shared by all three clients, so they all get the same size
            ' limits and security.
            Dim binding As New BasicHttpBinding()
            ' CLng makes the product a Long, so the multiplication cannot overflow Integer on the
            ' way: 10 MB gives 10 * 1024 * 1024 = 10485760 bytes.
            binding.MaxReceivedMessageSize = CLng(mMaxMessageSizeMB) * 1024 * 1024
            ' The reader quotas are Integer, so maxMessageSizeMB must stay below 2048. At 2048 the
            ' size is 2147483648, one above Integer.MaxValue, so CInt throws before any client is
            ' built and InitServices answers False.
            binding.ReaderQuotas.MaxStringContentLength = CInt(binding.MaxReceivedMessageSize)
            ' MaxArrayLength matters for byte arrays such as stamp image data; it is set to the
            ' whole message size so a single array may fill the reply.
            binding.ReaderQuotas.MaxArrayLength = CInt(binding.MaxReceivedMessageSize)
            ' Without Windows sign-in the binding keeps the BasicHttpBinding default security
            ' mode, None.
            If mUseWindows Then
                binding.Security.Mode = BasicHttpSecurityMode.TransportCredentialOnly
                binding.Security.Transport.ClientCredentialType = HttpClientCredentialType.Windows
            End If
            Dim root = "http://" & mServer
            ' With services = 5 (Information Or Action), 5 And 1 = 1 builds this client, while 5
            ' And 2 = 0 leaves mManagement as Nothing on the next line.
            mInformation = If((mServices And eNumServices.Information) <> 0, New InformationServiceClient(binding, New EndpointAddress(root & AppConfigManager.InformationServicePath)), Nothing)
            mManagement = If((mServices And eNumServices.Management) <> 0, New ManagementServiceClient(binding, New EndpointAddress(root & AppConfigManager.ManagementServicePath)), Nothing)
            mAction = If((mServices And eNumServices.Action) <> 0, New ActionServiceClient(binding, New EndpointAddress(root & AppConfigManager.ActionServicePath)), Nothing)
        End Sub

        ''' <summary>
        ''' Ends the calls in flight by aborting every client, then builds new ones, so the next call
        ''' works again.
        ''' </summary>
        Public Sub service_Abort()
            Try
                ' The array may hold Nothing for services not asked for, which is why each entry
                ' is tested before Abort.
                For Each client As ICommunicationObject In New ICommunicationObject() {mInformation, mManagement, mAction}
                    ' Abort drops the channel at once. A call in flight on another thread then
                    ' throws inside its own Run and answers its failure value. An aborted client
                    ' ends Closed and cannot be opened again, hence the rebuild below.
                    If client IsNot Nothing Then client.Abort()
                Next
                ' The rebuild uses the stored server, security and size settings; the credentials
                ' in CredentialsManager are untouched.
                CreateClients()
            Catch ex As Exception
                XLoggerMethods.WriteError(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' This user name goes with most index, lock and audit calls next to
        ''' Environment.MachineName, so both name who acted.
        ''' </summary>
        Private ReadOnly Property Owner As String
            Get
                Return CredentialsManager.Instance.UserName
            End Get
        End Property

        ''' <summary>
        ''' Runs operation inside a ChangeScope on client; a failure is logged and gives failed.
        ''' </summary>
        Private Function Run(Of TChannel As Class, TResult)(ByVal client As ClientBase(Of TChannel), ByVal operation As Func(Of TResult), Optional ByVal failed As TResult = Nothing) As TResult
            ' The Using sits inside the Try, so an exception from building or disposing the
            ' ChangeScope is logged the same way as one from the operation.
            Try
                Using New ChangeScope(Of TChannel)(client)
                    ' The result is computed first, then the scope is disposed, then the value is
                    ' returned; if the operation throws, the scope is still disposed before the
                    ' Catch runs.
                    Return operation()
                End Using
            Catch ex As Exception
                XLoggerMethods.WriteError(ex, False)
                ' Without an explicit failed, this is the default of TResult: Nothing for arrays
                ' and classes, False for Boolean, 0 for Integer. An Integer call that must tell
                ' failure from 0 therefore passes -1.
                Return failed
            End Try
        End Function

        ''' <summary>
        ''' Runs an operation that answers nothing: 0 on success, -1 on failure.
        ''' </summary>
        Private Function RunSub(Of TChannel As Class)(ByVal client As ClientBase(Of TChannel), ByVal operation As Action) As Integer
            ' The Action is wrapped in a Func(Of Integer) returning 0, so Run's catch returns the
            ' -1 given here whenever operation throws.
            Return Run(client, Function()
                                   operation()
                                   Return 0
                               End Function, -1)
        End Function

        ''' <summary>
        ''' Action(Of T) cannot take a ByRef parameter, so this delegate carries the ByRef through
        ''' to the management client's Save wrappers.
        ''' </summary>
        Private Delegate Sub SaveOperation(Of T)(ByRef item As T)

        ''' <summary>
        ''' Saves item through one of the management client's ByRef Save wrappers, so that item
        ''' comes back as the server saved it (a new item with its new Id): 0 on success, -1 on
        ''' failure.
        ''' </summary>
        Private Function Save(Of T)(ByRef item As T, ByVal operation As SaveOperation(Of T)) As Integer
            ' A lambda cannot capture a ByRef parameter, so item is copied into a local that the
            ' lambda can close over.
            Dim saved = item
            ' operation receives the local ByRef, so whatever the wrapper assigns lands in saved.
            Dim result = RunSub(mManagement, Sub() operation(saved))
            ' The copy back runs on failure too, so item then holds whatever saved held when the
            ' call threw.
            item = saved
            Return result
        End Function

#Region "Information service"

        ''' <summary>
        ''' Failure is also the answer when the call throws. A rejected login and a communication
        ''' error therefore look the same here; only the communication error is logged.
        ''' </summary>
        Public Function Service_Login() As InformationService.EnumAuthenticationResults
            Return Run(mInformation, Function() mInformation.Login(), InformationService.EnumAuthenticationResults.Failure)
        End Function

        Public Function service_Cabinets_Get() As InformationService.Project()
            Return Run(mInformation, Function() mInformation.GetProjects())
        End Function

        Public Function service_Cabinet_Get(ByVal cabinetId As Integer) As InformationService.Project
            Return Run(mInformation, Function() mInformation.GetProject(cabinetId))
        End Function

        Public Function service_DocumentTabs_Get(ByVal cabinetId As Integer) As InformationService.DocumentTab()
            Return Run(mInformation, Function() mInformation.GetDocumentTabs(cabinetId))
        End Function

        Public Function service_Index_Get(ByVal indexId As Integer) As InformationService.Index
            ' Owner and the machine name go with the request; the final 0 is passed through
            ' unchanged.
            Return Run(mInformation, Function() mInformation.GetIndexWithImages(indexId, Owner, Environment.MachineName, 0))
        End Function

        Public Function service_Index_Find(ByVal cabinetId As Integer, ByVal fieldValues As String()) As InformationService.Index
            Return Run(mInformation, Function() mInformation.FindIndex(cabinetId, fieldValues, Owner, Environment.MachineName))
        End Function

        Public Function service_Indexes_Find(ByVal cabinetId As Integer, ByVal fieldValues As String(), ByVal withImages As Boolean) As InformationService.Index()
            ' Both branches send the same cabinet, field values, owner and machine name;
            ' withImages only picks which server operation answers.
            If withImages Then Return Run(mInformation, Function() mInformation.FindIndexes(cabinetId, fieldValues, Owner, Environment.MachineName))
            Return Run(mInformation, Function() mInformation.FindIndexesNoImages(cabinetId, fieldValues, Owner, Environment.MachineName))
        End Function

        Public Function service_Index_FindByToken(ByVal token As String, ByVal cabinet As InformationService.Project) As InformationService.Index
            ' The cabinet goes as a whole Project object, not as an Id as in the field-value
            ' searches.
            Return Run(mInformation, Function() mInformation.FindIndexByToken(token, Owner, Environment.MachineName, cabinet))
        End Function

        Public Function service_Indexes_FindByToken(ByVal token As String, ByVal cabinet As InformationService.Project) As InformationService.Index()
            Return Run(mInformation, Function() mInformation.FindIndexesByToken(token, Owner, Environment.MachineName, cabinet))
        End Function

        Public Function service_Indexes_FindByTimeStamp(ByVal cabinetId As Integer, ByVal fieldValues As String(), ByVal fromDate As Date, ByVal toDate As Date) As InformationService.Index()
            ' fromDate and toDate are sent as given; this wrapper does not check their order.
            Return Run(mInformation, Function() mInformation.FindIndexesByTimeStamp(cabinetId, fieldValues, fromDate, toDate, Owner, Environment.MachineName))
        End Function

        Public Function service_ImagesGetAllFromId(ByVal lastId As Integer, ByVal unavailableIds As Integer()) As InformationService.Image()
            Return Run(mInformation, Function() mInformation.GetAllImagesFromId(lastId, unavailableIds))
        End Function

        ''' <summary>
        ''' Id -1 creates the index; the index comes back as the server saved it.
        ''' </summary>
        Public Function service_Index_Update(ByVal index As InformationService.Index, ByVal lockNewIndex As Boolean, ByVal returnIndex As Boolean) As InformationService.Index
            ' On failure this gives Nothing, so a caller that asked for returnIndex must test for
            ' Nothing before using the result.
            Return Run(mInformation, Function() mInformation.UpdateIndex(index, Owner, Environment.MachineName, lockNewIndex, returnIndex))
        End Function

        Public Function service_Index_Delete(ByVal indexId As Integer) As Boolean
            ' RunSub's 0 becomes True and its -1 becomes False.
            Return RunSub(mInformation, Sub() mInformation.DeleteIndex(indexId)) = 0
        End Function

        Public Function service_Index_LockTimeout() As Integer
            ' -1 is passed so a failed call cannot be mistaken for a timeout of 0.
            Return Run(mInformation, Function() mInformation.GetIndexLockTimeout(), -1)
        End Function

        Public Function service_Index_Lock(ByVal index As InformationService.Index, ByVal fake As Boolean, ByVal modifyTimeStampOnLock As Boolean) As LockStatus
            ' On failure the result is the default of LockStatus.
            Return Run(mInformation, Function() mInformation.LockIndex(index, Owner, Environment.MachineName, fake, modifyTimeStampOnLock))
        End Function

        Public Function service_Index_LockById(ByVal indexId As Integer, ByVal fake As Boolean, ByVal modifyTimeStampOnLock As Boolean) As LockStatus
            Return Run(mInformation, Function() mInformation.LockIndexById(indexId, Owner, Environment.MachineName, fake, modifyTimeStampOnLock))
        End Function

        Public Function service_Locks_Refresh(ByVal indexIds As Integer()) As Integer
            ' Locks are refreshed for Owner, so this must run under the same user name that took
            ' the locks.
            Return RunSub(mInformation, Sub() mInformation.RefreshLocks(indexIds, Owner))
        End Function

        Public Function service_Indexes_Unlock(ByVal indexIds As Integer()) As Integer
            ' As with the refresh, Owner is sent so the server can match these unlocks to the user
            ' who took the locks.
            Return RunSub(mInformation, Sub() mInformation.UnlockIndexes(indexIds, Owner))
        End Function

        ''' <summary>
        ''' The PDF of the index found by its field values, as base64.
        ''' </summary>
        ''' <param name="fullSize">True asks for the pages at their full size (documentSize 1).</param>
        Public Function service_IndexAsPdf_Get(ByVal cabinetId As Integer, ByVal fieldValues As String(), ByVal fullSize As Boolean) As String
            ' fullSize maps True to 1 and False to 0 for the documentSize argument.
            Return Run(mInformation, Function() mInformation.GetIndexAsPdf(cabinetId, fieldValues, If(fullSize, 1, 0), Environment.MachineName, String.Empty))
        End Function

        ''' <summary>
        ''' range is "cabinet|index|from|to"; the PDF of those pages comes back as base64.
        ''' </summary>
        Public Function service_PDF_GetRange(ByVal range As String) As String
            ' For the string "3|120|1|5" the server gets cabinet 3, index 120 and pages 1 to 5.
            Return Run(mInformation, Function() mInformation.GetPdfRange(range, 0))
        End Function

        Public Function service_ImageAudit_Perform(ByVal cabinetId As Integer, ByVal imageId As Integer, ByVal type As ImageAuditType, ByRef auditId As Integer) As Boolean
            ' Same copy-in, copy-out as Save, because the lambda cannot capture the ByRef auditId.
            Dim id = auditId
            Dim done = Run(mInformation, Function() mInformation.PerformImageAudit(cabinetId, imageId, type, id))
            ' auditId receives whatever id holds after the call, including after a failure.
            auditId = id
            Return done
        End Function

        Public Function service_stamp_get() As InformationService.Stamp()
            Return Run(mInformation, Function() mInformation.GetStamps())
        End Function

        Public Function service_Stamp_GetImageData(ByVal stampId As Integer) As Byte()
            Return Run(mInformation, Function() mInformation.GetStampImageData(stampId))
        End Function

        Public Function service_RetentionSchedules_Get(ByVal cabinetId As Integer) As InformationService.RetentionSchedule()
            Return Run(mInformation, Function() mInformation.GetRetentionSchedules(cabinetId))
        End Function

        Public Function service_RetentionSchedules_Update(ByVal cabinetId As Integer, ByVal schedules As InformationService.RetentionSchedule()) As Integer
            ' The whole schedule array for the cabinet is sent in one call.
            Return RunSub(mInformation, Sub() mInformation.UpdateRetentionSchedules(cabinetId, schedules))
        End Function

#End Region

#Region "Action service"

        Public Function action_Image_Import(ByVal cabinetId As Integer, ByVal fieldValues As String(), ByVal imageUrl As String) As Integer
            ' Each Action-service wrapper calls an operation that returns nothing, so each answers
            ' 0 or -1 through RunSub.
            Return RunSub(mAction, Sub() mAction.ImportImage(cabinetId, fieldValues, imageUrl))
        End Function

        Public Function action_Images_Move(ByVal cabinetId As Integer, ByVal sourceFieldValues As String(), ByVal destinationFieldValues As String()) As Integer
            ' Move and copy take the same arguments: the source field values name the images, the
            ' destination field values name where they go.
            Return RunSub(mAction, Sub() mAction.MoveImages(cabinetId, sourceFieldValues, destinationFieldValues))
        End Function

        Public Function action_Images_Copy(ByVal cabinetId As Integer, ByVal sourceFieldValues As String(), ByVal destinationFieldValues As String()) As Integer
            Return RunSub(mAction, Sub() mAction.CopyImages(cabinetId, sourceFieldValues, destinationFieldValues))
        End Function

        Public Function action_Image_Delete(ByVal cabinetId As Integer, ByVal fieldValues As String(), ByVal imageUrl As String) As Integer
            Return RunSub(mAction, Sub() mAction.DeleteImage(cabinetId, fieldValues, imageUrl))
        End Function

#End Region

#Region "Management service"

        Public Function manage_IsUserAdministrator() As Boolean
            ' False comes both from a user who is not an administrator and from a failed call.
            Return Run(mManagement, Function() mManagement.IsUserAdministrator())
        End Function

        Public Function manage_IndexInCabinet_Find(ByVal cabinetId As Integer, ByVal indexId As Integer) As Boolean
            ' As above, False does not tell "not in the cabinet" apart from a failed call.
            Return Run(mManagement, Function() mManagement.FindIndexInProject(cabinetId, indexId))
        End Function

        Public Function manage_ImageAudits_Search(ByVal fromDate As Date, ByVal toDate As Date, ByVal imageId As Integer, ByVal auditType As ManagementService.EnumImageAuditType, ByVal userId As Integer, ByVal maxResults As Integer) As ImageAudit()
            Return Run(mManagement, Function() mManagement.SearchImageAudits(fromDate, toDate, imageId, auditType, userId, maxResults))
        End Function

        Public Function manage_IndexAudits_Search(ByVal fromDate As Date, ByVal toDate As Date, ByVal indexId As Integer, ByVal auditType As ManagementService.EnumIndexAuditType, ByVal userId As Integer, ByVal maxResults As Integer) As IndexAudit()
            Return Run(mManagement, Function() mManagement.SearchIndexAudits(fromDate, toDate, indexId, auditType, userId, maxResults))
        End Function

        Public Function manage_ImageAudit_TryUndelete(ByVal audit As ImageAudit) As UndeleteAuditEnum
            ' WrongCall is the failure value for all three undelete wrappers, so a failed call
            ' reads as that result.
            Return Run(mManagement, Function() mManagement.TryUndeleteImageAudit(audit, Owner, Environment.MachineName), UndeleteAuditEnum.WrongCall)
        End Function

        Public Function manage_ImageAudit_UndeleteWithOption(ByVal audit As ImageAudit, ByVal undeleteOption As UndeleteImageAuditOption) As UndeleteAuditEnum
            Return Run(mManagement, Function() mManagement.UndeleteImageAuditWithOption(audit, undeleteOption, Owner, Environment.MachineName), UndeleteAuditEnum.WrongCall)
        End Function

        Public Function manage_IndexAudit_Undelete(ByVal audit As IndexAudit, ByVal undeleteOption As UndeleteIndexAuditOption) As UndeleteAuditEnum
            Return Run(mManagement, Function() mManagement.UndeleteIndexAudit(audit, undeleteOption, Owner, Environment.MachineName), UndeleteAuditEnum.WrongCall)
        End Function

        Public Function manage_Stamps_Get() As ManagementService.Stamp()
            Return Run(mManagement, Function() mManagement.GetStamps())
        End Function

        Public Function manage_Stamp_Save(ByRef stamp As ManagementService.Stamp) As Integer
            ' AddressOf binds to the client held in mManagement when this line runs, before Run's
            ' Try. manage_Cabinets_Save uses a lambda instead, which reads mManagement inside it.
            Return Save(stamp, AddressOf mManagement.SaveStamp)
        End Function

        Public Function manage_Stamp_Delete(ByVal stampId As Integer) As Integer
            Return RunSub(mManagement, Sub() mManagement.DeleteStamp(stampId))
        End Function

        Public Function manage_Users_Get() As ManagementService.User()
            Return Run(mManagement, Function() mManagement.GetUsers())
        End Function

        Public Function manage_User_Save(ByRef user As ManagementService.User) As Integer
            Return Save(user, AddressOf mManagement.SaveUser)
        End Function

        Public Function manage_User_Delete(ByVal userId As Integer) As Integer
            Return RunSub(mManagement, Sub() mManagement.DeleteUser(userId))
        End Function

        Public Function manage_Cabinets_Get() As ManagementService.Project()
            Return Run(mManagement, Function() mManagement.GetProjects())
        End Function

        Public Function manage_Cabinets_Save(ByRef cabinet As ManagementService.Project, ByVal pathsUpdated As Boolean) As Integer
            ' The lambda matches SaveOperation's ByRef signature and adds pathsUpdated, which
            ' SaveOperation itself has no slot for.
            Return Save(cabinet, Sub(ByRef saved As ManagementService.Project) mManagement.SaveProject(saved, pathsUpdated))
        End Function

        ''' <summary>
        ''' Answers what the server's DeleteProject answers: 0 when the cabinet was deleted.
        ''' </summary>
        Public Function manage_Cabinet_Delete(ByVal cabinetId As Integer) As Integer
            ' Run is used rather than RunSub because DeleteProject answers a code. Any nonzero
            ' code from the server passes through unchanged, and -1 marks a failed call.
            Return Run(mManagement, Function() mManagement.DeleteProject(cabinetId), -1)
        End Function

        Public Function manage_MultiCabinets_Get() As MultiProject()
            Return Run(mManagement, Function() mManagement.GetMultiProjects())
        End Function

        Public Function manage_MultiCabinet_Save(ByRef multiCabinet As MultiProject) As Integer
            ' Same Save pattern: the multi-cabinet comes back through the ByRef as the server
            ' saved it.
            Return Save(multiCabinet, AddressOf mManagement.SaveMultiProject)
        End Function

        Public Function manage_MultiCabinet_Delete(ByVal multiCabinetId As Integer) As Integer
            Return RunSub(mManagement, Sub() mManagement.DeleteMultiProject(multiCabinetId))
        End Function

        Public Function manage_WatermarkOptions_Get() As ManagementService.WatermarkOptions()
            Return Run(mManagement, Function() mManagement.GetWatermarkOptions())
        End Function

        Public Function manage_WatermarkOption_Save(ByRef watermark As ManagementService.WatermarkOptions) As Integer
            Return Save(watermark, AddressOf mManagement.SaveWatermarkOption)
        End Function

        Public Function manage_WatermarkOption_Delete(ByVal optionId As Integer) As Integer
            Return RunSub(mManagement, Sub() mManagement.DeleteWatermarkOption(optionId))
        End Function

        ''' <summary>
        ''' Groups, like the other management lists, answer Nothing when the call fails, not an
        ''' empty array.
        ''' </summary>
        Public Function manage_Groups_Get() As Group()
            Return Run(mManagement, Function() mManagement.GetGroups())
        End Function

        Public Function manage_Group_Save(ByRef group As Group) As Integer
            Return Save(group, AddressOf mManagement.SaveGroup)
        End Function

        Public Function manage_Group_Delete(ByVal groupId As Integer) As Integer
            Return RunSub(mManagement, Sub() mManagement.DeleteGroup(groupId))
        End Function

        Public Function manage_Fields_Get() As ManagementService.Field()
            Return Run(mManagement, Function() mManagement.GetFields())
        End Function

        Public Function manage_Field_Save(ByRef field As ManagementService.Field) As Integer
            Return Save(field, AddressOf mManagement.SaveField)
        End Function

        Public Function manage_Field_Delete(ByVal fieldId As Integer) As Integer
            Return RunSub(mManagement, Sub() mManagement.DeleteField(fieldId))
        End Function

        ''' <summary>
        ''' Field formats can only be read: no save or delete wrapper for them exists in this
        ''' module.
        ''' </summary>
        Public Function manage_FieldFormats_Get() As FieldFormat()
            Return Run(mManagement, Function() mManagement.GetFieldFormats())
        End Function

        Public Function manage_DocumentTypes_Get() As ManagementService.DocumentType()
            Return Run(mManagement, Function() mManagement.GetDocumentTypes())
        End Function

        Public Function manage_DocumentType_Save(ByRef documentType As ManagementService.DocumentType) As Integer
            Return Save(documentType, AddressOf mManagement.SaveDocumentType)
        End Function

        Public Function manage_DocumentType_Delete(ByVal documentTypeId As Integer) As Integer
            Return RunSub(mManagement, Sub() mManagement.DeleteDocumentType(documentTypeId))
        End Function

        Public Function manage_Specifications_Get() As ManagementService.Specification()
            Return Run(mManagement, Function() mManagement.GetSpecifications())
        End Function

        Public Function manage_Specification_Save(ByRef specification As ManagementService.Specification) As Integer
            Return Save(specification, AddressOf mManagement.SaveSpecification)
        End Function

        Public Function manage_Specification_Delete(ByVal specificationId As Integer) As Integer
            Return RunSub(mManagement, Sub() mManagement.DeleteSpecification(specificationId))
        End Function

        Public Function manage_DocumentTabs_Get() As ManagementService.DocumentTab()
            Return Run(mManagement, Function() mManagement.GetDocumentTabs())
        End Function

        Public Function manage_DocumentTab_Save(ByRef documentTab As ManagementService.DocumentTab) As Integer
            Return Save(documentTab, AddressOf mManagement.SaveDocumentTab)
        End Function

        Public Function manage_DocumentTab_Delete(ByVal documentTabId As Integer) As Integer
            Return RunSub(mManagement, Sub() mManagement.DeleteDocumentTab(documentTabId))
        End Function

        ''' <summary>
        ''' Index types follow the get, save and delete pattern of the other management types.
        ''' </summary>
        Public Function manage_IndexTypes_Get() As IndexType()
            Return Run(mManagement, Function() mManagement.GetIndexTypes())
        End Function

        Public Function manage_IndexType_Save(ByRef indexType As IndexType) As Integer
            Return Save(indexType, AddressOf mManagement.SaveIndexType)
        End Function

        Public Function manage_IndexType_Delete(ByVal indexTypeId As Integer) As Integer
            Return RunSub(mManagement, Sub() mManagement.DeleteIndexType(indexTypeId))
        End Function

        Public Function manage_DispositionInstructions_Get() As DispositionInstruction()
            Return Run(mManagement, Function() mManagement.GetDispositionInstructions())
        End Function

        ''' <summary>
        ''' The instruction comes back through the ByRef, so a new instruction carries its server Id
        ''' afterwards.
        ''' </summary>
        Public Function manage_DispositionInstruction_Save(ByRef instruction As DispositionInstruction) As Integer
            Return Save(instruction, AddressOf mManagement.SaveDispositionInstruction)
        End Function

        Public Function manage_DispositionInstruction_Delete(ByVal instructionId As Integer) As Integer
            Return RunSub(mManagement, Sub() mManagement.DeleteDispositionInstruction(instructionId))
        End Function

        Public Function manage_RecordCategories_Get() As RecordCategory()
            Return Run(mManagement, Function() mManagement.GetRecordCategories())
        End Function

        Public Function manage_RecordCategory_Save(ByRef category As RecordCategory) As Integer
            Return Save(category, AddressOf mManagement.SaveRecordCategory)
        End Function

        ''' <summary>
        ''' Like every delete here except cabinets, this goes through RunSub: 0 on success and -1 on
        ''' failure, with no server code.
        ''' </summary>
        Public Function manage_RecordCategory_Delete(ByVal categoryId As Integer) As Integer
            Return RunSub(mManagement, Sub() mManagement.DeleteRecordCategory(categoryId))
        End Function

#End Region

    End Module

End Namespace
