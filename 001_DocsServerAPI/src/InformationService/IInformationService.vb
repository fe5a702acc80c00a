' Declares the WCF service contract that clients use to reach a remote document service:
' searching, reading, locking, updating and deleting Index records, fetching and saving images and
' their OCR word tables, rendering PDFs, and managing report templates, spool files, retention
' schedules, external data stores and validation queues. Each operation is declared twice, as a
' blocking member and as a Task-returning Async member with the identical Action and ReplyAction,
' so WCF treats the pair as one wire operation and callers may use either style. No state lives in
' the contract; every call is a separate request-reply message exchange over a channel or client
' built on this interface. Many operations carry owner and machineName strings beside their ids,
' so those values travel as parts of each request body rather than being taken from the channel.
Namespace InformationService
    
    ''' <summary>
    ''' ConfigurationName is the key that endpoint elements in the application's configuration use
    ''' to find this contract, so it must stay InformationService.IInformationService unless every
    ''' config entry changes with it. No Namespace is set on the contract, so message elements use
    ''' the WCF default namespace. The Action and ReplyAction strings on each member are fixed and
    ''' are matched exactly by the receiving endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="InformationService.IInformationService")>  _
    Public Interface IInformationService
        
        ''' <summary>
        ''' Returns one Index chosen by indexId within project oIDProject, with SearchPhrase, owner
        ''' and machineName sent as separate message parts. Parameter names become XML element names
        ''' in the request body, so renaming a parameter here changes the message, and the receiving
        ''' side would then see that value as missing and bind its default.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetFullTextSearchIndex", ReplyAction:="http://tempuri.org/IInformationService/GetFullTextSearchIndexResponse")>  _
        Function GetFullTextSearchIndex(ByVal indexId As Integer, ByVal oIDProject As Integer, ByVal owner As String, ByVal machineName As String, ByVal SearchPhrase As String) As Index
        
        ''' <summary>
        ''' WCF pairs this member with GetFullTextSearchIndex by dropping the Async suffix, which is
        ''' why the Action, ReplyAction and parameter list must stay identical to the blocking twin;
        ''' the Task(Of Index) completes with the deserialized reply, or faults with the
        ''' communication or service exception the call raised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetFullTextSearchIndex", ReplyAction:="http://tempuri.org/IInformationService/GetFullTextSearchIndexResponse")>  _
        Function GetFullTextSearchIndexAsync(ByVal indexId As Integer, ByVal oIDProject As Integer, ByVal owner As String, ByVal machineName As String, ByVal SearchPhrase As String) As System.Threading.Tasks.Task(Of Index)
        
        ''' <summary>
        ''' Identifies the target by projectId plus a String array of field values, adds
        ''' documentSize, machineName and address, and gets back a single String. The array carries
        ''' no names, so its meaning rests on the order of its entries; Nothing is sent as a nil
        ''' element while a zero-length array is sent as an empty one, and the two arrive
        ''' differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexPDFString", ReplyAction:="http://tempuri.org/IInformationService/GetIndexPDFStringResponse")>  _
        Function GetIndexPDFString(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexPDFString", ReplyAction:="http://tempuri.org/IInformationService/GetIndexPDFStringResponse")>  _
        Function GetIndexPDFStringAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Same message shape as GetIndexPDFString except that a single Integer IndexID replaces
        ''' the fieldValues array, so a caller that already holds an id does not have to rebuild the
        ''' field values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexIDPDFString", ReplyAction:="http://tempuri.org/IInformationService/GetIndexIDPDFStringResponse")>  _
        Function GetIndexIDPDFString(ByVal projectId As Integer, ByVal IndexID As Integer, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexIDPDFString", ReplyAction:="http://tempuri.org/IInformationService/GetIndexIDPDFStringResponse")>  _
        Function GetIndexIDPDFStringAsync(ByVal projectId As Integer, ByVal IndexID As Integer, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Parameterless, so the request is an empty wrapper element and the reply is a
        ''' DocumentType array. An empty reply deserializes to a zero-length array while a nil one
        ''' gives Nothing, so callers check for Nothing before iterating.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadDocumentTypeList", ReplyAction:="http://tempuri.org/IInformationService/LoadDocumentTypeListResponse")>  _
        Function LoadDocumentTypeList() As DocumentType()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadDocumentTypeList", ReplyAction:="http://tempuri.org/IInformationService/LoadDocumentTypeListResponse")>  _
        Function LoadDocumentTypeListAsync() As System.Threading.Tasks.Task(Of DocumentType())
        
        ''' <summary>
        ''' Three parameterless operations return Project(): this one, GetProjects and
        ''' GetProjectNames. Each has its own Action, so they are separate entry points even though
        ''' the reply type is the same, and the contents of the returned objects can differ between
        ''' them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadProjects", ReplyAction:="http://tempuri.org/IInformationService/LoadProjectsResponse")>  _
        Function LoadProjects() As Project()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadProjects", ReplyAction:="http://tempuri.org/IInformationService/LoadProjectsResponse")>  _
        Function LoadProjectsAsync() As System.Threading.Tasks.Task(Of Project())
        
        ''' <summary>
        ''' The reply is an array of Field objects keyed by projectId, not Index objects; the
        ''' declared return type decides what the serializer builds on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadProjectIndexesByProjectId", ReplyAction:="http://tempuri.org/IInformationService/LoadProjectIndexesByProjectIdResponse")>  _
        Function LoadProjectIndexesByProjectId(ByVal projectId As Integer) As Field()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadProjectIndexesByProjectId", ReplyAction:="http://tempuri.org/IInformationService/LoadProjectIndexesByProjectIdResponse")>  _
        Function LoadProjectIndexesByProjectIdAsync(ByVal projectId As Integer) As System.Threading.Tasks.Task(Of Field())
        
        ''' <summary>
        ''' Fetches one SpoolFile by Integer id; together with LoadSpoolFilesByStatus and
        ''' SaveSpoolFile it forms the read, filter and write trio for SpoolFile objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadSpoolFile", ReplyAction:="http://tempuri.org/IInformationService/LoadSpoolFileResponse")>  _
        Function LoadSpoolFile(ByVal spoolId As Integer) As SpoolFile
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadSpoolFile", ReplyAction:="http://tempuri.org/IInformationService/LoadSpoolFileResponse")>  _
        Function LoadSpoolFileAsync(ByVal spoolId As Integer) As System.Threading.Tasks.Task(Of SpoolFile)
        
        ''' <summary>
        ''' The status argument is an enum of type SpoolFileStatus1. Enum values are serialized by
        ''' member name, so a value that the receiving side's copy of the enum does not define fails
        ''' deserialization instead of arriving as a number.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadSpoolFilesByStatus", ReplyAction:="http://tempuri.org/IInformationService/LoadSpoolFilesByStatusResponse")>  _
        Function LoadSpoolFilesByStatus(ByVal status As SpoolFileStatus1) As SpoolFile()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadSpoolFilesByStatus", ReplyAction:="http://tempuri.org/IInformationService/LoadSpoolFilesByStatusResponse")>  _
        Function LoadSpoolFilesByStatusAsync(ByVal status As SpoolFileStatus1) As System.Threading.Tasks.Task(Of SpoolFile())
        
        ''' <summary>
        ''' Reads a single ReportPage by its Integer PageID; SaveReportPage sends a ReportPage back,
        ''' so the object returned here is the usual input for that call after editing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadReportPage", ReplyAction:="http://tempuri.org/IInformationService/LoadReportPageResponse")>  _
        Function LoadReportPage(ByVal PageID As Integer) As ReportPage
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadReportPage", ReplyAction:="http://tempuri.org/IInformationService/LoadReportPageResponse")>  _
        Function LoadReportPageAsync(ByVal PageID As Integer) As System.Threading.Tasks.Task(Of ReportPage)
        
        ''' <summary>
        ''' Returns every ReportTemplate in one array with no filter or paging parameter, so the
        ''' whole list is carried in a single reply message and is bounded by the binding's
        ''' message-size limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadReportTemplateList", ReplyAction:="http://tempuri.org/IInformationService/LoadReportTemplateListResponse")>  _
        Function LoadReportTemplateList() As ReportTemplate()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadReportTemplateList", ReplyAction:="http://tempuri.org/IInformationService/LoadReportTemplateListResponse")>  _
        Function LoadReportTemplateListAsync() As System.Threading.Tasks.Task(Of ReportTemplate())
        
        ''' <summary>
        ''' fullLoad is a Boolean sent as its own message part; the same ReportTemplate type comes
        ''' back whichever way it is set. SaveReportTemplate mirrors this with a fullSave flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadReportTemplate", ReplyAction:="http://tempuri.org/IInformationService/LoadReportTemplateResponse")>  _
        Function LoadReportTemplate(ByVal templateId As Integer, ByVal fullLoad As Boolean) As ReportTemplate
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LoadReportTemplate", ReplyAction:="http://tempuri.org/IInformationService/LoadReportTemplateResponse")>  _
        Function LoadReportTemplateAsync(ByVal templateId As Integer, ByVal fullLoad As Boolean) As System.Threading.Tasks.Task(Of ReportTemplate)
        
        ''' <summary>
        ''' Declared as Sub but still request-reply: because IsOneWay is not set, the caller waits
        ''' for an empty reply message, and a service fault surfaces as an exception on the caller
        ''' instead of being dropped. Switching the operation to one-way would remove that wait and
        ''' also that error path.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveImageTabOrder", ReplyAction:="http://tempuri.org/IInformationService/SaveImageTabOrderResponse")>  _
        Sub SaveImageTabOrder(ByVal imageId As Integer, ByVal tabId As Integer, ByVal order As Integer)
        
        ''' <summary>
        ''' A void operation maps to a non-generic Task, which completes when the empty reply
        ''' arrives and faults if the exchange fails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveImageTabOrder", ReplyAction:="http://tempuri.org/IInformationService/SaveImageTabOrderResponse")>  _
        Function SaveImageTabOrderAsync(ByVal imageId As Integer, ByVal tabId As Integer, ByVal order As Integer) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' The whole ReportTemplate object is serialized into the request, so changes made on the
        ''' receiving side never flow back into the caller's instance; the only reply is the empty
        ''' acknowledgement.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveReportTemplate", ReplyAction:="http://tempuri.org/IInformationService/SaveReportTemplateResponse")>  _
        Sub SaveReportTemplate(ByVal template As ReportTemplate, ByVal fullSave As Boolean)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveReportTemplate", ReplyAction:="http://tempuri.org/IInformationService/SaveReportTemplateResponse")>  _
        Function SaveReportTemplateAsync(ByVal template As ReportTemplate, ByVal fullSave As Boolean) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Sends one ReportPage object by value; it pairs with LoadReportPage, which returns the
        ''' same type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveReportPage", ReplyAction:="http://tempuri.org/IInformationService/SaveReportPageResponse")>  _
        Sub SaveReportPage(ByVal page As ReportPage)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveReportPage", ReplyAction:="http://tempuri.org/IInformationService/SaveReportPageResponse")>  _
        Function SaveReportPageAsync(ByVal page As ReportPage) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Sends a full SpoolFile object; nothing is returned, so the caller learns of failure only
        ''' through a fault exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveSpoolFile", ReplyAction:="http://tempuri.org/IInformationService/SaveSpoolFileResponse")>  _
        Sub SaveSpoolFile(ByVal spool As SpoolFile)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveSpoolFile", ReplyAction:="http://tempuri.org/IInformationService/SaveSpoolFileResponse")>  _
        Function SaveSpoolFileAsync(ByVal spool As SpoolFile) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Takes an Index as values together with an Integer array lookupIndices and a Boolean
        ''' enableLookup. lookupIndices may be Nothing or empty, and those two states are serialized
        ''' differently, so callers pass whichever one they mean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveIndexValues", ReplyAction:="http://tempuri.org/IInformationService/SaveIndexValuesResponse")>  _
        Sub SaveIndexValues(ByVal values As Index, ByVal lookupIndices() As Integer, ByVal enableLookup As Boolean)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveIndexValues", ReplyAction:="http://tempuri.org/IInformationService/SaveIndexValuesResponse")>  _
        Function SaveIndexValuesAsync(ByVal values As Index, ByVal lookupIndices() As Integer, ByVal enableLookup As Boolean) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Sends one Image object and waits for the empty reply; compare SubmitImage, which sends
        ''' an image id and an Annotation array instead of the object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveImage", ReplyAction:="http://tempuri.org/IInformationService/SaveImageResponse")>  _
        Sub SaveImage(ByVal image As Image)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveImage", ReplyAction:="http://tempuri.org/IInformationService/SaveImageResponse")>  _
        Function SaveImageAsync(ByVal image As Image) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Removes by Integer id only; a caller holding a ReportTemplate from
        ''' LoadReportTemplateList passes its id rather than the object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/DeleteReportTemplate", ReplyAction:="http://tempuri.org/IInformationService/DeleteReportTemplateResponse")>  _
        Sub DeleteReportTemplate(ByVal templateId As Integer)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/DeleteReportTemplate", ReplyAction:="http://tempuri.org/IInformationService/DeleteReportTemplateResponse")>  _
        Function DeleteReportTemplateAsync(ByVal templateId As Integer) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Returns a String for a single IndexID; GetPdfWithCount below uses wrapper objects
        ''' instead of plain parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetPdf", ReplyAction:="http://tempuri.org/IInformationService/GetPdfResponse")>  _
        Function GetPdf(ByVal IndexID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetPdf", ReplyAction:="http://tempuri.org/IInformationService/GetPdfResponse")>  _
        Function GetPdfAsync(ByVal IndexID As Integer) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Takes and returns one wrapper object each, so every argument and every result value
        ''' travels as a member of GetPdfWithCountRequest and GetPdfWithCountResponse. Adding or
        ''' removing a value therefore means changing those classes, not this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetPdfWithCount", ReplyAction:="http://tempuri.org/IInformationService/GetPdfWithCountResponse")>  _
        Function GetPdfWithCount(ByVal request As GetPdfWithCountRequest) As GetPdfWithCountResponse
        
        ''' <summary>
        ''' The Async form keeps the same request and response wrapper types; the Task yields the
        ''' response object, from which the caller reads each result member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetPdfWithCount", ReplyAction:="http://tempuri.org/IInformationService/GetPdfWithCountResponse")>  _
        Function GetPdfWithCountAsync(ByVal request As GetPdfWithCountRequest) As System.Threading.Tasks.Task(Of GetPdfWithCountResponse)
        
        ''' <summary>
        ''' Takes the same three Integers as GetIndexIDAsPdf further down; the two differ only in
        ''' their Action, so which one runs depends solely on which Action the message carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexIDAsPdfWithTabs", ReplyAction:="http://tempuri.org/IInformationService/GetIndexIDAsPdfWithTabsResponse")>  _
        Function GetIndexIDAsPdfWithTabs(ByVal ProjectId As Integer, ByVal IndexId As Integer, ByVal documentSize As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexIDAsPdfWithTabs", ReplyAction:="http://tempuri.org/IInformationService/GetIndexIDAsPdfWithTabsResponse")>  _
        Function GetIndexIDAsPdfWithTabsAsync(ByVal ProjectId As Integer, ByVal IndexId As Integer, ByVal documentSize As Integer) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Here index is an Integer id, not an Index object as in UpdateIndex, and status is a bare
        ''' Integer, so the contract accepts any value and no enum check happens during
        ''' serialization.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UpdateIndexStatus", ReplyAction:="http://tempuri.org/IInformationService/UpdateIndexStatusResponse")>  _
        Sub UpdateIndexStatus(ByVal index As Integer, ByVal status As Integer)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UpdateIndexStatus", ReplyAction:="http://tempuri.org/IInformationService/UpdateIndexStatusResponse")>  _
        Function UpdateIndexStatusAsync(ByVal index As Integer, ByVal status As Integer) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Returns only Integer ids, filtered by project, ordered field values, a fromDate to
        ''' toDate range, owner, machineName and the Integer filters CreatedBy and ModifiedBy. The
        ''' returned array has the shape that GetIndexesByIds takes as indexIds. Date values are
        ''' serialized as xs:dateTime carrying their Kind, so a Utc value gets a Z suffix, a Local
        ''' one an offset, and an Unspecified one neither.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetSearchIndexes", ReplyAction:="http://tempuri.org/IInformationService/GetSearchIndexesResponse")>  _
        Function GetSearchIndexes(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String, ByVal CreatedBy As Integer, ByVal ModifiedBy As Integer) As Integer()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetSearchIndexes", ReplyAction:="http://tempuri.org/IInformationService/GetSearchIndexesResponse")>  _
        Function GetSearchIndexesAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String, ByVal CreatedBy As Integer, ByVal ModifiedBy As Integer) As System.Threading.Tasks.Task(Of Integer())
        
        ''' <summary>
        ''' Returns one Index selected by the SessionID string and the Integer Seq, so reading
        ''' several results takes one call per Seq value, each a separate round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetSearchResultsSeq", ReplyAction:="http://tempuri.org/IInformationService/GetSearchResultsSeqResponse")>  _
        Function GetSearchResultsSeq(ByVal SessionID As String, ByVal Seq As Integer, ByVal owner As String, ByVal machineName As String) As Index
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetSearchResultsSeq", ReplyAction:="http://tempuri.org/IInformationService/GetSearchResultsSeqResponse")>  _
        Function GetSearchResultsSeqAsync(ByVal SessionID As String, ByVal Seq As Integer, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Index)
        
        ''' <summary>
        ''' Both this and GetCountTemptable take a project id and a temptable string and return an
        ''' Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/PurgeTemptable", ReplyAction:="http://tempuri.org/IInformationService/PurgeTemptableResponse")>  _
        Function PurgeTemptable(ByVal Projectid As Integer, ByVal temptable As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/PurgeTemptable", ReplyAction:="http://tempuri.org/IInformationService/PurgeTemptableResponse")>  _
        Function PurgeTemptableAsync(ByVal Projectid As Integer, ByVal temptable As String) As System.Threading.Tasks.Task(Of Integer)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetCountTemptable", ReplyAction:="http://tempuri.org/IInformationService/GetCountTemptableResponse")>  _
        Function GetCountTemptable(ByVal Projectid As Integer, ByVal temptable As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetCountTemptable", ReplyAction:="http://tempuri.org/IInformationService/GetCountTemptableResponse")>  _
        Function GetCountTemptableAsync(ByVal Projectid As Integer, ByVal temptable As String) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' CreateTempTable returns a String, and PurgeTemptable and GetCountTemptable each take a
        ''' String named temptable together with a project id, so the value returned here has the
        ''' shape those two calls expect. A caller would create, then count, then purge.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/CreateTempTable", ReplyAction:="http://tempuri.org/IInformationService/CreateTempTableResponse")>  _
        Function CreateTempTable(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/CreateTempTable", ReplyAction:="http://tempuri.org/IInformationService/CreateTempTableResponse")>  _
        Function CreateTempTableAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' OldPassword and NewPassword travel as ordinary String message parts. Whether they are
        ''' protected in transit depends on the binding's security mode in configuration, not on
        ''' this contract, and the Boolean reply is the only outcome signal apart from faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/ChangePassword", ReplyAction:="http://tempuri.org/IInformationService/ChangePasswordResponse")>  _
        Function ChangePassword(ByVal User As String, ByVal OldPassword As String, ByVal NewPassword As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/ChangePassword", ReplyAction:="http://tempuri.org/IInformationService/ChangePasswordResponse")>  _
        Function ChangePasswordAsync(ByVal User As String, ByVal OldPassword As String, ByVal NewPassword As String) As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' Has no parameters, so the request body is empty; anything that identifies the caller has
        ''' to come from the channel, such as ClientCredentials set on the client before the first
        ''' call. The result comes back as EnumAuthenticationResults, serialized by member name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/Login", ReplyAction:="http://tempuri.org/IInformationService/LoginResponse")>  _
        Function Login() As EnumAuthenticationResults
        
        ''' <summary>
        ''' Awaiting this Task instead of calling Login keeps a UI thread free during the round
        ''' trip; the message sent is the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/Login", ReplyAction:="http://tempuri.org/IInformationService/LoginResponse")>  _
        Function LoginAsync() As System.Threading.Tasks.Task(Of EnumAuthenticationResults)
        
        ''' <summary>
        ''' Returns a bare Integer; the contract states no unit, so callers must not assume seconds
        ''' or milliseconds from this signature alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexLockTimeout", ReplyAction:="http://tempuri.org/IInformationService/GetIndexLockTimeoutResponse")>  _
        Function GetIndexLockTimeout() As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexLockTimeout", ReplyAction:="http://tempuri.org/IInformationService/GetIndexLockTimeoutResponse")>  _
        Function GetIndexLockTimeoutAsync() As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Parameterless and returns a String, which the caller fetches once rather than
        ''' hard-coding it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetSearchNullString", ReplyAction:="http://tempuri.org/IInformationService/GetSearchNullStringResponse")>  _
        Function GetSearchNullString() As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetSearchNullString", ReplyAction:="http://tempuri.org/IInformationService/GetSearchNullStringResponse")>  _
        Function GetSearchNullStringAsync() As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Returns a single Index for a project and ordered field values; FindIndexes and
        ''' FindIndexesNoImages take exactly the same parameters but return arrays.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndex", ReplyAction:="http://tempuri.org/IInformationService/FindIndexResponse")>  _
        Function FindIndex(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As Index
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndex", ReplyAction:="http://tempuri.org/IInformationService/FindIndexResponse")>  _
        Function FindIndexAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Index)
        
        ''' <summary>
        ''' Takes projectId, userID and IndexID, whereas AddBarcodeJob takes only projectId and
        ''' IndexID, so removing a job needs a user id that adding one does not send.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/DeleteBarcodeLabelJob", ReplyAction:="http://tempuri.org/IInformationService/DeleteBarcodeLabelJobResponse")>  _
        Sub DeleteBarcodeLabelJob(ByVal projectId As Integer, ByVal userID As Integer, ByVal IndexID As Integer)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/DeleteBarcodeLabelJob", ReplyAction:="http://tempuri.org/IInformationService/DeleteBarcodeLabelJobResponse")>  _
        Function DeleteBarcodeLabelJobAsync(ByVal projectId As Integer, ByVal userID As Integer, ByVal IndexID As Integer) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Sends two Integers and waits for the empty reply; there is no returned id for the new
        ''' job, so a caller that needs it must read it back through another operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/AddBarcodeJob", ReplyAction:="http://tempuri.org/IInformationService/AddBarcodeJobResponse")>  _
        Sub AddBarcodeJob(ByVal projectId As Integer, ByVal IndexID As Integer)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/AddBarcodeJob", ReplyAction:="http://tempuri.org/IInformationService/AddBarcodeJobResponse")>  _
        Function AddBarcodeJobAsync(ByVal projectId As Integer, ByVal IndexID As Integer) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Filters by project and an Integer UserID, plus owner and machineName, and returns full
        ''' Index objects rather than ids, which makes the reply larger than an id list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndexesForBarcode", ReplyAction:="http://tempuri.org/IInformationService/FindIndexesForBarcodeResponse")>  _
        Function FindIndexesForBarcode(ByVal projectId As Integer, ByVal UserID As Integer, ByVal owner As String, ByVal machineName As String) As Index()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndexesForBarcode", ReplyAction:="http://tempuri.org/IInformationService/FindIndexesForBarcodeResponse")>  _
        Function FindIndexesForBarcodeAsync(ByVal projectId As Integer, ByVal UserID As Integer, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Index())
        
        ''' <summary>
        ''' Same filter as GetSearchIndexes without the CreatedBy and ModifiedBy integers, but it
        ''' returns whole Index objects instead of ids. GetCountByTimeStamp takes exactly this
        ''' parameter list and returns only an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndexesByTimeStamp", ReplyAction:="http://tempuri.org/IInformationService/FindIndexesByTimeStampResponse")>  _
        Function FindIndexesByTimeStamp(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String) As Index()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndexesByTimeStamp", ReplyAction:="http://tempuri.org/IInformationService/FindIndexesByTimeStampResponse")>  _
        Function FindIndexesByTimeStampAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Index())
        
        ''' <summary>
        ''' Adds a trailing Integer Seq to the FindIndexesByTimeStamp parameters; every other
        ''' parameter keeps its name and position, so both operations build the same filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndexesByTimeStampSeq", ReplyAction:="http://tempuri.org/IInformationService/FindIndexesByTimeStampSeqResponse")>  _
        Function FindIndexesByTimeStampSeq(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String, ByVal Seq As Integer) As Index()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndexesByTimeStampSeq", ReplyAction:="http://tempuri.org/IInformationService/FindIndexesByTimeStampSeqResponse")>  _
        Function FindIndexesByTimeStampSeqAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String, ByVal Seq As Integer) As System.Threading.Tasks.Task(Of Index())
        
        ''' <summary>
        ''' Returns an Index array for the field values; compare FindIndexesNoImages, which has the
        ''' identical parameter list under a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndexes", ReplyAction:="http://tempuri.org/IInformationService/FindIndexesResponse")>  _
        Function FindIndexes(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As Index()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndexes", ReplyAction:="http://tempuri.org/IInformationService/FindIndexesResponse")>  _
        Function FindIndexesAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Index())
        
        ''' <summary>
        ''' Same parameters and return type as FindIndexes, so the two can be swapped at a call site
        ''' without any change but the member name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndexesNoImages", ReplyAction:="http://tempuri.org/IInformationService/FindIndexesNoImagesResponse")>  _
        Function FindIndexesNoImages(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As Index()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndexesNoImages", ReplyAction:="http://tempuri.org/IInformationService/FindIndexesNoImagesResponse")>  _
        Function FindIndexesNoImagesAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Index())
        
        ''' <summary>
        ''' Returns only an Integer for the FindIndexesByTimeStamp filter, so a caller can learn the
        ''' size of a result before requesting the objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetCountByTimeStamp", ReplyAction:="http://tempuri.org/IInformationService/GetCountByTimeStampResponse")>  _
        Function GetCountByTimeStamp(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetCountByTimeStamp", ReplyAction:="http://tempuri.org/IInformationService/GetCountByTimeStampResponse")>  _
        Function GetCountByTimeStampAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Takes an Integer array of ids, such as the one GetSearchIndexes or GetIndexesByStatus
        ''' returns, and gives back Index objects. The reply array length need not match the
        ''' request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexesByIds", ReplyAction:="http://tempuri.org/IInformationService/GetIndexesByIdsResponse")>  _
        Function GetIndexesByIds(ByVal projectId As Integer, ByVal indexIds() As Integer, ByVal owner As String, ByVal machineName As String) As Index()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexesByIds", ReplyAction:="http://tempuri.org/IInformationService/GetIndexesByIdsResponse")>  _
        Function GetIndexesByIdsAsync(ByVal projectId As Integer, ByVal indexIds() As Integer, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Index())
        
        ''' <summary>
        ''' Wrapper-based like GetPdfWithCount: the inputs live in GetIndexObjectsRequest and the
        ''' results in GetIndexObjectsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexObjects", ReplyAction:="http://tempuri.org/IInformationService/GetIndexObjectsResponse")>  _
        Function GetIndexObjects(ByVal request As GetIndexObjectsRequest) As GetIndexObjectsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexObjects", ReplyAction:="http://tempuri.org/IInformationService/GetIndexObjectsResponse")>  _
        Function GetIndexObjectsAsync(ByVal request As GetIndexObjectsRequest) As System.Threading.Tasks.Task(Of GetIndexObjectsResponse)
        
        ''' <summary>
        ''' Wrapper-based: GetIndexImagesAsPDFRequest carries the inputs and
        ''' GetIndexImagesAsPDFResponse the results, so their members define the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexImagesAsPDF", ReplyAction:="http://tempuri.org/IInformationService/GetIndexImagesAsPDFResponse")>  _
        Function GetIndexImagesAsPDF(ByVal request As GetIndexImagesAsPDFRequest) As GetIndexImagesAsPDFResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexImagesAsPDF", ReplyAction:="http://tempuri.org/IInformationService/GetIndexImagesAsPDFResponse")>  _
        Function GetIndexImagesAsPDFAsync(ByVal request As GetIndexImagesAsPDFRequest) As System.Threading.Tasks.Task(Of GetIndexImagesAsPDFResponse)
        
        ''' <summary>
        ''' Wrapper-based as well; the request and response classes for GetImagesAsPDF define
        ''' everything sent and received.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetImagesAsPDF", ReplyAction:="http://tempuri.org/IInformationService/GetImagesAsPDFResponse")>  _
        Function GetImagesAsPDF(ByVal request As GetImagesAsPDFRequest) As GetImagesAsPDFResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetImagesAsPDF", ReplyAction:="http://tempuri.org/IInformationService/GetImagesAsPDFResponse")>  _
        Function GetImagesAsPDFAsync(ByVal request As GetImagesAsPDFRequest) As System.Threading.Tasks.Task(Of GetImagesAsPDFResponse)
        
        ''' <summary>
        ''' Has the same parameter list as GetIndexPDFString and also returns a String; the Action
        ''' alone tells them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexAsPdf", ReplyAction:="http://tempuri.org/IInformationService/GetIndexAsPdfResponse")>  _
        Function GetIndexAsPdf(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexAsPdf", ReplyAction:="http://tempuri.org/IInformationService/GetIndexAsPdfResponse")>  _
        Function GetIndexAsPdfAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Adds a Path string to the GetIndexAsPdf parameters and still returns a String. Path is
        ''' sent as plain text, so no local file handle or stream crosses the channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexAsPdfToFile", ReplyAction:="http://tempuri.org/IInformationService/GetIndexAsPdfToFileResponse")>  _
        Function GetIndexAsPdfToFile(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String, ByVal Path As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexAsPdfToFile", ReplyAction:="http://tempuri.org/IInformationService/GetIndexAsPdfToFileResponse")>  _
        Function GetIndexAsPdfToFileAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String, ByVal Path As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Takes a String RangeDocument and an Integer documentSize and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetPdfRange", ReplyAction:="http://tempuri.org/IInformationService/GetPdfRangeResponse")>  _
        Function GetPdfRange(ByVal RangeDocument As String, ByVal documentSize As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetPdfRange", ReplyAction:="http://tempuri.org/IInformationService/GetPdfRangeResponse")>  _
        Function GetPdfRangeAsync(ByVal RangeDocument As String, ByVal documentSize As Integer) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Byte arrays are base64-encoded inside a text message, roughly four characters per three
        ''' bytes, so a 3,000,000-byte image becomes about 4,000,000 characters on the wire and can
        ''' exceed the binding's maxReceivedMessageSize or reader quotas set in configuration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetImageAsBytes", ReplyAction:="http://tempuri.org/IInformationService/GetImageAsBytesResponse")>  _
        Function GetImageAsBytes(ByVal imagePath As String) As Byte()
        
        ''' <summary>
        ''' The Async form moves the same base64 payload; it frees the calling thread but does not
        ''' stream, so the whole array is buffered before the Task completes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetImageAsBytes", ReplyAction:="http://tempuri.org/IInformationService/GetImageAsBytesResponse")>  _
        Function GetImageAsBytesAsync(ByVal imagePath As String) As System.Threading.Tasks.Task(Of Byte())
        
        ''' <summary>
        ''' Returns one Image object by its Integer ImageId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetImageByID", ReplyAction:="http://tempuri.org/IInformationService/GetImageByIDResponse")>  _
        Function GetImageByID(ByVal ImageId As Integer) As Image
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetImageByID", ReplyAction:="http://tempuri.org/IInformationService/GetImageByIDResponse")>  _
        Function GetImageByIDAsync(ByVal ImageId As Integer) As System.Threading.Tasks.Task(Of Image)
        
        ''' <summary>
        ''' Returns an ImageBytes array for one indexId, so every element travels in a single reply
        ''' and the size limits described for GetImageAsBytes apply to their total.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexImagesAsBytes", ReplyAction:="http://tempuri.org/IInformationService/GetIndexImagesAsBytesResponse")>  _
        Function GetIndexImagesAsBytes(ByVal indexId As Integer) As ImageBytes()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexImagesAsBytes", ReplyAction:="http://tempuri.org/IInformationService/GetIndexImagesAsBytesResponse")>  _
        Function GetIndexImagesAsBytesAsync(ByVal indexId As Integer) As System.Threading.Tasks.Task(Of ImageBytes())
        
        ''' <summary>
        ''' Sends an indexId and a Path string and waits for the empty reply; only the path text,
        ''' never file content, is part of the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveIndexImages", ReplyAction:="http://tempuri.org/IInformationService/SaveIndexImagesResponse")>  _
        Sub SaveIndexImages(ByVal indexId As Integer, ByVal Path As String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveIndexImages", ReplyAction:="http://tempuri.org/IInformationService/SaveIndexImagesResponse")>  _
        Function SaveIndexImagesAsync(ByVal indexId As Integer, ByVal Path As String) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Has the same four parameters as GetIndex, including the Integer projectSecurity, and
        ''' both return a single Index; they differ only in their Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexWithImages", ReplyAction:="http://tempuri.org/IInformationService/GetIndexWithImagesResponse")>  _
        Function GetIndexWithImages(ByVal indexId As Integer, ByVal owner As String, ByVal machineName As String, ByVal projectSecurity As Integer) As Index
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexWithImages", ReplyAction:="http://tempuri.org/IInformationService/GetIndexWithImagesResponse")>  _
        Function GetIndexWithImagesAsync(ByVal indexId As Integer, ByVal owner As String, ByVal machineName As String, ByVal projectSecurity As Integer) As System.Threading.Tasks.Task(Of Index)
        
        ''' <summary>
        ''' Takes the same indexId, owner, machineName and projectSecurity as GetIndexWithImages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndex", ReplyAction:="http://tempuri.org/IInformationService/GetIndexResponse")>  _
        Function GetIndex(ByVal indexId As Integer, ByVal owner As String, ByVal machineName As String, ByVal projectSecurity As Integer) As Index
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndex", ReplyAction:="http://tempuri.org/IInformationService/GetIndexResponse")>  _
        Function GetIndexAsync(ByVal indexId As Integer, ByVal owner As String, ByVal machineName As String, ByVal projectSecurity As Integer) As System.Threading.Tasks.Task(Of Index)
        
        ''' <summary>
        ''' Takes ProjectId, IndexId and documentSize and returns a String; GetIndexIDAsPdfWithTabs
        ''' has the identical parameter list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexIDAsPdf", ReplyAction:="http://tempuri.org/IInformationService/GetIndexIDAsPdfResponse")>  _
        Function GetIndexIDAsPdf(ByVal ProjectId As Integer, ByVal IndexId As Integer, ByVal documentSize As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexIDAsPdf", ReplyAction:="http://tempuri.org/IInformationService/GetIndexIDAsPdfResponse")>  _
        Function GetIndexIDAsPdfAsync(ByVal ProjectId As Integer, ByVal IndexId As Integer, ByVal documentSize As Integer) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The Index argument is serialized, so any change made on the receiving side reaches the
        ''' caller only through the returned Index, not through the object it passed. lockNewIndex
        ''' and ReturnIndex are two independent Boolean message parts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UpdateIndex", ReplyAction:="http://tempuri.org/IInformationService/UpdateIndexResponse")>  _
        Function UpdateIndex(ByVal index As Index, ByVal owner As String, ByVal machineName As String, ByVal lockNewIndex As Boolean, ByVal ReturnIndex As Boolean) As Index
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UpdateIndex", ReplyAction:="http://tempuri.org/IInformationService/UpdateIndexResponse")>  _
        Function UpdateIndexAsync(ByVal index As Index, ByVal owner As String, ByVal machineName As String, ByVal lockNewIndex As Boolean, ByVal ReturnIndex As Boolean) As System.Threading.Tasks.Task(Of Index)
        
        ''' <summary>
        ''' Wrapper-based: UpdateIndexFlagBarcodeRequest and UpdateIndexFlagBarcodeResponse carry
        ''' every input and output.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UpdateIndexFlagBarcode", ReplyAction:="http://tempuri.org/IInformationService/UpdateIndexFlagBarcodeResponse")>  _
        Function UpdateIndexFlagBarcode(ByVal request As UpdateIndexFlagBarcodeRequest) As UpdateIndexFlagBarcodeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UpdateIndexFlagBarcode", ReplyAction:="http://tempuri.org/IInformationService/UpdateIndexFlagBarcodeResponse")>  _
        Function UpdateIndexFlagBarcodeAsync(ByVal request As UpdateIndexFlagBarcodeRequest) As System.Threading.Tasks.Task(Of UpdateIndexFlagBarcodeResponse)
        
        ''' <summary>
        ''' Deletes by Integer id alone, with no owner or machineName.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/DeleteIndex", ReplyAction:="http://tempuri.org/IInformationService/DeleteIndexResponse")>  _
        Sub DeleteIndex(ByVal indexId As Integer)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/DeleteIndex", ReplyAction:="http://tempuri.org/IInformationService/DeleteIndexResponse")>  _
        Function DeleteIndexAsync(ByVal indexId As Integer) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Returns DocumentTab objects for one project; SaveImageTabOrder takes a tabId as an
        ''' Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetDocumentTabs", ReplyAction:="http://tempuri.org/IInformationService/GetDocumentTabsResponse")>  _
        Function GetDocumentTabs(ByVal projectId As Integer) As DocumentTab()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetDocumentTabs", ReplyAction:="http://tempuri.org/IInformationService/GetDocumentTabsResponse")>  _
        Function GetDocumentTabsAsync(ByVal projectId As Integer) As System.Threading.Tasks.Task(Of DocumentTab())
        
        ''' <summary>
        ''' The single-project read; FindIndexByToken, FindIndexesByToken and SaveImagetext take a
        ''' whole Project object, which a caller can obtain here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetProject", ReplyAction:="http://tempuri.org/IInformationService/GetProjectResponse")>  _
        Function GetProject(ByVal projectId As Integer) As Project
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetProject", ReplyAction:="http://tempuri.org/IInformationService/GetProjectResponse")>  _
        Function GetProjectAsync(ByVal projectId As Integer) As System.Threading.Tasks.Task(Of Project)
        
        ''' <summary>
        ''' Parameterless like LoadProjects and GetProjectNames, with the same reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetProjects", ReplyAction:="http://tempuri.org/IInformationService/GetProjectsResponse")>  _
        Function GetProjects() As Project()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetProjects", ReplyAction:="http://tempuri.org/IInformationService/GetProjectsResponse")>  _
        Function GetProjectsAsync() As System.Threading.Tasks.Task(Of Project())
        
        ''' <summary>
        ''' Returns Project objects, not strings, even though only names may be filled in; callers
        ''' read the members they need from each Project.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetProjectNames", ReplyAction:="http://tempuri.org/IInformationService/GetProjectNamesResponse")>  _
        Function GetProjectNames() As Project()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetProjectNames", ReplyAction:="http://tempuri.org/IInformationService/GetProjectNamesResponse")>  _
        Function GetProjectNamesAsync() As System.Threading.Tasks.Task(Of Project())
        
        ''' <summary>
        ''' Wrapper-based: PerformImageAuditRequest and PerformImageAuditResponse hold the inputs
        ''' and results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/PerformImageAudit", ReplyAction:="http://tempuri.org/IInformationService/PerformImageAuditResponse")>  _
        Function PerformImageAudit(ByVal request As PerformImageAuditRequest) As PerformImageAuditResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/PerformImageAudit", ReplyAction:="http://tempuri.org/IInformationService/PerformImageAuditResponse")>  _
        Function PerformImageAuditAsync(ByVal request As PerformImageAuditRequest) As System.Threading.Tasks.Task(Of PerformImageAuditResponse)
        
        ''' <summary>
        ''' Returns every Stamp in one array; image bytes for a stamp come from the separate
        ''' GetStampImageData call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetStamps", ReplyAction:="http://tempuri.org/IInformationService/GetStampsResponse")>  _
        Function GetStamps() As Stamp()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetStamps", ReplyAction:="http://tempuri.org/IInformationService/GetStampsResponse")>  _
        Function GetStampsAsync() As System.Threading.Tasks.Task(Of Stamp())
        
        ''' <summary>
        ''' Returns raw bytes for a single Integer stampId, base64-encoded in transit like
        ''' GetImageAsBytes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetStampImageData", ReplyAction:="http://tempuri.org/IInformationService/GetStampImageDataResponse")>  _
        Function GetStampImageData(ByVal stampId As Integer) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetStampImageData", ReplyAction:="http://tempuri.org/IInformationService/GetStampImageDataResponse")>  _
        Function GetStampImageDataAsync(ByVal stampId As Integer) As System.Threading.Tasks.Task(Of Byte())
        
        ''' <summary>
        ''' Wrapper-based, as is LockIndexById below; the lock outcome is read from the members of
        ''' LockIndexResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LockIndex", ReplyAction:="http://tempuri.org/IInformationService/LockIndexResponse")>  _
        Function LockIndex(ByVal request As LockIndexRequest) As LockIndexResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LockIndex", ReplyAction:="http://tempuri.org/IInformationService/LockIndexResponse")>  _
        Function LockIndexAsync(ByVal request As LockIndexRequest) As System.Threading.Tasks.Task(Of LockIndexResponse)
        
        ''' <summary>
        ''' Same wrapper pattern as LockIndex, with its own request and response classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LockIndexById", ReplyAction:="http://tempuri.org/IInformationService/LockIndexByIdResponse")>  _
        Function LockIndexById(ByVal request As LockIndexByIdRequest) As LockIndexByIdResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/LockIndexById", ReplyAction:="http://tempuri.org/IInformationService/LockIndexByIdResponse")>  _
        Function LockIndexByIdAsync(ByVal request As LockIndexByIdRequest) As System.Threading.Tasks.Task(Of LockIndexByIdResponse)
        
        ''' <summary>
        ''' Takes the indexId and the owner string; the owner is part of the message, so it is sent
        ''' exactly as given, with no trimming or case change by the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UnlockIndex", ReplyAction:="http://tempuri.org/IInformationService/UnlockIndexResponse")>  _
        Sub UnlockIndex(ByVal indexId As Integer, ByVal owner As String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UnlockIndex", ReplyAction:="http://tempuri.org/IInformationService/UnlockIndexResponse")>  _
        Function UnlockIndexAsync(ByVal indexId As Integer, ByVal owner As String) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' UnlockIndexes and RefreshLocks share one shape, an Integer array of ids plus an owner
        ''' string, so a batch of ids goes in one round trip instead of one call per id.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UnlockIndexes", ReplyAction:="http://tempuri.org/IInformationService/UnlockIndexesResponse")>  _
        Sub UnlockIndexes(ByVal indexesIds() As Integer, ByVal owner As String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UnlockIndexes", ReplyAction:="http://tempuri.org/IInformationService/UnlockIndexesResponse")>  _
        Function UnlockIndexesAsync(ByVal indexesIds() As Integer, ByVal owner As String) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Same parameters as UnlockIndexes under a different Action; a zero-length array and
        ''' Nothing are serialized differently, so callers pass the one they mean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/RefreshLocks", ReplyAction:="http://tempuri.org/IInformationService/RefreshLocksResponse")>  _
        Sub RefreshLocks(ByVal indexesIds() As Integer, ByVal owner As String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/RefreshLocks", ReplyAction:="http://tempuri.org/IInformationService/RefreshLocksResponse")>  _
        Function RefreshLocksAsync(ByVal indexesIds() As Integer, ByVal owner As String) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Takes only the owner string, with no id list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UnlockAllIndexesByOwner", ReplyAction:="http://tempuri.org/IInformationService/UnlockAllIndexesByOwnerResponse")>  _
        Sub UnlockAllIndexesByOwner(ByVal owner As String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UnlockAllIndexesByOwner", ReplyAction:="http://tempuri.org/IInformationService/UnlockAllIndexesByOwnerResponse")>  _
        Function UnlockAllIndexesByOwnerAsync(ByVal owner As String) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Takes a whole Project object rather than an id, so the entire Project graph is
        ''' serialized into every request; a large Project makes each call heavier.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndexByToken", ReplyAction:="http://tempuri.org/IInformationService/FindIndexByTokenResponse")>  _
        Function FindIndexByToken(ByVal token As String, ByVal owner As String, ByVal machineName As String, ByVal project As Project) As Index
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndexByToken", ReplyAction:="http://tempuri.org/IInformationService/FindIndexByTokenResponse")>  _
        Function FindIndexByTokenAsync(ByVal token As String, ByVal owner As String, ByVal machineName As String, ByVal project As Project) As System.Threading.Tasks.Task(Of Index)
        
        ''' <summary>
        ''' Same parameters as FindIndexByToken but returns an Index array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndexesByToken", ReplyAction:="http://tempuri.org/IInformationService/FindIndexesByTokenResponse")>  _
        Function FindIndexesByToken(ByVal token As String, ByVal owner As String, ByVal machineName As String, ByVal project As Project) As Index()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindIndexesByToken", ReplyAction:="http://tempuri.org/IInformationService/FindIndexesByTokenResponse")>  _
        Function FindIndexesByTokenAsync(ByVal token As String, ByVal owner As String, ByVal machineName As String, ByVal project As Project) As System.Threading.Tasks.Task(Of Index())
        
        ''' <summary>
        ''' Parameterless and returns a String; validateMirrorObject takes a String UniqueServerID,
        ''' matching this return shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetServerUniqueId", ReplyAction:="http://tempuri.org/IInformationService/GetServerUniqueIdResponse")>  _
        Function GetServerUniqueId() As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetServerUniqueId", ReplyAction:="http://tempuri.org/IInformationService/GetServerUniqueIdResponse")>  _
        Function GetServerUniqueIdAsync() As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The parameter names cabinedId and fieldId are XML element names in the request and must
        ''' stay exactly as written for the values to bind. The reply is a FieldType, serialized by
        ''' name if it is an enum.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetFieldType", ReplyAction:="http://tempuri.org/IInformationService/GetFieldTypeResponse")>  _
        Function GetFieldType(ByVal cabinedId As Integer, ByVal fieldId As Integer) As FieldType
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetFieldType", ReplyAction:="http://tempuri.org/IInformationService/GetFieldTypeResponse")>  _
        Function GetFieldTypeAsync(ByVal cabinedId As Integer, ByVal fieldId As Integer) As System.Threading.Tasks.Task(Of FieldType)
        
        ''' <summary>
        ''' Returns a User array for the project id oIDProject; the same project-id parameter name
        ''' appears on the full-text operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetUserWithBarcodes", ReplyAction:="http://tempuri.org/IInformationService/GetUserWithBarcodesResponse")>  _
        Function GetUserWithBarcodes(ByVal oIDProject As Integer) As User()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetUserWithBarcodes", ReplyAction:="http://tempuri.org/IInformationService/GetUserWithBarcodesResponse")>  _
        Function GetUserWithBarcodesAsync(ByVal oIDProject As Integer) As System.Threading.Tasks.Task(Of User())
        
        ''' <summary>
        ''' ToAddresses is one String rather than an array, so several recipients must be packed
        ''' into that string by the caller. The Integer result is the only reply value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/EmailDocument", ReplyAction:="http://tempuri.org/IInformationService/EmailDocumentResponse")>  _
        Function EmailDocument(ByVal ProjectID As Integer, ByVal IndexIDs() As Integer, ByVal retAddress As String, ByVal DisplayName As String, ByVal ToAddresses As String, ByVal Subject As String, ByVal Body As String, ByVal MachineName As String, ByVal Owner As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/EmailDocument", ReplyAction:="http://tempuri.org/IInformationService/EmailDocumentResponse")>  _
        Function EmailDocumentAsync(ByVal ProjectID As Integer, ByVal IndexIDs() As Integer, ByVal retAddress As String, ByVal DisplayName As String, ByVal ToAddresses As String, ByVal Subject As String, ByVal Body As String, ByVal MachineName As String, ByVal Owner As String) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Mirrors EmailDocument with ImagesIDs in place of IndexIDs. Parameter names are
        ''' case-sensitive XML names: displayName is lower-case here where EmailDocument uses
        ''' DisplayName, and each must stay as declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/EmailImage", ReplyAction:="http://tempuri.org/IInformationService/EmailImageResponse")>  _
        Function EmailImage(ByVal ProjectID As Integer, ByVal ImagesIDs() As Integer, ByVal retAddress As String, ByVal displayName As String, ByVal ToAddresses As String, ByVal Subject As String, ByVal Body As String, ByVal MachineName As String, ByVal Owner As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/EmailImage", ReplyAction:="http://tempuri.org/IInformationService/EmailImageResponse")>  _
        Function EmailImageAsync(ByVal ProjectID As Integer, ByVal ImagesIDs() As Integer, ByVal retAddress As String, ByVal displayName As String, ByVal ToAddresses As String, ByVal Subject As String, ByVal Body As String, ByVal MachineName As String, ByVal Owner As String) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Takes an Integer angle with no range constraint in the contract, alongside projectId,
        ''' fieldValues and imageId.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/PhysicallyRotateImage", ReplyAction:="http://tempuri.org/IInformationService/PhysicallyRotateImageResponse")>  _
        Sub PhysicallyRotateImage(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal imageId As Integer, ByVal angle As Integer)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/PhysicallyRotateImage", ReplyAction:="http://tempuri.org/IInformationService/PhysicallyRotateImageResponse")>  _
        Function PhysicallyRotateImageAsync(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal imageId As Integer, ByVal angle As Integer) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Returns Integer ids, the same shape that SearchTextFromResult accepts as searchIndexes,
        ''' so the two can be chained.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SearchText", ReplyAction:="http://tempuri.org/IInformationService/SearchTextResponse")>  _
        Function SearchText(ByVal oIDProject As Integer, ByVal SearchPhrase As String, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As Integer()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SearchText", ReplyAction:="http://tempuri.org/IInformationService/SearchTextResponse")>  _
        Function SearchTextAsync(ByVal oIDProject As Integer, ByVal SearchPhrase As String, ByVal fieldValues() As String, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Integer())
        
        ''' <summary>
        ''' The Action keeps the lower-case getImageText; Action matching is exact and
        ''' case-sensitive, so the string must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/getImageText", ReplyAction:="http://tempuri.org/IInformationService/getImageTextResponse")>  _
        Function getImageText(ByVal oIDProject As Integer, ByVal ImageID As Integer, ByVal owner As String, ByVal machineName As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/getImageText", ReplyAction:="http://tempuri.org/IInformationService/getImageTextResponse")>  _
        Function getImageTextAsync(ByVal oIDProject As Integer, ByVal ImageID As Integer, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Narrows an earlier result: searchIndexes is an Integer array such as SearchText returns,
        ''' and SearchList is an array of the SearchWord type nested in Words. The reply is full
        ''' Index objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SearchTextFromResult", ReplyAction:="http://tempuri.org/IInformationService/SearchTextFromResultResponse")>  _
        Function SearchTextFromResult(ByVal oIDProject As Integer, ByVal searchIndexes() As Integer, ByVal SearchList() As Words.SearchWord, ByVal owner As String, ByVal machineName As String) As Index()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SearchTextFromResult", ReplyAction:="http://tempuri.org/IInformationService/SearchTextFromResultResponse")>  _
        Function SearchTextFromResultAsync(ByVal oIDProject As Integer, ByVal searchIndexes() As Integer, ByVal SearchList() As Words.SearchWord, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Index())
        
        ''' <summary>
        ''' Same pattern as SearchTextFromResult but for one Integer curIndexid, returning a single
        ''' Index.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SearchTextFromDocument", ReplyAction:="http://tempuri.org/IInformationService/SearchTextFromDocumentResponse")>  _
        Function SearchTextFromDocument(ByVal oIDProject As Integer, ByVal curIndexid As Integer, ByVal SearchList() As Words.SearchWord, ByVal owner As String, ByVal machineName As String) As Index
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SearchTextFromDocument", ReplyAction:="http://tempuri.org/IInformationService/SearchTextFromDocumentResponse")>  _
        Function SearchTextFromDocumentAsync(ByVal oIDProject As Integer, ByVal curIndexid As Integer, ByVal SearchList() As Words.SearchWord, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Index)
        
        ''' <summary>
        ''' Sends a whole Image object as curImage and returns an Image; the caller's object is not
        ''' changed, so only the returned Image reflects the outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SearchTextFromImage", ReplyAction:="http://tempuri.org/IInformationService/SearchTextFromImageResponse")>  _
        Function SearchTextFromImage(ByVal oIDProject As Integer, ByVal curImage As Image, ByVal SearchList() As Words.SearchWord, ByVal owner As String, ByVal machineName As String) As Image
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SearchTextFromImage", ReplyAction:="http://tempuri.org/IInformationService/SearchTextFromImageResponse")>  _
        Function SearchTextFromImageAsync(ByVal oIDProject As Integer, ByVal curImage As Image, ByVal SearchList() As Words.SearchWord, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Image)
        
        ''' <summary>
        ''' STATUS and Count are plain Integers; the reply is an id array usable with
        ''' GetIndexesByIds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexesByStatus", ReplyAction:="http://tempuri.org/IInformationService/GetIndexesByStatusResponse")>  _
        Function GetIndexesByStatus(ByVal projectId As Integer, ByVal STATUS As Integer, ByVal Count As Integer, ByVal owner As String, ByVal machineName As String) As Integer()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetIndexesByStatus", ReplyAction:="http://tempuri.org/IInformationService/GetIndexesByStatusResponse")>  _
        Function GetIndexesByStatusAsync(ByVal projectId As Integer, ByVal STATUS As Integer, ByVal Count As Integer, ByVal owner As String, ByVal machineName As String) As System.Threading.Tasks.Task(Of Integer())
        
        ''' <summary>
        ''' Takes lastId plus an Integer array unavailableIds and returns Image objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetAllImagesFromId", ReplyAction:="http://tempuri.org/IInformationService/GetAllImagesFromIdResponse")>  _
        Function GetAllImagesFromId(ByVal lastId As Integer, ByVal unavailableIds() As Integer) As Image()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetAllImagesFromId", ReplyAction:="http://tempuri.org/IInformationService/GetAllImagesFromIdResponse")>  _
        Function GetAllImagesFromIdAsync(ByVal lastId As Integer, ByVal unavailableIds() As Integer) As System.Threading.Tasks.Task(Of Image())
        
        ''' <summary>
        ''' Sends an image id and an Annotation array and waits for the empty reply; an empty
        ''' annotation array and Nothing are serialized differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SubmitImage", ReplyAction:="http://tempuri.org/IInformationService/SubmitImageResponse")>  _
        Sub SubmitImage(ByVal imageId As Integer, ByVal annotations() As Annotation)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SubmitImage", ReplyAction:="http://tempuri.org/IInformationService/SubmitImageResponse")>  _
        Function SubmitImageAsync(ByVal imageId As Integer, ByVal annotations() As Annotation) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Returns all RetentionSchedule objects for one project; GetRetentionSchedulesByStatus
        ''' filters the same type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetRetentionSchedules", ReplyAction:="http://tempuri.org/IInformationService/GetRetentionSchedulesResponse")>  _
        Function GetRetentionSchedules(ByVal projectId As Integer) As RetentionSchedule()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetRetentionSchedules", ReplyAction:="http://tempuri.org/IInformationService/GetRetentionSchedulesResponse")>  _
        Function GetRetentionSchedulesAsync(ByVal projectId As Integer) As System.Threading.Tasks.Task(Of RetentionSchedule())
        
        ''' <summary>
        ''' Status is an EnumRetentionStatus serialized by member name, and MaxRecords is a plain
        ''' Integer that the contract does not bound.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetRetentionSchedulesByStatus", ReplyAction:="http://tempuri.org/IInformationService/GetRetentionSchedulesByStatusResponse")>  _
        Function GetRetentionSchedulesByStatus(ByVal projectId As Integer, ByVal Status As EnumRetentionStatus, ByVal MaxRecords As Integer) As RetentionSchedule()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetRetentionSchedulesByStatus", ReplyAction:="http://tempuri.org/IInformationService/GetRetentionSchedulesByStatusResponse")>  _
        Function GetRetentionSchedulesByStatusAsync(ByVal projectId As Integer, ByVal Status As EnumRetentionStatus, ByVal MaxRecords As Integer) As System.Threading.Tasks.Task(Of RetentionSchedule())
        
        ''' <summary>
        ''' Sends the whole schedules array in one message and waits for the empty reply, so a large
        ''' batch is limited by the binding's size settings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UpdateRetentionSchedules", ReplyAction:="http://tempuri.org/IInformationService/UpdateRetentionSchedulesResponse")>  _
        Sub UpdateRetentionSchedules(ByVal projectId As Integer, ByVal schedules() As RetentionSchedule)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UpdateRetentionSchedules", ReplyAction:="http://tempuri.org/IInformationService/UpdateRetentionSchedulesResponse")>  _
        Function UpdateRetentionSchedulesAsync(ByVal projectId As Integer, ByVal schedules() As RetentionSchedule) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Both the Action and the method keep the lower-case validateMirrorObject; UniqueServerID
        ''' has the shape GetServerUniqueId returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/validateMirrorObject", ReplyAction:="http://tempuri.org/IInformationService/validateMirrorObjectResponse")>  _
        Function validateMirrorObject(ByVal UniqueServerID As String, ByVal ImageID As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/validateMirrorObject", ReplyAction:="http://tempuri.org/IInformationService/validateMirrorObjectResponse")>  _
        Function validateMirrorObjectAsync(ByVal UniqueServerID As String, ByVal ImageID As Integer) As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' Parameterless; returns ExternalDataStore objects. GetAllTablesByDataStoreId and
        ''' GetAllTableColumnsByTableId then walk from a store to its tables and from a table to its
        ''' columns by Integer id.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetAllExternalDataStore", ReplyAction:="http://tempuri.org/IInformationService/GetAllExternalDataStoreResponse")>  _
        Function GetAllExternalDataStore() As ExternalDataStore()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetAllExternalDataStore", ReplyAction:="http://tempuri.org/IInformationService/GetAllExternalDataStoreResponse")>  _
        Function GetAllExternalDataStoreAsync() As System.Threading.Tasks.Task(Of ExternalDataStore())
        
        ''' <summary>
        ''' Takes an Integer dataStoreId and returns ExternalTable objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetAllTablesByDataStoreId", ReplyAction:="http://tempuri.org/IInformationService/GetAllTablesByDataStoreIdResponse")>  _
        Function GetAllTablesByDataStoreId(ByVal dataStoreId As Integer) As ExternalTable()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetAllTablesByDataStoreId", ReplyAction:="http://tempuri.org/IInformationService/GetAllTablesByDataStoreIdResponse")>  _
        Function GetAllTablesByDataStoreIdAsync(ByVal dataStoreId As Integer) As System.Threading.Tasks.Task(Of ExternalTable())
        
        ''' <summary>
        ''' Takes an Integer tableId and returns ExternalTableColumn objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetAllTableColumnsByTableId", ReplyAction:="http://tempuri.org/IInformationService/GetAllTableColumnsByTableIdResponse")>  _
        Function GetAllTableColumnsByTableId(ByVal tableId As Integer) As ExternalTableColumn()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetAllTableColumnsByTableId", ReplyAction:="http://tempuri.org/IInformationService/GetAllTableColumnsByTableIdResponse")>  _
        Function GetAllTableColumnsByTableIdAsync(ByVal tableId As Integer) As System.Threading.Tasks.Task(Of ExternalTableColumn())
        
        ''' <summary>
        ''' Parameterless; returns ServerExternalTableWrapper objects in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetAllServerTableWrappers", ReplyAction:="http://tempuri.org/IInformationService/GetAllServerTableWrappersResponse")>  _
        Function GetAllServerTableWrappers() As ServerExternalTableWrapper()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetAllServerTableWrappers", ReplyAction:="http://tempuri.org/IInformationService/GetAllServerTableWrappersResponse")>  _
        Function GetAllServerTableWrappersAsync() As System.Threading.Tasks.Task(Of ServerExternalTableWrapper())
        
        ''' <summary>
        ''' Returns an EnumStatus for a Lookup string, a FromDate to toDate range and a MachineID
        ''' string; the date Kind rules noted for GetSearchIndexes apply here too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/ValidateExternalData", ReplyAction:="http://tempuri.org/IInformationService/ValidateExternalDataResponse")>  _
        Function ValidateExternalData(ByVal Lookup As String, ByVal FromDate As Date, ByVal toDate As Date, ByVal MachineID As String) As EnumStatus
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/ValidateExternalData", ReplyAction:="http://tempuri.org/IInformationService/ValidateExternalDataResponse")>  _
        Function ValidateExternalDataAsync(ByVal Lookup As String, ByVal FromDate As Date, ByVal toDate As Date, ByVal MachineID As String) As System.Threading.Tasks.Task(Of EnumStatus)
        
        ''' <summary>
        ''' Sends one ValidateQueue object and returns an Integer; the ValidateGet operations below
        ''' return the same ValidateQueue type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/ValidateRequestUpdate", ReplyAction:="http://tempuri.org/IInformationService/ValidateRequestUpdateResponse")>  _
        Function ValidateRequestUpdate(ByVal request As ValidateQueue) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/ValidateRequestUpdate", ReplyAction:="http://tempuri.org/IInformationService/ValidateRequestUpdateResponse")>  _
        Function ValidateRequestUpdateAsync(ByVal request As ValidateQueue) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' The Action spells the name ValidateGetByStatusExtneralTable, and it must stay exactly
        ''' so; ExternalTable here is an Integer parameter, not the ExternalTable class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/ValidateGetByStatusExtneralTable", ReplyAction:="http://tempuri.org/IInformationService/ValidateGetByStatusExtneralTableResponse")>  _
        Function ValidateGetByStatusExtneralTable(ByVal Status As Integer, ByVal ExternalTable As Integer) As ValidateQueue()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/ValidateGetByStatusExtneralTable", ReplyAction:="http://tempuri.org/IInformationService/ValidateGetByStatusExtneralTableResponse")>  _
        Function ValidateGetByStatusExtneralTableAsync(ByVal Status As Integer, ByVal ExternalTable As Integer) As System.Threading.Tasks.Task(Of ValidateQueue())
        
        ''' <summary>
        ''' Filters ValidateQueue entries by a bare Integer Status.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/ValidateGetByStatus", ReplyAction:="http://tempuri.org/IInformationService/ValidateGetByStatusResponse")>  _
        Function ValidateGetByStatus(ByVal Status As Integer) As ValidateQueue()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/ValidateGetByStatus", ReplyAction:="http://tempuri.org/IInformationService/ValidateGetByStatusResponse")>  _
        Function ValidateGetByStatusAsync(ByVal Status As Integer) As System.Threading.Tasks.Task(Of ValidateQueue())
        
        ''' <summary>
        ''' Filters by MachineName as well as Status, both sent as separate message parts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/ValidateGetByMachine", ReplyAction:="http://tempuri.org/IInformationService/ValidateGetByMachineResponse")>  _
        Function ValidateGetByMachine(ByVal MachineName As String, ByVal Status As Integer) As ValidateQueue()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/ValidateGetByMachine", ReplyAction:="http://tempuri.org/IInformationService/ValidateGetByMachineResponse")>  _
        Function ValidateGetByMachineAsync(ByVal MachineName As String, ByVal Status As Integer) As System.Threading.Tasks.Task(Of ValidateQueue())
        
        ''' <summary>
        ''' Returns at most maxImages Image objects by the name of its parameter; the contract
        ''' itself does not enforce that limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindImagesToOCR", ReplyAction:="http://tempuri.org/IInformationService/FindImagesToOCRResponse")>  _
        Function FindImagesToOCR(ByVal maxImages As Integer) As Image()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindImagesToOCR", ReplyAction:="http://tempuri.org/IInformationService/FindImagesToOCRResponse")>  _
        Function FindImagesToOCRAsync(ByVal maxImages As Integer) As System.Threading.Tasks.Task(Of Image())
        
        ''' <summary>
        ''' The Boolean create is sent with the word; the reply is a single Words object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindWord", ReplyAction:="http://tempuri.org/IInformationService/FindWordResponse")>  _
        Function FindWord(ByVal word As String, ByVal create As Boolean) As Words
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindWord", ReplyAction:="http://tempuri.org/IInformationService/FindWordResponse")>  _
        Function FindWordAsync(ByVal word As String, ByVal create As Boolean) As System.Threading.Tasks.Task(Of Words)
        
        ''' <summary>
        ''' Returns ImageWords for one Integer imageid; UpdateImageWords sends an ImageWords array
        ''' back and returns a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindImageWords", ReplyAction:="http://tempuri.org/IInformationService/FindImageWordsResponse")>  _
        Function FindImageWords(ByVal imageid As Integer) As ImageWords()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/FindImageWords", ReplyAction:="http://tempuri.org/IInformationService/FindImageWordsResponse")>  _
        Function FindImageWordsAsync(ByVal imageid As Integer) As System.Threading.Tasks.Task(Of ImageWords())
        
        ''' <summary>
        ''' Sends one Words object and returns a Words object, so the caller reads any updated
        ''' values from the reply, not from its argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UpdateWord", ReplyAction:="http://tempuri.org/IInformationService/UpdateWordResponse")>  _
        Function UpdateWord(ByVal word As Words) As Words
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UpdateWord", ReplyAction:="http://tempuri.org/IInformationService/UpdateWordResponse")>  _
        Function UpdateWordAsync(ByVal word As Words) As System.Threading.Tasks.Task(Of Words)
        
        ''' <summary>
        ''' Returns a Boolean for a whole ImageWords array sent in one message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UpdateImageWords", ReplyAction:="http://tempuri.org/IInformationService/UpdateImageWordsResponse")>  _
        Function UpdateImageWords(ByVal ImageWords() As ImageWords) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UpdateImageWords", ReplyAction:="http://tempuri.org/IInformationService/UpdateImageWordsResponse")>  _
        Function UpdateImageWordsAsync(ByVal ImageWords() As ImageWords) As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' Takes plain strings and returns Words objects; the reply order and length need not match
        ''' the input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UpdateWords", ReplyAction:="http://tempuri.org/IInformationService/UpdateWordsResponse")>  _
        Function UpdateWords(ByVal words() As String) As Words()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/UpdateWords", ReplyAction:="http://tempuri.org/IInformationService/UpdateWordsResponse")>  _
        Function UpdateWordsAsync(ByVal words() As String) As System.Threading.Tasks.Task(Of Words())
        
        ''' <summary>
        ''' Sends an ImageID, the OCRText string and a full Project object, and returns an Integer.
        ''' The whole OCR text travels in the message, so very long text is bounded by the binding's
        ''' string content quota.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveImagetext", ReplyAction:="http://tempuri.org/IInformationService/SaveImagetextResponse")>  _
        Function SaveImagetext(ByVal ImageID As Integer, ByVal OCRText As String, ByVal Project As Project) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/SaveImagetext", ReplyAction:="http://tempuri.org/IInformationService/SaveImagetextResponse")>  _
        Function SaveImagetextAsync(ByVal ImageID As Integer, ByVal OCRText As String, ByVal Project As Project) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Returns tblProjectTemplate objects for one Projectid; the reply type is used as named.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetProjectTemplates", ReplyAction:="http://tempuri.org/IInformationService/GetProjectTemplatesResponse")>  _
        Function GetProjectTemplates(ByVal Projectid As Integer) As tblProjectTemplate()
        
        ''' <summary>
        ''' As with every Async member, this shares the Action, ReplyAction and parameters of its
        ''' blocking twin, so changing one without the other breaks the pairing WCF relies on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IInformationService/GetProjectTemplates", ReplyAction:="http://tempuri.org/IInformationService/GetProjectTemplatesResponse")>  _
        Function GetProjectTemplatesAsync(ByVal Projectid As Integer) As System.Threading.Tasks.Task(Of tblProjectTemplate())
        
    End Interface
    
End Namespace
