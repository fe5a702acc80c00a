' Stand-in for the document server: what it holds, in memory, seeded from its data file
' (DocsServerData.xml), and the rules that the three services share.
Imports DocsServer_API
Imports Info = DocsServer_API.InformationService
Imports Mgmt = DocsServer_API.ManagementService

Public Class Store

    Public ReadOnly LockTimeout As Integer
    Public ReadOnly Administrators As New HashSet(Of Integer)
    Public ReadOnly Fields As New Dictionary(Of Integer, Info.Field())
    Public ReadOnly Indexes As New List(Of Info.Index)
    Public ReadOnly Tokens As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase)
    Public ReadOnly Retention As New Dictionary(Of Integer, List(Of Info.RetentionSchedule))
    Public ReadOnly IndexAudits As New List(Of Mgmt.IndexAudit)
    Public ReadOnly ImageAudits As New List(Of Mgmt.ImageAudit)
    Public ReadOnly DeletedIndexes As New Dictionary(Of Integer, Info.Index)
    Public ReadOnly DeletedImages As New Dictionary(Of Integer, Info.Image)
    Private ReadOnly mLocks As New Dictionary(Of Integer, Held)
    Private ReadOnly mKinds As New Dictionary(Of Type, Object)
    Private mNextId As Integer = 1000

    Private Class Held
        Public Status As Info.LockStatus
        Public Since As Date
    End Class

    Public Sub New(ByVal data As XElement)
        LockTimeout = CInt(data.@lockTimeout)
        For Each u In data.<User>
            Kind(Of Mgmt.User).Add(New Mgmt.User With {.Id = CInt(u.@id), .Name = u.@name, .Password = u.@password})
            If u.@administrator = "true" Then Administrators.Add(CInt(u.@id))
        Next
        For Each c In data.<Cabinet>
            Dim id = CInt(c.@id)
            Kind(Of Mgmt.Project).Add(New Mgmt.Project With {.Id = id, .Name = c.@name})
            Fields(id) = c.<Field>.Select(Function(f, i) New Info.Field With {.Description = f.@description, .FieldIndex = i, .ProjectId = id}).ToArray()
            For Each t In c.<Tab>
                Kind(Of Mgmt.DocumentTab).Add(New Mgmt.DocumentTab With {.Id = CInt(t.@id), .Name = t.@name, .ProjectId = id})
            Next
            For Each x In c.<Index>
                Dim index = New Info.Index With {.Id = CInt(x.@id), .ProjectId = id, .FieldValues = x.@values.Split("|"c), .TimeStamp = Now, .LastModifiedTimeStamp = Now}
                index.Images = x.<Image>.Select(Function(m) New Info.Image With {.Id = CInt(m.@id), .Url = m.@url, .IndexId = index.Id, .ProjectId = id}).ToArray()
                Indexes.Add(index)
            Next
            Retention(id) = c.<Retention>.Select(Function(r) New Info.RetentionSchedule With {.Id = CInt(r.@id), .CategoryName = r.@category, .Target = r.@target, .Status = [Enum].Parse(GetType(Info.EnumRetentionStatus), r.@status)}).ToList()
        Next
        For Each t In data.<Token>
            Tokens(t.@id) = t.@values.Split("|"c)
        Next
        For Each s In data.<Stamp>
            Kind(Of Mgmt.Stamp).Add(New Mgmt.Stamp With {.Id = CInt(s.@id), .Name = s.@name})
        Next
        For Each f In data.<FieldFormat>
            Kind(Of Mgmt.FieldFormat).Add(New Mgmt.FieldFormat With {.Id = CInt(f.@id), .Name = f.@name, .FormatString = f.@format})
        Next
    End Sub

    Public Function NextId() As Integer
        Return Threading.Interlocked.Increment(mNextId)
    End Function

