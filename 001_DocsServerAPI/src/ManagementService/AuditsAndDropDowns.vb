' Declares the data-contract classes a service client uses to exchange drop-down lists, field
' formats, specifications, multi-project groupings and image and index audit records with the
' management service. Each class stores its state in private fields and exposes them through
' properties marked for the DataContractSerializer. Every setter except ExtensionData compares the
' incoming value with the stored one and, only when they differ, stores it and calls
' RaisePropertyChanged with the property's name. That method forwards the name to any
' PropertyChanged subscribers, so bound views refresh. No class calls another, and none depends on
' the order in which properties are set.
Namespace ManagementService
    ''' <summary>
    ''' The contract namespace is split over two source lines and joined with the &amp; operator.
    ''' The joined text, not either piece, must match the service's namespace exactly, or
    ''' deserialization will not match these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DropDown", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Manag"& _
        "ement")>  _
    Public Class DropDown
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members that arrive in a message but have no property here, so a received object
        ''' keeps them when it is sent back. NonSerialized keeps this field out of the runtime
        ''' serialization enabled by SerializableAttribute; the DataContractSerializer reaches it
        ''' through the ExtensionData property instead.
        ''' </summary>
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets the runtime formatters deserialize older payloads that lack this
        ''' field without throwing; the field is then left at its default, Nothing for strings and
        ''' arrays, 0 for integers.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GroupPermissionsField() As GroupDropdownPermissions
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserPermissionsField() As UserDropdownPermissions
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private oIDProjectIndexField As Integer
        
        ''' <summary>
        ''' Browsable(False) hides this property from property grids and designers. The setter
        ''' stores without comparing and raises no PropertyChanged, so replacing extension data is
        ''' invisible to subscribers.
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
        Public Property Code() As String
            Get
                Return Me.CodeField
            End Get
            Set
                ' Strings are compared by reference, not content: assigning a different instance
                ' that holds the same text, such as one built by concatenation, still counts as a
                ' change and raises "Code", while assigning the stored instance again raises
                ' nothing.
                If (Object.ReferenceEquals(Me.CodeField, value) <> true) Then
                    Me.CodeField = value
                    Me.RaisePropertyChanged("Code")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GroupPermissions() As GroupDropdownPermissions()
            Get
                Return Me.GroupPermissionsField
            End Get
            Set
                ' A new array instance raises "GroupPermissions" even if its elements match the
                ' old ones. Changing an element inside the stored array raises nothing, because
                ' the reference stays the same.
                If (Object.ReferenceEquals(Me.GroupPermissionsField, value) <> true) Then
                    Me.GroupPermissionsField = value
                    Me.RaisePropertyChanged("GroupPermissions")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ID() As Integer
            Get
                Return Me.IDField
            End Get
            Set
                ' Value comparison for integers: with ID at 5, setting 5 again raises no event;
                ' setting 6 stores it and raises one event whose PropertyName is "ID".
                If (Me.IDField.Equals(value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserPermissions() As UserDropdownPermissions()
            Get
                Return Me.UserPermissionsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserPermissionsField, value) <> true) Then
                    Me.UserPermissionsField = value
                    Me.RaisePropertyChanged("UserPermissions")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized under the property name as written, with its leading lower-case letter; data
        ''' member names are case-sensitive, so renaming the property changes the wire name and the
        ''' member would no longer bind.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property oIDProjectIndex() As Integer
            Get
                Return Me.oIDProjectIndexField
            End Get
            Set
                If (Me.oIDProjectIndexField.Equals(value) <> true) Then
                    Me.oIDProjectIndexField = value
                    Me.RaisePropertyChanged("oIDProjectIndex")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The event's implicit backing field, PropertyChangedEvent, is read directly by
        ''' RaisePropertyChanged below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed by another thread
            ' between the check and the call cannot leave a null delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the method does nothing, so setters
            ' work on objects nobody is watching.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Same contract namespace as DropDown; only the contract Name differs, and that Name is what
    ''' the service matches against.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FieldFormat", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Manag"& _
        "ement")>  _
    Public Class FieldFormat
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Stored as received; the class neither parses nor checks the format string, so any text,
        ''' including Nothing, is accepted.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormatStringField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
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
        Public Property FormatString() As String
            Get
                Return Me.FormatStringField
            End Get
            Set
                ' Reference comparison again: setting FormatString to Nothing when it is already
                ' Nothing raises nothing, while moving from Nothing to any string raises
                ' "FormatString".
                If (Object.ReferenceEquals(Me.FormatStringField, value) <> true) Then
                    Me.FormatStringField = value
                    Me.RaisePropertyChanged("FormatString")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as "Id", unlike DropDown's "ID"; because member names are case-sensitive,
        ''' each class must keep its own spelling to match the service.
        ''' </summary>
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
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as in DropDown: each setter in this class passes its own property name
        ''' here, and that name must match the property exactly for bound views to refresh the right
        ''' value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a delimiter character together with the ids of a document type and a project, as
    ''' plain integers that this class does not check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Specification", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Manag"& _
        "ement")>  _
    Public Class Specification
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A Char field defaults to Chr(0) until a value is set or deserialized, so an unset
        ''' delimiter is the null character rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DelimitedByField As Char
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentTypeIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIdField As Integer
        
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
        Public Property DelimitedBy() As Char
            Get
                Return Me.DelimitedByField
            End Get
            Set
                ' Char.Equals compares code values, so "," and ";" differ and raise "DelimitedBy",
                ' while setting the same character twice raises it only once.
                If (Me.DelimitedByField.Equals(value) <> true) Then
                    Me.DelimitedByField = value
                    Me.RaisePropertyChanged("DelimitedBy")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Plain integer with no range check; 0, the default, is also what an absent member
        ''' deserializes to, so 0 cannot tell "unset" apart from an explicit 0.
        ''' </summary>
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
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raises "ProjectId" only on a real change of value, as the other integer setters do.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProjectId() As Integer
            Get
                Return Me.ProjectIdField
            End Get
            Set
                If (Me.ProjectIdField.Equals(value) <> true) Then
                    Me.ProjectIdField = value
                    Me.RaisePropertyChanged("ProjectId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Identical in form to the other RaisePropertyChanged methods; each class keeps its own
        ''' copy because each declares its own event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups project ids under one record with display text and two URL strings; every member is
    ''' optional and none is validated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="MultiProject", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Manag"& _
        "ement")>  _
    Public Class MultiProject
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' An Integer array that may be Nothing or empty; nothing here checks that ids are unique
        ''' or positive.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ChildProjectIdsField() As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HomeUrlField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageUrlField As String
        
        ''' <summary>
        ''' Stored independently of ChildProjectIds, so nothing here ensures the main id appears in
        ''' that array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MainChildProjectIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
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
        Public Property ChildProjectIds() As Integer()
            Get
                Return Me.ChildProjectIdsField
            End Get
            Set
                ' A new array reference raises "ChildProjectIds"; editing the existing array in
                ' place, for example setting element 0 to 7, raises nothing.
                If (Object.ReferenceEquals(Me.ChildProjectIdsField, value) <> true) Then
                    Me.ChildProjectIdsField = value
                    Me.RaisePropertyChanged("ChildProjectIds")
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
        Public Property HomeUrl() As String
            Get
                Return Me.HomeUrlField
            End Get
            Set
                ' URLs are kept as plain strings; no parsing or format check happens, so relative,
                ' absolute or empty values are all stored unchanged.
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
        Public Property MainChildProjectId() As Integer
            Get
                Return Me.MainChildProjectIdField
            End Get
            Set
                If (Me.MainChildProjectIdField.Equals(value) <> true) Then
                    Me.MainChildProjectIdField = value
                    Me.RaisePropertyChanged("MainChildProjectId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Subscribers receive this instance as sender and the property name in the event
        ''' arguments; they read the new value from the property itself.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' An audit entry for an image: when it happened, which action, which image and related item,
    ''' and which user, by id and by Windows user name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ImageAudit", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Manag"& _
        "ement")>  _
    Public Class ImageAudit
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A Date field defaults to DateTime.MinValue until set, so an entry that never received a
        ''' date shows that value rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuditDateField As Date
        
        ''' <summary>
        ''' An enum field defaults to the enum's underlying value 0, whether or not the enum names a
        ''' member with that value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageAuditActionField As EnumImageAuditType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RelatedItemIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WindowsUserNameField As String
        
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
        Public Property AuditDate() As Date
            Get
                Return Me.AuditDateField
            End Get
            Set
                ' Date.Equals compares ticks only, so two values at the same instant but with
                ' different DateTimeKind count as equal and raise no "AuditDate" event.
                If (Me.AuditDateField.Equals(value) <> true) Then
                    Me.AuditDateField = value
                    Me.RaisePropertyChanged("AuditDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImageAuditAction() As EnumImageAuditType
            Get
                Return Me.ImageAuditActionField
            End Get
            Set
                ' The enum value is compared by value; setting the same action twice raises
                ' "ImageAuditAction" once.
                If (Me.ImageAuditActionField.Equals(value) <> true) Then
                    Me.ImageAuditActionField = value
                    Me.RaisePropertyChanged("ImageAuditAction")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImageId() As Integer
            Get
                Return Me.ImageIdField
            End Get
            Set
                If (Me.ImageIdField.Equals(value) <> true) Then
                    Me.ImageIdField = value
                    Me.RaisePropertyChanged("ImageId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RelatedItemId() As Integer
            Get
                Return Me.RelatedItemIdField
            End Get
            Set
                ' Holds an integer with no stated link to another record in this class; 0 is both
                ' the default and a possible real id.
                If (Me.RelatedItemIdField.Equals(value) <> true) Then
                    Me.RelatedItemIdField = value
                    Me.RaisePropertyChanged("RelatedItemId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserId() As Integer
            Get
                Return Me.UserIdField
            End Get
            Set
                If (Me.UserIdField.Equals(value) <> true) Then
                    Me.UserIdField = value
                    Me.RaisePropertyChanged("UserId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property WindowsUserName() As String
            Get
                Return Me.WindowsUserNameField
            End Get
            Set
                ' Compared by reference like the other strings, so the same name arriving as a new
                ' string instance still raises "WindowsUserName".
                If (Object.ReferenceEquals(Me.WindowsUserNameField, value) <> true) Then
                    Me.WindowsUserNameField = value
                    Me.RaisePropertyChanged("WindowsUserName")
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
    ''' Mirrors ImageAudit for indexes, with an index id instead of an image id and an extra Values
    ''' string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IndexAudit", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Manag"& _
        "ement")>  _
    Public Class IndexAudit
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuditDateField As Date
        
        ''' <summary>
        ''' Uses a separate enum type from ImageAudit's action, so the two audit kinds are not
        ''' interchangeable.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexAuditActionField As EnumIndexAuditType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RelatedItemIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As Integer
        
        ''' <summary>
        ''' A single string; the class neither splits nor parses it, so any structure inside it is
        ''' up to the code that reads and writes it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValuesField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WindowsUserNameField As String
        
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
        Public Property AuditDate() As Date
            Get
                Return Me.AuditDateField
            End Get
            Set
                ' Same ticks-only comparison as ImageAudit.AuditDate: only a change of instant
                ' raises "AuditDate".
                If (Me.AuditDateField.Equals(value) <> true) Then
                    Me.AuditDateField = value
                    Me.RaisePropertyChanged("AuditDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IndexAuditAction() As EnumIndexAuditType
            Get
                Return Me.IndexAuditActionField
            End Get
            Set
                If (Me.IndexAuditActionField.Equals(value) <> true) Then
                    Me.IndexAuditActionField = value
                    Me.RaisePropertyChanged("IndexAuditAction")
                End If
            End Set
        End Property
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RelatedItemId() As Integer
            Get
                Return Me.RelatedItemIdField
            End Get
            Set
                If (Me.RelatedItemIdField.Equals(value) <> true) Then
                    Me.RelatedItemIdField = value
                    Me.RaisePropertyChanged("RelatedItemId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserId() As Integer
            Get
                Return Me.UserIdField
            End Get
            Set
                If (Me.UserIdField.Equals(value) <> true) Then
                    Me.UserIdField = value
                    Me.RaisePropertyChanged("UserId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Values() As String
            Get
                Return Me.ValuesField
            End Get
            Set
                ' Reference comparison: a rebuilt string with identical text still raises
                ' "Values", which can produce extra notifications after deserialization or
                ' copying.
                If (Object.ReferenceEquals(Me.ValuesField, value) <> true) Then
                    Me.ValuesField = value
                    Me.RaisePropertyChanged("Values")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property WindowsUserName() As String
            Get
                Return Me.WindowsUserNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.WindowsUserNameField, value) <> true) Then
                    Me.WindowsUserNameField = value
                    Me.RaisePropertyChanged("WindowsUserName")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Last copy of the shared raise pattern; the local copy and the null check guard against a
        ''' missing or just-removed handler, as in DropDown.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
