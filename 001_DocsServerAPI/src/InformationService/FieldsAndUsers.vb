' Defines five data contract classes (Field, Specification, User, WatermarkOptions and DropDown)
' that carry data between this API and a document service. Field embeds DropDown items through
' PredefinedValues, and both Field and DropDown carry a Permissions object. Every class uses the
' same pattern: a private backing field, a public DataMember property whose setter stores the
' value and raises PropertyChanged only when the stored value differs, and an ExtensionData slot
' for unknown members. Instances share no state and need no call order; each object changes only
' when its own setters run or the serializer fills it.
Option Strict On
Option Explicit On


Namespace InformationService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Field", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Field
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds any members in an incoming Field payload that this contract does not declare.
        ''' DataContractSerializer fills it through ExtensionData and writes it back out, so a
        ''' received Field can be sent on without losing those members. NonSerialized keeps it out
        ''' of formatter-based serialization, which the class also allows through
        ''' SerializableAttribute.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField on this and each later backing field lets formatter-based deserialization
        ''' accept a stream that lacks the field. The field then keeps its type default, which for
        ''' this Boolean is False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnotationField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateRangeSearchField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EnabledField As Boolean
        
        ''' <summary>
        ''' A missing FieldIndex arrives as 0, and so does an explicit 0; callers cannot tell the
        ''' two cases apart from this value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FieldIndexField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormatStringField As String
        
        ''' <summary>
        ''' Like FieldIndexField, this defaults to 0 when the member is absent from the payload.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OptionalIndexField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PermissionsField As DocsServer_API.InformationService.Permissions
        
        ''' <summary>
        ''' Stays Nothing when the payload omits the member. It is not an empty array, so code
        ''' reading PredefinedValues must handle Nothing separately from zero items.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PredefinedValuesField() As DocsServer_API.InformationService.DropDown
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SearchableField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SecureOnValueField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SizeField As Integer
        
        ''' <summary>
        ''' The enum or type value is stored as received; nothing here checks it against a range of
        ''' allowed values.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeField As DocsServer_API.InformationService.FieldType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VisibleField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private isMandatoryField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private isUniqueField As Boolean
        
        ''' <summary>
        ''' Browsable(False) hides this from designers and property grids. The setter raises no
        ''' PropertyChanged, because the serializer assigns it and it is not data a user edits.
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
        ''' Shows the pattern for value-type members. The setter compares with Equals, so setting
        ''' False over a stored False changes nothing and raises nothing. Setting True stores True
        ''' first and then raises "Annotation", so handlers that read the property already see the
        ''' new value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Annotation() As Boolean
            Get
                Return Me.AnnotationField
            End Get
            Set
                ' Skipping equal values prevents redundant notifications and keeps a bound control
                ' from looping when it writes back the same value it just read.
                If (Me.AnnotationField.Equals(value) <> true) Then
                    Me.AnnotationField = value
                    Me.RaisePropertyChanged("Annotation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateRangeSearch() As Boolean
            Get
                Return Me.DateRangeSearchField
            End Get
            Set
                If (Me.DateRangeSearchField.Equals(value) <> true) Then
                    Me.DateRangeSearchField = value
                    Me.RaisePropertyChanged("DateRangeSearch")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' String members compare by identity with ReferenceEquals, not by text. If "Invoice" is
        ''' stored and a different string instance that also reads "Invoice" is assigned, the event
        ''' still fires. Assigning Nothing over Nothing raises nothing.
        ''' </summary>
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
        Public Property Enabled() As Boolean
            Get
                Return Me.EnabledField
            End Get
            Set
                If (Me.EnabledField.Equals(value) <> true) Then
                    Me.EnabledField = value
                    Me.RaisePropertyChanged("Enabled")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No DataMember Name is given, so the property name is the element name on the wire.
        ''' Renaming a property here changes the contract and breaks matching with the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FieldIndex() As Integer
            Get
                Return Me.FieldIndexField
            End Get
            Set
                If (Me.FieldIndexField.Equals(value) <> true) Then
                    Me.FieldIndexField = value
                    Me.RaisePropertyChanged("FieldIndex")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FormatString() As String
            Get
                Return Me.FormatStringField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FormatStringField, value) <> true) Then
                    Me.FormatStringField = value
                    Me.RaisePropertyChanged("FormatString")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OptionalIndex() As Integer
            Get
                Return Me.OptionalIndexField
            End Get
            Set
                If (Me.OptionalIndexField.Equals(value) <> true) Then
                    Me.OptionalIndexField = value
                    Me.RaisePropertyChanged("OptionalIndex")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Compares the Permissions reference, not its contents. Changing members of the held
        ''' Permissions object in place raises nothing from this Field; only assigning a different
        ''' object does.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Permissions() As DocsServer_API.InformationService.Permissions
            Get
                Return Me.PermissionsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PermissionsField, value) <> true) Then
                    Me.PermissionsField = value
                    Me.RaisePropertyChanged("Permissions")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The check is on the array reference. Replacing or editing an element inside the current
        ''' array raises no event. Assigning a new array, even one with the same items, raises
        ''' "PredefinedValues".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PredefinedValues() As DocsServer_API.InformationService.DropDown()
            Get
                Return Me.PredefinedValuesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PredefinedValuesField, value) <> true) Then
                    Me.PredefinedValuesField = value
                    Me.RaisePropertyChanged("PredefinedValues")
                End If
            End Set
        End Property
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Searchable() As Boolean
            Get
                Return Me.SearchableField
            End Get
            Set
                If (Me.SearchableField.Equals(value) <> true) Then
                    Me.SearchableField = value
                    Me.RaisePropertyChanged("Searchable")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SecureOnValue() As Boolean
            Get
                Return Me.SecureOnValueField
            End Get
            Set
                If (Me.SecureOnValueField.Equals(value) <> true) Then
                    Me.SecureOnValueField = value
                    Me.RaisePropertyChanged("SecureOnValue")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Any Integer is stored, including zero and negative values. No range is enforced at this
        ''' level.
        ''' </summary>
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Type() As DocsServer_API.InformationService.FieldType
            Get
                Return Me.TypeField
            End Get
            Set
                If (Me.TypeField.Equals(value) <> true) Then
                    Me.TypeField = value
                    Me.RaisePropertyChanged("Type")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Visible() As Boolean
            Get
                Return Me.VisibleField
            End Get
            Set
                If (Me.VisibleField.Equals(value) <> true) Then
                    Me.VisibleField = value
                    Me.RaisePropertyChanged("Visible")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The lowercase name is also the wire name. With no Order set, DataContractSerializer
        ''' writes members in ordinal alphabetical order, so isMandatory and isUnique come after
        ''' every member that starts with an uppercase letter.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property isMandatory() As Boolean
            Get
                Return Me.isMandatoryField
            End Get
            Set
                If (Me.isMandatoryField.Equals(value) <> true) Then
                    Me.isMandatoryField = value
                    Me.RaisePropertyChanged("isMandatory")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property isUnique() As Boolean
            Get
                Return Me.isUniqueField
            End Get
            Set
                If (Me.isUniqueField.Equals(value) <> true) Then
                    Me.isUniqueField = value
                    Me.RaisePropertyChanged("isUnique")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive this Field as the sender and the property name as a string. The name
        ''' must match the property exactly for data binding to refresh the right value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter funnels through this method. RaiseEvent does nothing when no handler is
        ''' attached, and handlers run synchronously on the thread that called the setter. Protected
        ''' access lets other parts of the partial class or subclasses raise the event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Specification", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Specification
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Preserves unknown members of a Specification payload across a receive and resend, just
        ''' as Field does. It is excluded from formatter-based serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A Char defaults to ChrW(0) when the payload omits DelimitedBy, so code that splits on
        ''' this value gets a null character unless the service supplied one.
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
        
        ''' <summary>
        ''' Char equality compares single UTF-16 code units. ","c and ";"c differ, and so do "A"c
        ''' and "a"c, so a case-only change still raises "DelimitedBy".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DelimitedBy() As Char
            Get
                Return Me.DelimitedByField
            End Get
            Set
                If (Me.DelimitedByField.Equals(value) <> true) Then
                    Me.DelimitedByField = value
                    Me.RaisePropertyChanged("DelimitedBy")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Only a change of the integer value raises the event. Re-assigning the same ID during a
        ''' refresh is silent.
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
        
        ''' <summary>
        ''' Id defaults to 0 when it is absent. This setter does not treat 0 specially.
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
        
        ''' <summary>
        ''' Name uses an identity comparison like the other strings. Text read back from a control
        ''' is usually a new instance, so writing the same visible text can still raise "Name".
        ''' </summary>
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
        
        ''' <summary>
        ''' The contract has the same shape as Field's event; each class declares its own, so a
        ''' handler attached to one object hears only that object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The literal names passed in by the setters above are the only thing tying a notification
        ''' to its property. Renaming a property without updating its string breaks binding
        ''' silently.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="User", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Partial Public Class User
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' User's DataContract uses a different XML namespace from the other four classes. That
        ''' namespace must match what the service sends, or deserialization will not recognize the
        ''' type. This field keeps unknown User members for round trips.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ForcePasswordChangeField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' A Date missing from the payload stays Date.MinValue, not Nothing. A user who never
        ''' logged in and an omitted member look the same.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastDateLoginField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastPasswordChangeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PasswordField As String
        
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
        ''' The Boolean pattern applies here too. Re-sending an unchanged flag raises no
        ''' "ForcePasswordChange".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ForcePasswordChange() As Boolean
            Get
                Return Me.ForcePasswordChangeField
            End Get
            Set
                If (Me.ForcePasswordChangeField.Equals(value) <> true) Then
                    Me.ForcePasswordChangeField = value
                    Me.RaisePropertyChanged("ForcePasswordChange")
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
        
        ''' <summary>
        ''' Date.Equals compares Ticks only and ignores Kind. Assigning a value with the same ticks
        ''' but a different Kind, for example Utc instead of Local, updates nothing and raises
        ''' nothing, so the stored Kind stays whatever came first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastDateLogin() As Date
            Get
                Return Me.LastDateLoginField
            End Get
            Set
                If (Me.LastDateLoginField.Equals(value) <> true) Then
                    Me.LastDateLoginField = value
                    Me.RaisePropertyChanged("LastDateLogin")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The same Ticks-only comparison applies. The stored Kind is never replaced by a value
        ''' that differs only in Kind.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastPasswordChange() As Date
            Get
                Return Me.LastPasswordChangeField
            End Get
            Set
                If (Me.LastPasswordChangeField.Equals(value) <> true) Then
                    Me.LastPasswordChangeField = value
                    Me.RaisePropertyChanged("LastPasswordChange")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Identity comparison: assigning an equal but separate string raises "Name"; assigning
        ''' Nothing over Nothing does not.
        ''' </summary>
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
        ''' Password is an ordinary string data member and is serialized with the rest of the User.
        ''' The event carries only the name "Password", not the value. Handlers that want the value
        ''' read it back from the property.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Password() As String
            Get
                Return Me.PasswordField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PasswordField, value) <> true) Then
                    Me.PasswordField = value
                    Me.RaisePropertyChanged("Password")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers are notified for every User member except ExtensionData.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="WatermarkOptions", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Partial Public Class WatermarkOptions
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps unknown WatermarkOptions members so a received set of options can be sent back
        ''' without loss.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DiscardField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FontNameField As String
        
        ''' <summary>
        ''' FontSize defaults to 0 when absent. No minimum is applied here, so consumers must decide
        ''' what 0 means.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FontSizeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsBarcodeField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TagLineField As String
        
        ''' <summary>
        ''' Both tag coordinates are held as strings with no parsing or validation at this level.
        ''' Any conversion to numbers happens in the code that reads them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TagLocationXField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TagLocationYField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TagTextField As String
        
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
        ''' Only a real change of the flag raises "Discard".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Discard() As Boolean
            Get
                Return Me.DiscardField
            End Get
            Set
                If (Me.DiscardField.Equals(value) <> true) Then
                    Me.DiscardField = value
                    Me.RaisePropertyChanged("Discard")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FontName() As String
            Get
                Return Me.FontNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FontNameField, value) <> true) Then
                    Me.FontNameField = value
                    Me.RaisePropertyChanged("FontName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Any Integer is accepted, including 0 and negatives, and each change raises "FontSize".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FontSize() As Integer
            Get
                Return Me.FontSizeField
            End Get
            Set
                If (Me.FontSizeField.Equals(value) <> true) Then
                    Me.FontSizeField = value
                    Me.RaisePropertyChanged("FontSize")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Equals on Boolean means toggling to the opposite value is the only way to raise
        ''' "IsBarcode".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsBarcode() As Boolean
            Get
                Return Me.IsBarcodeField
            End Get
            Set
                If (Me.IsBarcodeField.Equals(value) <> true) Then
                    Me.IsBarcodeField = value
                    Me.RaisePropertyChanged("IsBarcode")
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
        
        ''' <summary>
        ''' Identity comparison means an equal but separately built string still counts as a change
        ''' and raises "TagLine".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TagLine() As String
            Get
                Return Me.TagLineField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TagLineField, value) <> true) Then
                    Me.TagLineField = value
                    Me.RaisePropertyChanged("TagLine")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning the same text in a new string instance, such as one read from a text box,
        ''' raises "TagLocationX".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TagLocationX() As String
            Get
                Return Me.TagLocationXField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TagLocationXField, value) <> true) Then
                    Me.TagLocationXField = value
                    Me.RaisePropertyChanged("TagLocationX")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The same rule as TagLocationX holds; the two coordinates notify independently, so moving
        ''' both raises two events.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TagLocationY() As String
            Get
                Return Me.TagLocationYField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TagLocationYField, value) <> true) Then
                    Me.TagLocationYField = value
                    Me.RaisePropertyChanged("TagLocationY")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing assigned over Nothing raises nothing. Any other reference change, including to
        ''' an empty string, raises "TagText".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TagText() As String
            Get
                Return Me.TagTextField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TagTextField, value) <> true) Then
                    Me.TagTextField = value
                    Me.RaisePropertyChanged("TagText")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The call happens after the backing field is written, so handlers never see the old value
        ''' through the property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DropDown", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Partial Public Class DropDown
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps unknown DropDown members. Each item in Field.PredefinedValues carries its own
        ''' extension data.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodeField As String
        
        ''' <summary>
        ''' Defaults to 0 when absent. The wire name is "ID", which differs in case from the "Id"
        ''' members elsewhere, and data contract matching is case-sensitive.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PermissionsField As DocsServer_API.InformationService.Permissions
        
        ''' <summary>
        ''' Defaults to 0 when absent; the name is used on the wire exactly as written.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private oIDProjectIndexField As Integer
        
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
        ''' Code is compared by identity, so an equal string built afresh still raises "Code".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Code() As String
            Get
                Return Me.CodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CodeField, value) <> true) Then
                    Me.CodeField = value
                    Me.RaisePropertyChanged("Code")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The event name "ID" matches this property's casing; binding to "Id" on a DropDown would
        ''' not refresh.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ID() As Integer
            Get
                Return Me.IDField
            End Get
            Set
                If (Me.IDField.Equals(value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Name follows the same identity rule as Code and raises "Name" on any new reference.
        ''' </summary>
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
        ''' This Permissions object is separate from the enclosing Field's Permissions. Edits inside
        ''' the object raise nothing here; only assigning another reference does.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Permissions() As DocsServer_API.InformationService.Permissions
            Get
                Return Me.PermissionsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PermissionsField, value) <> true) Then
                    Me.PermissionsField = value
                    Me.RaisePropertyChanged("Permissions")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' An integer change raises "oIDProjectIndex"; the event string keeps the exact casing of
        ''' the property.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Setters call this after storing the new value. With no handlers attached it does
        ''' nothing, which is the usual case for items held only inside a PredefinedValues array.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