#Region "Users"

    ''' <summary>
    ''' Checks the user name and password that CredentialsManager put on the incoming message.
    ''' </summary>
    Public Function Login() As Info.EnumAuthenticationResults
        Dim headers = OperationContext.Current.IncomingMessageHeaders
        Dim at = headers.FindHeader("UserName", CredentialsManager.HeaderNamespace)
        If at < 0 Then Return Info.EnumAuthenticationResults.Failure
        Dim user = Kind(Of Mgmt.User).FirstOrDefault(Function(u) u.Name = headers.GetHeader(Of String)(at))
        If user Is Nothing Then Return Info.EnumAuthenticationResults.UserNotFound
        If user.Password <> headers.GetHeader(Of String)("Password", CredentialsManager.HeaderNamespace) Then Return Info.EnumAuthenticationResults.WrongPassword
        Return Info.EnumAuthenticationResults.Success
    End Function

    ''' <summary>
    ''' The user who sent the current call; any other answer of Login refuses the call.
    ''' </summary>
    Public Function Caller() As Mgmt.User
        Dim result = Login()
        If result <> Info.EnumAuthenticationResults.Success Then Throw New FaultException("Login failed: " & result.ToString())
        Dim name = OperationContext.Current.IncomingMessageHeaders.GetHeader(Of String)("UserName", CredentialsManager.HeaderNamespace)
        Return Kind(Of Mgmt.User).First(Function(u) u.Name = name)
    End Function

#End Region

