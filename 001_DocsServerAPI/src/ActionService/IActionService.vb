' Defines the WCF contract for a remote action service: IActionService lists its remote
' operations, and the three enums are the data-contract types some of those operations return.
' Callers get a channel or proxy typed as IActionService. They pass project ids, string arrays of
' field values and byte arrays, and get back status enums, integers or strings. Each call is a
' request-reply exchange routed by its Action and ReplyAction strings. The names and namespaces in
' every attribute fix the wire shape, so they must stay identical to the service side for messages
' to bind.
Option Strict On
Option Explicit On


Namespace ActionService
    
    ''' <summary>
    ''' DataContract Name and Namespace fix how this enum is named on the wire. The serializer
    ''' writes each member by its name, so renaming a member breaks exchange with the service, while
    ''' the numbers only matter inside this program. Success is 0, so a variable of this type that
    ''' was never assigned already reads as Success.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EnumAuthenticationResults", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer")>  _
    Public Enum EnumAuthenticationResults
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Success = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Failure = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UserNotFound = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        WrongPassword = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ChangePassword = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Cancel = 5
    End Enum
    
    ''' <summary>
    ''' ConfigurationName is the key WCF uses to find this contract's endpoint in the configuration
    ''' file. It must match the contract value of that endpoint entry exactly, including the
    ''' ActionService prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ActionService.IActionService")>  _
    Public Interface IActionService
        
        ''' <summary>
        ''' Action is the header value that routes the request to this operation, and ReplyAction is
        ''' the value expected on the answer. Every operation below follows the same pattern,
        ''' interface name then operation name with Response added for the reply, and changing
        ''' either string on one side breaks dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/Login", ReplyAction:="http://tempuri.org/IActionService/LoginResponse")>  _
        Function Login() As EnumAuthenticationResults
        
        ''' <summary>
        ''' Though declared as a Sub, the operation is not marked one-way. The caller still blocks
        ''' until the reply message arrives, and service faults come back as exceptions; this holds
        ''' for every Sub in the interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/ImportImage", ReplyAction:="http://tempuri.org/IActionService/ImportImageResponse")>  _
        Sub ImportImage(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal imageUrl As String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/CopyImages", ReplyAction:="http://tempuri.org/IActionService/CopyImagesResponse")>  _
        Sub CopyImages(ByVal projectId As Integer, ByVal sourceFieldValues() As String, ByVal destinationFieldValues() As String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/PhysicallyRotateImage", ReplyAction:="http://tempuri.org/IActionService/PhysicallyRotateImageResponse")>  _
        Sub PhysicallyRotateImage(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal imageId As Integer, ByVal angle As Integer)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/MoveImages", ReplyAction:="http://tempuri.org/IActionService/MoveImagesResponse")>  _
        Sub MoveImages(ByVal projectId As Integer, ByVal sourceFieldValues() As String, ByVal destinationFieldValues() As String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/DeleteImage", ReplyAction:="http://tempuri.org/IActionService/DeleteImageResponse")>  _
        Sub DeleteImage(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal imageUrl As String)
        
        ''' <summary>
        ''' Test the result against ImageImportStatus.Success, which is 7, not against zero. Zero is
        ''' IndexLocked, so a default value or a value cast from 0 reads as a failure.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/ImportNewImage", ReplyAction:="http://tempuri.org/IActionService/ImportNewImageResponse")>  _
        Function ImportNewImage(ByVal owner As String, ByVal machineName As String, ByVal projectId As Integer, ByVal indexId As Integer, ByVal fieldValues() As String, ByVal imageBytes() As Byte, ByVal hash() As Byte, ByVal originalFileName As String) As ImageImportStatus
        
        ''' <summary>
        ''' LoadFile and LoadPDF take nearly the same arguments in a different order. LoadFile puts
        ''' the file name last, after convert, while LoadPDF puts it right after pdfBytes and adds
        ''' DocTypeName. Owner, machineName and the file names are all String, so swapping calls by
        ''' position compiles but sends the wrong values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/LoadFile", ReplyAction:="http://tempuri.org/IActionService/LoadFileResponse")>  _
        Function LoadFile(ByVal projectId As Integer, ByVal indexValues() As String, ByVal updateValues() As String, ByVal pdfBytes() As Byte, ByVal owner As String, ByVal machineName As String, ByVal defaultTabId As Integer, ByVal convert As Boolean, ByVal OriginalFilename As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/LoadPDF", ReplyAction:="http://tempuri.org/IActionService/LoadPDFResponse")>  _
        Function LoadPDF(ByVal projectId As Integer, ByVal indexValues() As String, ByVal updateValues() As String, ByVal pdfBytes() As Byte, ByVal OrginalFilename As String, ByVal owner As String, ByVal machineName As String, ByVal defaultTabId As Integer, ByVal convert As Boolean, ByVal DocTypeName As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/GetTabIdByName", ReplyAction:="http://tempuri.org/IActionService/GetTabIdByNameResponse")>  _
        Function GetTabIdByName(ByVal projectId As Integer, ByVal tabName As String, ByVal ignoreCase As Boolean, ByVal returnFirstTab As Boolean) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/Present", ReplyAction:="http://tempuri.org/IActionService/PresentResponse")>  _
        Function Present(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal machineName As String, ByVal address As String) As String
        
        ''' <summary>
        ''' ContentType and Header are ByRef, so WCF sends their current values in the request and
        ''' carries new values back in the reply alongside the returned string. Whatever the caller
        ''' holds in them is overwritten when the call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/Present2", ReplyAction:="http://tempuri.org/IActionService/Present2Response")>  _
        Function Present2(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal machineName As String, ByVal address As String, ByRef ContentType As String, ByRef Header As String) As String
        
        ''' <summary>
        ''' The contract sends data and tableIndexes as independent arrays and enforces no relation
        ''' between their lengths.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/ImportExternalData", ReplyAction:="http://tempuri.org/IActionService/ImportExternalDataResponse")>  _
        Function ImportExternalData(ByVal cabinetId As Integer, ByVal primaryColumnId As Integer, ByVal actionColumnId As Integer, ByVal data() As String, ByVal tableIndexes() As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/CalculateHash", ReplyAction:="http://tempuri.org/IActionService/CalculateHashResponse")>  _
        Function CalculateHash(ByVal curImage As Image) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/EmailDocument", ReplyAction:="http://tempuri.org/IActionService/EmailDocumentResponse")>  _
        Function EmailDocument(ByVal ProjectID As Integer, ByVal IndexIDs() As Integer, ByVal retAddress As String, ByVal displayname As String, ByVal ToAddresses As String, ByVal Subject As String, ByVal Body As String, ByVal MachineName As String, ByVal Owner As String) As Integer
        
        ''' <summary>
        ''' The return type is the enum declared at the end of this namespace; its wire name
        ''' contains a dot that the VB name leaves out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/ExplodeImage", ReplyAction:="http://tempuri.org/IActionService/ExplodeImageResponse")>  _
        Function ExplodeImage(ByVal imageId As Integer) As IActionServiceeNumExplode
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/ValidateImage", ReplyAction:="http://tempuri.org/IActionService/ValidateImageResponse")>  _
        Function ValidateImage(ByVal ImageID As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/ImagesToOcr", ReplyAction:="http://tempuri.org/IActionService/ImagesToOcrResponse")>  _
        Function ImagesToOcr() As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/UpdateImageOCR", ReplyAction:="http://tempuri.org/IActionService/UpdateImageOCRResponse")>  _
        Sub UpdateImageOCR(ByVal curImage As Integer, ByVal OCRed As Boolean)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IActionService/GetPDF", ReplyAction:="http://tempuri.org/IActionService/GetPDFResponse")>  _
        Function GetPDF(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal machineName As String, ByVal address As String) As String
    End Interface
    
    ''' <summary>
    ''' Members travel by name, and Success is the last value, 7. The zero default is IndexLocked,
    ''' so a status that was never set is indistinguishable by value from a real lock report.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ImageImportStatus", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer")>  _
    Public Enum ImageImportStatus
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IndexLocked = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ImageHashError = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Retry = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ObjectNotFoundIndex = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ObjectNotFoundProject = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ObjectNotFoundStoragePath = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ErrorWhileWritingFile = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Success = 7
    End Enum
    
    ''' <summary>
    ''' On the wire the contract name nests eNumExplode under the interface name. The VB type
    ''' flattens this into IActionServiceeNumExplode, and only this Name keeps the two sides
    ''' matched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IActionService.eNumExplode", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer")>  _
    Public Enum IActionServiceeNumExplode
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Success = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Failed = 1
    End Enum
    
End Namespace
