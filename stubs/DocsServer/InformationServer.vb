' Stand-in for the document server: its Information service, answering from the Store.
Imports Info = DocsServer_API.InformationService
Imports Mgmt = DocsServer_API.ManagementService

''' <summary>
''' Serves the Information contract from one Store, and InstanceContextMode.Single makes WCF route
''' every call to this one instance, so all callers share that Store. Project, tab and stamp reads
''' copy Management records into Information types, and index searches go through Store.Find. Token
''' lookups first turn a token into field values through Store.Tokens. UpdateIndex and DeleteIndex
''' refuse an index that another owner holds locked and record an audit. DeleteIndex moves the index
''' into DeletedIndexes, where the Management side's undelete finds it. Most public members call
''' Store.Caller before doing their work.
''' </summary>
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class InformationServer
    Implements IInformationService

    Private ReadOnly mStore As Store

    Public Sub New(ByVal store As Store)
        mStore = store
    End Sub

    Public Function Login() As Info.EnumAuthenticationResults Implements IInformationService.Login
        Return mStore.Login()
    End Function

    Public Function GetProjects() As Info.Project() Implements IInformationService.GetProjects
        mStore.Caller()
        Return mStore.Kind(Of Mgmt.Project).Select(Function(p) Cabinet(p)).ToArray()
    End Function

    Public Function GetProject(ByVal projectId As Integer) As Info.Project Implements IInformationService.GetProject
        mStore.Caller()
        Dim found = mStore.Kind(Of Mgmt.Project).FirstOrDefault(Function(p) p.Id = projectId)
        Return If(found Is Nothing, Nothing, Cabinet(found))
    End Function

    Private Function Cabinet(ByVal project As Mgmt.Project) As Info.Project
        Dim result = Store.Copy(Of Info.Project)(project)
        result.Fields = If(mStore.Fields.ContainsKey(project.Id), mStore.Fields(project.Id), New Info.Field() {})
        result.DocumentTabs = GetDocumentTabs(project.Id)
        Return result
    End Function

    Public Function GetDocumentTabs(ByVal projectId As Integer) As Info.DocumentTab() Implements IInformationService.GetDocumentTabs
        mStore.Caller()
        Return mStore.Kind(Of Mgmt.DocumentTab).Where(Function(t) t.ProjectId = projectId).Select(
            Function(t)
                Dim tab = Store.Copy(Of Info.DocumentTab)(t)
                tab.Description = t.Name
                Return tab
            End Function).ToArray()
    End Function

    Public Function GetIndexWithImages(ByVal indexId As Integer, ByVal owner As String, ByVal machineName As String, ByVal projectSecurity As Integer) As Info.Index Implements IInformationService.GetIndexWithImages
        mStore.Caller()
        Return mStore.Indexes.FirstOrDefault(Function(i) i.Id = indexId)
    End Function

    Public Function FindIndex(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As Info.Index Implements IInformationService.FindIndex
        mStore.Caller()
        Return mStore.Find(projectId, fieldValues).FirstOrDefault()
    End Function

    Public Function FindIndexes(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As Info.Index() Implements IInformationService.FindIndexes
        mStore.Caller()
        Return mStore.Find(projectId, fieldValues).ToArray()
    End Function

    Public Function FindIndexesNoImages(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As Info.Index() Implements IInformationService.FindIndexesNoImages
        Return FindIndexes(projectId, fieldValues, owner, machineName).Select(
            Function(i)
                Dim bare = Store.Copy(Of Info.Index)(i)
                bare.Images = Nothing
                Return bare
            End Function).ToArray()
    End Function

    ''' <summary>
    ''' A token stands for field values (see the data file's Token elements).
    ''' </summary>
    Public Function FindIndexByToken(ByVal token As String, ByVal owner As String, ByVal machineName As String, ByVal project As Info.Project) As Info.Index Implements IInformationService.FindIndexByToken
        Return FindIndexesByToken(token, owner, machineName, project).FirstOrDefault()
    End Function

    Public Function FindIndexesByToken(ByVal token As String, ByVal owner As String, ByVal machineName As String, ByVal project As Info.Project) As Info.Index() Implements IInformationService.FindIndexesByToken
        If Not mStore.Tokens.ContainsKey(token) Then Return New Info.Index() {}
        Return FindIndexes(project.Id, mStore.Tokens(token), owner, machineName)
    End Function

    Public Function FindIndexesByTimeStamp(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String) As Info.Index() Implements IInformationService.FindIndexesByTimeStamp
        Return FindIndexes(projectId, fieldValues, owner, machineName).Where(Function(i) i.LastModifiedTimeStamp >= fromDate AndAlso i.LastModifiedTimeStamp <= toDate).ToArray()
    End Function

    ''' <summary>
    ''' The images whose Id is lastId or later, less the ids given.
    ''' </summary>
    Public Function GetAllImagesFromId(ByVal lastId As Integer, ByVal unavailableIds() As Integer) As Info.Image() Implements IInformationService.GetAllImagesFromId
        mStore.Caller()
        Return mStore.Indexes.SelectMany(Function(i) i.Images).Where(Function(m) m.Id >= lastId AndAlso Not unavailableIds.Contains(m.Id)).OrderBy(Function(m) m.Id).ToArray()
    End Function

    ''' <summary>
    ''' Id -1 (or 0) creates the index; another Id changes its field values, unless someone else
    ''' holds it locked.
    ''' </summary>
    Public Function UpdateIndex(ByVal index As Info.Index, ByVal owner As String, ByVal machineName As String, ByVal lockNewIndex As Boolean, ByVal ReturnIndex As Boolean) As Info.Index Implements IInformationService.UpdateIndex
        mStore.Caller()
        Dim saved As Info.Index
        If index.Id <= 0 Then
            saved = New Info.Index With {.Id = mStore.NextId(), .ProjectId = index.ProjectId, .FieldValues = index.FieldValues, .TimeStamp = Now, .Images = New Info.Image() {}}
            mStore.Indexes.Add(saved)
            mStore.AuditIndex(saved, Mgmt.EnumIndexAuditType.Create)
            If lockNewIndex Then mStore.Lock(saved, owner, machineName, False, False)
        Else
            saved = mStore.Index(index.Id)
            Dim other = mStore.HeldByOther(saved.Id, owner)
            If other IsNot Nothing Then Throw New FaultException(String.Format("Index {0} is locked by {1}.", saved.Id, other.Owner))
            mStore.AuditIndex(saved, Mgmt.EnumIndexAuditType.Edit)
        End If
        saved.FieldValues = index.FieldValues
        saved.LastModifiedTimeStamp = Now
        Return If(ReturnIndex, saved, Nothing)
    End Function

    ''' <summary>
    ''' Removes the index and leaves an audit from which UndeleteIndexAudit restores it.
    ''' </summary>
    Public Sub DeleteIndex(ByVal indexId As Integer) Implements IInformationService.DeleteIndex
        Dim index = mStore.Index(indexId)
        Dim other = mStore.HeldByOther(indexId, mStore.Caller().Name)
        If other IsNot Nothing Then Throw New FaultException(String.Format("Index {0} is locked by {1}.", indexId, other.Owner))
        mStore.Indexes.Remove(index)
        mStore.DeletedIndexes(indexId) = index
        mStore.AuditIndex(index, Mgmt.EnumIndexAuditType.Delete)
    End Sub

    Public Function GetIndexLockTimeout() As Integer Implements IInformationService.GetIndexLockTimeout
        mStore.Caller()
        Return mStore.LockTimeout
    End Function

    Public Function LockIndex(ByVal request As Info.LockIndexRequest) As Info.LockIndexResponse Implements IInformationService.LockIndex
        mStore.Caller()
        Dim index = mStore.Index(request.index.Id)
        Dim status = mStore.Lock(index, request.owner, request.machineName, request.fake, request.modifyTimeStampOnLock)
        status.WasModifiedInTheMeantime = index.LastModifiedTimeStamp > request.index.LastModifiedTimeStamp
        Return New Info.LockIndexResponse(status, index)
    End Function

    Public Function LockIndexById(ByVal request As Info.LockIndexByIdRequest) As Info.LockIndexByIdResponse Implements IInformationService.LockIndexById
        mStore.Caller()
        Return New Info.LockIndexByIdResponse(mStore.Lock(mStore.Index(request.indexId), request.owner, request.machineName, request.fake, request.modifyTimeStampOnLock), request.indexId)
    End Function

    Public Sub RefreshLocks(ByVal indexesIds() As Integer, ByVal owner As String) Implements IInformationService.RefreshLocks
        mStore.Caller()
        mStore.Locks(indexesIds, owner, False)
    End Sub

    Public Sub UnlockIndexes(ByVal indexesIds() As Integer, ByVal owner As String) Implements IInformationService.UnlockIndexes
        mStore.Caller()
        mStore.Locks(indexesIds, owner, True)
    End Sub

    ''' <summary>
    ''' Base64 of a PDF of the index that the values find, or Nothing when none does. Rendering the
    ''' scanned pages is a document renderer's work: this PDF lists the field values and images.
    ''' </summary>
    Public Function GetIndexAsPdf(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String) As String Implements IInformationService.GetIndexAsPdf
        Dim index = FindIndex(projectId, fieldValues, Nothing, machineName)
        Return If(index Is Nothing, Nothing, Convert.ToBase64String(Pdf.Write(Describe(index, index.Images))))
    End Function

    ''' <summary>
    ''' RangeDocument is "cabinet|index|from|to": the PDF of that index's images from to to
    ''' (counted from 1).
    ''' </summary>
    Public Function GetPdfRange(ByVal RangeDocument As String, ByVal documentSize As Integer) As String Implements IInformationService.GetPdfRange
        mStore.Caller()
        Dim parts = RangeDocument.Split("|"c).Select(AddressOf Integer.Parse).ToArray()
        Dim index = mStore.Index(parts(1))
        If index.ProjectId <> parts(0) Then Throw New FaultException(String.Format("Index {0} is not in cabinet {1}.", parts(1), parts(0)))
        Return Convert.ToBase64String(Pdf.Write(Describe(index, index.Images.Skip(parts(2) - 1).Take(parts(3) - parts(2) + 1))))
    End Function

    Private Function Describe(ByVal index As Info.Index, ByVal images As IEnumerable(Of Info.Image)) As IEnumerable(Of String)
        Dim fields = mStore.Fields(index.ProjectId)
        Return fields.Select(Function(f) f.Description & ": " & index.FieldValues(f.FieldIndex)).Concat(images.Select(Function(m) "Image: " & m.Url))
    End Function

    Public Function PerformImageAudit(ByVal request As Info.PerformImageAuditRequest) As Info.PerformImageAuditResponse Implements IInformationService.PerformImageAudit
        Dim image = mStore.Indexes.Where(Function(i) i.ProjectId = request.projectId).SelectMany(Function(i) i.Images).FirstOrDefault(Function(m) m.Id = request.imageId)
        If image Is Nothing Then
            mStore.Caller()
            Return New Info.PerformImageAuditResponse(False, request.auditId)
        End If
        Return New Info.PerformImageAuditResponse(True, mStore.AuditImage(image, [Enum].Parse(GetType(Mgmt.EnumImageAuditType), request.type.ToString())))
    End Function

    Public Function GetStamps() As Info.Stamp() Implements IInformationService.GetStamps
        mStore.Caller()
        Return mStore.Kind(Of Mgmt.Stamp).Select(
            Function(s)
                Dim stamp = Store.Copy(Of Info.Stamp)(s)
                stamp.Description = s.Name
                Return stamp
            End Function).ToArray()
    End Function

    Public Function GetStampImageData(ByVal stampId As Integer) As Byte() Implements IInformationService.GetStampImageData
        mStore.Caller()
        Return mStore.Kind(Of Mgmt.Stamp).First(Function(s) s.Id = stampId).ImageData
    End Function

    Public Function GetRetentionSchedules(ByVal projectId As Integer) As Info.RetentionSchedule() Implements IInformationService.GetRetentionSchedules
        mStore.Caller()
        Return If(mStore.Retention.ContainsKey(projectId), mStore.Retention(projectId).ToArray(), New Info.RetentionSchedule() {})
    End Function

    Public Sub UpdateRetentionSchedules(ByVal projectId As Integer, ByVal schedules() As Info.RetentionSchedule) Implements IInformationService.UpdateRetentionSchedules
        mStore.Caller()
        Dim held = mStore.Retention(projectId)
        For Each schedule In schedules
            held(held.FindIndex(Function(s) s.Id = schedule.Id)) = schedule
        Next
    End Sub

End Class
