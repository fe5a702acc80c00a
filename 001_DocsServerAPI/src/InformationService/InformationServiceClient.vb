' Gives callers a typed WCF client for the information service contract. Almost every public
' method hands its arguments unchanged to the channel that ClientBase owns and returns whatever
' the reply carries. The few operations with in-out values take a different path: they pack the
' arguments into a request message, call the message-form member through the contract interface,
' and write the reply fields back into ByRef arguments. Each operation has a blocking form and a
' Task-returning form that reach the same channel. One channel serves every call on an instance,
' so endpoint, binding and credential choices made at construction apply to all calls until the
' client is closed or aborted.
Imports System.ComponentModel
Imports System.ServiceModel

Namespace InformationService

    ''' <summary>
    ''' The class both consumes IInformationService through MyBase.Channel and implements it, so
    ''' code written against the interface can take this client or any other implementation.
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them; a
    ''' breakpoint placed inside a body is still needed to stop there.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class InformationServiceClient
        Inherits System.ServiceModel.ClientBase(Of DocsServer_API.InformationService.IInformationService)
        Implements DocsServer_API.InformationService.IInformationService

        ''' <summary>
        ''' With no arguments, ClientBase looks in the application configuration for an endpoint on
        ''' this contract and needs exactly one. With none, or with several, the constructor throws
        ''' InvalidOperationException, so once a second endpoint is configured callers must pass a
        ''' name through the next overload.
        ''' </summary>
        Public Sub New()
            ' Nothing else is set up here. The channel is created and opened on the first call
            ' through MyBase.Channel, so a wrong address or an unreachable host first appears as
            ' an exception from that call, not from the constructor.
            MyBase.New
        End Sub

        ''' <summary>
        ''' Picks the configuration endpoint whose name attribute equals endpointConfigurationName.
        ''' Binding, address and behaviours all come from that element, and an unknown name makes
        ''' construction fail.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Keeps the binding and behaviours of the named configuration endpoint but replaces its
        ''' address with remoteAddress. The string is parsed as a URI, so a malformed value throws
        ''' while the client is being built. This lets one configured binding serve several servers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same override as the string form, except that the caller supplies a ready
        ''' EndpointAddress, which can carry an identity or headers in addition to the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Bypasses configuration entirely: binding and address both come from code, and ClientBase
        ''' rejects Nothing for either with ArgumentNullException. With any constructor, release the
        ''' instance when done. Dispose closes the channel, but closing a faulted channel throws, so
        ''' after a failed call Abort is the way to let it go.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Blocks the calling thread until the reply arrives. Nothing in this class catches
        ''' exceptions, so service faults, timeouts and communication errors reach the caller as WCF
        ''' raises them. After a communication error the channel is Faulted and every later call on
        ''' this instance fails, so the client has to be replaced.
        ''' </summary>
        Public Function GetFullTextSearchIndex(ByVal indexId As Integer, ByVal oIDProject As Integer, ByVal owner As String, ByVal machineName As String, ByVal SearchPhrase As String) As DocsServer_API.InformationService.Index Implements DocsServer_API.InformationService.IInformationService.GetFullTextSearchIndex
            ' The five arguments travel in declared order. indexId and oIDProject are both plain
            ' Integers, so swapping them still compiles and nothing on this side notices.
            Return MyBase.Channel.GetFullTextSearchIndex(indexId, oIDProject, owner, machineName, SearchPhrase)
        End Function

        ''' <summary>
        ''' Returns the channel's Task directly without awaiting it. No continuation or captured
        ''' synchronisation context is added here; awaiting the Task and observing its exception are
        ''' left to the caller.
        ''' </summary>
        Public Function GetFullTextSearchIndexAsync(ByVal indexId As Integer, ByVal oIDProject As Integer, ByVal owner As String, ByVal machineName As String, ByVal SearchPhrase As String) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index) Implements DocsServer_API.InformationService.IInformationService.GetFullTextSearchIndexAsync
            Return MyBase.Channel.GetFullTextSearchIndexAsync(indexId, oIDProject, owner, machineName, SearchPhrase)
        End Function

        ''' <summary>
        ''' fieldValues goes to the serializer as given. The proxy checks neither its length nor its
        ''' contents, so matching any order or count of entries the service relies on for projectId
        ''' is up to the caller.
        ''' </summary>
        Public Function GetIndexPDFString(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String) As String Implements DocsServer_API.InformationService.IInformationService.GetIndexPDFString
            Return MyBase.Channel.GetIndexPDFString(projectId, fieldValues, documentSize, machineName, address)
        End Function

        ''' <summary>
        ''' Each asynchronous twin is bound by its own Implements clause. If the blocking signature
        ''' changes in the contract, the async signature must be changed here in step, or the class
        ''' no longer compiles against the interface.
        ''' </summary>
        Public Function GetIndexPDFStringAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String) As System.Threading.Tasks.Task(Of String) Implements DocsServer_API.InformationService.IInformationService.GetIndexPDFStringAsync
            Return MyBase.Channel.GetIndexPDFStringAsync(projectId, fieldValues, documentSize, machineName, address)
        End Function

        ''' <summary>
        ''' Mirrors GetIndexPDFString except that a single Integer IndexID takes the place of the
        ''' fieldValues array.
        ''' </summary>
        Public Function GetIndexIDPDFString(ByVal projectId As Integer, ByVal IndexID As Integer, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String) As String Implements DocsServer_API.InformationService.IInformationService.GetIndexIDPDFString
            Return MyBase.Channel.GetIndexIDPDFString(projectId, IndexID, documentSize, machineName, address)
        End Function

        Public Function GetIndexIDPDFStringAsync(ByVal projectId As Integer, ByVal IndexID As Integer, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String) As System.Threading.Tasks.Task(Of String) Implements DocsServer_API.InformationService.IInformationService.GetIndexIDPDFStringAsync
            Return MyBase.Channel.GetIndexIDPDFStringAsync(projectId, IndexID, documentSize, machineName, address)
        End Function

        ''' <summary>
        ''' Takes no arguments and returns the whole DocumentType array in one reply, so the
        ''' complete list has to fit in a single message.
        ''' </summary>
        Public Function LoadDocumentTypeList() As DocsServer_API.InformationService.DocumentType() Implements DocsServer_API.InformationService.IInformationService.LoadDocumentTypeList
            ' In VB a parameterless function can be invoked without parentheses, so this line
            ' calls LoadDocumentTypeList on the channel rather than referring to it.
            Return MyBase.Channel.LoadDocumentTypeList
        End Function

        Public Function LoadDocumentTypeListAsync() As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.DocumentType()) Implements DocsServer_API.InformationService.IInformationService.LoadDocumentTypeListAsync
            Return MyBase.Channel.LoadDocumentTypeListAsync
        End Function

        ''' <summary>
        ''' LoadProjects, GetProjects and GetProjectNames all take no arguments and return
        ''' Project(). They are three distinct contract operations, and whatever distinguishes their
        ''' results is decided by the service, not here.
        ''' </summary>
        Public Function LoadProjects() As DocsServer_API.InformationService.Project() Implements DocsServer_API.InformationService.IInformationService.LoadProjects
            Return MyBase.Channel.LoadProjects
        End Function

        Public Function LoadProjectsAsync() As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Project()) Implements DocsServer_API.InformationService.IInformationService.LoadProjectsAsync
            Return MyBase.Channel.LoadProjectsAsync
        End Function

        ''' <summary>
        ''' The result type is Field(), whatever the operation name suggests, so callers receive
        ''' Field objects here and not Index objects.
        ''' </summary>
        Public Function LoadProjectIndexesByProjectId(ByVal projectId As Integer) As DocsServer_API.InformationService.Field() Implements DocsServer_API.InformationService.IInformationService.LoadProjectIndexesByProjectId
            Return MyBase.Channel.LoadProjectIndexesByProjectId(projectId)
        End Function

        Public Function LoadProjectIndexesByProjectIdAsync(ByVal projectId As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Field()) Implements DocsServer_API.InformationService.IInformationService.LoadProjectIndexesByProjectIdAsync
            Return MyBase.Channel.LoadProjectIndexesByProjectIdAsync(projectId)
        End Function

        ''' <summary>
        ''' Returns one SpoolFile. LoadSpoolFilesByStatus returns an array of the same type, and
        ''' SaveSpoolFile sends one back, so a spool file can be read, changed and resubmitted
        ''' through this client.
        ''' </summary>
        Public Function LoadSpoolFile(ByVal spoolId As Integer) As DocsServer_API.InformationService.SpoolFile Implements DocsServer_API.InformationService.IInformationService.LoadSpoolFile
            Return MyBase.Channel.LoadSpoolFile(spoolId)
        End Function

        Public Function LoadSpoolFileAsync(ByVal spoolId As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.SpoolFile) Implements DocsServer_API.InformationService.IInformationService.LoadSpoolFileAsync
            Return MyBase.Channel.LoadSpoolFileAsync(spoolId)
        End Function

        ''' <summary>
        ''' The status parameter is typed SpoolFileStatus1. Under Option Strict On, a plain Integer
        ''' must be converted explicitly before it can be passed.
        ''' </summary>
        Public Function LoadSpoolFilesByStatus(ByVal status As DocsServer_API.InformationService.SpoolFileStatus1) As DocsServer_API.InformationService.SpoolFile() Implements DocsServer_API.InformationService.IInformationService.LoadSpoolFilesByStatus
            Return MyBase.Channel.LoadSpoolFilesByStatus(status)
        End Function

        Public Function LoadSpoolFilesByStatusAsync(ByVal status As DocsServer_API.InformationService.SpoolFileStatus1) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.SpoolFile()) Implements DocsServer_API.InformationService.IInformationService.LoadSpoolFilesByStatusAsync
            Return MyBase.Channel.LoadSpoolFilesByStatusAsync(status)
        End Function

        ''' <summary>
        ''' Loads one ReportPage by PageID. SaveReportPage accepts the same type, so a page can make
        ''' the round trip of read, edit and save.
        ''' </summary>
        Public Function LoadReportPage(ByVal PageID As Integer) As DocsServer_API.InformationService.ReportPage Implements DocsServer_API.InformationService.IInformationService.LoadReportPage
            Return MyBase.Channel.LoadReportPage(PageID)
        End Function

        Public Function LoadReportPageAsync(ByVal PageID As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.ReportPage) Implements DocsServer_API.InformationService.IInformationService.LoadReportPageAsync
            Return MyBase.Channel.LoadReportPageAsync(PageID)
        End Function

        ''' <summary>
        ''' Returns every ReportTemplate in one array and takes no filter argument;
        ''' LoadReportTemplate fetches a single template by id instead.
        ''' </summary>
        Public Function LoadReportTemplateList() As DocsServer_API.InformationService.ReportTemplate() Implements DocsServer_API.InformationService.IInformationService.LoadReportTemplateList
            Return MyBase.Channel.LoadReportTemplateList
        End Function

        Public Function LoadReportTemplateListAsync() As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.ReportTemplate()) Implements DocsServer_API.InformationService.IInformationService.LoadReportTemplateListAsync
            Return MyBase.Channel.LoadReportTemplateListAsync
        End Function

        ''' <summary>
        ''' fullLoad is forwarded untouched. The proxy attaches no meaning to it, so what it changes
        ''' in the returned template is up to the service.
        ''' </summary>
        Public Function LoadReportTemplate(ByVal templateId As Integer, ByVal fullLoad As Boolean) As DocsServer_API.InformationService.ReportTemplate Implements DocsServer_API.InformationService.IInformationService.LoadReportTemplate
            Return MyBase.Channel.LoadReportTemplate(templateId, fullLoad)
        End Function

        Public Function LoadReportTemplateAsync(ByVal templateId As Integer, ByVal fullLoad As Boolean) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.ReportTemplate) Implements DocsServer_API.InformationService.IInformationService.LoadReportTemplateAsync
            Return MyBase.Channel.LoadReportTemplateAsync(templateId, fullLoad)
        End Function

        ''' <summary>
        ''' imageId, tabId and order are three Integers in one positional list, so argument order is
        ''' the only guard against mixing them up.
        ''' </summary>
        Public Sub SaveImageTabOrder(ByVal imageId As Integer, ByVal tabId As Integer, ByVal order As Integer) Implements DocsServer_API.InformationService.IInformationService.SaveImageTabOrder
            MyBase.Channel.SaveImageTabOrder(imageId, tabId, order)
        End Sub

        ''' <summary>
        ''' The non-generic Task carries no value. Awaiting it only tells the caller that the
        ''' operation finished, or rethrows its failure.
        ''' </summary>
        Public Function SaveImageTabOrderAsync(ByVal imageId As Integer, ByVal tabId As Integer, ByVal order As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.SaveImageTabOrderAsync
            Return MyBase.Channel.SaveImageTabOrderAsync(imageId, tabId, order)
        End Function

        ''' <summary>
        ''' Like fullLoad in LoadReportTemplate, fullSave is a bare Boolean passed through
        ''' unchanged.
        ''' </summary>
        Public Sub SaveReportTemplate(ByVal template As DocsServer_API.InformationService.ReportTemplate, ByVal fullSave As Boolean) Implements DocsServer_API.InformationService.IInformationService.SaveReportTemplate
            MyBase.Channel.SaveReportTemplate(template, fullSave)
        End Sub

        Public Function SaveReportTemplateAsync(ByVal template As DocsServer_API.InformationService.ReportTemplate, ByVal fullSave As Boolean) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.SaveReportTemplateAsync
            Return MyBase.Channel.SaveReportTemplateAsync(template, fullSave)
        End Function

        ''' <summary>
        ''' The page object is serialized when the call is made, so changes made to it after this
        ''' method returns are not sent.
        ''' </summary>
        Public Sub SaveReportPage(ByVal page As DocsServer_API.InformationService.ReportPage) Implements DocsServer_API.InformationService.IInformationService.SaveReportPage
            MyBase.Channel.SaveReportPage(page)
        End Sub

        Public Function SaveReportPageAsync(ByVal page As DocsServer_API.InformationService.ReportPage) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.SaveReportPageAsync
            Return MyBase.Channel.SaveReportPageAsync(page)
        End Function

        ''' <summary>
        ''' Sends the SpoolFile and returns nothing, so the caller learns of success only from the
        ''' absence of an exception.
        ''' </summary>
        Public Sub SaveSpoolFile(ByVal spool As DocsServer_API.InformationService.SpoolFile) Implements DocsServer_API.InformationService.IInformationService.SaveSpoolFile
            MyBase.Channel.SaveSpoolFile(spool)
        End Sub

        Public Function SaveSpoolFileAsync(ByVal spool As DocsServer_API.InformationService.SpoolFile) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.SaveSpoolFileAsync
            Return MyBase.Channel.SaveSpoolFileAsync(spool)
        End Function

        ''' <summary>
        ''' values, lookupIndices and enableLookup go out together in one message. The proxy does
        ''' not check lookupIndices against enableLookup, so an array sent with enableLookup False
        ''' still travels.
        ''' </summary>
        Public Sub SaveIndexValues(ByVal values As DocsServer_API.InformationService.Index, ByVal lookupIndices() As Integer, ByVal enableLookup As Boolean) Implements DocsServer_API.InformationService.IInformationService.SaveIndexValues
            MyBase.Channel.SaveIndexValues(values, lookupIndices, enableLookup)
        End Sub

        Public Function SaveIndexValuesAsync(ByVal values As DocsServer_API.InformationService.Index, ByVal lookupIndices() As Integer, ByVal enableLookup As Boolean) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.SaveIndexValuesAsync
            Return MyBase.Channel.SaveIndexValuesAsync(values, lookupIndices, enableLookup)
        End Function

        ''' <summary>
        ''' Sends one Image and gets no reply value. SaveIndexImages and SubmitImage are the other
        ''' image-writing operations on this client.
        ''' </summary>
        Public Sub SaveImage(ByVal image As DocsServer_API.InformationService.Image) Implements DocsServer_API.InformationService.IInformationService.SaveImage
            MyBase.Channel.SaveImage(image)
        End Sub

        Public Function SaveImageAsync(ByVal image As DocsServer_API.InformationService.Image) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.SaveImageAsync
            Return MyBase.Channel.SaveImageAsync(image)
        End Function

        ''' <summary>
        ''' Deletes by templateId alone, and nothing comes back to confirm what was removed.
        ''' </summary>
        Public Sub DeleteReportTemplate(ByVal templateId As Integer) Implements DocsServer_API.InformationService.IInformationService.DeleteReportTemplate
            MyBase.Channel.DeleteReportTemplate(templateId)
        End Sub

        Public Function DeleteReportTemplateAsync(ByVal templateId As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.DeleteReportTemplateAsync
            Return MyBase.Channel.DeleteReportTemplateAsync(templateId)
        End Function

        ''' <summary>
        ''' Takes only IndexID. GetPdfWithCount, by contrast, also reports counts back through ByRef
        ''' arguments.
        ''' </summary>
        Public Function GetPdf(ByVal IndexID As Integer) As String Implements DocsServer_API.InformationService.IInformationService.GetPdf
            Return MyBase.Channel.GetPdf(IndexID)
        End Function

        Public Function GetPdfAsync(ByVal IndexID As Integer) As System.Threading.Tasks.Task(Of String) Implements DocsServer_API.InformationService.IInformationService.GetPdfAsync
            Return MyBase.Channel.GetPdfAsync(IndexID)
        End Function

        ''' <summary>
        ''' The message-form overload is marked EditorBrowsable Advanced. That hides it from
        ''' IntelliSense in most editor settings, so callers are steered to the ByRef overload
        ''' below, while this one stays public and callable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPdfWithCount(ByVal request As DocsServer_API.InformationService.GetPdfWithCountRequest) As DocsServer_API.InformationService.GetPdfWithCountResponse Implements DocsServer_API.InformationService.IInformationService.GetPdfWithCount
            ' This is the member that the contract's GetPdfWithCount maps to: the whole request
            ' object becomes one message, and the response object comes back whole.
            Return MyBase.Channel.GetPdfWithCount(request)
        End Function

        ''' <summary>
        ''' Wraps the message form so callers can pass ordinary arguments. IndexID and Path are
        ''' inputs only. Images, Pages, ImageError and pageError are sent with their current values
        ''' and then overwritten with the values from the reply.
        ''' </summary>
        Public Function GetPdfWithCount(ByVal IndexID As Integer, ByRef Images As Integer, ByRef Pages As Integer, ByRef ImageError As Integer, ByRef pageError As Integer, ByVal Path As String) As String
            ' A fresh request object is built on each call, so nothing from an earlier call leaks
            ' into this one.
            Dim inValue As DocsServer_API.InformationService.GetPdfWithCountRequest = New DocsServer_API.InformationService.GetPdfWithCountRequest()
            inValue.IndexID = IndexID
            ' The four in-out values are read from the caller's variables before the call, so the
            ' service sees whatever the caller left in them; for freshly declared Integer
            ' variables that is zero.
            inValue.Images = Images
            inValue.Pages = Pages
            inValue.ImageError = ImageError
            inValue.pageError = pageError
            ' Path only travels outward. The write-backs below do not include it, so the caller's
            ' Path is never changed.
            inValue.Path = Path
            ' Casting Me to the contract interface calls the member that implements
            ' IInformationService.GetPdfWithCount, which is the message overload above, not this
            ' wrapper again.
            Dim retVal As DocsServer_API.InformationService.GetPdfWithCountResponse = CType(Me, DocsServer_API.InformationService.IInformationService).GetPdfWithCount(inValue)
            ' The write-backs run only after a reply arrives; if the call throws, the caller's
            ' four variables keep their old values. For example, if Images goes in as 0 and the
            ' reply carries Images 12, the caller ends with 12, but after a timeout it still holds
            ' 0.
            Images = retVal.Images
            Pages = retVal.Pages
            ImageError = retVal.ImageError
            pageError = retVal.pageError
            ' The String return value comes from its own response field, separate from the four
            ' counts.
            Return retVal.GetPdfWithCountResult
        End Function

        ''' <summary>
        ''' The asynchronous call has no ByRef form. Async callers fill a GetPdfWithCountRequest
        ''' themselves, then read Images, Pages, ImageError, pageError and GetPdfWithCountResult
        ''' from the response the Task yields.
        ''' </summary>
        Public Function GetPdfWithCountAsync(ByVal request As DocsServer_API.InformationService.GetPdfWithCountRequest) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.GetPdfWithCountResponse) Implements DocsServer_API.InformationService.IInformationService.GetPdfWithCountAsync
            Return MyBase.Channel.GetPdfWithCountAsync(request)
        End Function

        ''' <summary>
        ''' Takes the same three Integers as GetIndexIDAsPdf but invokes a separate contract
        ''' operation; the proxy treats the two identically.
        ''' </summary>
        Public Function GetIndexIDAsPdfWithTabs(ByVal ProjectId As Integer, ByVal IndexId As Integer, ByVal documentSize As Integer) As String Implements DocsServer_API.InformationService.IInformationService.GetIndexIDAsPdfWithTabs
            Return MyBase.Channel.GetIndexIDAsPdfWithTabs(ProjectId, IndexId, documentSize)
        End Function

        Public Function GetIndexIDAsPdfWithTabsAsync(ByVal ProjectId As Integer, ByVal IndexId As Integer, ByVal documentSize As Integer) As System.Threading.Tasks.Task(Of String) Implements DocsServer_API.InformationService.IInformationService.GetIndexIDAsPdfWithTabsAsync
            Return MyBase.Channel.GetIndexIDAsPdfWithTabsAsync(ProjectId, IndexId, documentSize)
        End Function

        ''' <summary>
        ''' Both arguments are plain Integers, index first and status second. No enum constrains
        ''' status, so any Integer value reaches the service.
        ''' </summary>
        Public Sub UpdateIndexStatus(ByVal index As Integer, ByVal status As Integer) Implements DocsServer_API.InformationService.IInformationService.UpdateIndexStatus
            MyBase.Channel.UpdateIndexStatus(index, status)
        End Sub

        Public Function UpdateIndexStatusAsync(ByVal index As Integer, ByVal status As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.UpdateIndexStatusAsync
            Return MyBase.Channel.UpdateIndexStatusAsync(index, status)
        End Function

        ''' <summary>
        ''' Takes eight positional arguments, including two Date values and two Integers for
        ''' CreatedBy and ModifiedBy. Date is System.DateTime, so each value's Kind (Local, Utc or
        ''' Unspecified) affects how it is written into the message.
        ''' </summary>
        Public Function GetSearchIndexes(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String, ByVal CreatedBy As Integer, ByVal ModifiedBy As Integer) As Integer() Implements DocsServer_API.InformationService.IInformationService.GetSearchIndexes
            Return MyBase.Channel.GetSearchIndexes(projectId, fieldValues, fromDate, toDate, owner, machineName, CreatedBy, ModifiedBy)
        End Function

        Public Function GetSearchIndexesAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String, ByVal CreatedBy As Integer, ByVal ModifiedBy As Integer) As System.Threading.Tasks.Task(Of Integer()) Implements DocsServer_API.InformationService.IInformationService.GetSearchIndexesAsync
            Return MyBase.Channel.GetSearchIndexesAsync(projectId, fieldValues, fromDate, toDate, owner, machineName, CreatedBy, ModifiedBy)
        End Function

        ''' <summary>
        ''' SessionID is a plain String and Seq an Integer. The proxy keeps no session state of its
        ''' own, so the caller has to carry the SessionID from call to call.
        ''' </summary>
        Public Function GetSearchResultsSeq(ByVal SessionID As String, ByVal Seq As Integer, ByVal owner As String, ByVal machineName As String) As DocsServer_API.InformationService.Index Implements DocsServer_API.InformationService.IInformationService.GetSearchResultsSeq
            Return MyBase.Channel.GetSearchResultsSeq(SessionID, Seq, owner, machineName)
        End Function

        Public Function GetSearchResultsSeqAsync(ByVal SessionID As String, ByVal Seq As Integer, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index) Implements DocsServer_API.InformationService.IInformationService.GetSearchResultsSeqAsync
            Return MyBase.Channel.GetSearchResultsSeqAsync(SessionID, Seq, owner, machineName)
        End Function

        ''' <summary>
        ''' Returns an Integer from the reply. The proxy neither validates nor alters the temptable
        ''' String.
        ''' </summary>
        Public Function PurgeTemptable(ByVal Projectid As Integer, ByVal temptable As String) As Integer Implements DocsServer_API.InformationService.IInformationService.PurgeTemptable
            Return MyBase.Channel.PurgeTemptable(Projectid, temptable)
        End Function

        Public Function PurgeTemptableAsync(ByVal Projectid As Integer, ByVal temptable As String) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.InformationService.IInformationService.PurgeTemptableAsync
            Return MyBase.Channel.PurgeTemptableAsync(Projectid, temptable)
        End Function

        ''' <summary>
        ''' Has exactly the same two parameters as PurgeTemptable, so calling one where the other
        ''' was meant compiles without warning.
        ''' </summary>
        Public Function GetCountTemptable(ByVal Projectid As Integer, ByVal temptable As String) As Integer Implements DocsServer_API.InformationService.IInformationService.GetCountTemptable
            Return MyBase.Channel.GetCountTemptable(Projectid, temptable)
        End Function

        Public Function GetCountTemptableAsync(ByVal Projectid As Integer, ByVal temptable As String) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.InformationService.IInformationService.GetCountTemptableAsync
            Return MyBase.Channel.GetCountTemptableAsync(Projectid, temptable)
        End Function

        ''' <summary>
        ''' Takes the same filter arguments as FindIndexesByTimeStamp, but returns a single String
        ''' instead of Index objects.
        ''' </summary>
        Public Function CreateTempTable(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String) As String Implements DocsServer_API.InformationService.IInformationService.CreateTempTable
            Return MyBase.Channel.CreateTempTable(projectId, fieldValues, fromDate, toDate, owner, machineName)
        End Function

        Public Function CreateTempTableAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of String) Implements DocsServer_API.InformationService.IInformationService.CreateTempTableAsync
            Return MyBase.Channel.CreateTempTableAsync(projectId, fieldValues, fromDate, toDate, owner, machineName)
        End Function

        ''' <summary>
        ''' OldPassword and NewPassword travel as plain String arguments inside the message. Whether
        ''' they are encrypted on the wire depends only on the security mode of the binding chosen
        ''' at construction.
        ''' </summary>
        Public Function ChangePassword(ByVal User As String, ByVal OldPassword As String, ByVal NewPassword As String) As Boolean Implements DocsServer_API.InformationService.IInformationService.ChangePassword
            Return MyBase.Channel.ChangePassword(User, OldPassword, NewPassword)
        End Function

        ''' <summary>
        ''' The Boolean in the Task is the same value the blocking ChangePassword returns; nothing
        ''' here interprets it.
        ''' </summary>
        Public Function ChangePasswordAsync(ByVal User As String, ByVal OldPassword As String, ByVal NewPassword As String) As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.InformationService.IInformationService.ChangePasswordAsync
            Return MyBase.Channel.ChangePasswordAsync(User, OldPassword, NewPassword)
        End Function

        ''' <summary>
        ''' Login sends no arguments of its own. Any credentials set through this instance's
        ''' ClientCredentials must be in place before the first call opens the channel, because they
        ''' become read-only once it is open.
        ''' </summary>
        Public Function Login() As DocsServer_API.InformationService.EnumAuthenticationResults Implements DocsServer_API.InformationService.IInformationService.Login
            Return MyBase.Channel.Login
        End Function

        Public Function LoginAsync() As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.EnumAuthenticationResults) Implements DocsServer_API.InformationService.IInformationService.LoginAsync
            Return MyBase.Channel.LoginAsync
        End Function

        ''' <summary>
        ''' Returns a bare Integer; the proxy assigns it no unit or range.
        ''' </summary>
        Public Function GetIndexLockTimeout() As Integer Implements DocsServer_API.InformationService.IInformationService.GetIndexLockTimeout
            Return MyBase.Channel.GetIndexLockTimeout
        End Function

        Public Function GetIndexLockTimeoutAsync() As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.InformationService.IInformationService.GetIndexLockTimeoutAsync
            Return MyBase.Channel.GetIndexLockTimeoutAsync
        End Function

        ''' <summary>
        ''' Takes nothing and returns a String straight from the service. Nothing here caches the
        ''' result, so each call is a full round trip.
        ''' </summary>
        Public Function GetSearchNullString() As String Implements DocsServer_API.InformationService.IInformationService.GetSearchNullString
            Return MyBase.Channel.GetSearchNullString
        End Function

        Public Function GetSearchNullStringAsync() As System.Threading.Tasks.Task(Of String) Implements DocsServer_API.InformationService.IInformationService.GetSearchNullStringAsync
            Return MyBase.Channel.GetSearchNullStringAsync
        End Function

        ''' <summary>
        ''' FindIndex returns a single Index, while FindIndexes, with identical parameters, returns
        ''' an array; choose by the result shape needed.
        ''' </summary>
        Public Function FindIndex(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As DocsServer_API.InformationService.Index Implements DocsServer_API.InformationService.IInformationService.FindIndex
            Return MyBase.Channel.FindIndex(projectId, fieldValues, owner, machineName)
        End Function

        Public Function FindIndexAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index) Implements DocsServer_API.InformationService.IInformationService.FindIndexAsync
            Return MyBase.Channel.FindIndexAsync(projectId, fieldValues, owner, machineName)
        End Function

        ''' <summary>
        ''' Takes three Integers in the order projectId, userID, IndexID. AddBarcodeJob takes only
        ''' projectId and IndexID, so the two calls do not share an argument list.
        ''' </summary>
        Public Sub DeleteBarcodeLabelJob(ByVal projectId As Integer, ByVal userID As Integer, ByVal IndexID As Integer) Implements DocsServer_API.InformationService.IInformationService.DeleteBarcodeLabelJob
            MyBase.Channel.DeleteBarcodeLabelJob(projectId, userID, IndexID)
        End Sub

        Public Function DeleteBarcodeLabelJobAsync(ByVal projectId As Integer, ByVal userID As Integer, ByVal IndexID As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.DeleteBarcodeLabelJobAsync
            Return MyBase.Channel.DeleteBarcodeLabelJobAsync(projectId, userID, IndexID)
        End Function

        Public Sub AddBarcodeJob(ByVal projectId As Integer, ByVal IndexID As Integer) Implements DocsServer_API.InformationService.IInformationService.AddBarcodeJob
            MyBase.Channel.AddBarcodeJob(projectId, IndexID)
        End Sub

        Public Function AddBarcodeJobAsync(ByVal projectId As Integer, ByVal IndexID As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.AddBarcodeJobAsync
            Return MyBase.Channel.AddBarcodeJobAsync(projectId, IndexID)
        End Function

        ''' <summary>
        ''' Returns an Index array for the given project and UserID. owner and machineName are
        ''' forwarded just as in the other Find calls.
        ''' </summary>
        Public Function FindIndexesForBarcode(ByVal projectId As Integer, ByVal UserID As Integer, ByVal owner As String, ByVal machineName As String) As DocsServer_API.InformationService.Index() Implements DocsServer_API.InformationService.IInformationService.FindIndexesForBarcode
            Return MyBase.Channel.FindIndexesForBarcode(projectId, UserID, owner, machineName)
        End Function

        Public Function FindIndexesForBarcodeAsync(ByVal projectId As Integer, ByVal UserID As Integer, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index()) Implements DocsServer_API.InformationService.IInformationService.FindIndexesForBarcodeAsync
            Return MyBase.Channel.FindIndexesForBarcodeAsync(projectId, UserID, owner, machineName)
        End Function

        ''' <summary>
        ''' fromDate and toDate are forwarded as given; the proxy does not check that fromDate comes
        ''' before toDate.
        ''' </summary>
        Public Function FindIndexesByTimeStamp(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String) As DocsServer_API.InformationService.Index() Implements DocsServer_API.InformationService.IInformationService.FindIndexesByTimeStamp
            Return MyBase.Channel.FindIndexesByTimeStamp(projectId, fieldValues, fromDate, toDate, owner, machineName)
        End Function

        Public Function FindIndexesByTimeStampAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index()) Implements DocsServer_API.InformationService.IInformationService.FindIndexesByTimeStampAsync
            Return MyBase.Channel.FindIndexesByTimeStampAsync(projectId, fieldValues, fromDate, toDate, owner, machineName)
        End Function

        ''' <summary>
        ''' Identical to FindIndexesByTimeStamp except for Seq, which is appended as the last
        ''' argument.
        ''' </summary>
        Public Function FindIndexesByTimeStampSeq(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String, ByVal Seq As Integer) As DocsServer_API.InformationService.Index() Implements DocsServer_API.InformationService.IInformationService.FindIndexesByTimeStampSeq
            Return MyBase.Channel.FindIndexesByTimeStampSeq(projectId, fieldValues, fromDate, toDate, owner, machineName, Seq)
        End Function

        Public Function FindIndexesByTimeStampSeqAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String, ByVal Seq As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index()) Implements DocsServer_API.InformationService.IInformationService.FindIndexesByTimeStampSeqAsync
            Return MyBase.Channel.FindIndexesByTimeStampSeqAsync(projectId, fieldValues, fromDate, toDate, owner, machineName, Seq)
        End Function

        Public Function FindIndexes(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As DocsServer_API.InformationService.Index() Implements DocsServer_API.InformationService.IInformationService.FindIndexes
            Return MyBase.Channel.FindIndexes(projectId, fieldValues, owner, machineName)
        End Function

        Public Function FindIndexesAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index()) Implements DocsServer_API.InformationService.IInformationService.FindIndexesAsync
            Return MyBase.Channel.FindIndexesAsync(projectId, fieldValues, owner, machineName)
        End Function

        ''' <summary>
        ''' Takes the same parameters as FindIndexes and returns the same type; the two differ only
        ''' in which contract operation is invoked.
        ''' </summary>
        Public Function FindIndexesNoImages(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As DocsServer_API.InformationService.Index() Implements DocsServer_API.InformationService.IInformationService.FindIndexesNoImages
            Return MyBase.Channel.FindIndexesNoImages(projectId, fieldValues, owner, machineName)
        End Function

        Public Function FindIndexesNoImagesAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index()) Implements DocsServer_API.InformationService.IInformationService.FindIndexesNoImagesAsync
            Return MyBase.Channel.FindIndexesNoImagesAsync(projectId, fieldValues, owner, machineName)
        End Function

        ''' <summary>
        ''' Takes the same six parameters as FindIndexesByTimeStamp, but the reply holds only one
        ''' Integer instead of an Index array.
        ''' </summary>
        Public Function GetCountByTimeStamp(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String) As Integer Implements DocsServer_API.InformationService.IInformationService.GetCountByTimeStamp
            Return MyBase.Channel.GetCountByTimeStamp(projectId, fieldValues, fromDate, toDate, owner, machineName)
        End Function

        Public Function GetCountByTimeStampAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.InformationService.IInformationService.GetCountByTimeStampAsync
            Return MyBase.Channel.GetCountByTimeStampAsync(projectId, fieldValues, fromDate, toDate, owner, machineName)
        End Function

        ''' <summary>
        ''' indexIds goes as one array in one message, so a long list makes one large request rather
        ''' than many small calls.
        ''' </summary>
        Public Function GetIndexesByIds(ByVal projectId As Integer, ByVal indexIds() As Integer, ByVal owner As String, ByVal machineName As String) As DocsServer_API.InformationService.Index() Implements DocsServer_API.InformationService.IInformationService.GetIndexesByIds
            Return MyBase.Channel.GetIndexesByIds(projectId, indexIds, owner, machineName)
        End Function

        Public Function GetIndexesByIdsAsync(ByVal projectId As Integer, ByVal indexIds() As Integer, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index()) Implements DocsServer_API.InformationService.IInformationService.GetIndexesByIdsAsync
            Return MyBase.Channel.GetIndexesByIdsAsync(projectId, indexIds, owner, machineName)
        End Function

        ''' <summary>
        ''' Hidden from IntelliSense like the other message-form overloads. Its request object
        ''' carries projectId, fieldValues, documentSize, machineName, address and Filename.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetIndexObjects(ByVal request As DocsServer_API.InformationService.GetIndexObjectsRequest) As DocsServer_API.InformationService.GetIndexObjectsResponse Implements DocsServer_API.InformationService.IInformationService.GetIndexObjects
            Return MyBase.Channel.GetIndexObjects(request)
        End Function

        ''' <summary>
        ''' Filename is the only in-out argument: its current value goes out with the request and is
        ''' replaced by the reply's Filename. The String this function returns is a separate field.
        ''' </summary>
        Public Function GetIndexObjects(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String, ByRef Filename As String) As String
            Dim inValue As DocsServer_API.InformationService.GetIndexObjectsRequest = New DocsServer_API.InformationService.GetIndexObjectsRequest()
            inValue.projectId = projectId
            inValue.fieldValues = fieldValues
            inValue.documentSize = documentSize
            inValue.machineName = machineName
            inValue.address = address
            inValue.Filename = Filename
            Dim retVal As DocsServer_API.InformationService.GetIndexObjectsResponse = CType(Me, DocsServer_API.InformationService.IInformationService).GetIndexObjects(inValue)
            ' As with the counts in GetPdfWithCount, Filename is written back only after a reply
            ' arrives; on an exception the caller keeps the value it passed.
            Filename = retVal.Filename
            Return retVal.GetIndexObjectsResult
        End Function

        ''' <summary>
        ''' Async callers of this operation work with the request and response objects directly,
        ''' because no ByRef async form exists.
        ''' </summary>
        Public Function GetIndexObjectsAsync(ByVal request As DocsServer_API.InformationService.GetIndexObjectsRequest) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.GetIndexObjectsResponse) Implements DocsServer_API.InformationService.IInformationService.GetIndexObjectsAsync
            Return MyBase.Channel.GetIndexObjectsAsync(request)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetIndexImagesAsPDF(ByVal request As DocsServer_API.InformationService.GetIndexImagesAsPDFRequest) As DocsServer_API.InformationService.GetIndexImagesAsPDFResponse Implements DocsServer_API.InformationService.IInformationService.GetIndexImagesAsPDF
            Return MyBase.Channel.GetIndexImagesAsPDF(request)
        End Function

        ''' <summary>
        ''' Takes a whole Index object rather than an id, plus a Delete flag that is forwarded
        ''' unchanged. Index is ByVal, so the caller's reference is never replaced; only Filename
        ''' comes back through a ByRef argument.
        ''' </summary>
        Public Function GetIndexImagesAsPDF(ByVal Index As DocsServer_API.InformationService.Index, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String, ByRef Filename As String, ByVal Delete As Boolean) As String
            Dim inValue As DocsServer_API.InformationService.GetIndexImagesAsPDFRequest = New DocsServer_API.InformationService.GetIndexImagesAsPDFRequest()
            inValue.Index = Index
            inValue.documentSize = documentSize
            inValue.machineName = machineName
            inValue.address = address
            inValue.Filename = Filename
            inValue.Delete = Delete
            Dim retVal As DocsServer_API.InformationService.GetIndexImagesAsPDFResponse = CType(Me, DocsServer_API.InformationService.IInformationService).GetIndexImagesAsPDF(inValue)
            Filename = retVal.Filename
            Return retVal.GetIndexImagesAsPDFResult
        End Function

        Public Function GetIndexImagesAsPDFAsync(ByVal request As DocsServer_API.InformationService.GetIndexImagesAsPDFRequest) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.GetIndexImagesAsPDFResponse) Implements DocsServer_API.InformationService.IInformationService.GetIndexImagesAsPDFAsync
            Return MyBase.Channel.GetIndexImagesAsPDFAsync(request)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetImagesAsPDF(ByVal request As DocsServer_API.InformationService.GetImagesAsPDFRequest) As DocsServer_API.InformationService.GetImagesAsPDFResponse Implements DocsServer_API.InformationService.IInformationService.GetImagesAsPDF
            Return MyBase.Channel.GetImagesAsPDF(request)
        End Function

        ''' <summary>
        ''' Parameters declared without a modifier default to ByVal in VB, so here too only
        ''' Filename, declared ByRef, can change in the caller.
        ''' </summary>
        Public Function GetImagesAsPDF(ProjectID As Integer, Images() As Integer, documentSize As Integer, machineName As String, address As String, ByRef Filename As String, ByVal delete As Boolean) As String
            Dim inValue As DocsServer_API.InformationService.GetImagesAsPDFRequest = New DocsServer_API.InformationService.GetImagesAsPDFRequest()
            inValue.ProjectID = ProjectID
            inValue.Images = Images
            inValue.documentSize = documentSize
            inValue.machineName = machineName
            inValue.address = address
            inValue.Filename = Filename
            inValue.delete = delete
            ' Calling Me.GetImagesAsPDF(inValue) would also bind to the message overload, by
            ' argument type; the interface cast just makes the target explicit, as in the other
            ' wrappers.
            Dim retVal As DocsServer_API.InformationService.GetImagesAsPDFResponse = CType(Me, DocsServer_API.InformationService.IInformationService).GetImagesAsPDF(inValue)
            Filename = retVal.Filename
            Return retVal.GetImagesAsPDFResult
        End Function

        Public Function GetImagesAsPDFAsync(ByVal request As DocsServer_API.InformationService.GetImagesAsPDFRequest) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.GetImagesAsPDFResponse) Implements DocsServer_API.InformationService.IInformationService.GetImagesAsPDFAsync
            Return MyBase.Channel.GetImagesAsPDFAsync(request)
        End Function

        ''' <summary>
        ''' Takes the same five parameters as GetIndexPDFString; the two are separate contract
        ''' operations that the proxy handles identically.
        ''' </summary>
        Public Function GetIndexAsPdf(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String) As String Implements DocsServer_API.InformationService.IInformationService.GetIndexAsPdf
            Return MyBase.Channel.GetIndexAsPdf(projectId, fieldValues, documentSize, machineName, address)
        End Function

        Public Function GetIndexAsPdfAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String) As System.Threading.Tasks.Task(Of String) Implements DocsServer_API.InformationService.IInformationService.GetIndexAsPdfAsync
            Return MyBase.Channel.GetIndexAsPdfAsync(projectId, fieldValues, documentSize, machineName, address)
        End Function

        ''' <summary>
        ''' Adds a Path String after the GetIndexAsPdf parameters. This client touches no file
        ''' system itself; Path is sent to the service as text.
        ''' </summary>
        Public Function GetIndexAsPdfToFile(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String, ByVal Path As String) As String Implements DocsServer_API.InformationService.IInformationService.GetIndexAsPdfToFile
            Return MyBase.Channel.GetIndexAsPdfToFile(projectId, fieldValues, documentSize, machineName, address, Path)
        End Function

        Public Function GetIndexAsPdfToFileAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String, ByVal Path As String) As System.Threading.Tasks.Task(Of String) Implements DocsServer_API.InformationService.IInformationService.GetIndexAsPdfToFileAsync
            Return MyBase.Channel.GetIndexAsPdfToFileAsync(projectId, fieldValues, documentSize, machineName, address, Path)
        End Function

        ''' <summary>
        ''' RangeDocument is a String passed as is; the proxy does not parse it.
        ''' </summary>
        Public Function GetPdfRange(ByVal RangeDocument As String, ByVal documentSize As Integer) As String Implements DocsServer_API.InformationService.IInformationService.GetPdfRange
            Return MyBase.Channel.GetPdfRange(RangeDocument, documentSize)
        End Function

        Public Function GetPdfRangeAsync(ByVal RangeDocument As String, ByVal documentSize As Integer) As System.Threading.Tasks.Task(Of String) Implements DocsServer_API.InformationService.IInformationService.GetPdfRangeAsync
            Return MyBase.Channel.GetPdfRangeAsync(RangeDocument, documentSize)
        End Function

        ''' <summary>
        ''' The whole image arrives as one Byte array in a single reply. It must fit within the
        ''' binding's MaxReceivedMessageSize, 65536 bytes unless configured otherwise, and the
        ''' reader quota MaxArrayLength, 16384 by default, or the call fails.
        ''' </summary>
        Public Function GetImageAsBytes(ByVal imagePath As String) As Byte() Implements DocsServer_API.InformationService.IInformationService.GetImageAsBytes
            Return MyBase.Channel.GetImageAsBytes(imagePath)
        End Function

        Public Function GetImageAsBytesAsync(ByVal imagePath As String) As System.Threading.Tasks.Task(Of Byte()) Implements DocsServer_API.InformationService.IInformationService.GetImageAsBytesAsync
            Return MyBase.Channel.GetImageAsBytesAsync(imagePath)
        End Function

        ''' <summary>
        ''' Returns one Image by ImageId, whereas GetImageAsBytes takes a path String, so the two
        ''' locate an image by different keys.
        ''' </summary>
        Public Function GetImageByID(ByVal ImageId As Integer) As DocsServer_API.InformationService.Image Implements DocsServer_API.InformationService.IInformationService.GetImageByID
            Return MyBase.Channel.GetImageByID(ImageId)
        End Function

        Public Function GetImageByIDAsync(ByVal ImageId As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Image) Implements DocsServer_API.InformationService.IInformationService.GetImageByIDAsync
            Return MyBase.Channel.GetImageByIDAsync(ImageId)
        End Function

        ''' <summary>
        ''' Returns an ImageBytes array for one indexId. Every element arrives in the same reply, so
        ''' the message-size limits noted for GetImageAsBytes apply to the combined total.
        ''' </summary>
        Public Function GetIndexImagesAsBytes(ByVal indexId As Integer) As DocsServer_API.InformationService.ImageBytes() Implements DocsServer_API.InformationService.IInformationService.GetIndexImagesAsBytes
            Return MyBase.Channel.GetIndexImagesAsBytes(indexId)
        End Function

        Public Function GetIndexImagesAsBytesAsync(ByVal indexId As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.ImageBytes()) Implements DocsServer_API.InformationService.IInformationService.GetIndexImagesAsBytesAsync
            Return MyBase.Channel.GetIndexImagesAsBytesAsync(indexId)
        End Function

        ''' <summary>
        ''' Sends indexId and a Path String, and no value comes back.
        ''' </summary>
        Public Sub SaveIndexImages(ByVal indexId As Integer, ByVal Path As String) Implements DocsServer_API.InformationService.IInformationService.SaveIndexImages
            MyBase.Channel.SaveIndexImages(indexId, Path)
        End Sub

        Public Function SaveIndexImagesAsync(ByVal indexId As Integer, ByVal Path As String) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.SaveIndexImagesAsync
            Return MyBase.Channel.SaveIndexImagesAsync(indexId, Path)
        End Function

        ''' <summary>
        ''' GetIndexWithImages and GetIndex take identical arguments and both return Index; only the
        ''' contract operation invoked differs. projectSecurity is a plain Integer forwarded
        ''' unchanged.
        ''' </summary>
        Public Function GetIndexWithImages(ByVal indexId As Integer, ByVal owner As String, ByVal machineName As String, ByVal projectSecurity As Integer) As DocsServer_API.InformationService.Index Implements DocsServer_API.InformationService.IInformationService.GetIndexWithImages
            Return MyBase.Channel.GetIndexWithImages(indexId, owner, machineName, projectSecurity)
        End Function

        Public Function GetIndexWithImagesAsync(ByVal indexId As Integer, ByVal owner As String, ByVal machineName As String, ByVal projectSecurity As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index) Implements DocsServer_API.InformationService.IInformationService.GetIndexWithImagesAsync
            Return MyBase.Channel.GetIndexWithImagesAsync(indexId, owner, machineName, projectSecurity)
        End Function

        Public Function GetIndex(ByVal indexId As Integer, ByVal owner As String, ByVal machineName As String, ByVal projectSecurity As Integer) As DocsServer_API.InformationService.Index Implements DocsServer_API.InformationService.IInformationService.GetIndex
            Return MyBase.Channel.GetIndex(indexId, owner, machineName, projectSecurity)
        End Function

        Public Function GetIndexAsync(ByVal indexId As Integer, ByVal owner As String, ByVal machineName As String, ByVal projectSecurity As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index) Implements DocsServer_API.InformationService.IInformationService.GetIndexAsync
            Return MyBase.Channel.GetIndexAsync(indexId, owner, machineName, projectSecurity)
        End Function

        Public Function GetIndexIDAsPdf(ByVal ProjectId As Integer, ByVal IndexId As Integer, ByVal documentSize As Integer) As String Implements DocsServer_API.InformationService.IInformationService.GetIndexIDAsPdf
            Return MyBase.Channel.GetIndexIDAsPdf(ProjectId, IndexId, documentSize)
        End Function

        Public Function GetIndexIDAsPdfAsync(ByVal ProjectId As Integer, ByVal IndexId As Integer, ByVal documentSize As Integer) As System.Threading.Tasks.Task(Of String) Implements DocsServer_API.InformationService.IInformationService.GetIndexIDAsPdfAsync
            Return MyBase.Channel.GetIndexIDAsPdfAsync(ProjectId, IndexId, documentSize)
        End Function

        ''' <summary>
        ''' lockNewIndex and ReturnIndex are forwarded unchanged. index is ByVal, so the caller's
        ''' reference is not replaced, and anything the service changes comes back only through the
        ''' returned Index.
        ''' </summary>
        Public Function UpdateIndex(ByVal index As DocsServer_API.InformationService.Index, ByVal owner As String, ByVal machineName As String, ByVal lockNewIndex As Boolean, ByVal ReturnIndex As Boolean) As DocsServer_API.InformationService.Index Implements DocsServer_API.InformationService.IInformationService.UpdateIndex
            Return MyBase.Channel.UpdateIndex(index, owner, machineName, lockNewIndex, ReturnIndex)
        End Function

        Public Function UpdateIndexAsync(ByVal index As DocsServer_API.InformationService.Index, ByVal owner As String, ByVal machineName As String, ByVal lockNewIndex As Boolean, ByVal ReturnIndex As Boolean) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index) Implements DocsServer_API.InformationService.IInformationService.UpdateIndexAsync
            Return MyBase.Channel.UpdateIndexAsync(index, owner, machineName, lockNewIndex, ReturnIndex)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateIndexFlagBarcode(ByVal request As DocsServer_API.InformationService.UpdateIndexFlagBarcodeRequest) As DocsServer_API.InformationService.UpdateIndexFlagBarcodeResponse Implements DocsServer_API.InformationService.IInformationService.UpdateIndexFlagBarcode
            Return MyBase.Channel.UpdateIndexFlagBarcode(request)
        End Function

        ''' <summary>
        ''' Unlike UpdateIndex, index is ByRef here. After the call, the caller's variable holds the
        ''' index from the reply, and the function also returns the separate
        ''' UpdateIndexFlagBarcodeResult field, so two Index values come back.
        ''' </summary>
        Public Function UpdateIndexFlagBarcode(ByRef index As DocsServer_API.InformationService.Index, ByVal owner As String, ByVal machineName As String, ByVal lockNewIndex As Boolean) As DocsServer_API.InformationService.Index
            Dim inValue As DocsServer_API.InformationService.UpdateIndexFlagBarcodeRequest = New DocsServer_API.InformationService.UpdateIndexFlagBarcodeRequest()
            inValue.index = index
            inValue.owner = owner
            inValue.machineName = machineName
            inValue.lockNewIndex = lockNewIndex
            Dim retVal As DocsServer_API.InformationService.UpdateIndexFlagBarcodeResponse = CType(Me, DocsServer_API.InformationService.IInformationService).UpdateIndexFlagBarcode(inValue)
            ' Any other reference the caller holds to the Index passed in still points at the old
            ' object, which this call does not modify.
            index = retVal.index
            Return retVal.UpdateIndexFlagBarcodeResult
        End Function

        Public Function UpdateIndexFlagBarcodeAsync(ByVal request As DocsServer_API.InformationService.UpdateIndexFlagBarcodeRequest) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.UpdateIndexFlagBarcodeResponse) Implements DocsServer_API.InformationService.IInformationService.UpdateIndexFlagBarcodeAsync
            Return MyBase.Channel.UpdateIndexFlagBarcodeAsync(request)
        End Function

        ''' <summary>
        ''' Deletes by indexId and returns nothing. Compare UnlockIndex, which also needs an owner.
        ''' </summary>
        Public Sub DeleteIndex(ByVal indexId As Integer) Implements DocsServer_API.InformationService.IInformationService.DeleteIndex
            MyBase.Channel.DeleteIndex(indexId)
        End Sub

        Public Function DeleteIndexAsync(ByVal indexId As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.DeleteIndexAsync
            Return MyBase.Channel.DeleteIndexAsync(indexId)
        End Function

        ''' <summary>
        ''' Returns the DocumentTab array for one projectId.
        ''' </summary>
        Public Function GetDocumentTabs(ByVal projectId As Integer) As DocsServer_API.InformationService.DocumentTab() Implements DocsServer_API.InformationService.IInformationService.GetDocumentTabs
            Return MyBase.Channel.GetDocumentTabs(projectId)
        End Function

        Public Function GetDocumentTabsAsync(ByVal projectId As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.DocumentTab()) Implements DocsServer_API.InformationService.IInformationService.GetDocumentTabsAsync
            Return MyBase.Channel.GetDocumentTabsAsync(projectId)
        End Function

        ''' <summary>
        ''' Returns a single Project for projectId, whereas GetProjects returns them all.
        ''' </summary>
        Public Function GetProject(ByVal projectId As Integer) As DocsServer_API.InformationService.Project Implements DocsServer_API.InformationService.IInformationService.GetProject
            Return MyBase.Channel.GetProject(projectId)
        End Function

        Public Function GetProjectAsync(ByVal projectId As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Project) Implements DocsServer_API.InformationService.IInformationService.GetProjectAsync
            Return MyBase.Channel.GetProjectAsync(projectId)
        End Function

        Public Function GetProjects() As DocsServer_API.InformationService.Project() Implements DocsServer_API.InformationService.IInformationService.GetProjects
            Return MyBase.Channel.GetProjects
        End Function

        Public Function GetProjectsAsync() As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Project()) Implements DocsServer_API.InformationService.IInformationService.GetProjectsAsync
            Return MyBase.Channel.GetProjectsAsync
        End Function

        Public Function GetProjectNames() As DocsServer_API.InformationService.Project() Implements DocsServer_API.InformationService.IInformationService.GetProjectNames
            Return MyBase.Channel.GetProjectNames
        End Function

        Public Function GetProjectNamesAsync() As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Project()) Implements DocsServer_API.InformationService.IInformationService.GetProjectNamesAsync
            Return MyBase.Channel.GetProjectNamesAsync
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PerformImageAudit(ByVal request As DocsServer_API.InformationService.PerformImageAuditRequest) As DocsServer_API.InformationService.PerformImageAuditResponse Implements DocsServer_API.InformationService.IInformationService.PerformImageAudit
            Return MyBase.Channel.PerformImageAudit(request)
        End Function

        ''' <summary>
        ''' auditId is in-out: its current value goes out, and the reply's auditId replaces it. The
        ''' Boolean result comes from a separate field, and type must be an ImageAuditType value.
        ''' </summary>
        Public Function PerformImageAudit(ByVal projectId As Integer, ByVal imageId As Integer, ByVal type As DocsServer_API.InformationService.ImageAuditType, ByRef auditId As Integer) As Boolean
            Dim inValue As DocsServer_API.InformationService.PerformImageAuditRequest = New DocsServer_API.InformationService.PerformImageAuditRequest()
            inValue.projectId = projectId
            inValue.imageId = imageId
            inValue.type = type
            inValue.auditId = auditId
            Dim retVal As DocsServer_API.InformationService.PerformImageAuditResponse = CType(Me, DocsServer_API.InformationService.IInformationService).PerformImageAudit(inValue)
            ' auditId is written back only after a reply arrives, so a caller that reads it after
            ' an exception sees its own value, not one from the service.
            auditId = retVal.auditId
            Return retVal.PerformImageAuditResult
        End Function

        Public Function PerformImageAuditAsync(ByVal request As DocsServer_API.InformationService.PerformImageAuditRequest) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.PerformImageAuditResponse) Implements DocsServer_API.InformationService.IInformationService.PerformImageAuditAsync
            Return MyBase.Channel.PerformImageAuditAsync(request)
        End Function

        ''' <summary>
        ''' Takes no arguments and returns every Stamp. GetStampImageData is a separate call per
        ''' stampId.
        ''' </summary>
        Public Function GetStamps() As DocsServer_API.InformationService.Stamp() Implements DocsServer_API.InformationService.IInformationService.GetStamps
            Return MyBase.Channel.GetStamps
        End Function

        Public Function GetStampsAsync() As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Stamp()) Implements DocsServer_API.InformationService.IInformationService.GetStampsAsync
            Return MyBase.Channel.GetStampsAsync
        End Function

        ''' <summary>
        ''' The Byte array reply is subject to the same message-size and array-length limits as
        ''' GetImageAsBytes.
        ''' </summary>
        Public Function GetStampImageData(ByVal stampId As Integer) As Byte() Implements DocsServer_API.InformationService.IInformationService.GetStampImageData
            Return MyBase.Channel.GetStampImageData(stampId)
        End Function

        Public Function GetStampImageDataAsync(ByVal stampId As Integer) As System.Threading.Tasks.Task(Of Byte()) Implements DocsServer_API.InformationService.IInformationService.GetStampImageDataAsync
            Return MyBase.Channel.GetStampImageDataAsync(stampId)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LockIndex(ByVal request As DocsServer_API.InformationService.LockIndexRequest) As DocsServer_API.InformationService.LockIndexResponse Implements DocsServer_API.InformationService.IInformationService.LockIndex
            Return MyBase.Channel.LockIndex(request)
        End Function

        ''' <summary>
        ''' index is ByRef and is replaced with the reply's index after the call. fake and
        ''' modifyTimeStampOnLock are forwarded as Booleans, and the LockStatus result comes from
        ''' its own field.
        ''' </summary>
        Public Function LockIndex(ByRef index As DocsServer_API.InformationService.Index, ByVal owner As String, ByVal machineName As String, ByVal fake As Boolean, ByVal modifyTimeStampOnLock As Boolean) As DocsServer_API.InformationService.LockStatus
            Dim inValue As DocsServer_API.InformationService.LockIndexRequest = New DocsServer_API.InformationService.LockIndexRequest()
            inValue.index = index
            inValue.owner = owner
            inValue.machineName = machineName
            inValue.fake = fake
            inValue.modifyTimeStampOnLock = modifyTimeStampOnLock
            Dim retVal As DocsServer_API.InformationService.LockIndexResponse = CType(Me, DocsServer_API.InformationService.IInformationService).LockIndex(inValue)
            ' Once a reply arrives, the caller's index reference is always replaced, whatever
            ' LockStatus comes back.
            index = retVal.index
            Return retVal.LockIndexResult
        End Function

        Public Function LockIndexAsync(ByVal request As DocsServer_API.InformationService.LockIndexRequest) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.LockIndexResponse) Implements DocsServer_API.InformationService.IInformationService.LockIndexAsync
            Return MyBase.Channel.LockIndexAsync(request)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LockIndexById(ByVal request As DocsServer_API.InformationService.LockIndexByIdRequest) As DocsServer_API.InformationService.LockIndexByIdResponse Implements DocsServer_API.InformationService.IInformationService.LockIndexById
            Return MyBase.Channel.LockIndexById(request)
        End Function

        ''' <summary>
        ''' Follows the LockIndex pattern with an Integer indexId in place of the Index object.
        ''' indexId is ByRef, so whatever Integer the reply carries overwrites the caller's
        ''' variable, even if it differs from the one sent.
        ''' </summary>
        Public Function LockIndexById(ByRef indexId As Integer, ByVal owner As String, ByVal machineName As String, ByVal fake As Boolean, ByVal modifyTimeStampOnLock As Boolean) As DocsServer_API.InformationService.LockStatus
            Dim inValue As DocsServer_API.InformationService.LockIndexByIdRequest = New DocsServer_API.InformationService.LockIndexByIdRequest()
            inValue.indexId = indexId
            inValue.owner = owner
            inValue.machineName = machineName
            inValue.fake = fake
            inValue.modifyTimeStampOnLock = modifyTimeStampOnLock
            Dim retVal As DocsServer_API.InformationService.LockIndexByIdResponse = CType(Me, DocsServer_API.InformationService.IInformationService).LockIndexById(inValue)
            indexId = retVal.indexId
            Return retVal.LockIndexByIdResult
        End Function

        Public Function LockIndexByIdAsync(ByVal request As DocsServer_API.InformationService.LockIndexByIdRequest) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.LockIndexByIdResponse) Implements DocsServer_API.InformationService.IInformationService.LockIndexByIdAsync
            Return MyBase.Channel.LockIndexByIdAsync(request)
        End Function

        ''' <summary>
        ''' Unlocks one indexId for an owner. UnlockIndexes takes an array of ids, and
        ''' UnlockAllIndexesByOwner needs only the owner.
        ''' </summary>
        Public Sub UnlockIndex(ByVal indexId As Integer, ByVal owner As String) Implements DocsServer_API.InformationService.IInformationService.UnlockIndex
            MyBase.Channel.UnlockIndex(indexId, owner)
        End Sub

        Public Function UnlockIndexAsync(ByVal indexId As Integer, ByVal owner As String) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.UnlockIndexAsync
            Return MyBase.Channel.UnlockIndexAsync(indexId, owner)
        End Function

        Public Sub UnlockIndexes(ByVal indexesIds() As Integer, ByVal owner As String) Implements DocsServer_API.InformationService.IInformationService.UnlockIndexes
            MyBase.Channel.UnlockIndexes(indexesIds, owner)
        End Sub

        Public Function UnlockIndexesAsync(ByVal indexesIds() As Integer, ByVal owner As String) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.UnlockIndexesAsync
            Return MyBase.Channel.UnlockIndexesAsync(indexesIds, owner)
        End Function

        ''' <summary>
        ''' RefreshLocks has exactly the signature of UnlockIndexes, so the compiler cannot catch a
        ''' call to one where the other was meant.
        ''' </summary>
        Public Sub RefreshLocks(ByVal indexesIds() As Integer, ByVal owner As String) Implements DocsServer_API.InformationService.IInformationService.RefreshLocks
            MyBase.Channel.RefreshLocks(indexesIds, owner)
        End Sub

        Public Function RefreshLocksAsync(ByVal indexesIds() As Integer, ByVal owner As String) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.RefreshLocksAsync
            Return MyBase.Channel.RefreshLocksAsync(indexesIds, owner)
        End Function

        Public Sub UnlockAllIndexesByOwner(ByVal owner As String) Implements DocsServer_API.InformationService.IInformationService.UnlockAllIndexesByOwner
            MyBase.Channel.UnlockAllIndexesByOwner(owner)
        End Sub

        Public Function UnlockAllIndexesByOwnerAsync(ByVal owner As String) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.UnlockAllIndexesByOwnerAsync
            Return MyBase.Channel.UnlockAllIndexesByOwnerAsync(owner)
        End Function

        ''' <summary>
        ''' project is a whole Project object sent with the request, not a project id.
        ''' </summary>
        Public Function FindIndexByToken(ByVal token As String, ByVal owner As String, ByVal machineName As String, ByVal project As DocsServer_API.InformationService.Project) As DocsServer_API.InformationService.Index Implements DocsServer_API.InformationService.IInformationService.FindIndexByToken
            Return MyBase.Channel.FindIndexByToken(token, owner, machineName, project)
        End Function

        Public Function FindIndexByTokenAsync(ByVal token As String, ByVal owner As String, ByVal machineName As String, ByVal project As DocsServer_API.InformationService.Project) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index) Implements DocsServer_API.InformationService.IInformationService.FindIndexByTokenAsync
            Return MyBase.Channel.FindIndexByTokenAsync(token, owner, machineName, project)
        End Function

        ''' <summary>
        ''' Takes the same arguments as FindIndexByToken but returns an Index array instead of a
        ''' single Index.
        ''' </summary>
        Public Function FindIndexesByToken(ByVal token As String, ByVal owner As String, ByVal machineName As String, ByVal project As DocsServer_API.InformationService.Project) As DocsServer_API.InformationService.Index() Implements DocsServer_API.InformationService.IInformationService.FindIndexesByToken
            Return MyBase.Channel.FindIndexesByToken(token, owner, machineName, project)
        End Function

        Public Function FindIndexesByTokenAsync(ByVal token As String, ByVal owner As String, ByVal machineName As String, ByVal project As DocsServer_API.InformationService.Project) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index()) Implements DocsServer_API.InformationService.IInformationService.FindIndexesByTokenAsync
            Return MyBase.Channel.FindIndexesByTokenAsync(token, owner, machineName, project)
        End Function

        ''' <summary>
        ''' Takes no arguments and returns a String from the service on every call.
        ''' </summary>
        Public Function GetServerUniqueId() As String Implements DocsServer_API.InformationService.IInformationService.GetServerUniqueId
            Return MyBase.Channel.GetServerUniqueId
        End Function

        Public Function GetServerUniqueIdAsync() As System.Threading.Tasks.Task(Of String) Implements DocsServer_API.InformationService.IInformationService.GetServerUniqueIdAsync
            Return MyBase.Channel.GetServerUniqueIdAsync
        End Function

        ''' <summary>
        ''' cabinedId comes first and fieldId second; both are Integers, so their order is not
        ''' checked by type.
        ''' </summary>
        Public Function GetFieldType(ByVal cabinedId As Integer, ByVal fieldId As Integer) As DocsServer_API.InformationService.FieldType Implements DocsServer_API.InformationService.IInformationService.GetFieldType
            Return MyBase.Channel.GetFieldType(cabinedId, fieldId)
        End Function

        Public Function GetFieldTypeAsync(ByVal cabinedId As Integer, ByVal fieldId As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.FieldType) Implements DocsServer_API.InformationService.IInformationService.GetFieldTypeAsync
            Return MyBase.Channel.GetFieldTypeAsync(cabinedId, fieldId)
        End Function

        ''' <summary>
        ''' Returns a User array for oIDProject.
        ''' </summary>
        Public Function GetUserWithBarcodes(ByVal oIDProject As Integer) As DocsServer_API.InformationService.User() Implements DocsServer_API.InformationService.IInformationService.GetUserWithBarcodes
            Return MyBase.Channel.GetUserWithBarcodes(oIDProject)
        End Function

        Public Function GetUserWithBarcodesAsync(ByVal oIDProject As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.User()) Implements DocsServer_API.InformationService.IInformationService.GetUserWithBarcodesAsync
            Return MyBase.Channel.GetUserWithBarcodesAsync(oIDProject)
        End Function

        ''' <summary>
        ''' Takes nine positional arguments, six of them Strings, so misordering Subject, Body or
        ''' the address fields still compiles. ToAddresses is one String, and the proxy does not
        ''' split it. The result is an Integer from the reply.
        ''' </summary>
        Public Function EmailDocument(ByVal ProjectID As Integer, ByVal IndexIDs() As Integer, ByVal retAddress As String, ByVal DisplayName As String, ByVal ToAddresses As String, ByVal Subject As String, ByVal Body As String, ByVal MachineName As String, ByVal Owner As String) As Integer Implements DocsServer_API.InformationService.IInformationService.EmailDocument
            Return MyBase.Channel.EmailDocument(ProjectID, IndexIDs, retAddress, DisplayName, ToAddresses, Subject, Body, MachineName, Owner)
        End Function

        Public Function EmailDocumentAsync(ByVal ProjectID As Integer, ByVal IndexIDs() As Integer, ByVal retAddress As String, ByVal DisplayName As String, ByVal ToAddresses As String, ByVal Subject As String, ByVal Body As String, ByVal MachineName As String, ByVal Owner As String) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.InformationService.IInformationService.EmailDocumentAsync
            Return MyBase.Channel.EmailDocumentAsync(ProjectID, IndexIDs, retAddress, DisplayName, ToAddresses, Subject, Body, MachineName, Owner)
        End Function

        ''' <summary>
        ''' Matches EmailDocument argument for argument, except that ImagesIDs replaces IndexIDs.
        ''' </summary>
        Public Function EmailImage(ByVal ProjectID As Integer, ByVal ImagesIDs() As Integer, ByVal retAddress As String, ByVal displayName As String, ByVal ToAddresses As String, ByVal Subject As String, ByVal Body As String, ByVal MachineName As String, ByVal Owner As String) As Integer Implements DocsServer_API.InformationService.IInformationService.EmailImage
            Return MyBase.Channel.EmailImage(ProjectID, ImagesIDs, retAddress, displayName, ToAddresses, Subject, Body, MachineName, Owner)
        End Function

        Public Function EmailImageAsync(ByVal ProjectID As Integer, ByVal ImagesIDs() As Integer, ByVal retAddress As String, ByVal displayName As String, ByVal ToAddresses As String, ByVal Subject As String, ByVal Body As String, ByVal MachineName As String, ByVal Owner As String) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.InformationService.IInformationService.EmailImageAsync
            Return MyBase.Channel.EmailImageAsync(ProjectID, ImagesIDs, retAddress, displayName, ToAddresses, Subject, Body, MachineName, Owner)
        End Function

        ''' <summary>
        ''' angle is an Integer forwarded unchanged; the proxy does not restrict it to any set of
        ''' values.
        ''' </summary>
        Public Sub PhysicallyRotateImage(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal imageId As Integer, ByVal angle As Integer) Implements DocsServer_API.InformationService.IInformationService.PhysicallyRotateImage
            MyBase.Channel.PhysicallyRotateImage(projectId, fieldValues, imageId, angle)
        End Sub

        Public Function PhysicallyRotateImageAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal imageId As Integer, ByVal angle As Integer) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.PhysicallyRotateImageAsync
            Return MyBase.Channel.PhysicallyRotateImageAsync(projectId, fieldValues, imageId, angle)
        End Function

        ''' <summary>
        ''' SearchPhrase is the second argument here but the last in GetFullTextSearchIndex. Both
        ''' are Strings, so an order mistake between the two calls still compiles.
        ''' </summary>
        Public Function SearchText(ByVal oIDProject As Integer, ByVal SearchPhrase As String, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As Integer() Implements DocsServer_API.InformationService.IInformationService.SearchText
            Return MyBase.Channel.SearchText(oIDProject, SearchPhrase, fieldValues, owner, machineName)
        End Function

        Public Function SearchTextAsync(ByVal oIDProject As Integer, ByVal SearchPhrase As String, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Integer()) Implements DocsServer_API.InformationService.IInformationService.SearchTextAsync
            Return MyBase.Channel.SearchTextAsync(oIDProject, SearchPhrase, fieldValues, owner, machineName)
        End Function

        ''' <summary>
        ''' The member name begins with a lower-case g, but VB identifiers are case-insensitive, so
        ''' callers may write GetImageText and still reach it.
        ''' </summary>
        Public Function getImageText(ByVal oIDProject As Integer, ByVal ImageID As Integer, ByVal owner As String, ByVal machineName As String) As String Implements DocsServer_API.InformationService.IInformationService.getImageText
            Return MyBase.Channel.getImageText(oIDProject, ImageID, owner, machineName)
        End Function

        Public Function getImageTextAsync(ByVal oIDProject As Integer, ByVal ImageID As Integer, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of String) Implements DocsServer_API.InformationService.IInformationService.getImageTextAsync
            Return MyBase.Channel.getImageTextAsync(oIDProject, ImageID, owner, machineName)
        End Function

        ''' <summary>
        ''' SearchList uses the nested Words.SearchWord type and is sent together with the
        ''' searchIndexes Integer array. The reply is an array of Index objects.
        ''' </summary>
        Public Function SearchTextFromResult(ByVal oIDProject As Integer, ByVal searchIndexes() As Integer, ByVal SearchList() As DocsServer_API.InformationService.Words.SearchWord, ByVal owner As String, ByVal machineName As String) As DocsServer_API.InformationService.Index() Implements DocsServer_API.InformationService.IInformationService.SearchTextFromResult
            Return MyBase.Channel.SearchTextFromResult(oIDProject, searchIndexes, SearchList, owner, machineName)
        End Function

        Public Function SearchTextFromResultAsync(ByVal oIDProject As Integer, ByVal searchIndexes() As Integer, ByVal SearchList() As DocsServer_API.InformationService.Words.SearchWord, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index()) Implements DocsServer_API.InformationService.IInformationService.SearchTextFromResultAsync
            Return MyBase.Channel.SearchTextFromResultAsync(oIDProject, searchIndexes, SearchList, owner, machineName)
        End Function

        ''' <summary>
        ''' Sends the same kind of search list as SearchTextFromResult, but for one curIndexid, and
        ''' returns a single Index.
        ''' </summary>
        Public Function SearchTextFromDocument(ByVal oIDProject As Integer, ByVal curIndexid As Integer, ByVal SearchList() As DocsServer_API.InformationService.Words.SearchWord, ByVal owner As String, ByVal machineName As String) As DocsServer_API.InformationService.Index Implements DocsServer_API.InformationService.IInformationService.SearchTextFromDocument
            Return MyBase.Channel.SearchTextFromDocument(oIDProject, curIndexid, SearchList, owner, machineName)
        End Function

        Public Function SearchTextFromDocumentAsync(ByVal oIDProject As Integer, ByVal curIndexid As Integer, ByVal SearchList() As DocsServer_API.InformationService.Words.SearchWord, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Index) Implements DocsServer_API.InformationService.IInformationService.SearchTextFromDocumentAsync
            Return MyBase.Channel.SearchTextFromDocumentAsync(oIDProject, curIndexid, SearchList, owner, machineName)
        End Function

        ''' <summary>
        ''' Sends a whole Image and gets an Image back. curImage is ByVal, so the caller's reference
        ''' stays on the object it passed, and the result is the Image read from the reply.
        ''' </summary>
        Public Function SearchTextFromImage(ByVal oIDProject As Integer, ByVal curImage As DocsServer_API.InformationService.Image, ByVal SearchList() As DocsServer_API.InformationService.Words.SearchWord, ByVal owner As String, ByVal machineName As String) As DocsServer_API.InformationService.Image Implements DocsServer_API.InformationService.IInformationService.SearchTextFromImage
            Return MyBase.Channel.SearchTextFromImage(oIDProject, curImage, SearchList, owner, machineName)
        End Function

        Public Function SearchTextFromImageAsync(ByVal oIDProject As Integer, ByVal curImage As DocsServer_API.InformationService.Image, ByVal SearchList() As DocsServer_API.InformationService.Words.SearchWord, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Image) Implements DocsServer_API.InformationService.IInformationService.SearchTextFromImageAsync
            Return MyBase.Channel.SearchTextFromImageAsync(oIDProject, curImage, SearchList, owner, machineName)
        End Function

        ''' <summary>
        ''' projectId, STATUS and Count are all forwarded unchanged. The proxy does not compare the
        ''' length of the returned Integer array with Count.
        ''' </summary>
        Public Function GetIndexesByStatus(ByVal projectId As Integer, ByVal STATUS As Integer, ByVal Count As Integer, ByVal owner As String, ByVal machineName As String) As Integer() Implements DocsServer_API.InformationService.IInformationService.GetIndexesByStatus
            Return MyBase.Channel.GetIndexesByStatus(projectId, STATUS, Count, owner, machineName)
        End Function

        Public Function GetIndexesByStatusAsync(ByVal projectId As Integer, ByVal STATUS As Integer, ByVal Count As Integer, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Integer()) Implements DocsServer_API.InformationService.IInformationService.GetIndexesByStatusAsync
            Return MyBase.Channel.GetIndexesByStatusAsync(projectId, STATUS, Count, owner, machineName)
        End Function

        ''' <summary>
        ''' lastId and the unavailableIds array are forwarded as given, and the result is an Image
        ''' array.
        ''' </summary>
        Public Function GetAllImagesFromId(ByVal lastId As Integer, ByVal unavailableIds() As Integer) As DocsServer_API.InformationService.Image() Implements DocsServer_API.InformationService.IInformationService.GetAllImagesFromId
            Return MyBase.Channel.GetAllImagesFromId(lastId, unavailableIds)
        End Function

        Public Function GetAllImagesFromIdAsync(ByVal lastId As Integer, ByVal unavailableIds() As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Image()) Implements DocsServer_API.InformationService.IInformationService.GetAllImagesFromIdAsync
            Return MyBase.Channel.GetAllImagesFromIdAsync(lastId, unavailableIds)
        End Function

        ''' <summary>
        ''' annotations travel as one array alongside imageId, and nothing is returned.
        ''' </summary>
        Public Sub SubmitImage(ByVal imageId As Integer, ByVal annotations() As DocsServer_API.InformationService.Annotation) Implements DocsServer_API.InformationService.IInformationService.SubmitImage
            MyBase.Channel.SubmitImage(imageId, annotations)
        End Sub

        Public Function SubmitImageAsync(ByVal imageId As Integer, ByVal annotations() As DocsServer_API.InformationService.Annotation) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.SubmitImageAsync
            Return MyBase.Channel.SubmitImageAsync(imageId, annotations)
        End Function

        ''' <summary>
        ''' Returns the RetentionSchedule array for a projectId.
        ''' </summary>
        Public Function GetRetentionSchedules(ByVal projectId As Integer) As DocsServer_API.InformationService.RetentionSchedule() Implements DocsServer_API.InformationService.IInformationService.GetRetentionSchedules
            Return MyBase.Channel.GetRetentionSchedules(projectId)
        End Function

        Public Function GetRetentionSchedulesAsync(ByVal projectId As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.RetentionSchedule()) Implements DocsServer_API.InformationService.IInformationService.GetRetentionSchedulesAsync
            Return MyBase.Channel.GetRetentionSchedulesAsync(projectId)
        End Function

        ''' <summary>
        ''' Status must be an EnumRetentionStatus value; MaxRecords is forwarded as given, without
        ''' any check here.
        ''' </summary>
        Public Function GetRetentionSchedulesByStatus(ByVal projectId As Integer, ByVal Status As DocsServer_API.InformationService.EnumRetentionStatus, ByVal MaxRecords As Integer) As DocsServer_API.InformationService.RetentionSchedule() Implements DocsServer_API.InformationService.IInformationService.GetRetentionSchedulesByStatus
            Return MyBase.Channel.GetRetentionSchedulesByStatus(projectId, Status, MaxRecords)
        End Function

        Public Function GetRetentionSchedulesByStatusAsync(ByVal projectId As Integer, ByVal Status As DocsServer_API.InformationService.EnumRetentionStatus, ByVal MaxRecords As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.RetentionSchedule()) Implements DocsServer_API.InformationService.IInformationService.GetRetentionSchedulesByStatusAsync
            Return MyBase.Channel.GetRetentionSchedulesByStatusAsync(projectId, Status, MaxRecords)
        End Function

        ''' <summary>
        ''' Sends the whole schedules array for projectId in one message and returns nothing.
        ''' </summary>
        Public Sub UpdateRetentionSchedules(ByVal projectId As Integer, ByVal schedules() As DocsServer_API.InformationService.RetentionSchedule) Implements DocsServer_API.InformationService.IInformationService.UpdateRetentionSchedules
            MyBase.Channel.UpdateRetentionSchedules(projectId, schedules)
        End Sub

        Public Function UpdateRetentionSchedulesAsync(ByVal projectId As Integer, ByVal schedules() As DocsServer_API.InformationService.RetentionSchedule) As System.Threading.Tasks.Task Implements DocsServer_API.InformationService.IInformationService.UpdateRetentionSchedulesAsync
            Return MyBase.Channel.UpdateRetentionSchedulesAsync(projectId, schedules)
        End Function

        ''' <summary>
        ''' Returns a Boolean for the pair UniqueServerID and ImageID; the proxy does not check
        ''' either value.
        ''' </summary>
        Public Function validateMirrorObject(ByVal UniqueServerID As String, ByVal ImageID As Integer) As Boolean Implements DocsServer_API.InformationService.IInformationService.validateMirrorObject
            Return MyBase.Channel.validateMirrorObject(UniqueServerID, ImageID)
        End Function

        Public Function validateMirrorObjectAsync(ByVal UniqueServerID As String, ByVal ImageID As Integer) As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.InformationService.IInformationService.validateMirrorObjectAsync
            Return MyBase.Channel.validateMirrorObjectAsync(UniqueServerID, ImageID)
        End Function

        ''' <summary>
        ''' Takes no arguments and returns an ExternalDataStore array.
        ''' </summary>
        Public Function GetAllExternalDataStore() As DocsServer_API.InformationService.ExternalDataStore() Implements DocsServer_API.InformationService.IInformationService.GetAllExternalDataStore
            Return MyBase.Channel.GetAllExternalDataStore
        End Function

        Public Function GetAllExternalDataStoreAsync() As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.ExternalDataStore()) Implements DocsServer_API.InformationService.IInformationService.GetAllExternalDataStoreAsync
            Return MyBase.Channel.GetAllExternalDataStoreAsync
        End Function

        ''' <summary>
        ''' Returns the ExternalTable array for one dataStoreId.
        ''' </summary>
        Public Function GetAllTablesByDataStoreId(ByVal dataStoreId As Integer) As DocsServer_API.InformationService.ExternalTable() Implements DocsServer_API.InformationService.IInformationService.GetAllTablesByDataStoreId
            Return MyBase.Channel.GetAllTablesByDataStoreId(dataStoreId)
        End Function

        Public Function GetAllTablesByDataStoreIdAsync(ByVal dataStoreId As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.ExternalTable()) Implements DocsServer_API.InformationService.IInformationService.GetAllTablesByDataStoreIdAsync
            Return MyBase.Channel.GetAllTablesByDataStoreIdAsync(dataStoreId)
        End Function

        ''' <summary>
        ''' Returns the ExternalTableColumn array for one tableId.
        ''' </summary>
        Public Function GetAllTableColumnsByTableId(ByVal tableId As Integer) As DocsServer_API.InformationService.ExternalTableColumn() Implements DocsServer_API.InformationService.IInformationService.GetAllTableColumnsByTableId
            Return MyBase.Channel.GetAllTableColumnsByTableId(tableId)
        End Function

        Public Function GetAllTableColumnsByTableIdAsync(ByVal tableId As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.ExternalTableColumn()) Implements DocsServer_API.InformationService.IInformationService.GetAllTableColumnsByTableIdAsync
            Return MyBase.Channel.GetAllTableColumnsByTableIdAsync(tableId)
        End Function

        ''' <summary>
        ''' Takes no arguments and returns a ServerExternalTableWrapper array.
        ''' </summary>
        Public Function GetAllServerTableWrappers() As DocsServer_API.InformationService.ServerExternalTableWrapper() Implements DocsServer_API.InformationService.IInformationService.GetAllServerTableWrappers
            Return MyBase.Channel.GetAllServerTableWrappers
        End Function

        Public Function GetAllServerTableWrappersAsync() As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.ServerExternalTableWrapper()) Implements DocsServer_API.InformationService.IInformationService.GetAllServerTableWrappersAsync
            Return MyBase.Channel.GetAllServerTableWrappersAsync
        End Function

        ''' <summary>
        ''' Lookup and MachineID are Strings and the two Dates are forwarded as given; the result is
        ''' an EnumStatus value.
        ''' </summary>
        Public Function ValidateExternalData(ByVal Lookup As String, ByVal FromDate As Date, ByVal toDate As Date, ByVal MachineID As String) As DocsServer_API.InformationService.EnumStatus Implements DocsServer_API.InformationService.IInformationService.ValidateExternalData
            Return MyBase.Channel.ValidateExternalData(Lookup, FromDate, toDate, MachineID)
        End Function

        Public Function ValidateExternalDataAsync(ByVal Lookup As String, ByVal FromDate As Date, ByVal toDate As Date, ByVal MachineID As String) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.EnumStatus) Implements DocsServer_API.InformationService.IInformationService.ValidateExternalDataAsync
            Return MyBase.Channel.ValidateExternalDataAsync(Lookup, FromDate, toDate, MachineID)
        End Function

        ''' <summary>
        ''' Sends one ValidateQueue object and returns an Integer from the reply.
        ''' </summary>
        Public Function ValidateRequestUpdate(ByVal request As DocsServer_API.InformationService.ValidateQueue) As Integer Implements DocsServer_API.InformationService.IInformationService.ValidateRequestUpdate
            Return MyBase.Channel.ValidateRequestUpdate(request)
        End Function

        Public Function ValidateRequestUpdateAsync(ByVal request As DocsServer_API.InformationService.ValidateQueue) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.InformationService.IInformationService.ValidateRequestUpdateAsync
            Return MyBase.Channel.ValidateRequestUpdateAsync(request)
        End Function

        ''' <summary>
        ''' The member is named ValidateGetByStatusExtneralTable, and callers must use that
        ''' spelling. Both arguments are Integers, Status first.
        ''' </summary>
        Public Function ValidateGetByStatusExtneralTable(ByVal Status As Integer, ByVal ExternalTable As Integer) As DocsServer_API.InformationService.ValidateQueue() Implements DocsServer_API.InformationService.IInformationService.ValidateGetByStatusExtneralTable
            Return MyBase.Channel.ValidateGetByStatusExtneralTable(Status, ExternalTable)
        End Function

        Public Function ValidateGetByStatusExtneralTableAsync(ByVal Status As Integer, ByVal ExternalTable As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.ValidateQueue()) Implements DocsServer_API.InformationService.IInformationService.ValidateGetByStatusExtneralTableAsync
            Return MyBase.Channel.ValidateGetByStatusExtneralTableAsync(Status, ExternalTable)
        End Function

        ''' <summary>
        ''' Returns a ValidateQueue array filtered only by an Integer Status.
        ''' </summary>
        Public Function ValidateGetByStatus(ByVal Status As Integer) As DocsServer_API.InformationService.ValidateQueue() Implements DocsServer_API.InformationService.IInformationService.ValidateGetByStatus
            Return MyBase.Channel.ValidateGetByStatus(Status)
        End Function

        Public Function ValidateGetByStatusAsync(ByVal Status As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.ValidateQueue()) Implements DocsServer_API.InformationService.IInformationService.ValidateGetByStatusAsync
            Return MyBase.Channel.ValidateGetByStatusAsync(Status)
        End Function

        ''' <summary>
        ''' MachineName comes before Status here, the reverse of how Status leads in
        ''' ValidateGetByStatusExtneralTable.
        ''' </summary>
        Public Function ValidateGetByMachine(ByVal MachineName As String, ByVal Status As Integer) As DocsServer_API.InformationService.ValidateQueue() Implements DocsServer_API.InformationService.IInformationService.ValidateGetByMachine
            Return MyBase.Channel.ValidateGetByMachine(MachineName, Status)
        End Function

        Public Function ValidateGetByMachineAsync(ByVal MachineName As String, ByVal Status As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.ValidateQueue()) Implements DocsServer_API.InformationService.IInformationService.ValidateGetByMachineAsync
            Return MyBase.Channel.ValidateGetByMachineAsync(MachineName, Status)
        End Function

        ''' <summary>
        ''' maxImages is forwarded unchanged, and the result is an Image array.
        ''' </summary>
        Public Function FindImagesToOCR(ByVal maxImages As Integer) As DocsServer_API.InformationService.Image() Implements DocsServer_API.InformationService.IInformationService.FindImagesToOCR
            Return MyBase.Channel.FindImagesToOCR(maxImages)
        End Function

        Public Function FindImagesToOCRAsync(ByVal maxImages As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Image()) Implements DocsServer_API.InformationService.IInformationService.FindImagesToOCRAsync
            Return MyBase.Channel.FindImagesToOCRAsync(maxImages)
        End Function

        ''' <summary>
        ''' create is a Boolean forwarded unchanged, and one Words object comes back.
        ''' </summary>
        Public Function FindWord(ByVal word As String, ByVal create As Boolean) As DocsServer_API.InformationService.Words Implements DocsServer_API.InformationService.IInformationService.FindWord
            Return MyBase.Channel.FindWord(word, create)
        End Function

        Public Function FindWordAsync(ByVal word As String, ByVal create As Boolean) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Words) Implements DocsServer_API.InformationService.IInformationService.FindWordAsync
            Return MyBase.Channel.FindWordAsync(word, create)
        End Function

        ''' <summary>
        ''' Returns the ImageWords array for one imageid.
        ''' </summary>
        Public Function FindImageWords(ByVal imageid As Integer) As DocsServer_API.InformationService.ImageWords() Implements DocsServer_API.InformationService.IInformationService.FindImageWords
            Return MyBase.Channel.FindImageWords(imageid)
        End Function

        Public Function FindImageWordsAsync(ByVal imageid As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.ImageWords()) Implements DocsServer_API.InformationService.IInformationService.FindImageWordsAsync
            Return MyBase.Channel.FindImageWordsAsync(imageid)
        End Function

        ''' <summary>
        ''' Sends a Words object and returns the Words object from the reply, which is a different
        ''' instance from the argument.
        ''' </summary>
        Public Function UpdateWord(ByVal word As DocsServer_API.InformationService.Words) As DocsServer_API.InformationService.Words Implements DocsServer_API.InformationService.IInformationService.UpdateWord
            Return MyBase.Channel.UpdateWord(word)
        End Function

        Public Function UpdateWordAsync(ByVal word As DocsServer_API.InformationService.Words) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Words) Implements DocsServer_API.InformationService.IInformationService.UpdateWordAsync
            Return MyBase.Channel.UpdateWordAsync(word)
        End Function

        ''' <summary>
        ''' Sends the whole ImageWords array in one message and returns a Boolean.
        ''' </summary>
        Public Function UpdateImageWords(ByVal ImageWords() As DocsServer_API.InformationService.ImageWords) As Boolean Implements DocsServer_API.InformationService.IInformationService.UpdateImageWords
            Return MyBase.Channel.UpdateImageWords(ImageWords)
        End Function

        Public Function UpdateImageWordsAsync(ByVal ImageWords() As DocsServer_API.InformationService.ImageWords) As System.Threading.Tasks.Task(Of Boolean) Implements DocsServer_API.InformationService.IInformationService.UpdateImageWordsAsync
            Return MyBase.Channel.UpdateImageWordsAsync(ImageWords)
        End Function

        ''' <summary>
        ''' Sends plain Strings and returns Words objects from the reply.
        ''' </summary>
        Public Function UpdateWords(ByVal words() As String) As DocsServer_API.InformationService.Words() Implements DocsServer_API.InformationService.IInformationService.UpdateWords
            Return MyBase.Channel.UpdateWords(words)
        End Function

        Public Function UpdateWordsAsync(ByVal words() As String) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.Words()) Implements DocsServer_API.InformationService.IInformationService.UpdateWordsAsync
            Return MyBase.Channel.UpdateWordsAsync(words)
        End Function

        ''' <summary>
        ''' The whole OCRText String goes out in one message together with a Project object, so long
        ''' texts are subject to the size limits configured on the receiving side. The Integer
        ''' result comes from the reply.
        ''' </summary>
        Public Function SaveImagetext(ByVal ImageID As Integer, ByVal OCRText As String, ByVal Project As DocsServer_API.InformationService.Project) As Integer Implements DocsServer_API.InformationService.IInformationService.SaveImagetext
            Return MyBase.Channel.SaveImagetext(ImageID, OCRText, Project)
        End Function

        Public Function SaveImagetextAsync(ByVal ImageID As Integer, ByVal OCRText As String, ByVal Project As DocsServer_API.InformationService.Project) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.InformationService.IInformationService.SaveImagetextAsync
            Return MyBase.Channel.SaveImagetextAsync(ImageID, OCRText, Project)
        End Function

        ''' <summary>
        ''' Returns a tblProjectTemplate array for Projectid.
        ''' </summary>
        Public Function GetProjectTemplates(ByVal Projectid As Integer) As DocsServer_API.InformationService.tblProjectTemplate() Implements DocsServer_API.InformationService.IInformationService.GetProjectTemplates
            Return MyBase.Channel.GetProjectTemplates(Projectid)
        End Function

        Public Function GetProjectTemplatesAsync(ByVal Projectid As Integer) As System.Threading.Tasks.Task(Of DocsServer_API.InformationService.tblProjectTemplate()) Implements DocsServer_API.InformationService.IInformationService.GetProjectTemplatesAsync
            Return MyBase.Channel.GetProjectTemplatesAsync(Projectid)
        End Function
    End Class
End Namespace
