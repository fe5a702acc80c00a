' Defines the serializable data contracts that a client uses to exchange watermark settings,
' permission records, users and groups with a document management service. Each class keeps
' private backing fields and exposes them as data members. On each real change, a setter stores
' the new value and reports the property's name through PropertyChanged, so bound views and other
' listeners can reread it. Permissions carries the shared permission value and id, and each
' subclass adds a user or group id plus the tab, dropdown or project index id the permission
' applies to. Each root class also keeps an ExtensionData slot, so members this code does not know
' still survive a round trip.
Namespace ManagementService
    
    ''' <summary>
    ''' The DataContract Name and Namespace here, not the VB class name, decide the element name
    ''' that the serializer reads and writes. Changing them breaks matching with the service's
    ''' messages, while renaming the class alone does not. Serializable also allows runtime binary
    ''' serialization of the fields, and DebuggerStepThrough makes the debugger step over these
    ''' members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="WatermarkOptions", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management")>  _
    Public Class WatermarkOptions
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members found in incoming data that match no property here. The data contract
        ''' serializer fills it on read and writes it back on write, so sending a received object
        ''' back keeps those members. NonSerialized keeps binary serialization from trying to write
        ''' this object.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream that lacks this field. The
        ''' field then keeps its default: False here, 0 for the integers and Nothing for the
        ''' strings. So a missing value cannot be told apart from an explicit default.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DiscardField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FontNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FontSizeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsBarcodeField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TagLineIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TagLocationXIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TagLocationYIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TagTextField As String
        
        ''' <summary>
        ''' Browsable(false) hides this slot from property grids. Unlike the data members below, its
        ''' setter stores the value without raising PropertyChanged.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Name is given to any DataMember below, so each property name is also its element name
        ''' on the wire. Renaming a property therefore changes what is sent and what is recognised
        ''' on receipt.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Discard() As Boolean
            Get
                Return Me.DiscardField
            End Get
            Set
                ' Value-type setters compare with Equals and skip both the store and the event
                ' when nothing changes. For example, setting Discard to True when it is False
                ' raises "Discard" once; setting True again raises nothing. This keeps listeners
                ' that write back into the object from looping.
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
                ' String setters compare by reference, not by content. Assigning a different
                ' String instance with the same text still stores it and raises "FontName".
                ' Reassigning the same instance, or Nothing over Nothing, raises nothing.
                If (Object.ReferenceEquals(Me.FontNameField, value) <> true) Then
                    Me.FontNameField = value
                    Me.RaisePropertyChanged("FontName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FontSize() As Integer
            Get
                Return Me.FontSizeField
            End Get
            Set
                If (Me.FontSizeField.Equals(value) <> true) Then
                    Me.FontSizeField = value
                    ' The name passed must match the property exactly, because listeners use it to
                    ' decide which property to reread. A misspelt name would leave bound views
                    ' stale without any error.
                    Me.RaisePropertyChanged("FontSize")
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TagLineId() As Integer
            Get
                Return Me.TagLineIdField
            End Get
            Set
                If (Me.TagLineIdField.Equals(value) <> true) Then
                    Me.TagLineIdField = value
                    Me.RaisePropertyChanged("TagLineId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TagLocationXId() As Integer
            Get
                Return Me.TagLocationXIdField
            End Get
            Set
                If (Me.TagLocationXIdField.Equals(value) <> true) Then
                    Me.TagLocationXIdField = value
                    Me.RaisePropertyChanged("TagLocationXId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TagLocationYId() As Integer
            Get
                Return Me.TagLocationYIdField
            End Get
            Set
                If (Me.TagLocationYIdField.Equals(value) <> true) Then
                    Me.TagLocationYIdField = value
                    Me.RaisePropertyChanged("TagLocationYId")
                End If
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Only root classes declare this event. The Permissions subclasses have no event of their
        ''' own and raise this one through the inherited RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived contracts can send change notices through the same event. Each
        ''' call builds a fresh PropertyChangedEventArgs from the given name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so no null check is
            ' needed. Attached handlers run synchronously on the setter's thread before the setter
            ' returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Base contract for permission records. KnownType lists the derived contracts that the
    ''' serializer may accept where a Permissions is declared. A subclass arriving in a message but
    ''' absent from this list fails to deserialize, so a new permission kind must be listed here as
    ''' well as defined.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Permissions", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(UserProjectPermissions)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(GroupTabPermissions)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(UserTabPermissions)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(GroupProjectIndexPermissions)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(GroupDropdownPermissions)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(UserDropdownPermissions)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(UserProjectIndexPermissions)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(GroupProjectPermissions))>  _
    Public Class Permissions
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same round-trip slot as in the other root classes. The subclasses share it, so unknown
        ''' members of any permission kind are kept here.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The permission value is carried as a plain Integer. This class gives its numbers no
        ''' meaning, so any check or combination of them happens in the code that reads it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PermissionsEnumField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private idField As Integer
        
        ''' <summary>
        ''' Stores without raising PropertyChanged, matching the other ExtensionData properties.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PermissionsEnum() As Integer
            Get
                Return Me.PermissionsEnumField
            End Get
            Set
                If (Me.PermissionsEnumField.Equals(value) <> true) Then
                    Me.PermissionsEnumField = value
                    Me.RaisePropertyChanged("PermissionsEnum")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The lowercase member name is also the wire name "id", unlike the "Id" used by the other
        ''' contracts, so its spelling must stay as it is to match the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                If (Me.idField.Equals(value) <> true) Then
                    Me.idField = value
                    ' The notice name is lowercase to match this property exactly, so keep the two
                    ' in step if the member is ever renamed.
                    Me.RaisePropertyChanged("id")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here on any Permissions reference also hear changes to subclass
        ''' members, because those setters raise this same event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Subclass setters call this inherited method rather than declaring their own event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Grants the inherited permission value to one group on one tab. When a Permissions is
    ''' declared in a message, the type information there lets the serializer build this subclass,
    ''' provided it appears in the base class's KnownType list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GroupTabPermissions", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management")>  _
    Public Class GroupTabPermissions
        Inherits Permissions
        
        ''' <summary>
        ''' Both ids stay 0 when absent from incoming data, so a record with GroupId 0 may mean the
        ''' id was never sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GroupIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TabIdField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GroupId() As Integer
            Get
                Return Me.GroupIdField
            End Get
            Set
                If (Me.GroupIdField.Equals(value) <> true) Then
                    Me.GroupIdField = value
                    ' Raises through the base class's method, so a listener attached via a
                    ' Permissions reference is told about GroupId changes as well.
                    Me.RaisePropertyChanged("GroupId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TabId() As Integer
            Get
                Return Me.TabIdField
            End Get
            Set
                If (Me.TabIdField.Equals(value) <> true) Then
                    Me.TabIdField = value
                    Me.RaisePropertyChanged("TabId")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as GroupTabPermissions, but it ties the permission value to a single user instead
    ''' of a group.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UserTabPermissions", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management")>  _
    Public Class UserTabPermissions
        Inherits Permissions
        
        ''' <summary>
        ''' Data members are serialized in alphabetical order when no Order is set, so TabId comes
        ''' before UserId on the wire whatever order the fields appear in here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TabIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TabId() As Integer
            Get
                Return Me.TabIdField
            End Get
            Set
                If (Me.TabIdField.Equals(value) <> true) Then
                    Me.TabIdField = value
                    ' The same change-only check as in the base class applies: setting TabId to
                    ' its current value raises nothing.
                    Me.RaisePropertyChanged("TabId")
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
    End Class
    
    ''' <summary>
    ''' Ties the inherited permission value to one group and one project index entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GroupProjectIndexPermissions", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management")>  _
    Public Class GroupProjectIndexPermissions
        Inherits Permissions
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GroupIdField As Integer
        
        ''' <summary>
        ''' Defaults to 0 when absent from the incoming data, like every integer member here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIndexIdField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GroupId() As Integer
            Get
                Return Me.GroupIdField
            End Get
            Set
                If (Me.GroupIdField.Equals(value) <> true) Then
                    Me.GroupIdField = value
                    Me.RaisePropertyChanged("GroupId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProjectIndexId() As Integer
            Get
                Return Me.ProjectIndexIdField
            End Get
            Set
                If (Me.ProjectIndexIdField.Equals(value) <> true) Then
                    Me.ProjectIndexIdField = value
                    ' The notice name must match "ProjectIndexId" exactly, because listeners
                    ' compare the string.
                    Me.RaisePropertyChanged("ProjectIndexId")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Ties the inherited permission value to one group and one dropdown.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GroupDropdownPermissions", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management")>  _
    Public Class GroupDropdownPermissions
        Inherits Permissions
        
        ''' <summary>
        ''' DropdownId sorts before GroupId alphabetically, which fixes their wire order when no
        ''' Order is given.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DropdownIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GroupIdField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DropdownId() As Integer
            Get
                Return Me.DropdownIdField
            End Get
            Set
                If (Me.DropdownIdField.Equals(value) <> true) Then
                    Me.DropdownIdField = value
                    Me.RaisePropertyChanged("DropdownId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GroupId() As Integer
            Get
                Return Me.GroupIdField
            End Get
            Set
                If (Me.GroupIdField.Equals(value) <> true) Then
                    Me.GroupIdField = value
                    Me.RaisePropertyChanged("GroupId")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The user-level counterpart of GroupDropdownPermissions, with UserId in place of GroupId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UserDropdownPermissions", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management")>  _
    Public Class UserDropdownPermissions
        Inherits Permissions
        
        ''' <summary>
        ''' Holds 0 until set or received.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DropdownIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DropdownId() As Integer
            Get
                Return Me.DropdownIdField
            End Get
            Set
                If (Me.DropdownIdField.Equals(value) <> true) Then
                    Me.DropdownIdField = value
                    Me.RaisePropertyChanged("DropdownId")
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
    End Class
    
    ''' <summary>
    ''' Ties the inherited permission value to one user and one project index entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UserProjectIndexPermissions", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management")>  _
    Public Class UserProjectIndexPermissions
        Inherits Permissions
        
        ''' <summary>
        ''' Both ids stay 0 when absent, so code reading a received record cannot tell an unsent id
        ''' from an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIndexIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProjectIndexId() As Integer
            Get
                Return Me.ProjectIndexIdField
            End Get
            Set
                If (Me.ProjectIndexIdField.Equals(value) <> true) Then
                    Me.ProjectIndexIdField = value
                    Me.RaisePropertyChanged("ProjectIndexId")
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
    End Class
    
    ''' <summary>
    ''' Carries one account's name, password text, last sign-in and password change times, and a
    ''' flag for requiring a password change.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="User", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management")>  _
    Public Class User
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps unknown incoming members of a user record so they are written back unchanged when
        ''' the object is sent again.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to False when absent from incoming data.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ForcePasswordChangeField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' Date is a value type, so an absent time deserializes as the default Date, the first
        ''' instant of year 1, not Nothing. Check for that value before treating it as a real
        ''' sign-in time.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastDateLoginField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastPasswordChangeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PasswordField As String
        
        ''' <summary>
        ''' Stores without raising PropertyChanged, like the ExtensionData properties in the other
        ''' classes.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastDateLogin() As Date
            Get
                Return Me.LastDateLoginField
            End Get
            Set
                ' Equals on Date compares the stored instant, so assigning the same moment again
                ' raises nothing. Any later time, even one tick later, stores the value and raises
                ' "LastDateLogin".
                If (Me.LastDateLoginField.Equals(value) <> true) Then
                    Me.LastDateLoginField = value
                    Me.RaisePropertyChanged("LastDateLogin")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastPasswordChange() As Date
            Get
                Return Me.LastPasswordChangeField
            End Get
            Set
                If (Me.LastPasswordChangeField.Equals(value) <> true) Then
                    ' The same rule as LastDateLogin applies: only a different instant stores the
                    ' value and raises the notice.
                    Me.LastPasswordChangeField = value
                    Me.RaisePropertyChanged("LastPasswordChange")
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
        Public Property Password() As String
            Get
                Return Me.PasswordField
            End Get
            Set
                ' Uses the same reference comparison as the other strings. This class stores and
                ' sends the text exactly as assigned and does no processing of its own.
                If (Object.ReferenceEquals(Me.PasswordField, value) <> true) Then
                    Me.PasswordField = value
                    Me.RaisePropertyChanged("Password")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners attached here hear every change to the User data members, because all of those
        ''' setters route through RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a fresh PropertyChangedEventArgs for each notice from the name given by the
        ''' setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a group's id, its name and the ids of the users who belong to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Group", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management")>  _
    Public Class Group
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps unknown incoming members of a group record for the round trip.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        ''' <summary>
        ''' Nothing by default when absent from incoming data, which differs from an empty array.
        ''' Code iterating the members must handle both cases.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdsField() As Integer
        
        ''' <summary>
        ''' Stores without raising PropertyChanged.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserIds() As Integer()
            Get
                ' Returns the stored array itself, so a caller holding it sees later in-place
                ' edits and can make them.
                Return Me.UserIdsField
            End Get
            Set
                ' Only a different array instance counts as a change. Writing into an element of
                ' the existing array changes the data without raising "UserIds", so assign a new
                ' array when listeners must notice.
                If (Object.ReferenceEquals(Me.UserIdsField, value) <> true) Then
                    Me.UserIdsField = value
                    Me.RaisePropertyChanged("UserIds")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Group declares its own event, like the other root classes, since it does not derive from
        ''' any contract here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, matching the other classes, although no class shown derives from Group.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