#Region "Kinds of item kept by Id"

    Public Function Kind(Of T)() As List(Of T)
        If Not mKinds.ContainsKey(GetType(T)) Then mKinds(GetType(T)) = New List(Of T)
        Return DirectCast(mKinds(GetType(T)), List(Of T))
    End Function

    ''' <summary>
    ''' Id -1 (or 0) adds item with a new Id; another Id saves over that item. Returns item.
    ''' </summary>
    Public Function Save(Of T)(ByVal item As T) As T
        Dim items = Kind(Of T)()
        Dim entry As Object = item
        If entry.Id <= 0 Then
            entry.Id = NextId()
            items.Add(item)
        Else
            items(Position(items, entry.Id)) = item
        End If
        Return item
    End Function

    Public Sub Delete(Of T)(ByVal id As Integer)
        Dim items = Kind(Of T)()
        items.RemoveAt(Position(items, id))
    End Sub

    Private Function Position(Of T)(ByVal items As List(Of T), ByVal id As Integer) As Integer
        Dim at = items.FindIndex(Function(x) CObj(x).Id = id)
        If at < 0 Then Throw New FaultException(String.Format("No {0} with Id {1}.", GetType(T).Name, id))
        Return at
    End Function

    ''' <summary>
    ''' A new T with the properties of source that T has under the same name and type; how the
    ''' management and information services show the same cabinet, stamp or tab.
    ''' </summary>
    Public Shared Function Copy(Of T As New)(ByVal source As Object) As T
        Dim result As New T
        For Each member In GetType(T).GetProperties()
            Dim found = source.GetType().GetProperty(member.Name)
            If found IsNot Nothing AndAlso found.PropertyType Is member.PropertyType AndAlso member.CanWrite Then member.SetValue(result, found.GetValue(source))
        Next
        Return result
    End Function

#End Region

#Region "Indexes and locks"

    Public Function Index(ByVal indexId As Integer) As Info.Index
        Dim found = Indexes.FirstOrDefault(Function(i) i.Id = indexId)
        If found Is Nothing Then Throw New FaultException(String.Format("No index with Id {0}.", indexId))
        Return found
    End Function

    ''' <summary>
    ''' The indexes of the cabinet whose fields hold the values given; an empty or missing value
    ''' matches any. Values are compared without regard to case.
    ''' </summary>
    Public Function Find(ByVal projectId As Integer, ByVal fieldValues As String()) As IEnumerable(Of Info.Index)
        Return Indexes.Where(Function(i) i.ProjectId = projectId AndAlso
                                 Enumerable.Range(0, If(fieldValues Is Nothing, 0, fieldValues.Length)).All(
                                     Function(n) String.IsNullOrEmpty(fieldValues(n)) OrElse
                                         (n < i.FieldValues.Length AndAlso String.Equals(fieldValues(n), i.FieldValues(n), StringComparison.OrdinalIgnoreCase))))
    End Function

    ''' <summary>
    ''' The one index that the values name, for the calls that work on it.
    ''' </summary>
    Public Function Target(ByVal projectId As Integer, ByVal fieldValues As String()) As Info.Index
        Dim found = Find(projectId, fieldValues).FirstOrDefault()
        If found Is Nothing Then Throw New FaultException("No index holds the values " & String.Join("|", fieldValues))
        Return found
    End Function

    ''' <summary>
    ''' The lock on the index that someone other than owner holds and that has not timed out.
    ''' </summary>
    Public Function HeldByOther(ByVal indexId As Integer, ByVal owner As String) As Info.LockStatus
        Dim held As Held = Nothing
        If mLocks.TryGetValue(indexId, held) AndAlso held.Status.Owner <> owner AndAlso held.Since.AddMinutes(LockTimeout) > Now Then Return held.Status
        Return Nothing
    End Function

    Public Function Lock(ByVal index As Info.Index, ByVal owner As String, ByVal machineName As String, ByVal fake As Boolean, ByVal modifyTimeStampOnLock As Boolean) As Info.LockStatus
        Dim other = HeldByOther(index.Id, owner)
        If other IsNot Nothing Then Return New Info.LockStatus With {.Success = False, .Owner = other.Owner, .MachineName = other.MachineName}
        Dim status = New Info.LockStatus With {.Success = True, .Owner = owner, .MachineName = machineName}
        ' A fake lock answers whether the index could be locked, and takes no lock.
        If fake Then Return status
        mLocks(index.Id) = New Held With {.Status = status, .Since = Now}
        If modifyTimeStampOnLock Then index.LastModifiedTimeStamp = Now
        Return status
    End Function

    ''' <summary>
    ''' Refreshes (or, with release, removes) owner's locks; an index that owner does not hold
    ''' locked is a fault for a refresh and left alone by a release.
    ''' </summary>
    Public Sub Locks(ByVal indexIds As Integer(), ByVal owner As String, ByVal release As Boolean)
        For Each id In indexIds
            Dim held As Held = Nothing
            If mLocks.TryGetValue(id, held) AndAlso held.Status.Owner = owner Then
                If release Then mLocks.Remove(id) Else held.Since = Now
            ElseIf Not release Then
                Throw New FaultException(String.Format("Index {0} is not locked by {1}.", id, owner))
            End If
        Next
    End Sub

#End Region

#Region "Audits"

    Public Sub AuditIndex(ByVal index As Info.Index, ByVal action As Mgmt.EnumIndexAuditType)
        Dim user = Caller()
        IndexAudits.Add(New Mgmt.IndexAudit With {.AuditDate = Now, .IndexAuditAction = action, .IndexId = index.Id, .RelatedItemId = index.ProjectId,
                                                   .Values = String.Join("|", index.FieldValues), .UserId = user.Id, .WindowsUserName = user.Name})
    End Sub

    Public Function AuditImage(ByVal image As Info.Image, ByVal action As Mgmt.EnumImageAuditType) As Integer
        Dim user = Caller()
        ImageAudits.Add(New Mgmt.ImageAudit With {.AuditDate = Now, .ImageAuditAction = action, .ImageId = image.Id, .RelatedItemId = image.IndexId,
                                                   .UserId = user.Id, .WindowsUserName = user.Name})
        Return ImageAudits.Count
    End Function

    ''' <summary>
    ''' Whether an audit falls in the range asked for; Date.MinValue (Nothing) leaves that end open.
    ''' </summary>
    Public Shared Function InRange(ByVal auditDate As Date, ByVal fromDate As Date, ByVal toDate As Date) As Boolean
        Return auditDate >= fromDate AndAlso (toDate = Date.MinValue OrElse auditDate <= toDate)
    End Function

#End Region

End Class
