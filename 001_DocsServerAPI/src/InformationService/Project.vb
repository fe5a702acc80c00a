' Defines four serializable message types for a document service: a project with its settings and
' child collections, a set of permission flags tied to a user id, a document tab, and a project
' template record that carries raw image bytes. Each class keeps its data in private backing
' fields and exposes it through properties marked as data members, so the DataContractSerializer
' reads and writes through the accessors under the wire names set in the contract attributes. Each
' setter compares the incoming value with the stored one and, only when they differ, stores it and
' calls its class's RaisePropertyChanged, which passes the property name to any PropertyChanged
' subscribers. Project and DocumentTab each hold a Permissions reference, and Project holds arrays
' of DocumentTab and other element types, so a whole object graph travels as one message. Members
' that the receiving side does not recognise are kept in ExtensionData and written back out when
' the object is serialized again.
Namespace InformationService
    
    ''' <summary>
    ''' The explicit Name and Namespace in the DataContract attribute fix the wire identity, so the
    ''' VB class can be renamed without affecting the service, but changing either string stops
    ''' messages from matching. Serializable lets formatter-based serializers handle the type as
    ''' well, and DebuggerStepThrough makes the debugger step over these accessors instead of into
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Project", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Public Class Project
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps formatter-based serialization from writing this field; it is filled
        ''' and read only on the data-contract path, through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter-based deserializer accept a stream that lacks this field
        ''' and leave it at its default, which is Nothing for a String, instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        ''' <summary>
        ''' Array fields start as Nothing rather than as empty arrays, and stay Nothing when the
        ''' incoming message omits them, so callers must check for Nothing before iterating.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentTabsField() As DocumentTab
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentTypesField() As DocumentType
        
        ''' <summary>
        ''' A Boolean that is missing from the incoming message keeps its default of False, so an
        ''' omitted flag cannot be told apart from one that was sent as False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EnableBatchesField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EnableDateSearchField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FieldsField() As Field
        
        ''' <summary>
        ''' IdField defaults to 0 when absent, which reads the same as an explicit id of 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageUrlField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsMultiProjectField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OCRField As Boolean
        
        ''' <summary>
        ''' Holds a reference to a Permissions object. Changing a flag on that object raises
        ''' PropertyChanged on the Permissions instance only, never on this Project.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PermissionsField As Permissions
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PublishImageField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PublishIndexField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ShowTabTypeCountField As Boolean
        
        ''' <summary>
        ''' Like the other array fields, Specifications, Users and Watermarks are stored as the
        ''' exact array instance assigned; no copy is taken on set or get.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SpecificationsField() As Specification
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UsersField() As User
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WatermarksField() As WatermarkOptions
        
        ''' <summary>
        ''' The lower-case first letter becomes part of the wire name because the DataMember
        ''' attribute gives no Name. When no Order is set, the serializer sorts members by ordinal
        ''' string order, which places this member after every member that starts with a capital
        ''' letter.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private isDocumentLevelSecurityField As Boolean
        
        ''' <summary>
        ''' The serializer assigns this property when it reads unknown members and consults it when
        ''' writing. Unlike the other properties, it raises no change notification, and setting it
        ''' to Nothing drops any unknown members so they are not sent back.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DataMember with no Name uses the property name as the element name on the wire, so
        ''' renaming this property changes the contract even though the backing field can be renamed
        ''' freely.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                ' Strings are compared by reference, not by text. Assigning a new String instance
                ' with the same characters still raises "Description", while assigning Nothing
                ' when the field is already Nothing raises nothing, because
                ' ReferenceEquals(Nothing, Nothing) is True.
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentTabs() As DocumentTab()
            Get
                Return Me.DocumentTabsField
            End Get
            Set
                ' Only the replacement of the whole array is detected. Writing an element in
                ' place, as in DocumentTabs(0) = x, leaves the reference unchanged and raises no
                ' notification, and the getter hands out the stored array itself, so callers can
                ' change it silently.
                If (Object.ReferenceEquals(Me.DocumentTabsField, value) <> true) Then
                    Me.DocumentTabsField = value
                    Me.RaisePropertyChanged("DocumentTabs")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentTypes() As DocumentType()
            Get
                Return Me.DocumentTypesField
            End Get
            Set
                ' Same rule as DocumentTabs: assigning the array that is already stored raises
                ' nothing, and assigning a freshly built array with identical contents raises
                ' "DocumentTypes".
                If (Object.ReferenceEquals(Me.DocumentTypesField, value) <> true) Then
                    Me.DocumentTypesField = value
                    Me.RaisePropertyChanged("DocumentTypes")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EnableBatches() As Boolean
            Get
                Return Me.EnableBatchesField
            End Get
            Set
                ' Value types are compared with Equals, so repeated assignments of the same value
                ' are silent. Setting EnableBatches to True when it is already True skips both the
                ' store and the event.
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
                ' The event name string must match the property name exactly, including case, for
                ' data binding to refresh the right target.
                If (Me.EnableDateSearchField.Equals(value) <> true) Then
                    Me.EnableDateSearchField = value
                    Me.RaisePropertyChanged("EnableDateSearch")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Fields() As Field()
            Get
                Return Me.FieldsField
            End Get
            Set
                ' Assigning Nothing to a populated Fields array counts as a change and raises
                ' "Fields"; listeners see the property become Nothing.
                If (Object.ReferenceEquals(Me.FieldsField, value) <> true) Then
                    Me.FieldsField = value
                    Me.RaisePropertyChanged("Fields")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' Traced: with IdField = 5, setting Id = 5 gives Equals True, so nothing happens;
                ' setting Id = 6 stores 6 and raises "Id" once.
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
                ' The URL is kept as a plain string; nothing here checks its format or whether it
                ' resolves.
                If (Object.ReferenceEquals(Me.ImageUrlField, value) <> true) Then
                    Me.ImageUrlField = value
                    Me.RaisePropertyChanged("ImageUrl")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsMultiProject() As Boolean
            Get
                Return Me.IsMultiProjectField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads
                ' IsMultiProject already sees the new value.
                If (Me.IsMultiProjectField.Equals(value) <> true) Then
                    Me.IsMultiProjectField = value
                    Me.RaisePropertyChanged("IsMultiProject")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' Setting Name to Nothing when it holds text raises "Name". Setting it to Nothing
                ' again afterwards is silent.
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
                ' Every Boolean setter in this class follows this same compare, store, notify
                ' order; a new flag must repeat all three steps, or bindings will not update.
                If (Me.OCRField.Equals(value) <> true) Then
                    Me.OCRField = value
                    Me.RaisePropertyChanged("OCR")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Permissions() As Permissions
            Get
                Return Me.PermissionsField
            End Get
            Set
                ' Replacing the Permissions reference raises "Permissions". Modifying the flags of
                ' the current instance and assigning that same instance back is silent, because
                ' the reference is unchanged.
                If (Object.ReferenceEquals(Me.PermissionsField, value) <> true) Then
                    Me.PermissionsField = value
                    Me.RaisePropertyChanged("Permissions")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PublishImage() As Boolean
            Get
                Return Me.PublishImageField
            End Get
            Set
                ' During deserialization the serializer calls these setters, which may raise
                ' events. A new instance normally has no subscribers yet, so nothing is delivered.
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
                ' The notification carries only the property name, not the old value. A listener
                ' that needs the previous state has to keep its own copy.
                If (Me.PublishIndexField.Equals(value) <> true) Then
                    Me.PublishIndexField = value
                    Me.RaisePropertyChanged("PublishIndex")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ShowTabTypeCount() As Boolean
            Get
                Return Me.ShowTabTypeCountField
            End Get
            Set
                ' The flag is transported as is; this class does not relate it to DocumentTabs or
                ' DocumentTypes.
                If (Me.ShowTabTypeCountField.Equals(value) <> true) Then
                    Me.ShowTabTypeCountField = value
                    Me.RaisePropertyChanged("ShowTabTypeCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Specifications() As Specification()
            Get
                Return Me.SpecificationsField
            End Get
            Set
                ' Reference comparison as for the other arrays; an in-place edit of Specifications
                ' elements raises no event.
                If (Object.ReferenceEquals(Me.SpecificationsField, value) <> true) Then
                    Me.SpecificationsField = value
                    Me.RaisePropertyChanged("Specifications")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Users() As User()
            Get
                Return Me.UsersField
            End Get
            Set
                ' The Users array is shared with whoever assigned it; later changes made through
                ' that outside reference show up here without notification.
                If (Object.ReferenceEquals(Me.UsersField, value) <> true) Then
                    Me.UsersField = value
                    Me.RaisePropertyChanged("Users")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Watermarks() As WatermarkOptions()
            Get
                Return Me.WatermarksField
            End Get
            Set
                ' Watermarks follows the same replace-only notification rule as the other array
                ' properties.
                If (Object.ReferenceEquals(Me.WatermarksField, value) <> true) Then
                    Me.WatermarksField = value
                    Me.RaisePropertyChanged("Watermarks")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property isDocumentLevelSecurity() As Boolean
            Get
                Return Me.isDocumentLevelSecurityField
            End Get
            Set
                If (Me.isDocumentLevelSecurityField.Equals(value) <> true) Then
                    Me.isDocumentLevelSecurityField = value
                    Me.RaisePropertyChanged("isDocumentLevelSecurity")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates a hidden backing field named PropertyChangedEvent for this event, and
        ''' RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own properties through the
        ''' same path.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler list is copied into a local first, so a subscriber removed on another
            ' thread between the check and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Not applies to the whole Is test here, so the branch runs when at least one handler
            ' is attached.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, in subscription order. An
                ' exception thrown by a handler escapes from the setter after the field has
                ' already been updated.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Permissions shares the DocumentServer.Information namespace with Project and DocumentTab,
    ''' and instances of it are referenced from both of those types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Permissions", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Public Class Permissions
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in Project, extension data is excluded from formatter-based serialization and is kept
        ''' only for the data-contract path.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Each permission flag defaults to False when the incoming message omits it, so a missing
        ''' member reads the same as a denied one.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdministerField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnotationsCreatePersonalField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnotationsEditField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnotationsHideField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnotationsViewField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BarCodePrintAllField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EditAllStampsField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EditForAllUsersField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EditPersonalStampsField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EditSystemStampsField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageDeleteField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageEditField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageExportField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageImportField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImagePrintField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageViewField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SaveOfflineField As Boolean
        
        ''' <summary>
        ''' UserIdField is the only non-Boolean data field in this class and defaults to 0 when
        ''' absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ViewForAllUsersField As Boolean
        
        ''' <summary>
        ''' Unknown members of a received Permissions are kept here and written back out, so a newer
        ''' service's extra flags survive a round trip through this client.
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
        Public Property Administer() As Boolean
            Get
                Return Me.AdministerField
            End Get
            Set
                ' Traced: with AdministerField = False, setting Administer = True stores True and
                ' raises "Administer"; setting True a second time raises nothing.
                If (Me.AdministerField.Equals(value) <> true) Then
                    Me.AdministerField = value
                    Me.RaisePropertyChanged("Administer")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnnotationsCreatePersonal() As Boolean
            Get
                Return Me.AnnotationsCreatePersonalField
            End Get
            Set
                If (Me.AnnotationsCreatePersonalField.Equals(value) <> true) Then
                    Me.AnnotationsCreatePersonalField = value
                    Me.RaisePropertyChanged("AnnotationsCreatePersonal")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnnotationsEdit() As Boolean
            Get
                Return Me.AnnotationsEditField
            End Get
            Set
                If (Me.AnnotationsEditField.Equals(value) <> true) Then
                    Me.AnnotationsEditField = value
                    Me.RaisePropertyChanged("AnnotationsEdit")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnnotationsHide() As Boolean
            Get
                Return Me.AnnotationsHideField
            End Get
            Set
                ' Each flag is independent in this class; setting one never changes or validates
                ' any other flag.
                If (Me.AnnotationsHideField.Equals(value) <> true) Then
                    Me.AnnotationsHideField = value
                    Me.RaisePropertyChanged("AnnotationsHide")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnnotationsView() As Boolean
            Get
                Return Me.AnnotationsViewField
            End Get
            Set
                If (Me.AnnotationsViewField.Equals(value) <> true) Then
                    Me.AnnotationsViewField = value
                    Me.RaisePropertyChanged("AnnotationsView")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BarCodePrintAll() As Boolean
            Get
                Return Me.BarCodePrintAllField
            End Get
            Set
                If (Me.BarCodePrintAllField.Equals(value) <> true) Then
                    Me.BarCodePrintAllField = value
                    Me.RaisePropertyChanged("BarCodePrintAll")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EditAllStamps() As Boolean
            Get
                Return Me.EditAllStampsField
            End Get
            Set
                If (Me.EditAllStampsField.Equals(value) <> true) Then
                    ' The string passed to RaisePropertyChanged must be kept in step with the
                    ' property name if the property is renamed.
                    Me.EditAllStampsField = value
                    Me.RaisePropertyChanged("EditAllStamps")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EditForAllUsers() As Boolean
            Get
                Return Me.EditForAllUsersField
            End Get
            Set
                If (Me.EditForAllUsersField.Equals(value) <> true) Then
                    Me.EditForAllUsersField = value
                    Me.RaisePropertyChanged("EditForAllUsers")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EditPersonalStamps() As Boolean
            Get
                Return Me.EditPersonalStampsField
            End Get
            Set
                If (Me.EditPersonalStampsField.Equals(value) <> true) Then
                    Me.EditPersonalStampsField = value
                    Me.RaisePropertyChanged("EditPersonalStamps")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EditSystemStamps() As Boolean
            Get
                Return Me.EditSystemStampsField
            End Get
            Set
                If (Me.EditSystemStampsField.Equals(value) <> true) Then
                    Me.EditSystemStampsField = value
                    Me.RaisePropertyChanged("EditSystemStamps")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImageDelete() As Boolean
            Get
                Return Me.ImageDeleteField
            End Get
            Set
                ' Changing a flag raises an event on this Permissions object only; a Project or
                ' DocumentTab that holds it is not notified.
                If (Me.ImageDeleteField.Equals(value) <> true) Then
                    Me.ImageDeleteField = value
                    Me.RaisePropertyChanged("ImageDelete")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImageEdit() As Boolean
            Get
                Return Me.ImageEditField
            End Get
            Set
                If (Me.ImageEditField.Equals(value) <> true) Then
                    Me.ImageEditField = value
                    Me.RaisePropertyChanged("ImageEdit")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImageExport() As Boolean
            Get
                Return Me.ImageExportField
            End Get
            Set
                If (Me.ImageExportField.Equals(value) <> true) Then
                    Me.ImageExportField = value
                    Me.RaisePropertyChanged("ImageExport")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImageImport() As Boolean
            Get
                Return Me.ImageImportField
            End Get
            Set
                If (Me.ImageImportField.Equals(value) <> true) Then
                    Me.ImageImportField = value
                    Me.RaisePropertyChanged("ImageImport")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImagePrint() As Boolean
            Get
                Return Me.ImagePrintField
            End Get
            Set
                ' Assigning False to a flag that was never set is silent, because the default is
                ' already False.
                If (Me.ImagePrintField.Equals(value) <> true) Then
                    Me.ImagePrintField = value
                    Me.RaisePropertyChanged("ImagePrint")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImageView() As Boolean
            Get
                Return Me.ImageViewField
            End Get
            Set
                If (Me.ImageViewField.Equals(value) <> true) Then
                    Me.ImageViewField = value
                    Me.RaisePropertyChanged("ImageView")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SaveOffline() As Boolean
            Get
                Return Me.SaveOfflineField
            End Get
            Set
                ' The field is updated before subscribers are called, so a handler sees the new
                ' state.
                If (Me.SaveOfflineField.Equals(value) <> true) Then
                    Me.SaveOfflineField = value
                    Me.RaisePropertyChanged("SaveOffline")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserId() As Integer
            Get
                Return Me.UserIdField
            End Get
            Set
                ' Traced: with UserIdField = 0, setting UserId = 42 stores 42 and raises "UserId";
                ' setting 42 again compares equal and is skipped.
                If (Me.UserIdField.Equals(value) <> true) Then
                    Me.UserIdField = value
                    Me.RaisePropertyChanged("UserId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ViewForAllUsers() As Boolean
            Get
                Return Me.ViewForAllUsersField
            End Get
            Set
                If (Me.ViewForAllUsersField.Equals(value) <> true) Then
                    ' This is the last data member in ordinal name order, so it is written last
                    ' when the serializer orders members alphabetically.
                    Me.ViewForAllUsersField = value
                    Me.RaisePropertyChanged("ViewForAllUsers")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class has its own copy of this helper because the classes share no common base
        ''' type; the event it raises belongs to this class's instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' DocumentTab uses the same contract namespace as Project and is carried inside
    ''' Project.DocumentTabs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DocumentTab", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Public Class DocumentTab
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The background colour travels as a plain Integer; no colour type or conversion is
        ''' applied here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BackgroundColorField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        ''' <summary>
        ''' The tab holds document type ids rather than DocumentType objects; nothing in this class
        ''' checks them against any list of types.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentTypeIdsField() As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' Ordinal is stored as is; this class does not sort tabs or ensure that ordinals are
        ''' unique.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrdinalField As Integer
        
        ''' <summary>
        ''' A tab carries its own Permissions reference, separate from the one on Project; this
        ''' class does not merge or compare them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PermissionsField As Permissions
        
        ''' <summary>
        ''' Defaults to False when the incoming message omits it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private isSecureField As Boolean
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BackgroundColor() As Integer
            Get
                Return Me.BackgroundColorField
            End Get
            Set
                If (Me.BackgroundColorField.Equals(value) <> true) Then
                    Me.BackgroundColorField = value
                    Me.RaisePropertyChanged("BackgroundColor")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentTypeIds() As Integer()
            Get
                Return Me.DocumentTypeIdsField
            End Get
            Set
                ' Replacing the id array raises "DocumentTypeIds", but changing one of its
                ' integers in place does not.
                If (Object.ReferenceEquals(Me.DocumentTypeIdsField, value) <> true) Then
                    Me.DocumentTypeIdsField = value
                    Me.RaisePropertyChanged("DocumentTypeIds")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ordinal() As Integer
            Get
                Return Me.OrdinalField
            End Get
            Set
                ' Traced: moving a tab from Ordinal 2 to 3 raises "Ordinal" once; setting it to 3
                ' again raises nothing.
                If (Me.OrdinalField.Equals(value) <> true) Then
                    Me.OrdinalField = value
                    Me.RaisePropertyChanged("Ordinal")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Permissions() As Permissions
            Get
                Return Me.PermissionsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PermissionsField, value) <> true) Then
                    ' The tab may share one Permissions instance with other tabs or with its
                    ' project, so a flag change made through one of them is visible through all of
                    ' them.
                    Me.PermissionsField = value
                    Me.RaisePropertyChanged("Permissions")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property isSecure() As Boolean
            Get
                Return Me.isSecureField
            End Get
            Set
                ' The event name keeps the lower-case spelling of the property, matching the wire
                ' name as well.
                If (Me.isSecureField.Equals(value) <> true) Then
                    Me.isSecureField = value
                    Me.RaisePropertyChanged("isSecure")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' This contract uses the DocumentServer namespace rather than DocumentServer.Information, so
    ''' it must be referenced under that namespace; the different order of the attributes has no
    ''' effect.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="tblProjectTemplate", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer"),  _
     System.SerializableAttribute()>  _
    Public Class tblProjectTemplate
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from formatter-based serialization, as in the other classes.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentTypeIdField As Integer
        
        ''' <summary>
        ''' HasChanges is an ordinary data member; nothing in this class sets it when other
        ''' properties change, so it holds whatever a caller or the message assigns.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HasChangesField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' ProjectId is a plain integer that defaults to 0 when absent; no Project reference is
        ''' held or checked.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIdField As Integer
        
        ''' <summary>
        ''' The template image is held as a raw byte array, which the DataContractSerializer writes
        ''' as base64 text in XML.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TemplateImageField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TitleField As String
        
        ''' <summary>
        ''' Browsable(False) hides ExtensionData from property grids and designer binding lists; it
        ''' is the only class here that carries this attribute.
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentTypeId() As Integer
            Get
                Return Me.DocumentTypeIdField
            End Get
            Set
                ' Traced: setting DocumentTypeId from 0 to 3 stores 3 and raises "DocumentTypeId".
                If (Me.DocumentTypeIdField.Equals(value) <> true) Then
                    Me.DocumentTypeIdField = value
                    Me.RaisePropertyChanged("DocumentTypeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HasChanges() As Boolean
            Get
                Return Me.HasChangesField
            End Get
            Set
                ' Setting HasChanges raises only its own notification; it does not reset or
                ' trigger any other property.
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
                ' Value comparison through Equals, as for the other Integer members.
                If (Me.ProjectIdField.Equals(value) <> true) Then
                    Me.ProjectIdField = value
                    Me.RaisePropertyChanged("ProjectId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TemplateImage() As Byte()
            Get
                Return Me.TemplateImageField
            End Get
            Set
                ' The byte array is compared by reference, so loading identical bytes into a new
                ' array raises "TemplateImage", while overwriting bytes in the stored array raises
                ' nothing.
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
                ' Title follows the string rule used elsewhere: identity comparison, with Nothing
                ' to Nothing treated as no change.
                If (Object.ReferenceEquals(Me.TitleField, value) <> true) Then
                    Me.TitleField = value
                    Me.RaisePropertyChanged("Title")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same handler copy and null check as the other classes' helpers; the event fires on this
        ''' template instance only.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
