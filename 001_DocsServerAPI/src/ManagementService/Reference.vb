Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace ManagementService
    
    ''' <summary>
    ''' Contract namespace is DocumentServer, while Project and the permission types use
    ''' DocumentServer.Management. Each must match the server's namespace, or the members
    ''' deserialize as defaults.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="tblProjectTemplate", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer"),  _
     System.SerializableAttribute()>  _
    Public Class tblProjectTemplate
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements that arrive for this contract but match no data member the type declares.
        ''' DataContractSerializer fills it while reading and writes the same elements back while
        ''' writing, so a read followed by a send keeps them. NonSerialized keeps the field out of
        ''' the binary path that the Serializable attribute enables, so that path does not carry
        ''' those extra elements.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField only affects the Serializable binary path: a stream written without this
        ''' field still deserializes and leaves it at 0. The data contract path ignores the
        ''' attribute, and its data members are optional by default, so a message without
        ''' DocumentTypeId also reads as 0 instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentTypeIdField As Integer
        
        ''' <summary>
        ''' Only a serialized flag. None of the setters in this class change it, so editing other
        ''' properties leaves it as it was.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HasChangesField As Boolean
        
        ''' <summary>
        ''' Reads 0 after any message that omits Id, and the setter cannot tell that case from a
        ''' real 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' Nothing in this class relates ProjectId to Id or to a Project object. Each setter checks
        ''' only its own old value, so any pairing between these integers is kept outside this type.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIdField As Integer
        
        ''' <summary>
        ''' Travels inline in the message as base64. Large images count against the binding's
        ''' message and array size limits.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TemplateImageField() As Byte
        
        ''' <summary>
        ''' A Title left as Nothing is written as a nil element instead of being omitted, because
        ''' EmitDefaultValue keeps its default of True on the data member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TitleField As String
        
        ''' <summary>
        ''' Implementing IExtensibleDataObject lets the serializer read and replace the store of
        ''' unknown elements. Setting it to Nothing drops those elements from the next message sent
        ''' for this object.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Stores the reference with no comparison and no change notification, unlike the
                ' data-member setters below.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Name on DataMember, the property name is the wire name. Renaming a property
        ''' silently stops it matching the server's member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentTypeId() As Integer
            Get
                ' Returns the stored integer unchanged. A template received without this member
                ' reads 0 here.
                Return Me.DocumentTypeIdField
            End Get
            Set
                ' Integer.Equals compares by value, so assigning the current value does nothing.
                ' With DocumentTypeIdField at 3, setting 3 raises nothing, while setting 4 stores
                ' 4 and raises exactly one PropertyChanged for DocumentTypeId.
                If (Me.DocumentTypeIdField.Equals(value) <> true) Then
                    Me.DocumentTypeIdField = value
                    ' The string passed must match the property name exactly, because handlers and
                    ' binding code find the changed property by the PropertyName in the event
                    ' args.
                    Me.RaisePropertyChanged("DocumentTypeId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' HasChanges is sent like any other member, so whatever True or False it currently holds
        ''' goes out on every send of this template.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HasChanges() As Boolean
            Get
                Return Me.HasChangesField
            End Get
            Set
                ' Booleans compare by value. Flipping False to True raises once, and setting True
                ' again raises nothing.
                If (Me.HasChangesField.Equals(value) <> true) Then
                    Me.HasChangesField = value
                    Me.RaisePropertyChanged("HasChanges")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' DataContractSerializer assigns data-member properties through their setters
                ' while reading a message. A freshly received object has no handlers yet, so these
                ' notifications reach nobody during deserialization.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProjectId() As Integer
            Get
                Return Me.ProjectIdField
            End Get
            Set
                ' Same value check as the other integers: reassigning the current ProjectId is
                ' ignored, and any new value is stored before the event fires.
                If (Me.ProjectIdField.Equals(value) <> true) Then
                    Me.ProjectIdField = value
                    Me.RaisePropertyChanged("ProjectId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Every array produced by deserialization is a new instance, so assigning an image from
        ''' another template or another read counts as a change even when its bytes match the old
        ''' ones.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TemplateImage() As Byte()
            Get
                Return Me.TemplateImageField
            End Get
            Set
                ' Reference comparison: changing bytes inside the current array raises nothing.
                ' Assign a new array to raise PropertyChanged("TemplateImage").
                If (Object.ReferenceEquals(Me.TemplateImageField, value) <> true) Then
                    Me.TemplateImageField = value
                    Me.RaisePropertyChanged("TemplateImage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Title() As String
            Get
                Return Me.TitleField
            End Get
            Set
                ' Strings compare by reference here, not by text. Assigning a new string instance
                ' with identical text still stores it and raises Title, while assigning Nothing
                ' when the field is already Nothing raises nothing.
                If (Object.ReferenceEquals(Me.TitleField, value) <> true) Then
                    Me.TitleField = value
                    Me.RaisePropertyChanged("Title")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter in the class funnels through RaisePropertyChanged into this single event,
        ''' so handlers tell the members apart by the PropertyName in the event args.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived contract types can raise the event from their own setters.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Creates fresh event args on each call and raises synchronously on the calling
            ' thread. With no handlers attached, the VB RaiseEvent statement does nothing, so
            ' setters cost little when nobody listens.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Project settings as exchanged with the server. Members not sent default to False, 0 or
    ''' Nothing. A Project built locally and sent back therefore carries those defaults for anything
    ''' left unset.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Project", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class Project
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same role as in tblProjectTemplate: unknown elements in a Project from the server
        ''' survive the read, so sending that object back through the same serializer includes them.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Description, like each string and array member here, reads Nothing when the message
        ''' omits it, not an empty value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DisableIndexingField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentLevelSecurityField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EnableBatchesField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EnableDateSearchField As Boolean
        
        ''' <summary>
        ''' Elements are GroupProjectPermissions, which derives from Permissions. An array left as
        ''' Nothing serializes as nil rather than as an empty list.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GroupPermissionsField() As GroupProjectPermissions
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HomeUrlField As String
        
        ''' <summary>
        ''' Each integer member is written even when it is 0, because EmitDefaultValue stays True. A
        ''' Project built locally with Id left unset therefore reaches the server with an explicit
        ''' Id of 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageUrlField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MfdFolderField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MfdPasswordField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MirrorPublishRootUriField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MirrorStoragePathField As String
        
        ''' <summary>
        ''' The Name setter does no validation, so empty strings and Nothing are stored and sent
        ''' exactly as given.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OCRField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectPublishRootUriField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectStoragePathField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PublishImageField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PublishIndexField As Boolean
        
        ''' <summary>
        ''' SecurityFieldIndex, SecurityType and SecurityUserId are plain integers. No range or
        ''' consistency check among them exists in this class, so any combination of values is
        ''' accepted and sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SecurityFieldIndexField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SecurityTypeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SecurityUserIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TemplateProjectField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UpdateServiceURIField As String
        
        ''' <summary>
        ''' UserPermissions and Watermarks follow the same array rules as GroupPermissions. An array
        ''' left as Nothing goes out as nil, and editing elements in place raises no notification.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserPermissionsField() As UserProjectPermissions
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WatermarksField() As WatermarkOptions
        
        ''' <summary>
        ''' The wire name is case-sensitive and must stay "showTabTypeCount". Without Order,
        ''' DataContractSerializer sorts members ordinally, which places this lowercase name after
        ''' all the capitalized ones.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private showTabTypeCountField As Boolean
        
        ''' <summary>
        ''' Shares the whole-object replacement behavior of the other ExtensionData properties: the
        ''' setter keeps the given reference without copying it and without raising PropertyChanged.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                ' Strings compare by reference, so assigning an equal but distinct string still
                ' raises PropertyChanged.
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DisableIndexing() As Boolean
            Get
                Return Me.DisableIndexingField
            End Get
            Set
                ' With DisableIndexing False, setting False again raises nothing, while setting
                ' True stores it and raises DisableIndexing once.
                If (Me.DisableIndexingField.Equals(value) <> true) Then
                    Me.DisableIndexingField = value
                    Me.RaisePropertyChanged("DisableIndexing")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentLevelSecurity() As Boolean
            Get
                Return Me.DocumentLevelSecurityField
            End Get
            Set
                If (Me.DocumentLevelSecurityField.Equals(value) <> true) Then
                    Me.DocumentLevelSecurityField = value
                    Me.RaisePropertyChanged("DocumentLevelSecurity")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EnableBatches() As Boolean
            Get
                Return Me.EnableBatchesField
            End Get
            Set
                If (Me.EnableBatchesField.Equals(value) <> true) Then
                    Me.EnableBatchesField = value
                    Me.RaisePropertyChanged("EnableBatches")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EnableDateSearch() As Boolean
            Get
                Return Me.EnableDateSearchField
            End Get
            Set
                If (Me.EnableDateSearchField.Equals(value) <> true) Then
                    Me.EnableDateSearchField = value
                    Me.RaisePropertyChanged("EnableDateSearch")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GroupPermissions() As GroupProjectPermissions()
            Get
                Return Me.GroupPermissionsField
            End Get
            Set
                ' Reference comparison: replacing or editing elements of the current array raises
                ' nothing. Only a new array instance triggers PropertyChanged.
                If (Object.ReferenceEquals(Me.GroupPermissionsField, value) <> true) Then
                    ' Stores the caller's array itself, so later edits through either reference
                    ' change what this Project will serialize, and those edits raise no
                    ' notification.
                    Me.GroupPermissionsField = value
                    Me.RaisePropertyChanged("GroupPermissions")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HomeUrl() As String
            Get
                Return Me.HomeUrlField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HomeUrlField, value) <> true) Then
                    Me.HomeUrlField = value
                    Me.RaisePropertyChanged("HomeUrl")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' During deserialization this setter receives the incoming Id. The field starts at
                ' 0, so a received Id of 0 skips both the assignment and the event, which leaves
                ' the same value anyway.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImageUrl() As String
            Get
                Return Me.ImageUrlField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ImageUrlField, value) <> true) Then
                    Me.ImageUrlField = value
                    Me.RaisePropertyChanged("ImageUrl")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MfdFolder() As Integer
            Get
                Return Me.MfdFolderField
            End Get
            Set
                If (Me.MfdFolderField.Equals(value) <> true) Then
                    Me.MfdFolderField = value
                    Me.RaisePropertyChanged("MfdFolder")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MfdPassword() As String
            Get
                Return Me.MfdPasswordField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MfdPasswordField, value) <> true) Then
                    Me.MfdPasswordField = value
                    Me.RaisePropertyChanged("MfdPassword")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MirrorPublishRootUri() As String
            Get
                Return Me.MirrorPublishRootUriField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MirrorPublishRootUriField, value) <> true) Then
                    Me.MirrorPublishRootUriField = value
                    Me.RaisePropertyChanged("MirrorPublishRootUri")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MirrorStoragePath() As String
            Get
                Return Me.MirrorStoragePathField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MirrorStoragePathField, value) <> true) Then
                    Me.MirrorStoragePathField = value
                    Me.RaisePropertyChanged("MirrorStoragePath")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' Reference comparison means that assigning Nothing when NameField is already
                ' Nothing raises no event, while assigning an empty string over Nothing stores it
                ' and raises Name.
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProjectPublishRootUri() As String
            Get
                Return Me.ProjectPublishRootUriField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ProjectPublishRootUriField, value) <> true) Then
                    Me.ProjectPublishRootUriField = value
                    Me.RaisePropertyChanged("ProjectPublishRootUri")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProjectStoragePath() As String
            Get
                Return Me.ProjectStoragePathField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ProjectStoragePathField, value) <> true) Then
                    Me.ProjectStoragePathField = value
                    Me.RaisePropertyChanged("ProjectStoragePath")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PublishImage() As Boolean
            Get
                Return Me.PublishImageField
            End Get
            Set
                If (Me.PublishImageField.Equals(value) <> true) Then
                    Me.PublishImageField = value
                    Me.RaisePropertyChanged("PublishImage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PublishIndex() As Boolean
            Get
                Return Me.PublishIndexField
            End Get
            Set
                If (Me.PublishIndexField.Equals(value) <> true) Then
                    Me.PublishIndexField = value
                    Me.RaisePropertyChanged("PublishIndex")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SecurityFieldIndex() As Integer
            Get
                Return Me.SecurityFieldIndexField
            End Get
            Set
                ' With SecurityFieldIndexField at 2, setting 2 again is ignored. Setting -1 is
                ' stored and raised like any other change, because this setter has no range check.
                If (Me.SecurityFieldIndexField.Equals(value) <> true) Then
                    Me.SecurityFieldIndexField = value
                    Me.RaisePropertyChanged("SecurityFieldIndex")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SecurityType() As Integer
            Get
                Return Me.SecurityTypeField
            End Get
            Set
                ' The value check only suppresses repeats. Any integer, including 0 and negatives,
                ' is accepted as a new SecurityType.
                If (Me.SecurityTypeField.Equals(value) <> true) Then
                    Me.SecurityTypeField = value
                    Me.RaisePropertyChanged("SecurityType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SecurityUserId() As Integer
            Get
                Return Me.SecurityUserIdField
            End Get
            Set
                If (Me.SecurityUserIdField.Equals(value) <> true) Then
                    Me.SecurityUserIdField = value
                    Me.RaisePropertyChanged("SecurityUserId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TemplateProject() As Boolean
            Get
                Return Me.TemplateProjectField
            End Get
            Set
                If (Me.TemplateProjectField.Equals(value) <> true) Then
                    Me.TemplateProjectField = value
                    Me.RaisePropertyChanged("TemplateProject")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UpdateServiceURI() As String
            Get
                Return Me.UpdateServiceURIField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UpdateServiceURIField, value) <> true) Then
                    Me.UpdateServiceURIField = value
                    Me.RaisePropertyChanged("UpdateServiceURI")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserPermissions() As UserProjectPermissions()
            Get
                Return Me.UserPermissionsField
            End Get
            Set
                ' Assigning the same array instance that came from the service raises nothing.
                ' Building a new array with the same entries raises UserPermissions, because only
                ' identity is compared.
                If (Object.ReferenceEquals(Me.UserPermissionsField, value) <> true) Then
                    Me.UserPermissionsField = value
                    Me.RaisePropertyChanged("UserPermissions")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Watermarks() As WatermarkOptions()
            Get
                Return Me.WatermarksField
            End Get
            Set
                ' Replacing the Watermarks array notifies listeners. Changing a WatermarkOptions
                ' element inside the current array does not.
                If (Object.ReferenceEquals(Me.WatermarksField, value) <> true) Then
                    Me.WatermarksField = value
                    Me.RaisePropertyChanged("Watermarks")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property showTabTypeCount() As Boolean
            Get
                Return Me.showTabTypeCountField
            End Get
            Set
                ' The raised name is lowercase like the property, so handlers that compare
                ' PropertyName by exact string must use the same casing.
                If (Me.showTabTypeCountField.Equals(value) <> true) Then
                    Me.showTabTypeCountField = value
                    Me.RaisePropertyChanged("showTabTypeCount")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Not a data member, so handlers are never sent to the server. A Project received from the
        ''' service starts with no handlers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every Project setter calls this only after storing its new value, so handlers that read
        ''' the property back see the updated value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Permission entry for one group. The base members come from Permissions, and this setter
    ''' raises change notifications through the RaisePropertyChanged it inherits from there.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GroupProjectPermissions", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class GroupProjectPermissions
        Inherits Permissions
        
        ''' <summary>
        ''' Set to 0 when a message lacks GroupId. On the wire, GroupId follows the inherited
        ''' Permissions members, because DataContractSerializer writes base-class members before
        ''' derived ones.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GroupIdField As Integer
        
        ''' <summary>
        ''' Defaults to 0 when the message omits it. Nothing here tells a missing group id apart
        ''' from an id of 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GroupId() As Integer
            Get
                Return Me.GroupIdField
            End Get
            Set
                ' Same value check as the other integers: with GroupIdField at 4, setting 4 raises
                ' nothing, and setting 5 stores 5 and raises GroupId once.
                If (Me.GroupIdField.Equals(value) <> true) Then
                    Me.GroupIdField = value
                    ' The field is assigned on the line above, so a handler reading GroupId during
                    ' this event already sees the new value.
                    Me.RaisePropertyChanged("GroupId")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Permission entry for one user. Base members and change notification come from Permissions.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UserProjectPermissions", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class UserProjectPermissions
        Inherits Permissions
        
        ''' <summary>
        ''' As with GroupId, this member is written after the inherited Permissions members in each
        ''' UserProjectPermissions element, and it reads 0 when absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As Integer
        
        ''' <summary>
        ''' Defaults to 0 when the message omits it, the same as an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserId() As Integer
            Get
                Return Me.UserIdField
            End Get
            Set
                ' Reassigning the same user id is ignored. A different id is stored first and then
                ' raised as UserId through the helper inherited from Permissions.
                If (Me.UserIdField.Equals(value) <> true) Then
                    Me.UserIdField = value
                    Me.RaisePropertyChanged("UserId")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A storage folder that GetShareFolders lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ProjectStoragePath", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class ProjectStoragePath
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps the elements the server sends for a ProjectStoragePath that this class does not
        ''' declare as data members, and writes them back when the object is serialized again.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Browsable(false) hides this property from designers and property grids. It has no effect
        ''' on which elements are serialized.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serves the INotifyPropertyChanged contract, and RaisePropertyChanged is the single place
        ''' in this class that fires it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises synchronously with fresh event args for the given name. With no subscribers,
            ' the call has no effect.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' What GetMirrorObjects returns for a mirrored server.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="MirrorObjectTranslations", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class MirrorObjectTranslations
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same role as the field in ProjectStoragePath: it keeps the undeclared elements of a
        ''' mirror translation so they survive a read-then-write cycle.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Hidden from designers like ProjectStoragePath.ExtensionData. Its setter replaces the
        ''' stored object outright, with no comparison or notification.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Creates new event args per call and notifies handlers on the calling thread, in the
            ' order they subscribed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
