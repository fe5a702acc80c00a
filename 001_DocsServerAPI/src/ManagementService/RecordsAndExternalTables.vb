' Holds five data-contract classes (RecordCategory, ExternalDataStore, ExternalTable,
' ExternalTableColumn and DispositionInstruction), each a flat set of Integer, Boolean, Date and
' String values to be moved through data-contract serialization. Every class follows one pattern:
' a private backing field is marked OptionalField for binary-formatter versioning, the public
' property over it is marked DataMember for the data-contract serializer, and the setter stores a
' changed value and then raises PropertyChanged with the property's own name. ExtensionData is the
' one property that breaks this pattern: it assigns unconditionally and raises nothing, and it
' holds incoming elements that match no member so they survive a read-then-write round trip. The
' classes hold no object references to one another, and any relation between them exists only as
' matching Integer values that nothing here checks. No call order is needed: a new instance is
' usable at once, with every field at its type's default.
Imports System.Runtime.Serialization

Namespace ManagementService
    
    ''' <summary>
    ''' The Name and Namespace strings given to DataContract fix the element names on the wire, so
    ''' renaming the VB class is harmless but changing these strings breaks exchange with any peer
    ''' that reads or writes the same contract. Serializable also admits the type to the runtime's
    ''' binary formatter, where the OptionalField and NonSerialized markers on the fields take
    ''' effect. DebuggerStepThrough makes the debugger step over these accessors instead of into
    ''' them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RecordCategory", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class RecordCategory
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Receives elements that the data-contract serializer found in incoming XML but could not
        ''' map to any member, so that serializing the same instance again writes them back out
        ''' unchanged. NonSerialized keeps it out of binary formatter streams; it lives only on the
        ''' data-contract path.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a binary stream written without this field still deserialize, leaving
        ''' the field at its default. The same rule holds for every backing field in the file: a
        ''' missing Integer reads as 0, a missing Boolean as False, a missing Date as Date.MinValue
        ''' and a missing String as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CutoffUnitsField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CycleUnitsField As Integer
        
        ''' <summary>
        ''' Dates are kept exactly as assigned, with whatever Kind they carry; nothing in this class
        ''' converts between local and universal time or truncates to whole days.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateCreatedField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateLastModifiedField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DefaultStatusTypeField As Integer
        
        ''' <summary>
        ''' Description may be Nothing, empty or any length; no setter in this class trims or
        ''' validates text.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DispositionInstructionIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocsTypeIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EventTypeField As Integer
        
        ''' <summary>
        ''' Id is 0 both on a new instance and when the element is absent from the stream, so this
        ''' class alone cannot tell an unset Id from a stored 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexValueField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InstructionTypeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastRunDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        ''' <summary>
        ''' NextRecordCategoryId is stored and sent as a plain Integer; nothing here ties it to any
        ''' RecordCategory's Id, and it can even equal this instance's own Id.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NextRecordCategoryIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PeriodCutoffTypeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PeriodCycleTypeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIdField As Integer
        
        ''' <summary>
        ''' The scheduling members (SchedulingAnyDay, SchedulingAnyTime, SchedulingDayCode and the
        ''' start and end times) are independent fields. No setter clears or checks one against
        ''' another, so SchedulingAnyTime can be True while start and end times also hold values.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchedulingAnyDayField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchedulingAnyTimeField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchedulingDayCodeField As Integer
        
        ''' <summary>
        ''' No ordering between SchedulingStartTime and SchedulingEndTime is enforced, so an end
        ''' earlier than the start is stored and sent as given.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchedulingEndTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchedulingStartTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UseAllIndexesField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserOfAuthorityIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VitalRecordIndicatorField As Boolean
        
        ''' <summary>
        ''' Browsable(False) hides this member from property grids and designers. The accessors read
        ''' and write the field directly with no change check and no PropertyChanged, so bindings
        ''' never see ExtensionData move.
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
        ''' DataMember makes the serializer read and write this value through the property, so
        ''' during deserialization the setter runs with its change check. With no Order given, the
        ''' serializer writes members alphabetically, which matches the order of the declarations
        ''' here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CutoffUnits() As Integer
            Get
                Return Me.CutoffUnitsField
            End Get
            Set
                ' Value-type setters compare with Equals, so assigning the current value does
                ' nothing. With CutoffUnits at 3, setting 3 stores nothing and raises nothing,
                ' while setting 5 stores 5 and raises PropertyChanged for CutoffUnits. The "<>
                ' true" test is just a negation of the Boolean result.
                If (Me.CutoffUnitsField.Equals(value) <> true) Then
                    Me.CutoffUnitsField = value
                    ' The event fires only after the field has been written, so a handler that
                    ' reads CutoffUnits back already sees the new value.
                    Me.RaisePropertyChanged("CutoffUnits")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CycleUnits() As Integer
            Get
                Return Me.CycleUnitsField
            End Get
            Set
                ' CycleUnits accepts any Integer, including zero and negatives; no range is
                ' checked here or in any other Integer setter in the file.
                If (Me.CycleUnitsField.Equals(value) <> true) Then
                    Me.CycleUnitsField = value
                    Me.RaisePropertyChanged("CycleUnits")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return Me.DateCreatedField
            End Get
            Set
                ' DateTime.Equals compares only ticks and ignores Kind. If the stored value is
                ' Local and a Utc value with the same ticks is assigned, the two count as equal,
                ' so neither the value nor its Kind is replaced and no event fires. This holds for
                ' every Date setter in the file.
                If (Me.DateCreatedField.Equals(value) <> true) Then
                    Me.DateCreatedField = value
                    Me.RaisePropertyChanged("DateCreated")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateLastModified() As Date
            Get
                Return Me.DateLastModifiedField
            End Get
            Set
                If (Me.DateLastModifiedField.Equals(value) <> true) Then
                    Me.DateLastModifiedField = value
                    Me.RaisePropertyChanged("DateLastModified")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DefaultStatusType() As Integer
            Get
                Return Me.DefaultStatusTypeField
            End Get
            Set
                If (Me.DefaultStatusTypeField.Equals(value) <> true) Then
                    Me.DefaultStatusTypeField = value
                    Me.RaisePropertyChanged("DefaultStatusType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                ' String setters test reference identity, not text. Setting Nothing over Nothing,
                ' or assigning the very same instance, is ignored. A separate String object
                ' holding identical characters still replaces the field and raises Description, so
                ' a handler can receive a notification in which the old and new text are equal.
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DispositionInstructionId() As Integer
            Get
                Return Me.DispositionInstructionIdField
            End Get
            Set
                If (Me.DispositionInstructionIdField.Equals(value) <> true) Then
                    Me.DispositionInstructionIdField = value
                    Me.RaisePropertyChanged("DispositionInstructionId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocsTypeId() As Integer
            Get
                Return Me.DocsTypeIdField
            End Get
            Set
                If (Me.DocsTypeIdField.Equals(value) <> true) Then
                    Me.DocsTypeIdField = value
                    Me.RaisePropertyChanged("DocsTypeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EventType() As Integer
            Get
                Return Me.EventTypeField
            End Get
            Set
                If (Me.EventTypeField.Equals(value) <> true) Then
                    Me.EventTypeField = value
                    Me.RaisePropertyChanged("EventType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' Id raises change notification like any other member, and no setter treats it as
                ' fixed once assigned; callers that key collections by Id must not change it while
                ' the object is stored under that key.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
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
        Public Property IndexValue() As String
            Get
                Return Me.IndexValueField
            End Get
            Set
                ' IndexValue follows the identity rule: a freshly built string with the same
                ' characters as the stored one still replaces it and raises IndexValue.
                If (Object.ReferenceEquals(Me.IndexValueField, value) <> true) Then
                    Me.IndexValueField = value
                    Me.RaisePropertyChanged("IndexValue")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InstructionType() As Integer
            Get
                Return Me.InstructionTypeField
            End Get
            Set
                If (Me.InstructionTypeField.Equals(value) <> true) Then
                    Me.InstructionTypeField = value
                    Me.RaisePropertyChanged("InstructionType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastRunDate() As Date
            Get
                Return Me.LastRunDateField
            End Get
            Set
                If (Me.LastRunDateField.Equals(value) <> true) Then
                    Me.LastRunDateField = value
                    Me.RaisePropertyChanged("LastRunDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' Any String is accepted and announced for Name, including Nothing. Uniqueness
                ' among categories is not checked by this class.
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NextRecordCategoryId() As Integer
            Get
                Return Me.NextRecordCategoryIdField
            End Get
            Set
                ' A self-reference or a chain that loops back is accepted, because the setter only
                ' compares the new Integer with the old one.
                If (Me.NextRecordCategoryIdField.Equals(value) <> true) Then
                    Me.NextRecordCategoryIdField = value
                    Me.RaisePropertyChanged("NextRecordCategoryId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PeriodCutoffType() As Integer
            Get
                Return Me.PeriodCutoffTypeField
            End Get
            Set
                If (Me.PeriodCutoffTypeField.Equals(value) <> true) Then
                    Me.PeriodCutoffTypeField = value
                    Me.RaisePropertyChanged("PeriodCutoffType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PeriodCycleType() As Integer
            Get
                Return Me.PeriodCycleTypeField
            End Get
            Set
                If (Me.PeriodCycleTypeField.Equals(value) <> true) Then
                    Me.PeriodCycleTypeField = value
                    Me.RaisePropertyChanged("PeriodCycleType")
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
        Public Property SchedulingAnyDay() As Boolean
            Get
                Return Me.SchedulingAnyDayField
            End Get
            Set
                ' Boolean setters notify only on an actual flip: False to True raises
                ' SchedulingAnyDay, while True to True leaves the field alone and raises nothing.
                If (Me.SchedulingAnyDayField.Equals(value) <> true) Then
                    Me.SchedulingAnyDayField = value
                    Me.RaisePropertyChanged("SchedulingAnyDay")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SchedulingAnyTime() As Boolean
            Get
                Return Me.SchedulingAnyTimeField
            End Get
            Set
                If (Me.SchedulingAnyTimeField.Equals(value) <> true) Then
                    Me.SchedulingAnyTimeField = value
                    Me.RaisePropertyChanged("SchedulingAnyTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SchedulingDayCode() As Integer
            Get
                Return Me.SchedulingDayCodeField
            End Get
            Set
                ' SchedulingDayCode is stored as a bare Integer. The setter does not relate it to
                ' SchedulingAnyDay.
                If (Me.SchedulingDayCodeField.Equals(value) <> true) Then
                    Me.SchedulingDayCodeField = value
                    Me.RaisePropertyChanged("SchedulingDayCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SchedulingEndTime() As Date
            Get
                Return Me.SchedulingEndTimeField
            End Get
            Set
                If (Me.SchedulingEndTimeField.Equals(value) <> true) Then
                    Me.SchedulingEndTimeField = value
                    Me.RaisePropertyChanged("SchedulingEndTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SchedulingStartTime() As Date
            Get
                Return Me.SchedulingStartTimeField
            End Get
            Set
                If (Me.SchedulingStartTimeField.Equals(value) <> true) Then
                    Me.SchedulingStartTimeField = value
                    Me.RaisePropertyChanged("SchedulingStartTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UseAllIndexes() As Boolean
            Get
                Return Me.UseAllIndexesField
            End Get
            Set
                ' UseAllIndexes and IndexId are separate fields. Setting UseAllIndexes to True
                ' neither clears IndexId nor IndexValue, so all three can hold values at once.
                If (Me.UseAllIndexesField.Equals(value) <> true) Then
                    Me.UseAllIndexesField = value
                    Me.RaisePropertyChanged("UseAllIndexes")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserOfAuthorityId() As Integer
            Get
                Return Me.UserOfAuthorityIdField
            End Get
            Set
                If (Me.UserOfAuthorityIdField.Equals(value) <> true) Then
                    Me.UserOfAuthorityIdField = value
                    Me.RaisePropertyChanged("UserOfAuthorityId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property VitalRecordIndicator() As Boolean
            Get
                Return Me.VitalRecordIndicatorField
            End Get
            Set
                If (Me.VitalRecordIndicatorField.Equals(value) <> true) Then
                    Me.VitalRecordIndicatorField = value
                    Me.RaisePropertyChanged("VitalRecordIndicator")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The event carries only the property name and never the old or new value, so a handler
        ''' that needs the value reads the property back from the sender.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can announce its own members, since the class is not
        ''' NotInheritable. RaiseEvent does nothing when no handler is attached, so the setters
        ''' behave the same on an object nobody observes, such as one the serializer is filling.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is always this instance, which lets one handler shared across many
            ' objects tell them apart.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The contract rules of RecordCategory apply here: these Name and Namespace strings set the
    ''' wire identity and must stay in step with the peer. Only three data members are exposed, and
    ''' Id is the one value other types can match against.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ExternalDataStore", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class ExternalDataStore
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unmatched incoming elements are kept here for round-tripping, and NonSerialized keeps
        ''' them out of binary formatting, as in RecordCategory.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The connection string is serialized along with the other members whenever the object is;
        ''' this class neither parses nor validates it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConnectionStringField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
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
        Public Property ConnectionString() As String
            Get
                Return Me.ConnectionStringField
            End Get
            Set
                ' A connection string rebuilt with identical text is a new reference, so it still
                ' raises ConnectionString. A handler that reconnects on every notification would
                ' therefore reconnect even when the text did not change.
                If (Object.ReferenceEquals(Me.ConnectionStringField, value) <> true) Then
                    Me.ConnectionStringField = value
                    Me.RaisePropertyChanged("ConnectionString")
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
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' Id reads as 0 when absent from the stream and is 0 on a new instance, so 0 alone
                ' does not show whether an Id was ever supplied.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' PropertyChanged fires only for ConnectionString, Description and Id, and only when a
        ''' setter detects a change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' As in the other classes, this does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' ExternalTable has the most members of the external types. CabinetId, ExternalDataStoreId and
    ''' the members ending in ColumnId are plain Integers, so any link to ExternalDataStore.Id or
    ''' ExternalTableColumn.Id exists only through matching numbers that callers must keep
    ''' consistent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ExternalTable", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class ExternalTable
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ExternalTable keeps unmatched wire elements here for round-tripping, like every class in
        ''' the file.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' ActionColumnId, DateCreatedColumnId, PrimaryKeyColumnId and StatusColumnId are separate
        ''' Integers. Nothing prevents two of them from holding the same value, or any of them from
        ''' holding a value with no matching column.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActionColumnIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CabinetIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateCreatedColumnIdField As Integer
        
        ''' <summary>
        ''' ExternalDataStoreId defaults to 0 when absent, the same value a never-assigned Id
        ''' carries, so a missing store reference and a reference to 0 look alike.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExternalDataStoreIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' InitialValue and UpdateValue are strings with no format or type enforced by this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InitialValueField As String
        
        ''' <summary>
        ''' Interval's type carries no unit. Zero and negative values are stored because the setter
        ''' only checks whether the value changed.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IntervalField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrimaryKeyColumnIdField As Integer
        
        ''' <summary>
        ''' RowSelectionLimit is also unchecked: 0, negative values and Integer.MaxValue are all
        ''' stored and sent unchanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RowSelectionLimitField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusColumnIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UpdateValueField As String
        
        ''' <summary>
        ''' ValidateName is a free-form string, separate from Name; the two are not compared or kept
        ''' in step.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValidateNameField As String
        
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
        Public Property ActionColumnId() As Integer
            Get
                Return Me.ActionColumnIdField
            End Get
            Set
                ' The Integer setters of ExternalTable all share this compare-then-notify shape.
                ' Assigning an equal number raises nothing, and assigning any other number raises
                ' exactly one notification named after the property.
                If (Me.ActionColumnIdField.Equals(value) <> true) Then
                    Me.ActionColumnIdField = value
                    Me.RaisePropertyChanged("ActionColumnId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CabinetId() As Integer
            Get
                Return Me.CabinetIdField
            End Get
            Set
                If (Me.CabinetIdField.Equals(value) <> true) Then
                    Me.CabinetIdField = value
                    Me.RaisePropertyChanged("CabinetId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateCreatedColumnId() As Integer
            Get
                Return Me.DateCreatedColumnIdField
            End Get
            Set
                If (Me.DateCreatedColumnIdField.Equals(value) <> true) Then
                    Me.DateCreatedColumnIdField = value
                    Me.RaisePropertyChanged("DateCreatedColumnId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ExternalDataStoreId() As Integer
            Get
                Return Me.ExternalDataStoreIdField
            End Get
            Set
                If (Me.ExternalDataStoreIdField.Equals(value) <> true) Then
                    Me.ExternalDataStoreIdField = value
                    Me.RaisePropertyChanged("ExternalDataStoreId")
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
        Public Property InitialValue() As String
            Get
                Return Me.InitialValueField
            End Get
            Set
                ' For InitialValue, the identity test means that two separately read copies of the
                ' same text, assigned one after the other, raise the event twice.
                If (Object.ReferenceEquals(Me.InitialValueField, value) <> true) Then
                    Me.InitialValueField = value
                    Me.RaisePropertyChanged("InitialValue")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Interval() As Integer
            Get
                Return Me.IntervalField
            End Get
            Set
                If (Me.IntervalField.Equals(value) <> true) Then
                    Me.IntervalField = value
                    Me.RaisePropertyChanged("Interval")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' Name accepts Nothing. A reader that concatenates or compares it must handle that
                ' case itself.
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrimaryKeyColumnId() As Integer
            Get
                Return Me.PrimaryKeyColumnIdField
            End Get
            Set
                If (Me.PrimaryKeyColumnIdField.Equals(value) <> true) Then
                    Me.PrimaryKeyColumnIdField = value
                    Me.RaisePropertyChanged("PrimaryKeyColumnId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RowSelectionLimit() As Integer
            Get
                Return Me.RowSelectionLimitField
            End Get
            Set
                If (Me.RowSelectionLimitField.Equals(value) <> true) Then
                    Me.RowSelectionLimitField = value
                    Me.RaisePropertyChanged("RowSelectionLimit")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatusColumnId() As Integer
            Get
                Return Me.StatusColumnIdField
            End Get
            Set
                If (Me.StatusColumnIdField.Equals(value) <> true) Then
                    Me.StatusColumnIdField = value
                    Me.RaisePropertyChanged("StatusColumnId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UpdateValue() As String
            Get
                Return Me.UpdateValueField
            End Get
            Set
                ' UpdateValue follows the identity rule; only assigning the stored instance
                ' itself, or Nothing over Nothing, is silent.
                If (Object.ReferenceEquals(Me.UpdateValueField, value) <> true) Then
                    Me.UpdateValueField = value
                    Me.RaisePropertyChanged("UpdateValue")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ValidateName() As String
            Get
                Return Me.ValidateNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ValidateNameField, value) <> true) Then
                    Me.ValidateNameField = value
                    Me.RaisePropertyChanged("ValidateName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached to PropertyChanged are notified synchronously on the thread that runs
        ''' the setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed in must match a property name exactly for binding engines to refresh the
        ''' right member, and every setter here passes its own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' ExternalTableColumn describes one column through a name, three Integers and a flag.
    ''' ExternalTableId is the one member shaped like a reference to an ExternalTable, and nothing
    ''' checks it against one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ExternalTableColumn", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class ExternalTableColumn
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ExternalTableColumn keeps wire elements it does not recognise here so they are written
        ''' back on the next serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' ColumnName is kept exactly as given, with no trimming or case folding, so two names that
        ''' differ only in case are distinct values here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ColumnNameField As String
        
        ''' <summary>
        ''' DocsServerIndex is an Integer whose default of 0 is also what an absent element yields.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocsServerIndexField As Integer
        
        ''' <summary>
        ''' ExternalTableId is stored without any lookup, so a column can point at a table Id that
        ''' nothing else holds.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExternalTableIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' IsUnique is only a stored flag; this class does not compare columns to enforce
        ''' uniqueness.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsUniqueField As Boolean
        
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
        Public Property ColumnName() As String
            Get
                Return Me.ColumnNameField
            End Get
            Set
                ' Because the comparison is by reference, a rename that keeps the same text but
                ' uses a new string instance still raises ColumnName.
                If (Object.ReferenceEquals(Me.ColumnNameField, value) <> true) Then
                    Me.ColumnNameField = value
                    Me.RaisePropertyChanged("ColumnName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocsServerIndex() As Integer
            Get
                Return Me.DocsServerIndexField
            End Get
            Set
                If (Me.DocsServerIndexField.Equals(value) <> true) Then
                    Me.DocsServerIndexField = value
                    Me.RaisePropertyChanged("DocsServerIndex")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ExternalTableId() As Integer
            Get
                Return Me.ExternalTableIdField
            End Get
            Set
                If (Me.ExternalTableIdField.Equals(value) <> true) Then
                    Me.ExternalTableIdField = value
                    Me.RaisePropertyChanged("ExternalTableId")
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
        Public Property IsUnique() As Boolean
            Get
                Return Me.IsUniqueField
            End Get
            Set
                ' IsUnique raises its notification only on a real flip between True and False.
                If (Me.IsUniqueField.Equals(value) <> true) Then
                    Me.IsUniqueField = value
                    Me.RaisePropertyChanged("IsUnique")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' ExternalTableColumn raises notifications the same way as the other classes,
        ''' synchronously and only when a handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Disposition instruction of the records management, which a RecordCategory names by
    ''' DispositionInstructionId. Same optional-on-the-wire rules as RecordCategory.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DispositionInstruction", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class DispositionInstruction
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' DispositionInstruction carries unmatched incoming elements here; NonSerialized keeps
        ''' them out of binary formatter streams.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Description here has the same unchecked String handling as the other classes.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        ''' <summary>
        ''' Id is the only Integer in this class. A RecordCategory holding the same number in
        ''' DispositionInstructionId is the only thing that connects the two.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' Browsable(False) hides ExtensionData from designers, and its setter raises nothing.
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
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                ' The reference test means that reloading identical text as a new string still
                ' raises Description.
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' Changing Id here does not update any RecordCategory that holds the old number,
                ' because neither object refers to the other.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The event reports only which member changed, not its old or new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The sender passed is always this instance, and the call does nothing when no handler is
        ''' attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
