' Defines five data contract types, Stamp, DocumentType, DocumentTab, Field and IndexType, that
' carry management data between a client and the document server through DataContractSerializer.
' Because they are also marked Serializable, they can pass through the field-based formatters as
' well. Each type keeps its state in private backing fields and exposes them as DataMember
' properties. Each setter stores a new value and calls RaisePropertyChanged only when the value
' differs from the stored one, so bound views can refresh through INotifyPropertyChanged. Elements
' this contract does not declare are kept in ExtensionData and written back on the next
' serialization. No call order is needed: a new object holds zeros, False and Nothing until its
' properties are set or filled by deserialization.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace ManagementService
    
    ''' <summary>
    ''' The Name and Namespace given to DataContractAttribute, not the VB class name, decide the XML
    ''' element and namespace used on the wire, so they must keep matching what the service expects.
    ''' Serializable lets the same type go through field-based formatters too, which read the
    ''' private fields rather than the properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Stamp", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class Stamp
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements received that this contract does not declare, so they survive a
        ''' read-modify-write round trip. NonSerialized keeps it out of field-based serialization,
        ''' so it round-trips only through DataContractSerializer.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' If an older field-based stream lacks this field, OptionalField leaves it at its default,
        ''' zero here, instead of failing. The same attribute is on each data field in this file.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' The bytes are stored exactly as assigned. This class neither validates nor copies them,
        ''' and the getter returns the stored array itself.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageDataField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsUserStampField As Boolean
        
        ''' <summary>
        ''' Nothing until it is set or received. A DataMember is not required by default, so a
        ''' message without this element leaves it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        ''' <summary>
        ''' IsUserStamp and UserId are stored independently. Nothing here requires UserId to be set
        ''' when IsUserStamp is True, or zero when it is False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueField As Integer
        
        ''' <summary>
        ''' Browsable(False) hides this from property grids and designers. Unlike the DataMember
        ''' properties, its setter raises no PropertyChanged, so bindings never see extension data
        ''' change.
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
        ''' With no explicit Name, the DataMember is serialized under the property name. Renaming
        ''' Id, even changing only its case, therefore renames the XML element and breaks
        ''' compatibility with the other side. The serializer reads and writes through this
        ''' property, so the setter runs during deserialization as well.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' Value types are compared with Equals, so assigning the current number again
                ' raises nothing. For example, setting Id to 5 twice in a row raises
                ' PropertyChanged once.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ImageData() As Byte()
            Get
                Return Me.ImageDataField
            End Get
            Set
                ' Arrays are compared by reference only. Assigning a new array with identical
                ' bytes still raises PropertyChanged. Changing bytes inside the stored array
                ' raises nothing, because the getter hands out that same array.
                If (Object.ReferenceEquals(Me.ImageDataField, value) <> true) Then
                    Me.ImageDataField = value
                    Me.RaisePropertyChanged("ImageData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsUserStamp() As Boolean
            Get
                Return Me.IsUserStampField
            End Get
            Set
                If (Me.IsUserStampField.Equals(value) <> true) Then
                    Me.IsUserStampField = value
                    Me.RaisePropertyChanged("IsUserStamp")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' Strings are compared by reference, not by content. A different String instance
                ' holding the same text counts as a change and raises the event. Assigning Nothing
                ' over Nothing does not, since ReferenceEquals(Nothing, Nothing) is True.
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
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
        Public Property Value() As Integer
            Get
                Return Me.ValueField
            End Get
            Set
                ' The lower-case value here is the implicit Set argument, not the Value property.
                ' VB names are case-insensitive and the parameter shadows the property name, so
                ' the comparison is against the incoming number.
                If (Me.ValueField.Equals(value) <> true) Then
                    Me.ValueField = value
                    Me.RaisePropertyChanged("Value")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden PropertyChangedEvent field holding the combined
        ''' delegate, and RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in this class. The event args carry only the property name, so
        ''' listeners must re-read the property to get the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local first. A handler removed on another thread
            ' between the null check and the call then cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the call is skipped, so a setter on
            ' an unbound object only stores the field.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread before the setter returns. An
                ' exception from a handler propagates out of the property assignment, after the
                ' backing field has already been updated.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' DocumentType carries only an Id and a Name. It follows the same pattern as Stamp: notifying
    ''' DataMember properties plus an ExtensionData slot for undeclared members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DocumentType", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class DocumentType
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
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
        ''' Each class has its own copy of this raising logic because they share no base class
        ''' beyond Object. A change here does not reach the other four types.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' DocumentTab holds a position, a colour number, a project id, a list of document type ids and
    ''' separate group and user permission arrays. Its nine DataMember properties each notify
    ''' independently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DocumentTab", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class DocumentTab
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Kept as a plain Integer with no conversion to a colour type here, so how the number is
        ''' read is left to whatever code consumes it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BackgroundColorField As Integer
        
        ''' <summary>
        ''' Stored as a raw array, with no check here for duplicates, order or emptiness. Nothing
        ''' and an empty array are distinct states and serialize differently: a nil element versus
        ''' an element with no items.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentTypeIdsField() As Integer
        
        ''' <summary>
        ''' GroupPermissions and UserPermissions are independent arrays. Nothing here merges them or
        ''' checks that a group or user appears only once.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GroupPermissionsField() As GroupTabPermissions
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        ''' <summary>
        ''' Ordinal is only stored. This class neither sorts tabs nor keeps ordinals unique, so any
        ''' ordering rule lives in the code that reads these objects.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrdinalField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserPermissionsField() As UserTabPermissions
        
        ''' <summary>
        ''' The lower-case name is kept on the wire, because DataMember uses the property name. XML
        ''' names are case-sensitive, so renaming it to IsSecure would stop it matching the element
        ''' the other side sends.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private isSecureField As Boolean
        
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
        Public Property DocumentTypeIds() As Integer()
            Get
                Return Me.DocumentTypeIdsField
            End Get
            Set
                ' Assigning a new array holding the same ids still notifies. Editing an element in
                ' place through the getter does not, so callers that rely on bindings must assign
                ' a new array to refresh views.
                If (Object.ReferenceEquals(Me.DocumentTypeIdsField, value) <> true) Then
                    Me.DocumentTypeIdsField = value
                    Me.RaisePropertyChanged("DocumentTypeIds")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GroupPermissions() As GroupTabPermissions()
            Get
                Return Me.GroupPermissionsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GroupPermissionsField, value) <> true) Then
                    Me.GroupPermissionsField = value
                    Me.RaisePropertyChanged("GroupPermissions")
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ordinal() As Integer
            Get
                Return Me.OrdinalField
            End Get
            Set
                If (Me.OrdinalField.Equals(value) <> true) Then
                    Me.OrdinalField = value
                    Me.RaisePropertyChanged("Ordinal")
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
        Public Property UserPermissions() As UserTabPermissions()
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property isSecure() As Boolean
            Get
                Return Me.isSecureField
            End Get
            Set
                If (Me.isSecureField.Equals(value) <> true) Then
                    Me.isSecureField = value
                    Me.RaisePropertyChanged("isSecure")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' There is no batching: filling all nine DataMember properties of a tab one by one can
        ''' raise up to nine separate events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Field has the most members here: several Boolean flags, integers for column, optional index
    ''' and size, a format string, project and type references, predefined dropdown values and group
    ''' and user permission arrays. When a message omits them, the flags default to False, the
    ''' numbers to 0 and the references to Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Field", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class Field
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnotationField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateRangeSearchField As Boolean
        
        ''' <summary>
        ''' FieldColumn, OptionalIndex and Size are plain integers with no range check in this
        ''' class. Zero or negative values are stored exactly as received.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FieldColumnField As Integer
        
        ''' <summary>
        ''' Format is an uninterpreted string. Nothing in this class parses it or applies it to any
        ''' value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormatField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GroupPermissionsField() As GroupProjectIndexPermissions
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsSearchableField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsSecureField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsUniqueField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsVisibleField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OptionalIndexField As Integer
        
        ''' <summary>
        ''' The dropdown entries are held exactly as received. This class neither orders nor
        ''' deduplicates them, and Nothing differs from an empty array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PredefinedValuesField() As DropDown
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIdField As Integer
        
        ''' <summary>
        ''' SecureOnValue and IsSecure are stored independently. No code here relates one to the
        ''' other or rejects contradictory combinations.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SecureOnValueField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SizeField As Integer
        
        ''' <summary>
        ''' Holds a reference to an IndexType object, so one IndexType instance can be shared by
        ''' several Field objects. A change made through one Field is then visible from all of them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeField As IndexType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserPermissionsField() As UserProjectIndexPermissions
        
        ''' <summary>
        ''' Named in lower case like DocumentTab.isSecure. The wire element uses this exact
        ''' spelling, so its case must not be changed.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private isMandatoryField As Boolean
        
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
        Public Property Annotation() As Boolean
            Get
                Return Me.AnnotationField
            End Get
            Set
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FieldColumn() As Integer
            Get
                Return Me.FieldColumnField
            End Get
            Set
                If (Me.FieldColumnField.Equals(value) <> true) Then
                    Me.FieldColumnField = value
                    Me.RaisePropertyChanged("FieldColumn")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Format() As String
            Get
                Return Me.FormatField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FormatField, value) <> true) Then
                    Me.FormatField = value
                    Me.RaisePropertyChanged("Format")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GroupPermissions() As GroupProjectIndexPermissions()
            Get
                Return Me.GroupPermissionsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GroupPermissionsField, value) <> true) Then
                    Me.GroupPermissionsField = value
                    Me.RaisePropertyChanged("GroupPermissions")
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
        Public Property IsSearchable() As Boolean
            Get
                Return Me.IsSearchableField
            End Get
            Set
                If (Me.IsSearchableField.Equals(value) <> true) Then
                    Me.IsSearchableField = value
                    Me.RaisePropertyChanged("IsSearchable")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsSecure() As Boolean
            Get
                Return Me.IsSecureField
            End Get
            Set
                If (Me.IsSecureField.Equals(value) <> true) Then
                    Me.IsSecureField = value
                    Me.RaisePropertyChanged("IsSecure")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsUnique() As Boolean
            Get
                Return Me.IsUniqueField
            End Get
            Set
                If (Me.IsUniqueField.Equals(value) <> true) Then
                    Me.IsUniqueField = value
                    Me.RaisePropertyChanged("IsUnique")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsVisible() As Boolean
            Get
                Return Me.IsVisibleField
            End Get
            Set
                If (Me.IsVisibleField.Equals(value) <> true) Then
                    Me.IsVisibleField = value
                    Me.RaisePropertyChanged("IsVisible")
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PredefinedValues() As DropDown()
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
        Public Property Type() As IndexType
            Get
                Return Me.TypeField
            End Get
            Set
                ' IndexType is a class, so ReferenceEquals treats two distinct IndexType objects
                ' with identical contents as different, and assigning an equal copy still raises
                ' PropertyChanged for Type. Later edits to the held IndexType's own properties
                ' raise that object's event, not this Field's.
                If (Object.ReferenceEquals(Me.TypeField, value) <> true) Then
                    Me.TypeField = value
                    Me.RaisePropertyChanged("Type")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserPermissions() As UserProjectIndexPermissions()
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
        
        ''' <summary>
        ''' Field has nineteen DataMember properties, so a handler may receive many events while an
        ''' object is filled one property at a time, for example when copying values from a form.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' IndexType pairs an Id, a TypeName and a Value with a BaseTypeId of type EnumFieldType, and
    ''' Field.Type refers to objects of this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IndexType", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class IndexType
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The setter compares with Equals, so assigning the current BaseTypeId again is ignored.
        ''' When the element is absent from a message, the field keeps the default value of
        ''' EnumFieldType.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BaseTypeIdField As EnumFieldType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeNameField As String
        
        ''' <summary>
        ''' Value and Id are separate integers and no relation between them is enforced here, so
        ''' either can be set or received without the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueField As Integer
        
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
        Public Property BaseTypeId() As EnumFieldType
            Get
                Return Me.BaseTypeIdField
            End Get
            Set
                If (Me.BaseTypeIdField.Equals(value) <> true) Then
                    Me.BaseTypeIdField = value
                    Me.RaisePropertyChanged("BaseTypeId")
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
        Public Property TypeName() As String
            Get
                Return Me.TypeNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TypeNameField, value) <> true) Then
                    Me.TypeNameField = value
                    Me.RaisePropertyChanged("TypeName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Value() As Integer
            Get
                Return Me.ValueField
            End Get
            Set
                ' As in Stamp.Value, the lower-case value is the incoming Set argument, so this
                ' compares the stored number against the new one rather than against the property.
                If (Me.ValueField.Equals(value) <> true) Then
                    Me.ValueField = value
                    Me.RaisePropertyChanged("Value")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same raising logic as the other four classes: the delegate is copied, checked for
        ''' Nothing and invoked with only the property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
