' Forwards every operation of a remote management service over the WCF channel that ClientBase
' opens on first use, so callers can administer projects, users, stamps, fields, audits, templates
' and similar records as ordinary method calls. Each contract operation appears twice, as a
' blocking method and as a Task-returning method, and both use the same channel. Saves built on
' request and response wrappers also get a ByRef helper. The helper fills the request, calls the
' interface member through a cast of Me, and writes the returned entity back into the caller's
' variable. A constructor fixes the endpoint. Once a call faults the channel, abort the instance
' and create a new one.
Imports System.ComponentModel
Imports System.ServiceModel


Namespace ManagementService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these one-line forwarders instead of
    ''' stopping inside them, so breakpoints belong in the calling code. Inheriting ClientBase(Of
    ''' IManagementService) supplies the Channel proxy, the endpoint setup, ClientCredentials and
    ''' the Open, Close and Abort lifetime. Implementing the same interface lets an instance be
    ''' passed wherever an IManagementService is expected, and through such a reference only the
    ''' interface members are visible, not the ByRef helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ManagementServiceClient
        Inherits System.ServiceModel.ClientBase(Of DocsServer_API.ManagementService.IManagementService)
        Implements DocsServer_API.ManagementService.IManagementService
        
        ''' <summary>
        ''' Uses the only client endpoint in configuration whose contract is IManagementService.
        ''' ClientBase fails with an InvalidOperationException when there is no such endpoint or
        ''' more than one, so switch to a named overload once a second endpoint is configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configuration entry whose name matches endpointConfigurationName exactly.
        ''' Binding, address and behaviors all come from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named entry but replaces its address with this
        ''' URI string, so the same settings can point at another host. The string must be an
        ''' absolute URI, or constructing the EndpointAddress throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Like the string overload, but an EndpointAddress object can also carry an identity and
        ''' headers, and the whole object replaces the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no configuration at all: binding and address come entirely from code. Endpoint
        ''' settings in the configuration file have no effect on an instance made this way.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Returns the tblProjectTemplate array for Projectid exactly as the service sent it. This
        ''' method does no filtering, caching or null handling, so callers must cope with an empty
        ''' array or Nothing.
        ''' </summary>
        Public Function GetProjectTemplates(ByVal Projectid As Integer) As DocsServer_API.ManagementService.tblProjectTemplate() Implements DocsServer_API.ManagementService.IManagementService.GetProjectTemplates
            Return MyBase.Channel.GetProjectTemplates(Projectid)
        End Function
        
        ''' <summary>
        ''' The call goes out when this method runs, and the Task completes when the reply arrives.
        ''' If the call fails, the Task faults with the same communication or fault exception that
        ''' the blocking form would throw.
        ''' </summary>
        Public Function GetProjectTemplatesAsync(ByVal Projectid As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.tblProjectTemplate()) Implements DocsServer_API.ManagementService.IManagementService.GetProjectTemplatesAsync
            Return MyBase.Channel.GetProjectTemplatesAsync(Projectid)
        End Function
        
        ''' <summary>
        ''' Takes no user argument. Whichever identity the service checks must therefore come from
        ''' the credentials and binding of this client's channel, not from anything passed here.
        ''' </summary>
        Public Function IsUserAdministrator() As Boolean Implements DocsServer_API.ManagementService.IManagementService.IsUserAdministrator
            Return MyBase.Channel.IsUserAdministrator
        End Function
        
        ''' <summary>
        ''' Await the Task before trusting the Boolean. If the channel or the service fails, the
        ''' Task ends faulted and produces no value.
        ''' </summary>
        Public Function IsUserAdministratorAsync() As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.ManagementService.IManagementService.IsUserAdministratorAsync
            Return MyBase.Channel.IsUserAdministratorAsync
        End Function
        
        ''' <summary>
        ''' Returns the service's identifier string unchanged. Nothing here checks its format or
        ''' caches it, so each call is a separate round trip.
        ''' </summary>
        Public Function GetServerUniqueId() As String Implements DocsServer_API.ManagementService.IManagementService.GetServerUniqueId
            Return MyBase.Channel.GetServerUniqueId
        End Function
        
        ''' <summary>
        ''' Same round trip as GetServerUniqueId. The Task's result is the raw String.
        ''' </summary>
        Public Function GetServerUniqueIdAsync() As System.Threading.Tasks.Task(Of String) Implements DocsServer_API.ManagementService.IManagementService.GetServerUniqueIdAsync
            Return MyBase.Channel.GetServerUniqueIdAsync
        End Function
        
        ''' <summary>
        ''' Each call deserializes a fresh Project array. Edits made to the elements stay local
        ''' until one of them is passed to SaveProject.
        ''' </summary>
        Public Function GetProjects() As DocsServer_API.ManagementService.Project() Implements DocsServer_API.ManagementService.IManagementService.GetProjects
            Return MyBase.Channel.GetProjects
        End Function
        
        ''' <summary>
        ''' The Task's result is a new Project array on every call, not shared with earlier results.
        ''' </summary>
        Public Function GetProjectsAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.Project()) Implements DocsServer_API.ManagementService.IManagementService.GetProjectsAsync
            Return MyBase.Channel.GetProjectsAsync
        End Function
        
        ''' <summary>
        ''' The contract's SaveProject takes and returns wrapper messages. EditorBrowsable Advanced
        ''' hides this overload from default IntelliSense to steer callers to the ByRef overload
        ''' below. It stays callable, and it is the member that overload reaches through the
        ''' interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveProject(ByVal request As DocsServer_API.ManagementService.SaveProjectRequest) As DocsServer_API.ManagementService.SaveProjectResponse Implements DocsServer_API.ManagementService.IManagementService.SaveProject
            Return MyBase.Channel.SaveProject(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are in-out: project and pathsUpdated go to the service inside a
        ''' SaveProjectRequest, and on return each variable is overwritten from the response. For
        ''' example, pathsUpdated passed as False comes back True if the reply says True. project
        ''' then refers to the deserialized reply object, not the instance passed in, and any other
        ''' reference to the old instance keeps the old values.
        ''' </summary>
        Public Sub SaveProject(ByRef project As DocsServer_API.ManagementService.Project, ByRef pathsUpdated As Boolean)
            Dim inValue As DocsServer_API.ManagementService.SaveProjectRequest = New DocsServer_API.ManagementService.SaveProjectRequest()
            inValue.project = project
            inValue.pathsUpdated = pathsUpdated
            ' Casting Me to IManagementService makes the call go explicitly through the interface
            ' implementation above and from there to the channel.
            Dim retVal As DocsServer_API.ManagementService.SaveProjectResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveProject(inValue)
            ' If the service call throws, control leaves before these two assignments, so the
            ' caller's project and pathsUpdated keep the values they had before the call.
            project = retVal.project
            pathsUpdated = retVal.pathsUpdated
        End Sub
        
        ''' <summary>
        ''' The async path has no ByRef helper. After awaiting, read both project and pathsUpdated
        ''' from the SaveProjectResponse and copy them back yourself.
        ''' </summary>
        Public Function SaveProjectAsync(ByVal request As DocsServer_API.ManagementService.SaveProjectRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveProjectResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveProjectAsync
            Return MyBase.Channel.SaveProjectAsync(request)
        End Function
        
        ''' <summary>
        ''' The Integer result is passed through unchanged, and its meaning is set by the service.
        ''' Zero or a negative number is not interpreted here as success or failure.
        ''' </summary>
        Public Function DeleteProject(ByVal projectId As Integer) As Integer Implements DocsServer_API.ManagementService.IManagementService.DeleteProject
            Return MyBase.Channel.DeleteProject(projectId)
        End Function
        
        ''' <summary>
        ''' The Task's Integer is the same value DeleteProject would return. Nothing is done with it
        ''' on the client side.
        ''' </summary>
        Public Function DeleteProjectAsync(ByVal projectId As Integer) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.ManagementService.IManagementService.DeleteProjectAsync
            Return MyBase.Channel.DeleteProjectAsync(projectId)
        End Function
        
        ''' <summary>
        ''' There is no paging parameter, so the whole User set returns in one message. That message
        ''' must fit within the binding's maximum received message size, which is 65,536 bytes by
        ''' default on the standard bindings; a larger reply fails with a CommunicationException.
        ''' </summary>
        Public Function GetUsers() As DocsServer_API.ManagementService.User() Implements DocsServer_API.ManagementService.IManagementService.GetUsers
            Return MyBase.Channel.GetUsers
        End Function
        
        ''' <summary>
        ''' The whole User array arrives as the Task's result in a single reply. The same
        ''' message-size limit applies as for GetUsers.
        ''' </summary>
        Public Function GetUsersAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.User()) Implements DocsServer_API.ManagementService.IManagementService.GetUsersAsync
            Return MyBase.Channel.GetUsersAsync
        End Function
        
        ''' <summary>
        ''' Declared as a Sub, so no return value reports the outcome. Failures show up only as
        ''' exceptions raised from the channel.
        ''' </summary>
        Public Sub DeleteUser(ByVal userId As Integer) Implements DocsServer_API.ManagementService.IManagementService.DeleteUser
            MyBase.Channel.DeleteUser(userId)
        End Sub
        
        ''' <summary>
        ''' Returns a non-generic Task because there is no result. Await it so that a fault from the
        ''' service is observed rather than lost.
        ''' </summary>
        Public Function DeleteUserAsync(ByVal userId As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.ManagementService.IManagementService.DeleteUserAsync
            Return MyBase.Channel.DeleteUserAsync(userId)
        End Function
        
        ''' <summary>
        ''' Implements binds this prefixed name to IManagementService.SaveUser, leaving the plain
        ''' name SaveUser for the ByRef helper below. Code holding an IManagementService reference
        ''' reaches this member, never the helper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ManagementService_IManagementService_SaveUser(ByVal request As DocsServer_API.ManagementService.SaveUserRequest) As DocsServer_API.ManagementService.SaveUserResponse Implements DocsServer_API.ManagementService.IManagementService.SaveUser
            Return MyBase.Channel.SaveUser(request)
        End Function
        
        ''' <summary>
        ''' Wraps the user in a SaveUserRequest and replaces the caller's variable with the user
        ''' from SaveUserResponse. If the response carries Nothing, the caller's variable becomes
        ''' Nothing.
        ''' </summary>
        Public Sub SaveUser(ByRef user As DocsServer_API.ManagementService.User)
            Dim inValue As DocsServer_API.ManagementService.SaveUserRequest = New DocsServer_API.ManagementService.SaveUserRequest()
            inValue.user = user
            ' Me has no SaveUser member that accepts a request wrapper. The interface cast is what
            ' routes inValue to the prefixed implementation and on to the channel.
            Dim retVal As DocsServer_API.ManagementService.SaveUserResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveUser(inValue)
            user = retVal.user
        End Sub
        
        ''' <summary>
        ''' Works on the wrappers directly. After awaiting, the saved user is in
        ''' SaveUserResponse.user.
        ''' </summary>
        Public Function SaveUserAsync(ByVal request As DocsServer_API.ManagementService.SaveUserRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveUserResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveUserAsync
            Return MyBase.Channel.SaveUserAsync(request)
        End Function
        
        ''' <summary>
        ''' Login sends no username or password. The EnumAuthenticationResults value reflects the
        ''' credentials set on this client's ClientCredentials or binding before the first call
        ''' opens the channel. ClientBase rejects changes to those credentials after the channel
        ''' opens.
        ''' </summary>
        Public Function Login() As DocsServer_API.ManagementService.EnumAuthenticationResults Implements DocsServer_API.ManagementService.IManagementService.Login
            Return MyBase.Channel.Login
        End Function
        
        ''' <summary>
        ''' Asynchronous form of Login. The credentials in effect are still those fixed when the
        ''' channel opened.
        ''' </summary>
        Public Function LoginAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.EnumAuthenticationResults) Implements DocsServer_API.ManagementService.IManagementService.LoginAsync
            Return MyBase.Channel.LoginAsync
        End Function
        
        ''' <summary>
        ''' The returned Group objects are detached copies. Changing them has no effect until one is
        ''' sent back through SaveGroup.
        ''' </summary>
        Public Function GetGroups() As DocsServer_API.ManagementService.Group() Implements DocsServer_API.ManagementService.IManagementService.GetGroups
            Return MyBase.Channel.GetGroups
        End Function
        
        ''' <summary>
        ''' Each awaited result is a separate Group array, independent of earlier calls.
        ''' </summary>
        Public Function GetGroupsAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.Group()) Implements DocsServer_API.ManagementService.IManagementService.GetGroupsAsync
            Return MyBase.Channel.GetGroupsAsync
        End Function
        
        ''' <summary>
        ''' groupId is sent as-is. What happens for an id that does not exist is decided entirely by
        ''' the service.
        ''' </summary>
        Public Sub DeleteGroup(ByVal groupId As Integer) Implements DocsServer_API.ManagementService.IManagementService.DeleteGroup
            MyBase.Channel.DeleteGroup(groupId)
        End Sub
        
        ''' <summary>
        ''' A non-generic Task. Only its completion or fault carries information.
        ''' </summary>
        Public Function DeleteGroupAsync(ByVal groupId As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.ManagementService.IManagementService.DeleteGroupAsync
            Return MyBase.Channel.DeleteGroupAsync(groupId)
        End Function
        
        ''' <summary>
        ''' The prefixed name is bound by Implements to IManagementService.SaveGroup and hidden from
        ''' IntelliSense. It exchanges SaveGroupRequest and SaveGroupResponse unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ManagementService_IManagementService_SaveGroup(ByVal request As DocsServer_API.ManagementService.SaveGroupRequest) As DocsServer_API.ManagementService.SaveGroupResponse Implements DocsServer_API.ManagementService.IManagementService.SaveGroup
            Return MyBase.Channel.SaveGroup(request)
        End Function
        
        ''' <summary>
        ''' After the save, the caller's group variable points at SaveGroupResponse.group, a
        ''' different object. A separately held reference to the original Group still shows the
        ''' values it had before the save.
        ''' </summary>
        Public Sub SaveGroup(ByRef group As DocsServer_API.ManagementService.Group)
            Dim inValue As DocsServer_API.ManagementService.SaveGroupRequest = New DocsServer_API.ManagementService.SaveGroupRequest()
            inValue.group = group
            ' An exception thrown here skips the write-back on the next line, so the caller's
            ' group variable keeps the original object.
            Dim retVal As DocsServer_API.ManagementService.SaveGroupResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveGroup(inValue)
            group = retVal.group
        End Sub
        
        ''' <summary>
        ''' Read SaveGroupResponse.group after awaiting to get what the service returned.
        ''' </summary>
        Public Function SaveGroupAsync(ByVal request As DocsServer_API.ManagementService.SaveGroupRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveGroupResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveGroupAsync
            Return MyBase.Channel.SaveGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Username and Password travel as plain String parameters in the message body, so any
        ''' protection comes from the binding's transport or message security settings. The Boolean
        ''' result is passed through without interpretation.
        ''' </summary>
        Public Function RegisterUser(ByVal Username As String, ByVal Password As String) As Boolean Implements DocsServer_API.ManagementService.IManagementService.RegisterUser
            Return MyBase.Channel.RegisterUser(Username, Password)
        End Function
        
        ''' <summary>
        ''' Same message as RegisterUser. The Task yields the service's Boolean.
        ''' </summary>
        Public Function RegisterUserAsync(ByVal Username As String, ByVal Password As String) As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.ManagementService.IManagementService.RegisterUserAsync
            Return MyBase.Channel.RegisterUserAsync(Username, Password)
        End Function
        
        ''' <summary>
        ''' Each call fetches the full Stamp array in one message.
        ''' </summary>
        Public Function GetStamps() As DocsServer_API.ManagementService.Stamp() Implements DocsServer_API.ManagementService.IManagementService.GetStamps
            Return MyBase.Channel.GetStamps
        End Function
        
        ''' <summary>
        ''' The Stamp array arrives as the Task's result.
        ''' </summary>
        Public Function GetStampsAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.Stamp()) Implements DocsServer_API.ManagementService.IManagementService.GetStampsAsync
            Return MyBase.Channel.GetStampsAsync
        End Function
        
        ''' <summary>
        ''' The stampId goes over unchecked. A missing or invalid id is handled by the service, and
        ''' any failure reaches the caller as an exception.
        ''' </summary>
        Public Sub DeleteStamp(ByVal stampId As Integer) Implements DocsServer_API.ManagementService.IManagementService.DeleteStamp
            MyBase.Channel.DeleteStamp(stampId)
        End Sub
        
        ''' <summary>
        ''' Await the Task to learn whether DeleteStamp faulted.
        ''' </summary>
        Public Function DeleteStampAsync(ByVal stampId As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.ManagementService.IManagementService.DeleteStampAsync
            Return MyBase.Channel.DeleteStampAsync(stampId)
        End Function
        
        ''' <summary>
        ''' Bound by Implements to IManagementService.SaveStamp. This is the wrapper-based member
        ''' the ByRef helper below calls through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ManagementService_IManagementService_SaveStamp(ByVal request As DocsServer_API.ManagementService.SaveStampRequest) As DocsServer_API.ManagementService.SaveStampResponse Implements DocsServer_API.ManagementService.IManagementService.SaveStamp
            Return MyBase.Channel.SaveStamp(request)
        End Function
        
        ''' <summary>
        ''' The only field copied into the request is stamp, and the only field read back is
        ''' SaveStampResponse.stamp, which overwrites the caller's variable.
        ''' </summary>
        Public Sub SaveStamp(ByRef stamp As DocsServer_API.ManagementService.Stamp)
            Dim inValue As DocsServer_API.ManagementService.SaveStampRequest = New DocsServer_API.ManagementService.SaveStampRequest()
            inValue.stamp = stamp
            ' The interface cast reaches ManagementService_IManagementService_SaveStamp above. If
            ' that call throws, the stamp assignment after it never runs.
            Dim retVal As DocsServer_API.ManagementService.SaveStampResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveStamp(inValue)
            stamp = retVal.stamp
        End Sub
        
        ''' <summary>
        ''' No ByRef form exists for the async call. Copy SaveStampResponse.stamp back yourself.
        ''' </summary>
        Public Function SaveStampAsync(ByVal request As DocsServer_API.ManagementService.SaveStampRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveStampResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveStampAsync
            Return MyBase.Channel.SaveStampAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the complete DocumentType array. Nothing here filters it.
        ''' </summary>
        Public Function GetDocumentTypes() As DocsServer_API.ManagementService.DocumentType() Implements DocsServer_API.ManagementService.IManagementService.GetDocumentTypes
            Return MyBase.Channel.GetDocumentTypes
        End Function
        
        ''' <summary>
        ''' The Task yields the same DocumentType array as the blocking call.
        ''' </summary>
        Public Function GetDocumentTypesAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.DocumentType()) Implements DocsServer_API.ManagementService.IManagementService.GetDocumentTypesAsync
            Return MyBase.Channel.GetDocumentTypesAsync
        End Function
        
        ''' <summary>
        ''' Sends only the Integer id, not the DocumentType object.
        ''' </summary>
        Public Sub DeleteDocumentType(ByVal documentTypeId As Integer) Implements DocsServer_API.ManagementService.IManagementService.DeleteDocumentType
            MyBase.Channel.DeleteDocumentType(documentTypeId)
        End Sub
        
        ''' <summary>
        ''' Completion of the Task means the service replied. A fault means the service or channel
        ''' reported an error.
        ''' </summary>
        Public Function DeleteDocumentTypeAsync(ByVal documentTypeId As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.ManagementService.IManagementService.DeleteDocumentTypeAsync
            Return MyBase.Channel.DeleteDocumentTypeAsync(documentTypeId)
        End Function
        
        ''' <summary>
        ''' The prefixed member implements IManagementService.SaveDocumentType with the wrapper
        ''' types and is hidden from IntelliSense.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ManagementService_IManagementService_SaveDocumentType(ByVal request As DocsServer_API.ManagementService.SaveDocumentTypeRequest) As DocsServer_API.ManagementService.SaveDocumentTypeResponse Implements DocsServer_API.ManagementService.IManagementService.SaveDocumentType
            Return MyBase.Channel.SaveDocumentType(request)
        End Function
        
        ''' <summary>
        ''' Puts documentType into a SaveDocumentTypeRequest, and after the call overwrites the
        ''' caller's variable with SaveDocumentTypeResponse.documentType.
        ''' </summary>
        Public Sub SaveDocumentType(ByRef documentType As DocsServer_API.ManagementService.DocumentType)
            Dim inValue As DocsServer_API.ManagementService.SaveDocumentTypeRequest = New DocsServer_API.ManagementService.SaveDocumentTypeRequest()
            inValue.documentType = documentType
            ' The call goes through the interface because the plain name SaveDocumentType on Me is
            ' this ByRef Sub.
            Dim retVal As DocsServer_API.ManagementService.SaveDocumentTypeResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveDocumentType(inValue)
            documentType = retVal.documentType
        End Sub
        
        ''' <summary>
        ''' The awaited SaveDocumentTypeResponse carries the updated documentType. The caller copies
        ''' it out.
        ''' </summary>
        Public Function SaveDocumentTypeAsync(ByVal request As DocsServer_API.ManagementService.SaveDocumentTypeRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveDocumentTypeResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveDocumentTypeAsync
            Return MyBase.Channel.SaveDocumentTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Fetches every DocumentTab in one reply. The order of the array is whatever the service
        ''' sent.
        ''' </summary>
        Public Function GetDocumentTabs() As DocsServer_API.ManagementService.DocumentTab() Implements DocsServer_API.ManagementService.IManagementService.GetDocumentTabs
            Return MyBase.Channel.GetDocumentTabs
        End Function
        
        ''' <summary>
        ''' Asynchronous DocumentTab query over the same channel.
        ''' </summary>
        Public Function GetDocumentTabsAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.DocumentTab()) Implements DocsServer_API.ManagementService.IManagementService.GetDocumentTabsAsync
            Return MyBase.Channel.GetDocumentTabsAsync
        End Function
        
        ''' <summary>
        ''' Removes by Integer id. Any effect on the order of the remaining tabs is handled by the
        ''' service, not here.
        ''' </summary>
        Public Sub DeleteDocumentTab(ByVal documentTabId As Integer) Implements DocsServer_API.ManagementService.IManagementService.DeleteDocumentTab
            MyBase.Channel.DeleteDocumentTab(documentTabId)
        End Sub
        
        ''' <summary>
        ''' Non-generic Task with no result.
        ''' </summary>
        Public Function DeleteDocumentTabAsync(ByVal documentTabId As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.ManagementService.IManagementService.DeleteDocumentTabAsync
            Return MyBase.Channel.DeleteDocumentTabAsync(documentTabId)
        End Function
        
        ''' <summary>
        ''' The prefixed name is bound to IManagementService.SaveDocumentTab. Its response carries
        ''' two values, read by the helper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ManagementService_IManagementService_SaveDocumentTab(ByVal request As DocsServer_API.ManagementService.SaveDocumentTabRequest) As DocsServer_API.ManagementService.SaveDocumentTabResponse Implements DocsServer_API.ManagementService.IManagementService.SaveDocumentTab
            Return MyBase.Channel.SaveDocumentTab(request)
        End Function
        
        ''' <summary>
        ''' Unlike most save helpers, this one is a Function. It writes retVal.documentTab back into
        ''' the ByRef argument and also returns SaveDocumentTabResult, a second DocumentTab from the
        ''' same response. This code does not compare the two, and either may be Nothing, so which
        ''' one to rely on depends on what the service puts in each.
        ''' </summary>
        Public Function SaveDocumentTab(ByRef documentTab As DocsServer_API.ManagementService.DocumentTab) As DocsServer_API.ManagementService.DocumentTab
            Dim inValue As DocsServer_API.ManagementService.SaveDocumentTabRequest = New DocsServer_API.ManagementService.SaveDocumentTabRequest()
            inValue.documentTab = documentTab
            Dim retVal As DocsServer_API.ManagementService.SaveDocumentTabResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveDocumentTab(inValue)
            ' The ByRef write-back happens before the return, so both values are set once the call
            ' succeeds. If the call throws, neither is set.
            documentTab = retVal.documentTab
            Return retVal.SaveDocumentTabResult
        End Function
        
        ''' <summary>
        ''' The awaited response exposes both documentTab and SaveDocumentTabResult. The caller must
        ''' read the one it needs.
        ''' </summary>
        Public Function SaveDocumentTabAsync(ByVal request As DocsServer_API.ManagementService.SaveDocumentTabRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveDocumentTabResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveDocumentTabAsync
            Return MyBase.Channel.SaveDocumentTabAsync(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole array in one message. Serialization keeps the element order, so the
        ''' order in documentTabs is the order the service receives.
        ''' </summary>
        Public Sub UpdateDocumentTabOrder(ByVal documentTabs() As DocsServer_API.ManagementService.DocumentTab) Implements DocsServer_API.ManagementService.IManagementService.UpdateDocumentTabOrder
            MyBase.Channel.UpdateDocumentTabOrder(documentTabs)
        End Sub
        
        ''' <summary>
        ''' Same ordered array as the blocking form. Completion only means the service replied.
        ''' </summary>
        Public Function UpdateDocumentTabOrderAsync(ByVal documentTabs() As DocsServer_API.ManagementService.DocumentTab) As System.Threading.Tasks.Task Implements DocsServer_API.ManagementService.IManagementService.UpdateDocumentTabOrderAsync
            Return MyBase.Channel.UpdateDocumentTabOrderAsync(documentTabs)
        End Function
        
        ''' <summary>
        ''' Returns the full Field array in one message.
        ''' </summary>
        Public Function GetFields() As DocsServer_API.ManagementService.Field() Implements DocsServer_API.ManagementService.IManagementService.GetFields
            Return MyBase.Channel.GetFields
        End Function
        
        ''' <summary>
        ''' The Task resolves to the same Field array the blocking call returns.
        ''' </summary>
        Public Function GetFieldsAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.Field()) Implements DocsServer_API.ManagementService.IManagementService.GetFieldsAsync
            Return MyBase.Channel.GetFieldsAsync
        End Function
        
        ''' <summary>
        ''' Only fieldId is sent. Any dependent records are the service's concern.
        ''' </summary>
        Public Sub DeleteField(ByVal fieldId As Integer) Implements DocsServer_API.ManagementService.IManagementService.DeleteField
            MyBase.Channel.DeleteField(fieldId)
        End Sub
        
        ''' <summary>
        ''' Await the Task to observe a fault from DeleteField.
        ''' </summary>
        Public Function DeleteFieldAsync(ByVal fieldId As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.ManagementService.IManagementService.DeleteFieldAsync
            Return MyBase.Channel.DeleteFieldAsync(fieldId)
        End Function
        
        ''' <summary>
        ''' Implements IManagementService.SaveField with SaveFieldRequest and SaveFieldResponse. It
        ''' is hidden from default IntelliSense.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ManagementService_IManagementService_SaveField(ByVal request As DocsServer_API.ManagementService.SaveFieldRequest) As DocsServer_API.ManagementService.SaveFieldResponse Implements DocsServer_API.ManagementService.IManagementService.SaveField
            Return MyBase.Channel.SaveField(request)
        End Function
        
        ''' <summary>
        ''' Copies field into the request and replaces the caller's variable with
        ''' SaveFieldResponse.field on success.
        ''' </summary>
        Public Sub SaveField(ByRef field As DocsServer_API.ManagementService.Field)
            Dim inValue As DocsServer_API.ManagementService.SaveFieldRequest = New DocsServer_API.ManagementService.SaveFieldRequest()
            inValue.field = field
            ' The interface cast selects the wrapper-based implementation. The line after it only
            ' runs if this call returns normally.
            Dim retVal As DocsServer_API.ManagementService.SaveFieldResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveField(inValue)
            field = retVal.field
        End Sub
        
        ''' <summary>
        ''' Use SaveFieldResponse.field from the awaited result in place of the ByRef write-back.
        ''' </summary>
        Public Function SaveFieldAsync(ByVal request As DocsServer_API.ManagementService.SaveFieldRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveFieldResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveFieldAsync
            Return MyBase.Channel.SaveFieldAsync(request)
        End Function
        
        ''' <summary>
        ''' This client has only a getter for FieldFormat, with no save or delete. The formats can
        ''' be listed here but not changed.
        ''' </summary>
        Public Function GetFieldFormats() As DocsServer_API.ManagementService.FieldFormat() Implements DocsServer_API.ManagementService.IManagementService.GetFieldFormats
            Return MyBase.Channel.GetFieldFormats
        End Function
        
        ''' <summary>
        ''' The Task's result is a FieldFormat array, read-only from this client's point of view.
        ''' </summary>
        Public Function GetFieldFormatsAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.FieldFormat()) Implements DocsServer_API.ManagementService.IManagementService.GetFieldFormatsAsync
            Return MyBase.Channel.GetFieldFormatsAsync
        End Function
        
        ''' <summary>
        ''' Returns all IndexType records in one reply.
        ''' </summary>
        Public Function GetIndexTypes() As DocsServer_API.ManagementService.IndexType() Implements DocsServer_API.ManagementService.IManagementService.GetIndexTypes
            Return MyBase.Channel.GetIndexTypes
        End Function
        
        ''' <summary>
        ''' Asynchronous IndexType query.
        ''' </summary>
        Public Function GetIndexTypesAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.IndexType()) Implements DocsServer_API.ManagementService.IManagementService.GetIndexTypesAsync
            Return MyBase.Channel.GetIndexTypesAsync
        End Function
        
        ''' <summary>
        ''' Removes by indexTypeId. No object is sent.
        ''' </summary>
        Public Sub DeleteIndexType(ByVal indexTypeId As Integer) Implements DocsServer_API.ManagementService.IManagementService.DeleteIndexType
            MyBase.Channel.DeleteIndexType(indexTypeId)
        End Sub
        
        ''' <summary>
        ''' A Task without a result. Its fault state is the only error signal.
        ''' </summary>
        Public Function DeleteIndexTypeAsync(ByVal indexTypeId As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.ManagementService.IManagementService.DeleteIndexTypeAsync
            Return MyBase.Channel.DeleteIndexTypeAsync(indexTypeId)
        End Function
        
        ''' <summary>
        ''' The prefixed member is bound to IManagementService.SaveIndexType and exchanges the
        ''' wrapper messages.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ManagementService_IManagementService_SaveIndexType(ByVal request As DocsServer_API.ManagementService.SaveIndexTypeRequest) As DocsServer_API.ManagementService.SaveIndexTypeResponse Implements DocsServer_API.ManagementService.IManagementService.SaveIndexType
            Return MyBase.Channel.SaveIndexType(request)
        End Function
        
        ''' <summary>
        ''' Sends indexType inside a SaveIndexTypeRequest and writes SaveIndexTypeResponse.indexType
        ''' back over the caller's variable.
        ''' </summary>
        Public Sub SaveIndexType(ByRef indexType As DocsServer_API.ManagementService.IndexType)
            Dim inValue As DocsServer_API.ManagementService.SaveIndexTypeRequest = New DocsServer_API.ManagementService.SaveIndexTypeRequest()
            inValue.indexType = indexType
            ' Routed through the interface because no member of Me named SaveIndexType accepts the
            ' request wrapper.
            Dim retVal As DocsServer_API.ManagementService.SaveIndexTypeResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveIndexType(inValue)
            indexType = retVal.indexType
        End Sub
        
        ''' <summary>
        ''' The awaited response holds the saved indexType. Copy it out manually.
        ''' </summary>
        Public Function SaveIndexTypeAsync(ByVal request As DocsServer_API.ManagementService.SaveIndexTypeRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveIndexTypeResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveIndexTypeAsync
            Return MyBase.Channel.SaveIndexTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Full Specification array, with no filter parameter.
        ''' </summary>
        Public Function GetSpecifications() As DocsServer_API.ManagementService.Specification() Implements DocsServer_API.ManagementService.IManagementService.GetSpecifications
            Return MyBase.Channel.GetSpecifications
        End Function
        
        ''' <summary>
        ''' The Task yields a fresh Specification array.
        ''' </summary>
        Public Function GetSpecificationsAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.Specification()) Implements DocsServer_API.ManagementService.IManagementService.GetSpecificationsAsync
            Return MyBase.Channel.GetSpecificationsAsync
        End Function
        
        ''' <summary>
        ''' Sends only specificationId. Failures surface as exceptions.
        ''' </summary>
        Public Sub DeleteSpecification(ByVal specificationId As Integer) Implements DocsServer_API.ManagementService.IManagementService.DeleteSpecification
            MyBase.Channel.DeleteSpecification(specificationId)
        End Sub
        
        ''' <summary>
        ''' Await it so that a fault is not lost.
        ''' </summary>
        Public Function DeleteSpecificationAsync(ByVal specificationId As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.ManagementService.IManagementService.DeleteSpecificationAsync
            Return MyBase.Channel.DeleteSpecificationAsync(specificationId)
        End Function
        
        ''' <summary>
        ''' The prefixed member implements IManagementService.SaveSpecification with the wrapper
        ''' types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ManagementService_IManagementService_SaveSpecification(ByVal request As DocsServer_API.ManagementService.SaveSpecificationRequest) As DocsServer_API.ManagementService.SaveSpecificationResponse Implements DocsServer_API.ManagementService.IManagementService.SaveSpecification
            Return MyBase.Channel.SaveSpecification(request)
        End Function
        
        ''' <summary>
        ''' On success, the caller's specification variable is replaced with
        ''' SaveSpecificationResponse.specification.
        ''' </summary>
        Public Sub SaveSpecification(ByRef specification As DocsServer_API.ManagementService.Specification)
            Dim inValue As DocsServer_API.ManagementService.SaveSpecificationRequest = New DocsServer_API.ManagementService.SaveSpecificationRequest()
            inValue.specification = specification
            ' A thrown exception here leaves the caller's specification untouched, because the
            ' assignment on the next line never runs.
            Dim retVal As DocsServer_API.ManagementService.SaveSpecificationResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveSpecification(inValue)
            specification = retVal.specification
        End Sub
        
        ''' <summary>
        ''' The async result is the whole SaveSpecificationResponse. Its specification field is the
        ''' saved object.
        ''' </summary>
        Public Function SaveSpecificationAsync(ByVal request As DocsServer_API.ManagementService.SaveSpecificationRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveSpecificationResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveSpecificationAsync
            Return MyBase.Channel.SaveSpecificationAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of WatermarkOptions. The type name is plural even for a single element.
        ''' </summary>
        Public Function GetWatermarkOptions() As DocsServer_API.ManagementService.WatermarkOptions() Implements DocsServer_API.ManagementService.IManagementService.GetWatermarkOptions
            Return MyBase.Channel.GetWatermarkOptions
        End Function
        
        ''' <summary>
        ''' Asynchronous form, resolving to the same array type.
        ''' </summary>
        Public Function GetWatermarkOptionsAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.WatermarkOptions()) Implements DocsServer_API.ManagementService.IManagementService.GetWatermarkOptionsAsync
            Return MyBase.Channel.GetWatermarkOptionsAsync
        End Function
        
        ''' <summary>
        ''' Removes one option by optionId.
        ''' </summary>
        Public Sub DeleteWatermarkOption(ByVal optionId As Integer) Implements DocsServer_API.ManagementService.IManagementService.DeleteWatermarkOption
            MyBase.Channel.DeleteWatermarkOption(optionId)
        End Sub
        
        ''' <summary>
        ''' Non-generic Task for the single delete.
        ''' </summary>
        Public Function DeleteWatermarkOptionAsync(ByVal optionId As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.ManagementService.IManagementService.DeleteWatermarkOptionAsync
            Return MyBase.Channel.DeleteWatermarkOptionAsync(optionId)
        End Function
        
        ''' <summary>
        ''' The prefixed member implements IManagementService.SaveWatermarkOption. Its request and
        ''' response field is named watermark, not option.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ManagementService_IManagementService_SaveWatermarkOption(ByVal request As DocsServer_API.ManagementService.SaveWatermarkOptionRequest) As DocsServer_API.ManagementService.SaveWatermarkOptionResponse Implements DocsServer_API.ManagementService.IManagementService.SaveWatermarkOption
            Return MyBase.Channel.SaveWatermarkOption(request)
        End Function
        
        ''' <summary>
        ''' Copies the WatermarkOptions object into SaveWatermarkOptionRequest.watermark and
        ''' overwrites the caller's variable with the response's watermark.
        ''' </summary>
        Public Sub SaveWatermarkOption(ByRef watermark As DocsServer_API.ManagementService.WatermarkOptions)
            Dim inValue As DocsServer_API.ManagementService.SaveWatermarkOptionRequest = New DocsServer_API.ManagementService.SaveWatermarkOptionRequest()
            inValue.watermark = watermark
            ' The interface cast reaches the implementation above. The write-back on the next line
            ' depends on this call returning normally.
            Dim retVal As DocsServer_API.ManagementService.SaveWatermarkOptionResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveWatermarkOption(inValue)
            watermark = retVal.watermark
        End Sub
        
        ''' <summary>
        ''' Read SaveWatermarkOptionResponse.watermark after awaiting.
        ''' </summary>
        Public Function SaveWatermarkOptionAsync(ByVal request As DocsServer_API.ManagementService.SaveWatermarkOptionRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveWatermarkOptionResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveWatermarkOptionAsync
            Return MyBase.Channel.SaveWatermarkOptionAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns every MultiProject in one reply. These are a separate type from the Project
        ''' array returned by GetProjects.
        ''' </summary>
        Public Function GetMultiProjects() As DocsServer_API.ManagementService.MultiProject() Implements DocsServer_API.ManagementService.IManagementService.GetMultiProjects
            Return MyBase.Channel.GetMultiProjects
        End Function
        
        ''' <summary>
        ''' The Task yields the MultiProject array.
        ''' </summary>
        Public Function GetMultiProjectsAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.MultiProject()) Implements DocsServer_API.ManagementService.IManagementService.GetMultiProjectsAsync
            Return MyBase.Channel.GetMultiProjectsAsync
        End Function
        
        ''' <summary>
        ''' The prefixed member is bound to IManagementService.SaveMultiProject. Its request field
        ''' is named project but holds a MultiProject.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ManagementService_IManagementService_SaveMultiProject(ByVal request As DocsServer_API.ManagementService.SaveMultiProjectRequest) As DocsServer_API.ManagementService.SaveMultiProjectResponse Implements DocsServer_API.ManagementService.IManagementService.SaveMultiProject
            Return MyBase.Channel.SaveMultiProject(request)
        End Function
        
        ''' <summary>
        ''' Unlike SaveProject, there is no pathsUpdated flag. Only project goes into the request,
        ''' and only project is written back from SaveMultiProjectResponse.
        ''' </summary>
        Public Sub SaveMultiProject(ByRef project As DocsServer_API.ManagementService.MultiProject)
            Dim inValue As DocsServer_API.ManagementService.SaveMultiProjectRequest = New DocsServer_API.ManagementService.SaveMultiProjectRequest()
            inValue.project = project
            ' Routed through the interface cast. If the call throws, project keeps its old
            ' reference.
            Dim retVal As DocsServer_API.ManagementService.SaveMultiProjectResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveMultiProject(inValue)
            project = retVal.project
        End Sub
        
        ''' <summary>
        ''' The awaited SaveMultiProjectResponse.project is the saved MultiProject.
        ''' </summary>
        Public Function SaveMultiProjectAsync(ByVal request As DocsServer_API.ManagementService.SaveMultiProjectRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveMultiProjectResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveMultiProjectAsync
            Return MyBase.Channel.SaveMultiProjectAsync(request)
        End Function
        
        ''' <summary>
        ''' DeleteMultiProject returns nothing, whereas DeleteProject returns an Integer. Its
        ''' outcome is known only by whether it throws.
        ''' </summary>
        Public Sub DeleteMultiProject(ByVal projectId As Integer) Implements DocsServer_API.ManagementService.IManagementService.DeleteMultiProject
            MyBase.Channel.DeleteMultiProject(projectId)
        End Sub
        
        ''' <summary>
        ''' Non-generic Task, so only completion or fault is reported.
        ''' </summary>
        Public Function DeleteMultiProjectAsync(ByVal projectId As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.ManagementService.IManagementService.DeleteMultiProjectAsync
            Return MyBase.Channel.DeleteMultiProjectAsync(projectId)
        End Function
        
        ''' <summary>
        ''' All six filters go to the service unchanged. This client does not check that fromDate
        ''' precedes toDate and does not clamp maxResults, so the handling of zero ids or a zero
        ''' maxResults is up to the service.
        ''' </summary>
        Public Function SearchImageAudits(ByVal fromDate As Date, ByVal toDate As Date, ByVal imageId As Integer, ByVal auditType As DocsServer_API.ManagementService.EnumImageAuditType, ByVal userId As Integer, ByVal maxResults As Integer) As DocsServer_API.ManagementService.ImageAudit() Implements DocsServer_API.ManagementService.IManagementService.SearchImageAudits
            Return MyBase.Channel.SearchImageAudits(fromDate, toDate, imageId, auditType, userId, maxResults)
        End Function
        
        ''' <summary>
        ''' The dates are sent as given, with no conversion by this wrapper. The Task resolves to
        ''' the ImageAudit array.
        ''' </summary>
        Public Function SearchImageAuditsAsync(ByVal fromDate As Date, ByVal toDate As Date, ByVal imageId As Integer, ByVal auditType As DocsServer_API.ManagementService.EnumImageAuditType, ByVal userId As Integer, ByVal maxResults As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.ImageAudit()) Implements DocsServer_API.ManagementService.IManagementService.SearchImageAuditsAsync
            Return MyBase.Channel.SearchImageAuditsAsync(fromDate, toDate, imageId, auditType, userId, maxResults)
        End Function
        
        ''' <summary>
        ''' Same shape as SearchImageAudits, but it filters by indexId with an EnumIndexAuditType
        ''' and returns IndexAudit records.
        ''' </summary>
        Public Function SearchIndexAudits(ByVal fromDate As Date, ByVal toDate As Date, ByVal indexId As Integer, ByVal auditType As DocsServer_API.ManagementService.EnumIndexAuditType, ByVal userId As Integer, ByVal maxResults As Integer) As DocsServer_API.ManagementService.IndexAudit() Implements DocsServer_API.ManagementService.IManagementService.SearchIndexAudits
            Return MyBase.Channel.SearchIndexAudits(fromDate, toDate, indexId, auditType, userId, maxResults)
        End Function
        
        ''' <summary>
        ''' Asynchronous index-audit search with the same positional argument order.
        ''' </summary>
        Public Function SearchIndexAuditsAsync(ByVal fromDate As Date, ByVal toDate As Date, ByVal indexId As Integer, ByVal auditType As DocsServer_API.ManagementService.EnumIndexAuditType, ByVal userId As Integer, ByVal maxResults As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.IndexAudit()) Implements DocsServer_API.ManagementService.IManagementService.SearchIndexAuditsAsync
            Return MyBase.Channel.SearchIndexAuditsAsync(fromDate, toDate, indexId, auditType, userId, maxResults)
        End Function
        
        ''' <summary>
        ''' Sends the whole ImageAudit object back, not just an id, along with the owner and
        ''' machineName strings. The UndeleteAuditEnum outcome is passed through untouched.
        ''' </summary>
        Public Function TryUndeleteImageAudit(ByVal audit As DocsServer_API.ManagementService.ImageAudit, ByVal owner As String, ByVal machineName As String) As DocsServer_API.ManagementService.UndeleteAuditEnum Implements DocsServer_API.ManagementService.IManagementService.TryUndeleteImageAudit
            Return MyBase.Channel.TryUndeleteImageAudit(audit, owner, machineName)
        End Function
        
        ''' <summary>
        ''' The Task's result is the UndeleteAuditEnum value from the service.
        ''' </summary>
        Public Function TryUndeleteImageAuditAsync(ByVal audit As DocsServer_API.ManagementService.ImageAudit, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.UndeleteAuditEnum) Implements DocsServer_API.ManagementService.IManagementService.TryUndeleteImageAuditAsync
            Return MyBase.Channel.TryUndeleteImageAuditAsync(audit, owner, machineName)
        End Function
        
        ''' <summary>
        ''' Same arguments as TryUndeleteImageAudit, with undeleteOption inserted second. Callers
        ''' passing arguments by position must keep that order.
        ''' </summary>
        Public Function UndeleteImageAuditWithOption(ByVal audit As DocsServer_API.ManagementService.ImageAudit, ByVal undeleteOption As DocsServer_API.ManagementService.UndeleteImageAuditOption, ByVal owner As String, ByVal machineName As String) As DocsServer_API.ManagementService.UndeleteAuditEnum Implements DocsServer_API.ManagementService.IManagementService.UndeleteImageAuditWithOption
            Return MyBase.Channel.UndeleteImageAuditWithOption(audit, undeleteOption, owner, machineName)
        End Function
        
        ''' <summary>
        ''' Asynchronous form. The argument order is still audit, option, owner, machineName.
        ''' </summary>
        Public Function UndeleteImageAuditWithOptionAsync(ByVal audit As DocsServer_API.ManagementService.ImageAudit, ByVal undeleteOption As DocsServer_API.ManagementService.UndeleteImageAuditOption, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.UndeleteAuditEnum) Implements DocsServer_API.ManagementService.IManagementService.UndeleteImageAuditWithOptionAsync
            Return MyBase.Channel.UndeleteImageAuditWithOptionAsync(audit, undeleteOption, owner, machineName)
        End Function
        
        ''' <summary>
        ''' The index counterpart takes an IndexAudit and an UndeleteIndexAuditOption. This client
        ''' has no Try variant for index audits.
        ''' </summary>
        Public Function UndeleteIndexAudit(ByVal audit As DocsServer_API.ManagementService.IndexAudit, ByVal undeleteOption As DocsServer_API.ManagementService.UndeleteIndexAuditOption, ByVal owner As String, ByVal machineName As String) As DocsServer_API.ManagementService.UndeleteAuditEnum Implements DocsServer_API.ManagementService.IManagementService.UndeleteIndexAudit
            Return MyBase.Channel.UndeleteIndexAudit(audit, undeleteOption, owner, machineName)
        End Function
        
        ''' <summary>
        ''' Resolves to an UndeleteAuditEnum, exactly as the blocking form returns.
        ''' </summary>
        Public Function UndeleteIndexAuditAsync(ByVal audit As DocsServer_API.ManagementService.IndexAudit, ByVal undeleteOption As DocsServer_API.ManagementService.UndeleteIndexAuditOption, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.UndeleteAuditEnum) Implements DocsServer_API.ManagementService.IManagementService.UndeleteIndexAuditAsync
            Return MyBase.Channel.UndeleteIndexAuditAsync(audit, undeleteOption, owner, machineName)
        End Function
        
        ''' <summary>
        ''' Returns a single DispositionInstruction for id, or Nothing if the service sends no
        ''' object. Callers should check before use.
        ''' </summary>
        Public Function GetDispositionInstruction(ByVal id As Integer) As DocsServer_API.ManagementService.DispositionInstruction Implements DocsServer_API.ManagementService.IManagementService.GetDispositionInstruction
            Return MyBase.Channel.GetDispositionInstruction(id)
        End Function
        
        ''' <summary>
        ''' The awaited value may likewise be Nothing.
        ''' </summary>
        Public Function GetDispositionInstructionAsync(ByVal id As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.DispositionInstruction) Implements DocsServer_API.ManagementService.IManagementService.GetDispositionInstructionAsync
            Return MyBase.Channel.GetDispositionInstructionAsync(id)
        End Function
        
        ''' <summary>
        ''' The plural form returns every DispositionInstruction with no filter.
        ''' </summary>
        Public Function GetDispositionInstructions() As DocsServer_API.ManagementService.DispositionInstruction() Implements DocsServer_API.ManagementService.IManagementService.GetDispositionInstructions
            Return MyBase.Channel.GetDispositionInstructions
        End Function
        
        ''' <summary>
        ''' Asynchronous form, resolving to the whole array.
        ''' </summary>
        Public Function GetDispositionInstructionsAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.DispositionInstruction()) Implements DocsServer_API.ManagementService.IManagementService.GetDispositionInstructionsAsync
            Return MyBase.Channel.GetDispositionInstructionsAsync
        End Function
        
        ''' <summary>
        ''' The prefixed member implements IManagementService.SaveDispositionInstruction. Its
        ''' wrapper field is named instruction.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ManagementService_IManagementService_SaveDispositionInstruction(ByVal request As DocsServer_API.ManagementService.SaveDispositionInstructionRequest) As DocsServer_API.ManagementService.SaveDispositionInstructionResponse Implements DocsServer_API.ManagementService.IManagementService.SaveDispositionInstruction
            Return MyBase.Channel.SaveDispositionInstruction(request)
        End Function
        
        ''' <summary>
        ''' Sends instruction inside a SaveDispositionInstructionRequest and replaces the caller's
        ''' variable with the response's instruction.
        ''' </summary>
        Public Sub SaveDispositionInstruction(ByRef instruction As DocsServer_API.ManagementService.DispositionInstruction)
            Dim inValue As DocsServer_API.ManagementService.SaveDispositionInstructionRequest = New DocsServer_API.ManagementService.SaveDispositionInstructionRequest()
            inValue.instruction = instruction
            ' The interface cast reaches the implementation above. An exception here skips the
            ' write-back.
            Dim retVal As DocsServer_API.ManagementService.SaveDispositionInstructionResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveDispositionInstruction(inValue)
            instruction = retVal.instruction
        End Sub
        
        ''' <summary>
        ''' After awaiting, SaveDispositionInstructionResponse.instruction holds the saved object.
        ''' </summary>
        Public Function SaveDispositionInstructionAsync(ByVal request As DocsServer_API.ManagementService.SaveDispositionInstructionRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveDispositionInstructionResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveDispositionInstructionAsync
            Return MyBase.Channel.SaveDispositionInstructionAsync(request)
        End Function
        
        ''' <summary>
        ''' Removes by instructionId and reports failure only as an exception.
        ''' </summary>
        Public Sub DeleteDispositionInstruction(ByVal instructionId As Integer) Implements DocsServer_API.ManagementService.IManagementService.DeleteDispositionInstruction
            MyBase.Channel.DeleteDispositionInstruction(instructionId)
        End Sub
        
        ''' <summary>
        ''' Await it so that a fault does not go unobserved.
        ''' </summary>
        Public Function DeleteDispositionInstructionAsync(ByVal instructionId As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.ManagementService.IManagementService.DeleteDispositionInstructionAsync
            Return MyBase.Channel.DeleteDispositionInstructionAsync(instructionId)
        End Function
        
        ''' <summary>
        ''' Takes no input yet returns data, an array of RetentionSchedule. The caller has to
        ''' inspect the array to learn what the validation produced.
        ''' </summary>
        Public Function ValidateRetentionSchedule() As DocsServer_API.ManagementService.RetentionSchedule() Implements DocsServer_API.ManagementService.IManagementService.ValidateRetentionSchedule
            Return MyBase.Channel.ValidateRetentionSchedule
        End Function
        
        ''' <summary>
        ''' Resolves to the RetentionSchedule array from the service.
        ''' </summary>
        Public Function ValidateRetentionScheduleAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.RetentionSchedule()) Implements DocsServer_API.ManagementService.IManagementService.ValidateRetentionScheduleAsync
            Return MyBase.Channel.ValidateRetentionScheduleAsync
        End Function
        
        ''' <summary>
        ''' Returns all RecordCategory entries.
        ''' </summary>
        Public Function GetRecordCategories() As DocsServer_API.ManagementService.RecordCategory() Implements DocsServer_API.ManagementService.IManagementService.GetRecordCategories
            Return MyBase.Channel.GetRecordCategories
        End Function
        
        ''' <summary>
        ''' Asynchronous RecordCategory query.
        ''' </summary>
        Public Function GetRecordCategoriesAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.RecordCategory()) Implements DocsServer_API.ManagementService.IManagementService.GetRecordCategoriesAsync
            Return MyBase.Channel.GetRecordCategoriesAsync
        End Function
        
        ''' <summary>
        ''' The prefixed member is bound to IManagementService.SaveRecordCategory. Its wrapper field
        ''' is named category.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ManagementService_IManagementService_SaveRecordCategory(ByVal request As DocsServer_API.ManagementService.SaveRecordCategoryRequest) As DocsServer_API.ManagementService.SaveRecordCategoryResponse Implements DocsServer_API.ManagementService.IManagementService.SaveRecordCategory
            Return MyBase.Channel.SaveRecordCategory(request)
        End Function
        
        ''' <summary>
        ''' Copies category into the request and, on success, overwrites the caller's variable with
        ''' SaveRecordCategoryResponse.category.
        ''' </summary>
        Public Sub SaveRecordCategory(ByRef category As DocsServer_API.ManagementService.RecordCategory)
            Dim inValue As DocsServer_API.ManagementService.SaveRecordCategoryRequest = New DocsServer_API.ManagementService.SaveRecordCategoryRequest()
            inValue.category = category
            ' Routed through the interface, because the name SaveRecordCategory on Me is the ByRef
            ' Sub.
            Dim retVal As DocsServer_API.ManagementService.SaveRecordCategoryResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveRecordCategory(inValue)
            category = retVal.category
        End Sub
        
        ''' <summary>
        ''' Read the category field of the awaited response.
        ''' </summary>
        Public Function SaveRecordCategoryAsync(ByVal request As DocsServer_API.ManagementService.SaveRecordCategoryRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveRecordCategoryResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveRecordCategoryAsync
            Return MyBase.Channel.SaveRecordCategoryAsync(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named typeId but is the key sent to DeleteRecordCategory unchanged.
        ''' </summary>
        Public Sub DeleteRecordCategory(ByVal typeId As Integer) Implements DocsServer_API.ManagementService.IManagementService.DeleteRecordCategory
            MyBase.Channel.DeleteRecordCategory(typeId)
        End Sub
        
        ''' <summary>
        ''' Non-generic Task for the delete.
        ''' </summary>
        Public Function DeleteRecordCategoryAsync(ByVal typeId As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.ManagementService.IManagementService.DeleteRecordCategoryAsync
            Return MyBase.Channel.DeleteRecordCategoryAsync(typeId)
        End Function
        
        ''' <summary>
        ''' Passes both ids through and returns the service's Boolean unchanged.
        ''' </summary>
        Public Function FindIndexInProject(ByVal projectId As Integer, ByVal indexId As Integer) As Boolean Implements DocsServer_API.ManagementService.IManagementService.FindIndexInProject
            Return MyBase.Channel.FindIndexInProject(projectId, indexId)
        End Function
        
        ''' <summary>
        ''' Resolves to the same Boolean the blocking call returns.
        ''' </summary>
        Public Function FindIndexInProjectAsync(ByVal projectId As Integer, ByVal indexId As Integer) As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.ManagementService.IManagementService.FindIndexInProjectAsync
            Return MyBase.Channel.FindIndexInProjectAsync(projectId, indexId)
        End Function
        
        ''' <summary>
        ''' Returns the RecordCategory entries the service selects for DispInstID, which may be an
        ''' empty array.
        ''' </summary>
        Public Function GetRecordCategoriesbyDisp(ByVal DispInstID As Integer) As DocsServer_API.ManagementService.RecordCategory() Implements DocsServer_API.ManagementService.IManagementService.GetRecordCategoriesbyDisp
            Return MyBase.Channel.GetRecordCategoriesbyDisp(DispInstID)
        End Function
        
        ''' <summary>
        ''' Asynchronous form with the same DispInstID argument.
        ''' </summary>
        Public Function GetRecordCategoriesbyDispAsync(ByVal DispInstID As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.RecordCategory()) Implements DocsServer_API.ManagementService.IManagementService.GetRecordCategoriesbyDispAsync
            Return MyBase.Channel.GetRecordCategoriesbyDispAsync(DispInstID)
        End Function
        
        ''' <summary>
        ''' Returns every ExternalDataStore in one reply.
        ''' </summary>
        Public Function GetExternalDataStores() As DocsServer_API.ManagementService.ExternalDataStore() Implements DocsServer_API.ManagementService.IManagementService.GetExternalDataStores
            Return MyBase.Channel.GetExternalDataStores
        End Function
        
        ''' <summary>
        ''' Asynchronous ExternalDataStore query.
        ''' </summary>
        Public Function GetExternalDataStoresAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.ExternalDataStore()) Implements DocsServer_API.ManagementService.IManagementService.GetExternalDataStoresAsync
            Return MyBase.Channel.GetExternalDataStoresAsync
        End Function
        
        ''' <summary>
        ''' Implements IManagementService.SaveExternalDataStore. Its response carries both the store
        ''' and a Boolean result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ManagementService_IManagementService_SaveExternalDataStore(ByVal request As DocsServer_API.ManagementService.SaveExternalDataStoreRequest) As DocsServer_API.ManagementService.SaveExternalDataStoreResponse Implements DocsServer_API.ManagementService.IManagementService.SaveExternalDataStore
            Return MyBase.Channel.SaveExternalDataStore(request)
        End Function
        
        ''' <summary>
        ''' Returns SaveExternalDataStoreResult and also writes retVal.dataStore back into the ByRef
        ''' argument. The caller gets a Boolean status together with the object the service
        ''' returned, and the two are not checked against each other here.
        ''' </summary>
        Public Function SaveExternalDataStore(ByRef dataStore As DocsServer_API.ManagementService.ExternalDataStore) As Boolean
            Dim inValue As DocsServer_API.ManagementService.SaveExternalDataStoreRequest = New DocsServer_API.ManagementService.SaveExternalDataStoreRequest()
            inValue.dataStore = dataStore
            Dim retVal As DocsServer_API.ManagementService.SaveExternalDataStoreResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveExternalDataStore(inValue)
            ' The assignment runs before the return, so once the call succeeds, dataStore is
            ' updated whatever the Boolean says.
            dataStore = retVal.dataStore
            Return retVal.SaveExternalDataStoreResult
        End Function
        
        ''' <summary>
        ''' The awaited response has both dataStore and SaveExternalDataStoreResult. The caller
        ''' reads each.
        ''' </summary>
        Public Function SaveExternalDataStoreAsync(ByVal request As DocsServer_API.ManagementService.SaveExternalDataStoreRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveExternalDataStoreResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveExternalDataStoreAsync
            Return MyBase.Channel.SaveExternalDataStoreAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike most deletes here, this returns a Boolean, passed through unchanged from the
        ''' service.
        ''' </summary>
        Public Function DeleteExternalDataStore(ByVal dataStoreId As Integer) As Boolean Implements DocsServer_API.ManagementService.IManagementService.DeleteExternalDataStore
            Return MyBase.Channel.DeleteExternalDataStore(dataStoreId)
        End Function
        
        ''' <summary>
        ''' The Task yields that Boolean.
        ''' </summary>
        Public Function DeleteExternalDataStoreAsync(ByVal dataStoreId As Integer) As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.ManagementService.IManagementService.DeleteExternalDataStoreAsync
            Return MyBase.Channel.DeleteExternalDataStoreAsync(dataStoreId)
        End Function
        
        ''' <summary>
        ''' Returns all ExternalTable records.
        ''' </summary>
        Public Function GetExternalTables() As DocsServer_API.ManagementService.ExternalTable() Implements DocsServer_API.ManagementService.IManagementService.GetExternalTables
            Return MyBase.Channel.GetExternalTables
        End Function
        
        ''' <summary>
        ''' Asynchronous ExternalTable query.
        ''' </summary>
        Public Function GetExternalTablesAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.ExternalTable()) Implements DocsServer_API.ManagementService.IManagementService.GetExternalTablesAsync
            Return MyBase.Channel.GetExternalTablesAsync
        End Function
        
        ''' <summary>
        ''' The prefixed member is bound to IManagementService.SaveExternalTable and exchanges the
        ''' wrappers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ManagementService_IManagementService_SaveExternalTable(ByVal request As DocsServer_API.ManagementService.SaveExternalTableRequest) As DocsServer_API.ManagementService.SaveExternalTableResponse Implements DocsServer_API.ManagementService.IManagementService.SaveExternalTable
            Return MyBase.Channel.SaveExternalTable(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as SaveExternalDataStore: the caller's externalTable is replaced with the
        ''' response's object, and SaveExternalTableResult is returned.
        ''' </summary>
        Public Function SaveExternalTable(ByRef externalTable As DocsServer_API.ManagementService.ExternalTable) As Boolean
            Dim inValue As DocsServer_API.ManagementService.SaveExternalTableRequest = New DocsServer_API.ManagementService.SaveExternalTableRequest()
            inValue.externalTable = externalTable
            Dim retVal As DocsServer_API.ManagementService.SaveExternalTableResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveExternalTable(inValue)
            ' The write-back happens only if the call above returned without throwing.
            externalTable = retVal.externalTable
            Return retVal.SaveExternalTableResult
        End Function
        
        ''' <summary>
        ''' After awaiting, read externalTable and SaveExternalTableResult from the response.
        ''' </summary>
        Public Function SaveExternalTableAsync(ByVal request As DocsServer_API.ManagementService.SaveExternalTableRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveExternalTableResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveExternalTableAsync
            Return MyBase.Channel.SaveExternalTableAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean for deleting externalTableId.
        ''' </summary>
        Public Function DeleteExternalTable(ByVal externalTableId As Integer) As Boolean Implements DocsServer_API.ManagementService.IManagementService.DeleteExternalTable
            Return MyBase.Channel.DeleteExternalTable(externalTableId)
        End Function
        
        ''' <summary>
        ''' Asynchronous form, resolving to that Boolean.
        ''' </summary>
        Public Function DeleteExternalTableAsync(ByVal externalTableId As Integer) As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.ManagementService.IManagementService.DeleteExternalTableAsync
            Return MyBase.Channel.DeleteExternalTableAsync(externalTableId)
        End Function
        
        ''' <summary>
        ''' Returns every ExternalTableColumn. No table id parameter is taken, so any grouping by
        ''' table is left to the caller.
        ''' </summary>
        Public Function GetExternalTableColumns() As DocsServer_API.ManagementService.ExternalTableColumn() Implements DocsServer_API.ManagementService.IManagementService.GetExternalTableColumns
            Return MyBase.Channel.GetExternalTableColumns
        End Function
        
        ''' <summary>
        ''' Asynchronous ExternalTableColumn query.
        ''' </summary>
        Public Function GetExternalTableColumnsAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.ExternalTableColumn()) Implements DocsServer_API.ManagementService.IManagementService.GetExternalTableColumnsAsync
            Return MyBase.Channel.GetExternalTableColumnsAsync
        End Function
        
        ''' <summary>
        ''' Implements IManagementService.SaveExternalTableColumn. Its wrapper field is named
        ''' externalColumn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ManagementService_IManagementService_SaveExternalTableColumn(ByVal request As DocsServer_API.ManagementService.SaveExternalTableColumnRequest) As DocsServer_API.ManagementService.SaveExternalTableColumnResponse Implements DocsServer_API.ManagementService.IManagementService.SaveExternalTableColumn
            Return MyBase.Channel.SaveExternalTableColumn(request)
        End Function
        
        ''' <summary>
        ''' Replaces the caller's externalColumn with the response's object and returns
        ''' SaveExternalTableColumnResult as the Boolean.
        ''' </summary>
        Public Function SaveExternalTableColumn(ByRef externalColumn As DocsServer_API.ManagementService.ExternalTableColumn) As Boolean
            Dim inValue As DocsServer_API.ManagementService.SaveExternalTableColumnRequest = New DocsServer_API.ManagementService.SaveExternalTableColumnRequest()
            inValue.externalColumn = externalColumn
            Dim retVal As DocsServer_API.ManagementService.SaveExternalTableColumnResponse = CType(Me,DocsServer_API.ManagementService.IManagementService).SaveExternalTableColumn(inValue)
            ' Runs only after a successful call, so on an exception the caller's column reference
            ' is unchanged.
            externalColumn = retVal.externalColumn
            Return retVal.SaveExternalTableColumnResult
        End Function
        
        ''' <summary>
        ''' The awaited response carries externalColumn and the Boolean result.
        ''' </summary>
        Public Function SaveExternalTableColumnAsync(ByVal request As DocsServer_API.ManagementService.SaveExternalTableColumnRequest) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.SaveExternalTableColumnResponse) Implements DocsServer_API.ManagementService.IManagementService.SaveExternalTableColumnAsync
            Return MyBase.Channel.SaveExternalTableColumnAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean for deleting externalColumnId.
        ''' </summary>
        Public Function DeleteExternalTableColumn(ByVal externalColumnId As Integer) As Boolean Implements DocsServer_API.ManagementService.IManagementService.DeleteExternalTableColumn
            Return MyBase.Channel.DeleteExternalTableColumn(externalColumnId)
        End Function
        
        ''' <summary>
        ''' The Task yields that Boolean.
        ''' </summary>
        Public Function DeleteExternalTableColumnAsync(ByVal externalColumnId As Integer) As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.ManagementService.IManagementService.DeleteExternalTableColumnAsync
            Return MyBase.Channel.DeleteExternalTableColumnAsync(externalColumnId)
        End Function
        
        ''' <summary>
        ''' Returns the path string as-is. This client does not check that it exists or that the
        ''' calling machine can reach it.
        ''' </summary>
        Public Function GetDefaultStoargePath() As String Implements DocsServer_API.ManagementService.IManagementService.GetDefaultStoargePath
            Return MyBase.Channel.GetDefaultStoargePath
        End Function
        
        ''' <summary>
        ''' Asynchronous form, resolving to the same String.
        ''' </summary>
        Public Function GetDefaultStoargePathAsync() As System.Threading.Tasks.Task(Of String) Implements DocsServer_API.ManagementService.IManagementService.GetDefaultStoargePathAsync
            Return MyBase.Channel.GetDefaultStoargePathAsync
        End Function
        
        ''' <summary>
        ''' Companion to GetDefaultStoargePath for the mirror location, also unchecked here.
        ''' </summary>
        Public Function GetDefaultMirrorStoargePath() As String Implements DocsServer_API.ManagementService.IManagementService.GetDefaultMirrorStoargePath
            Return MyBase.Channel.GetDefaultMirrorStoargePath
        End Function
        
        ''' <summary>
        ''' Resolves to the mirror path string.
        ''' </summary>
        Public Function GetDefaultMirrorStoargePathAsync() As System.Threading.Tasks.Task(Of String) Implements DocsServer_API.ManagementService.IManagementService.GetDefaultMirrorStoargePathAsync
            Return MyBase.Channel.GetDefaultMirrorStoargePathAsync
        End Function
        
        ''' <summary>
        ''' Returns ProjectStoragePath entries. The caller cannot pass any filter.
        ''' </summary>
        Public Function GetShareFolders() As DocsServer_API.ManagementService.ProjectStoragePath() Implements DocsServer_API.ManagementService.IManagementService.GetShareFolders
            Return MyBase.Channel.GetShareFolders
        End Function
        
        ''' <summary>
        ''' Asynchronous form of GetShareFolders.
        ''' </summary>
        Public Function GetShareFoldersAsync() As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.ProjectStoragePath()) Implements DocsServer_API.ManagementService.IManagementService.GetShareFoldersAsync
            Return MyBase.Channel.GetShareFoldersAsync
        End Function
        
        ''' <summary>
        ''' The result is a 32-bit Integer, so any count the service reports must lie between
        ''' -2,147,483,648 and 2,147,483,647.
        ''' </summary>
        Public Function AnnotationCount(ByVal CategoryID As Integer) As Integer Implements DocsServer_API.ManagementService.IManagementService.AnnotationCount
            Return MyBase.Channel.AnnotationCount(CategoryID)
        End Function
        
        ''' <summary>
        ''' Resolves to the same Integer count.
        ''' </summary>
        Public Function AnnotationCountAsync(ByVal CategoryID As Integer) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.ManagementService.IManagementService.AnnotationCountAsync
            Return MyBase.Channel.AnnotationCountAsync(CategoryID)
        End Function
        
        ''' <summary>
        ''' Takes ProjectID, while the neighbouring counts take CategoryID. The argument is passed
        ''' as given.
        ''' </summary>
        Public Function ImageCount(ByVal ProjectID As Integer) As Integer Implements DocsServer_API.ManagementService.IManagementService.ImageCount
            Return MyBase.Channel.ImageCount(ProjectID)
        End Function
        
        ''' <summary>
        ''' Asynchronous form with the ProjectID argument.
        ''' </summary>
        Public Function ImageCountAsync(ByVal ProjectID As Integer) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.ManagementService.IManagementService.ImageCountAsync
            Return MyBase.Channel.ImageCountAsync(ProjectID)
        End Function
        
        ''' <summary>
        ''' Integer count for CategoryID, passed straight through.
        ''' </summary>
        Public Function IndexCount(ByVal CategoryID As Integer) As Integer Implements DocsServer_API.ManagementService.IManagementService.IndexCount
            Return MyBase.Channel.IndexCount(CategoryID)
        End Function
        
        ''' <summary>
        ''' Resolves to that Integer.
        ''' </summary>
        Public Function IndexCountAsync(ByVal CategoryID As Integer) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.ManagementService.IManagementService.IndexCountAsync
            Return MyBase.Channel.IndexCountAsync(CategoryID)
        End Function
        
        ''' <summary>
        ''' status is a raw Integer, not an enum. Whatever codes the service accepts must be
        ''' supplied by the caller.
        ''' </summary>
        Public Function ImageStatus(ByVal CategoryID As Integer, ByVal status As Integer) As Integer Implements DocsServer_API.ManagementService.IManagementService.ImageStatus
            Return MyBase.Channel.ImageStatus(CategoryID, status)
        End Function
        
        ''' <summary>
        ''' Same raw status Integer, sent asynchronously.
        ''' </summary>
        Public Function ImageStatusAsync(ByVal CategoryID As Integer, ByVal status As Integer) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.ManagementService.IManagementService.ImageStatusAsync
            Return MyBase.Channel.ImageStatusAsync(CategoryID, status)
        End Function
        
        ''' <summary>
        ''' Declared as a 32-bit Integer, so a size can be reported only up to 2,147,483,647 in
        ''' whatever unit the service uses. For example, 3,000,000,000 bytes could not be expressed
        ''' in bytes.
        ''' </summary>
        Public Function RepositorySize(ByVal CategoryID As Integer) As Integer Implements DocsServer_API.ManagementService.IManagementService.RepositorySize
            Return MyBase.Channel.RepositorySize(CategoryID)
        End Function
        
        ''' <summary>
        ''' Resolves to the same Integer, with the same range limit.
        ''' </summary>
        Public Function RepositorySizeAsync(ByVal CategoryID As Integer) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.ManagementService.IManagementService.RepositorySizeAsync
            Return MyBase.Channel.RepositorySizeAsync(CategoryID)
        End Function
        
        ''' <summary>
        ''' Both arguments are sent unchanged. The String UniqueServerID is not validated here.
        ''' </summary>
        Public Function GetMirrorIndexCount(ByVal UniqueServerID As String, ByVal ProjectID As Integer) As Integer Implements DocsServer_API.ManagementService.IManagementService.GetMirrorIndexCount
            Return MyBase.Channel.GetMirrorIndexCount(UniqueServerID, ProjectID)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of GetMirrorIndexCount.
        ''' </summary>
        Public Function GetMirrorIndexCountAsync(ByVal UniqueServerID As String, ByVal ProjectID As Integer) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.ManagementService.IManagementService.GetMirrorIndexCountAsync
            Return MyBase.Channel.GetMirrorIndexCountAsync(UniqueServerID, ProjectID)
        End Function
        
        ''' <summary>
        ''' Same arguments as GetMirrorIndexCount, returning an Integer count.
        ''' </summary>
        Public Function GetMirrorAnnotationCount(ByVal UniqueServerID As String, ByVal ProjectID As Integer) As Integer Implements DocsServer_API.ManagementService.IManagementService.GetMirrorAnnotationCount
            Return MyBase.Channel.GetMirrorAnnotationCount(UniqueServerID, ProjectID)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of GetMirrorAnnotationCount.
        ''' </summary>
        Public Function GetMirrorAnnotationCountAsync(ByVal UniqueServerID As String, ByVal ProjectID As Integer) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.ManagementService.IManagementService.GetMirrorAnnotationCountAsync
            Return MyBase.Channel.GetMirrorAnnotationCountAsync(UniqueServerID, ProjectID)
        End Function
        
        ''' <summary>
        ''' Same argument pair, returning an Integer image count.
        ''' </summary>
        Public Function GetMirrorImageCount(ByVal UniqueServerID As String, ByVal ProjectID As Integer) As Integer Implements DocsServer_API.ManagementService.IManagementService.GetMirrorImageCount
            Return MyBase.Channel.GetMirrorImageCount(UniqueServerID, ProjectID)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of GetMirrorImageCount.
        ''' </summary>
        Public Function GetMirrorImageCountAsync(ByVal UniqueServerID As String, ByVal ProjectID As Integer) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.ManagementService.IManagementService.GetMirrorImageCountAsync
            Return MyBase.Channel.GetMirrorImageCountAsync(UniqueServerID, ProjectID)
        End Function
        
        ''' <summary>
        ''' ObjectType is a raw Integer, so the caller must supply whatever value the service
        ''' expects. The result is a MirrorObjectTranslations array.
        ''' </summary>
        Public Function GetMirrorObjects(ByVal UniqueServerID As String, ByVal ProjectID As Integer, ByVal ObjectType As Integer) As DocsServer_API.ManagementService.MirrorObjectTranslations() Implements DocsServer_API.ManagementService.IManagementService.GetMirrorObjects
            Return MyBase.Channel.GetMirrorObjects(UniqueServerID, ProjectID, ObjectType)
        End Function
        
        ''' <summary>
        ''' Same three arguments, resolving to the array.
        ''' </summary>
        Public Function GetMirrorObjectsAsync(ByVal UniqueServerID As String, ByVal ProjectID As Integer, ByVal ObjectType As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.MirrorObjectTranslations()) Implements DocsServer_API.ManagementService.IManagementService.GetMirrorObjectsAsync
            Return MyBase.Channel.GetMirrorObjectsAsync(UniqueServerID, ProjectID, ObjectType)
        End Function
        
        ''' <summary>
        ''' Takes no arguments. The Boolean is the service's result, passed through.
        ''' </summary>
        Public Function PurgeTempImages() As Boolean Implements DocsServer_API.ManagementService.IManagementService.PurgeTempImages
            Return MyBase.Channel.PurgeTempImages
        End Function
        
        ''' <summary>
        ''' Asynchronous form of PurgeTempImages.
        ''' </summary>
        Public Function PurgeTempImagesAsync() As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.ManagementService.IManagementService.PurgeTempImagesAsync
            Return MyBase.Channel.PurgeTempImagesAsync
        End Function
        
        ''' <summary>
        ''' Index counterpart of PurgeTempImages, also returning the service's Boolean.
        ''' </summary>
        Public Function PurgeTempIndex() As Boolean Implements DocsServer_API.ManagementService.IManagementService.PurgeTempIndex
            Return MyBase.Channel.PurgeTempIndex
        End Function
        
        ''' <summary>
        ''' Resolves to that Boolean.
        ''' </summary>
        Public Function PurgeTempIndexAsync() As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.ManagementService.IManagementService.PurgeTempIndexAsync
            Return MyBase.Channel.PurgeTempIndexAsync
        End Function
        
        ''' <summary>
        ''' Sends a single Integer named index, not an object, and returns the service's Boolean.
        ''' </summary>
        Public Function SaveTempIndex(ByVal index As Integer) As Boolean Implements DocsServer_API.ManagementService.IManagementService.SaveTempIndex
            Return MyBase.Channel.SaveTempIndex(index)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of SaveTempIndex.
        ''' </summary>
        Public Function SaveTempIndexAsync(ByVal index As Integer) As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.ManagementService.IManagementService.SaveTempIndexAsync
            Return MyBase.Channel.SaveTempIndexAsync(index)
        End Function
        
        ''' <summary>
        ''' The image argument is an Integer, not image data.
        ''' </summary>
        Public Function SaveTempImage(ByVal image As Integer) As Boolean Implements DocsServer_API.ManagementService.IManagementService.SaveTempImage
            Return MyBase.Channel.SaveTempImage(image)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of SaveTempImage.
        ''' </summary>
        Public Function SaveTempImageAsync(ByVal image As Integer) As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.ManagementService.IManagementService.SaveTempImageAsync
            Return MyBase.Channel.SaveTempImageAsync(image)
        End Function
        
        ''' <summary>
        ''' Sends ProjectID and returns the service's Boolean unchanged.
        ''' </summary>
        Public Function AuditSite(ByVal ProjectID As Integer) As Boolean Implements DocsServer_API.ManagementService.IManagementService.AuditSite
            Return MyBase.Channel.AuditSite(ProjectID)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of AuditSite.
        ''' </summary>
        Public Function AuditSiteAsync(ByVal ProjectID As Integer) As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.ManagementService.IManagementService.AuditSiteAsync
            Return MyBase.Channel.AuditSiteAsync(ProjectID)
        End Function
        
        ''' <summary>
        ''' Only the Filename string crosses the channel, not the file's contents. This client does
        ''' not check whether the file exists.
        ''' </summary>
        Public Function BulkInsertTempImages(ByVal Filename As String) As Boolean Implements DocsServer_API.ManagementService.IManagementService.BulkInsertTempImages
            Return MyBase.Channel.BulkInsertTempImages(Filename)
        End Function
        
        ''' <summary>
        ''' Same Filename string, sent asynchronously.
        ''' </summary>
        Public Function BulkInsertTempImagesAsync(ByVal Filename As String) As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.ManagementService.IManagementService.BulkInsertTempImagesAsync
            Return MyBase.Channel.BulkInsertTempImagesAsync(Filename)
        End Function
        
        ''' <summary>
        ''' Index counterpart of BulkInsertTempImages. Again only the name is sent.
        ''' </summary>
        Public Function BulkInsertTempIndex(ByVal Filename As String) As Boolean Implements DocsServer_API.ManagementService.IManagementService.BulkInsertTempIndex
            Return MyBase.Channel.BulkInsertTempIndex(Filename)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of BulkInsertTempIndex.
        ''' </summary>
        Public Function BulkInsertTempIndexAsync(ByVal Filename As String) As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.ManagementService.IManagementService.BulkInsertTempIndexAsync
            Return MyBase.Channel.BulkInsertTempIndexAsync(Filename)
        End Function
        
        ''' <summary>
        ''' Returns an Integer like DeleteProject, passed through without interpretation.
        ''' </summary>
        Public Function DeleteTemplate(ByVal templateId As Integer) As Integer Implements DocsServer_API.ManagementService.IManagementService.DeleteTemplate
            Return MyBase.Channel.DeleteTemplate(templateId)
        End Function
        
        ''' <summary>
        ''' Resolves to that Integer.
        ''' </summary>
        Public Function DeleteTemplateAsync(ByVal templateId As Integer) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.ManagementService.IManagementService.DeleteTemplateAsync
            Return MyBase.Channel.DeleteTemplateAsync(templateId)
        End Function
        
        ''' <summary>
        ''' Not ByRef: the argument is sent and a separate tblProjectTemplate comes back. Use the
        ''' return value to see what the service stored.
        ''' </summary>
        Public Function UpdateTemplate(ByVal ProjectTemplate As DocsServer_API.ManagementService.tblProjectTemplate) As DocsServer_API.ManagementService.tblProjectTemplate Implements DocsServer_API.ManagementService.IManagementService.UpdateTemplate
            Return MyBase.Channel.UpdateTemplate(ProjectTemplate)
        End Function
        
        ''' <summary>
        ''' The awaited tblProjectTemplate is a new object, distinct from the one passed in.
        ''' </summary>
        Public Function UpdateTemplateAsync(ByVal ProjectTemplate As DocsServer_API.ManagementService.tblProjectTemplate) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.tblProjectTemplate) Implements DocsServer_API.ManagementService.IManagementService.UpdateTemplateAsync
            Return MyBase.Channel.UpdateTemplateAsync(ProjectTemplate)
        End Function
        
        ''' <summary>
        ''' Although the name is singular and it takes one templateId, the result is an array.
        ''' Callers must handle zero or several elements.
        ''' </summary>
        Public Function GetProjectTemplate(ByVal templateId As Integer) As DocsServer_API.ManagementService.tblProjectTemplate() Implements DocsServer_API.ManagementService.IManagementService.GetProjectTemplate
            Return MyBase.Channel.GetProjectTemplate(templateId)
        End Function
        
        ''' <summary>
        ''' Resolves to the same array type, so the same empty-or-many check applies.
        ''' </summary>
        Public Function GetProjectTemplateAsync(ByVal templateId As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.ManagementService.tblProjectTemplate()) Implements DocsServer_API.ManagementService.IManagementService.GetProjectTemplateAsync
            Return MyBase.Channel.GetProjectTemplateAsync(templateId)
        End Function
    End Class
End Namespace
