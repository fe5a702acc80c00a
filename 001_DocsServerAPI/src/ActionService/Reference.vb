' Defines the client-side data contracts and the proxy for a remote action service that imports,
' copies, moves, deletes, rotates, renders and emails document images. Image sits at the bottom of
' a four-level contract chain: BusinessObject, then BusinessObjectOfImageanyTypeoUHnjZHu, then
' BusinessObjectWithIdOfImageanyTypeoUHnjZHu, then Image. Each level adds its own serialized
' members, so an Image on the wire carries mStatus, mId and its own fields together.
' ActionServiceClient holds one channel through ClientBase, and each operation passes its
' arguments unchanged to that channel and returns the service's reply. Property setters raise
' change notification only when the stored value differs from the new one.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace ActionService
    
    ''' <summary>
    ''' Root of the contract chain. The KnownType list lets DataContractSerializer accept the three
    ''' derived contracts wherever a BusinessObject is declared. If a derived type is dropped from
    ''' this list, a message that carries that type in a base-typed slot fails to deserialize.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BusinessObject", [Namespace]:="http://schemas.datacontract.org/2004/07/BusinessObjects"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DocsServer_API.ActionService.BusinessObjectOfImageanyTypeoUHnjZHu)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DocsServer_API.ActionService.BusinessObjectWithIdOfImageanyTypeoUHnjZHu)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DocsServer_API.ActionService.Image))>  _
    Public Class BusinessObject
        Inherits Global.DocsServer_API.ActionService.DataObject
        
        ''' <summary>
        ''' IsRequired makes deserialization throw when an incoming message has no mStatus element.
        ''' The serializer also always writes this member, even when it holds the default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property mStatus() As DocsServer_API.ActionService.BusinessObject.ObjectStatus
            Get
                Return Me.mStatusField
            End Get
            Set
                ' Assigning the value already held does nothing, so listeners see only real
                ' transitions. RaisePropertyChanged is inherited from DataObject.
                If (Me.mStatusField.Equals(value) <> true) Then
                    Me.mStatusField = value
                    Me.RaisePropertyChanged("mStatus")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to 0, which matches no named flag, so a newly built object carries no status
        ''' until one is assigned.
        ''' </summary>
        Private mStatusField As DocsServer_API.ActionService.BusinessObject.ObjectStatus
        
        ''' <summary>
        ''' Flags with distinct bit values, so members combine: Deleted Or Modified gives 6, and
        ''' each flag is tested with And. Only members marked EnumMember belong to the contract, so
        ''' a new member without the attribute cannot be serialized.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
         System.Runtime.Serialization.DataContractAttribute(Name:="BusinessObject.ObjectStatus", [Namespace]:="http://schemas.datacontract.org/2004/07/BusinessObjects"),  _
         System.FlagsAttribute()>  _
        Public Enum ObjectStatus
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            Fresh = 1
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            Deleted = 2
            
            <System.Runtime.Serialization.EnumMemberAttribute()>  _
            Modified = 4
        End Enum
    End Class
    
    ''' <summary>
    ''' Intermediate contract between BusinessObject and BusinessObjectWithIdOfImageanyTypeoUHnjZHu;
    ''' it adds no members. The contract Name encodes the server's type arguments and must match.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BusinessObjectOfImageanyTypeoUHnjZHu", [Namespace]:="http://schemas.datacontract.org/2004/07/BusinessObjects"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DocsServer_API.ActionService.BusinessObjectWithIdOfImageanyTypeoUHnjZHu)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DocsServer_API.ActionService.Image))>  _
    Public Class BusinessObjectOfImageanyTypeoUHnjZHu
        Inherits Global.DocsServer_API.ActionService.BusinessObject
    End Class
    
    ''' <summary>
    ''' Adds the required integer mId on top of the status. Image inherits from this class, so every
    ''' serialized Image must carry both mStatus and mId.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BusinessObjectWithIdOfImageanyTypeoUHnjZHu", [Namespace]:="http://schemas.datacontract.org/2004/07/BusinessObjects"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DocsServer_API.ActionService.Image))>  _
    Public Class BusinessObjectWithIdOfImageanyTypeoUHnjZHu
        Inherits Global.DocsServer_API.ActionService.BusinessObjectOfImageanyTypeoUHnjZHu
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property mId() As Integer
            Get
                Return Me.mIdField
            End Get
            Set
                ' Integer comparison, so assigning the same id again raises no notification.
                If (Me.mIdField.Equals(value) <> true) Then
                    Me.mIdField = value
                    Me.RaisePropertyChanged("mId")
                End If
            End Set
        End Property
        
        Private mIdField As Integer
    End Class
    
    ''' <summary>
    ''' The contract namespace differs from the namespace its base classes use. Each level is
    ''' matched against the service by its own Name and Namespace pair. All members declared here
    ''' are optional: a missing element leaves the default (0, False, Nothing or Date.MinValue), not
    ''' an error.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Image", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Business"),  _
     System.SerializableAttribute()>  _
    Public Class Image
        Inherits Global.DocsServer_API.ActionService.BusinessObjectWithIdOfImageanyTypeoUHnjZHu
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateAdded() As Date
            Get
                Return Me.DateAddedField
            End Get
            Set
                ' Date.Equals compares ticks only, so two dates with the same ticks but different
                ' Kind count as equal and raise no notification.
                If (Me.DateAddedField.Equals(value) <> true) Then
                    Me.DateAddedField = value
                    Me.RaisePropertyChanged("DateAdded")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' OptionalField on the backing fields is used by field-based Serializable formatting. A
        ''' stream that lacks the field still deserializes, and the field keeps its default.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateAddedField As Date
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentTypeId() As Integer
            Get
                Return Me.DocumentTypeIdField
            End Get
            Set
                If (Me.DocumentTypeIdField.Equals(value) <> true) Then
                    Me.DocumentTypeIdField = value
                    Me.RaisePropertyChanged("DocumentTypeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentTypeIdField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IndexId() As Integer
            Get
                Return Me.IndexIdField
            End Get
            Set
                If (Me.IndexIdField.Equals(value) <> true) Then
                    Me.IndexIdField = value
                    Me.RaisePropertyChanged("IndexId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexIdField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OCR() As Boolean
            Get
                Return Me.OCRField
            End Get
            Set
                If (Me.OCRField.Equals(value) <> true) Then
                    Me.OCRField = value
                    Me.RaisePropertyChanged("OCR")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OCRField As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OcrTextUrl() As String
            Get
                Return Me.OcrTextUrlField
            End Get
            Set
                ' String setters compare references, not contents. If the property holds "a" and a
                ' different String instance containing "a" is assigned, the notification still
                ' fires. Assigning the same instance does not fire it.
                If (Object.ReferenceEquals(Me.OcrTextUrlField, value) <> true) Then
                    Me.OcrTextUrlField = value
                    Me.RaisePropertyChanged("OcrTextUrl")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OcrTextUrlField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OriginalFileName() As String
            Get
                Return Me.OriginalFileNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OriginalFileNameField, value) <> true) Then
                    Me.OriginalFileNameField = value
                    Me.RaisePropertyChanged("OriginalFileName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OriginalFileNameField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OriginalUrl() As String
            Get
                Return Me.OriginalUrlField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OriginalUrlField, value) <> true) Then
                    Me.OriginalUrlField = value
                    Me.RaisePropertyChanged("OriginalUrl")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OriginalUrlField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProjectID() As Integer
            Get
                Return Me.ProjectIDField
            End Get
            Set
                If (Me.ProjectIDField.Equals(value) <> true) Then
                    Me.ProjectIDField = value
                    Me.RaisePropertyChanged("ProjectID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIDField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SequenceNumber() As Integer
            Get
                Return Me.SequenceNumberField
            End Get
            Set
                If (Me.SequenceNumberField.Equals(value) <> true) Then
                    Me.SequenceNumberField = value
                    Me.RaisePropertyChanged("SequenceNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SequenceNumberField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Size() As Integer
            Get
                Return Me.SizeField
            End Get
            Set
                If (Me.SizeField.Equals(value) <> true) Then
                    Me.SizeField = value
                    Me.RaisePropertyChanged("Size")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SizeField As Integer
        
        ''' <summary>
        ''' A plain integer that is separate from the inherited mStatus flags. Both are serialized
        ''' independently, and setting one does not change the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Status() As Integer
            Get
                Return Me.StatusField
            End Get
            Set
                If (Me.StatusField.Equals(value) <> true) Then
                    Me.StatusField = value
                    Me.RaisePropertyChanged("Status")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tag() As String
            Get
                Return Me.TagField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TagField, value) <> true) Then
                    Me.TagField = value
                    Me.RaisePropertyChanged("Tag")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TagField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Url() As String
            Get
                Return Me.UrlField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UrlField, value) <> true) Then
                    Me.UrlField = value
                    Me.RaisePropertyChanged("Url")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UrlField As String
    End Class
    
    ''' <summary>
    ''' Proxy over ClientBase, which creates the channel and opens it on the first call. Exceptions
    ''' raised by the channel (communication, fault or timeout) reach the caller unchanged. Once the
    ''' channel faults, Close throws, so Abort is the way to release it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ActionServiceClient
        Inherits System.ServiceModel.ClientBase(Of DocsServer_API.ActionService.IActionService)
        Implements DocsServer_API.ActionService.IActionService
        
        ''' <summary>
        ''' Uses the single client endpoint configured for IActionService. ClientBase throws when
        ''' there is no matching endpoint, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a client endpoint from configuration by its name.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviour from the named endpoint but sends to the given address
        ''' string instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, so no configuration entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns the EnumAuthenticationResults value chosen by the
        ''' service.
        ''' </summary>
        Public Function Login() As DocsServer_API.ActionService.EnumAuthenticationResults Implements DocsServer_API.ActionService.IActionService.Login
            Return MyBase.Channel.Login
        End Function
        
        ''' <summary>
        ''' The fieldValues array is serialized into the request. Changes the service makes to its
        ''' copy never come back to the caller's array.
        ''' </summary>
        Public Sub ImportImage(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal imageUrl As String) Implements DocsServer_API.ActionService.IActionService.ImportImage
            MyBase.Channel.ImportImage(projectId, fieldValues, imageUrl)
        End Sub
        
        ''' <summary>
        ''' CopyImages and MoveImages share one signature, so swapping the method name compiles
        ''' silently. The source array comes before the destination array in both.
        ''' </summary>
        Public Sub CopyImages(ByVal projectId As Integer, ByVal sourceFieldValues() As String, ByVal destinationFieldValues() As String) Implements DocsServer_API.ActionService.IActionService.CopyImages
            MyBase.Channel.CopyImages(projectId, sourceFieldValues, destinationFieldValues)
        End Sub
        
        ''' <summary>
        ''' The angle is sent as given; no range check or normalisation happens on this side.
        ''' </summary>
        Public Sub PhysicallyRotateImage(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal imageId As Integer, ByVal angle As Integer) Implements DocsServer_API.ActionService.IActionService.PhysicallyRotateImage
            MyBase.Channel.PhysicallyRotateImage(projectId, fieldValues, imageId, angle)
        End Sub
        
        Public Sub MoveImages(ByVal projectId As Integer, ByVal sourceFieldValues() As String, ByVal destinationFieldValues() As String) Implements DocsServer_API.ActionService.IActionService.MoveImages
            MyBase.Channel.MoveImages(projectId, sourceFieldValues, destinationFieldValues)
        End Sub
        
        Public Sub DeleteImage(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal imageUrl As String) Implements DocsServer_API.ActionService.IActionService.DeleteImage
            MyBase.Channel.DeleteImage(projectId, fieldValues, imageUrl)
        End Sub
        
        ''' <summary>
        ''' Both imageBytes and hash go out exactly as the caller passes them; nothing is computed
        ''' here. The whole image travels in one message, so the binding's message size limits apply
        ''' to it.
        ''' </summary>
        Public Function ImportNewImage(ByVal owner As String, ByVal machineName As String, ByVal projectId As Integer, ByVal indexId As Integer, ByVal fieldValues() As String, ByVal imageBytes() As Byte, ByVal hash() As Byte, ByVal originalFileName As String) As DocsServer_API.ActionService.ImageImportStatus Implements DocsServer_API.ActionService.IActionService.ImportNewImage
            Return MyBase.Channel.ImportNewImage(owner, machineName, projectId, indexId, fieldValues, imageBytes, hash, originalFileName)
        End Function
        
        ''' <summary>
        ''' LoadFile passes the original file name last, while LoadPDF passes it right after
        ''' pdfBytes. Because both are strings next to other strings, mixing the positional order
        ''' compiles but sends the wrong values.
        ''' </summary>
        Public Function LoadFile(ByVal projectId As Integer, ByVal indexValues() As String, ByVal updateValues() As String, ByVal pdfBytes() As Byte, ByVal owner As String, ByVal machineName As String, ByVal defaultTabId As Integer, ByVal convert As Boolean, ByVal OriginalFilename As String) As Integer Implements DocsServer_API.ActionService.IActionService.LoadFile
            Return MyBase.Channel.LoadFile(projectId, indexValues, updateValues, pdfBytes, owner, machineName, defaultTabId, convert, OriginalFilename)
        End Function
        
        Public Function LoadPDF(ByVal projectId As Integer, ByVal indexValues() As String, ByVal updateValues() As String, ByVal pdfBytes() As Byte, ByVal OrginalFilename As String, ByVal owner As String, ByVal machineName As String, ByVal defaultTabId As Integer, ByVal convert As Boolean, ByVal DocTypeName As String) As Integer Implements DocsServer_API.ActionService.IActionService.LoadPDF
            Return MyBase.Channel.LoadPDF(projectId, indexValues, updateValues, pdfBytes, OrginalFilename, owner, machineName, defaultTabId, convert, DocTypeName)
        End Function
        
        Public Function GetTabIdByName(ByVal projectId As Integer, ByVal tabName As String, ByVal ignoreCase As Boolean, ByVal returnFirstTab As Boolean) As Integer Implements DocsServer_API.ActionService.IActionService.GetTabIdByName
            Return MyBase.Channel.GetTabIdByName(projectId, tabName, ignoreCase, returnFirstTab)
        End Function
        
        Public Function Present(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal machineName As String, ByVal address As String) As String Implements DocsServer_API.ActionService.IActionService.Present
            Return MyBase.Channel.Present(projectId, fieldValues, machineName, address)
        End Function
        
        ''' <summary>
        ''' ContentType and Header are ByRef. After the reply arrives, the caller's variables hold
        ''' whatever the service returned for them, and any values passed in are overwritten.
        ''' </summary>
        Public Function Present2(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal machineName As String, ByVal address As String, ByRef ContentType As String, ByRef Header As String) As String Implements DocsServer_API.ActionService.IActionService.Present2
            Return MyBase.Channel.Present2(projectId, fieldValues, machineName, address, ContentType, Header)
        End Function
        
        Public Function ImportExternalData(ByVal cabinetId As Integer, ByVal primaryColumnId As Integer, ByVal actionColumnId As Integer, ByVal data() As String, ByVal tableIndexes() As Integer) As String Implements DocsServer_API.ActionService.IActionService.ImportExternalData
            Return MyBase.Channel.ImportExternalData(cabinetId, primaryColumnId, actionColumnId, data, tableIndexes)
        End Function
        
        ''' <summary>
        ''' The hash is produced by the service, not locally. The whole Image is serialized for the
        ''' call, including the inherited mStatus and mId.
        ''' </summary>
        Public Function CalculateHash(ByVal curImage As DocsServer_API.ActionService.Image) As String Implements DocsServer_API.ActionService.IActionService.CalculateHash
            Return MyBase.Channel.CalculateHash(curImage)
        End Function
        
        Public Function EmailDocument(ByVal ProjectID As Integer, ByVal IndexIDs() As Integer, ByVal retAddress As String, ByVal displayname As String, ByVal ToAddresses As String, ByVal Subject As String, ByVal Body As String, ByVal MachineName As String, ByVal Owner As String) As Integer Implements DocsServer_API.ActionService.IActionService.EmailDocument
            Return MyBase.Channel.EmailDocument(ProjectID, IndexIDs, retAddress, displayname, ToAddresses, Subject, Body, MachineName, Owner)
        End Function
        
        ''' <summary>
        ''' Returns the service's IActionServiceeNumExplode result for the given image id unchanged.
        ''' </summary>
        Public Function ExplodeImage(ByVal imageId As Integer) As DocsServer_API.ActionService.IActionServiceeNumExplode Implements DocsServer_API.ActionService.IActionService.ExplodeImage
            Return MyBase.Channel.ExplodeImage(imageId)
        End Function
        
        Public Function ValidateImage(ByVal ImageID As Integer) As Boolean Implements DocsServer_API.ActionService.IActionService.ValidateImage
            Return MyBase.Channel.ValidateImage(ImageID)
        End Function
        
        Public Function ImagesToOcr() As Integer Implements DocsServer_API.ActionService.IActionService.ImagesToOcr
            Return MyBase.Channel.ImagesToOcr
        End Function
        
        ''' <summary>
        ''' Identifies the image by integer id, not by an Image object, and sends only the new OCR
        ''' flag.
        ''' </summary>
        Public Sub UpdateImageOCR(ByVal curImage As Integer, ByVal OCRed As Boolean) Implements DocsServer_API.ActionService.IActionService.UpdateImageOCR
            MyBase.Channel.UpdateImageOCR(curImage, OCRed)
        End Sub
        
        ''' <summary>
        ''' Same parameter shape as Present; the returned string is passed through untouched.
        ''' </summary>
        Public Function GetPDF(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal machineName As String, ByVal address As String) As String Implements DocsServer_API.ActionService.IActionService.GetPDF
            Return MyBase.Channel.GetPDF(projectId, fieldValues, machineName, address)
        End Function
    End Class
End Namespace
