' Carries one record of dates, integer identifiers, two integer codes and a validation flag
' between client and service as a data contract. Each public property wraps a private field, and
' its setter stores the value and raises PropertyChanged only when the new value differs, so bound
' views refresh only on real changes. The type can be serialized in two ways: through the data
' contract serializer, which uses the DataMember properties, and through formatter serialization,
' which copies the fields directly. Elements that data contract deserialization does not recognize
' are kept in ExtensionData and written back out, so a round trip keeps them.
Option Strict On
Option Explicit On


Namespace ManagementService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors. The serializer matches XML
    ''' elements by the DataContract name and namespace, so renaming the class leaves the wire name
    ''' unchanged, and the name must stay equal to what the other side expects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RetentionSchedule", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Management"),  _
     System.SerializableAttribute()>  _
    Public Class RetentionSchedule
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Formatter serialization leaves this field out, so unknown elements survive only data
        ''' contract round trips, not binary or SOAP formatter ones.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter read a stream that lacks this field without error. The
        ''' field then keeps its default: Date.MinValue for Date fields, 0 for Integer and False for
        ''' Boolean. The same holds for each field below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CutoffDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateCreateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateDisposedField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateProcessedField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemTypeIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValidatedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private eNumPeriodCycleField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private eNumStatusField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private oIDCategoryField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private oIDImageField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private oIDIndexValuesField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private oIDProjectDocsTypeRecordCategoryField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private oIDUserApprovedByField As Integer
        
        ''' <summary>
        ''' Browsable(False) hides this from property grids. Its setter raises no change
        ''' notification, unlike the other properties.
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
        Public Property CutoffDate() As Date
            Get
                Return Me.CutoffDateField
            End Get
            Set
                ' Date.Equals compares ticks only. A value with the same ticks but a different
                ' Kind therefore counts as unchanged: the field keeps its old Kind and no event is
                ' raised. Every setter below uses the same compare-then-assign pattern.
                If (Me.CutoffDateField.Equals(value) <> true) Then
                    Me.CutoffDateField = value
                    ' Raised after the field is assigned, so a handler that reads CutoffDate sees
                    ' the new value.
                    Me.RaisePropertyChanged("CutoffDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateCreate() As Date
            Get
                Return Me.DateCreateField
            End Get
            Set
                If (Me.DateCreateField.Equals(value) <> true) Then
                    Me.DateCreateField = value
                    Me.RaisePropertyChanged("DateCreate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateDisposed() As Date
            Get
                Return Me.DateDisposedField
            End Get
            Set
                If (Me.DateDisposedField.Equals(value) <> true) Then
                    Me.DateDisposedField = value
                    Me.RaisePropertyChanged("DateDisposed")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateProcessed() As Date
            Get
                Return Me.DateProcessedField
            End Get
            Set
                If (Me.DateProcessedField.Equals(value) <> true) Then
                    Me.DateProcessedField = value
                    Me.RaisePropertyChanged("DateProcessed")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ID() As Integer
            Get
                Return Me.IDField
            End Get
            Set
                ' Example: with ID at 0, setting 42 stores it and raises "ID" once, and setting 42
                ' again does nothing. Setting 0 on a fresh object raises nothing, so a zero ID
                ' cannot be told apart from one never set.
                If (Me.IDField.Equals(value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ItemTypeId() As Integer
            Get
                Return Me.ItemTypeIdField
            End Get
            Set
                If (Me.ItemTypeIdField.Equals(value) <> true) Then
                    Me.ItemTypeIdField = value
                    Me.RaisePropertyChanged("ItemTypeId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Validated() As Boolean
            Get
                Return Me.ValidatedField
            End Get
            Set
                ' With only two states, every real change is a toggle, and each toggle raises
                ' "Validated" once.
                If (Me.ValidatedField.Equals(value) <> true) Then
                    Me.ValidatedField = value
                    Me.RaisePropertyChanged("Validated")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property eNumPeriodCycle() As Integer
            Get
                Return Me.eNumPeriodCycleField
            End Get
            Set
                ' Stored as a plain Integer with no range check, so any Integer is accepted here.
                ' The meaning of each code belongs to the code that reads it.
                If (Me.eNumPeriodCycleField.Equals(value) <> true) Then
                    Me.eNumPeriodCycleField = value
                    Me.RaisePropertyChanged("eNumPeriodCycle")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property eNumStatus() As Integer
            Get
                Return Me.eNumStatusField
            End Get
            Set
                If (Me.eNumStatusField.Equals(value) <> true) Then
                    Me.eNumStatusField = value
                    Me.RaisePropertyChanged("eNumStatus")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property oIDCategory() As Integer
            Get
                Return Me.oIDCategoryField
            End Get
            Set
                ' The same pattern applies to this and the other integer identifiers: no check
                ' that the value refers to anything, and no event when the value is unchanged.
                If (Me.oIDCategoryField.Equals(value) <> true) Then
                    Me.oIDCategoryField = value
                    Me.RaisePropertyChanged("oIDCategory")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property oIDImage() As Integer
            Get
                Return Me.oIDImageField
            End Get
            Set
                If (Me.oIDImageField.Equals(value) <> true) Then
                    Me.oIDImageField = value
                    Me.RaisePropertyChanged("oIDImage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property oIDIndexValues() As Integer
            Get
                Return Me.oIDIndexValuesField
            End Get
            Set
                If (Me.oIDIndexValuesField.Equals(value) <> true) Then
                    Me.oIDIndexValuesField = value
                    Me.RaisePropertyChanged("oIDIndexValues")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property oIDProjectDocsTypeRecordCategory() As Integer
            Get
                Return Me.oIDProjectDocsTypeRecordCategoryField
            End Get
            Set
                If (Me.oIDProjectDocsTypeRecordCategoryField.Equals(value) <> true) Then
                    Me.oIDProjectDocsTypeRecordCategoryField = value
                    ' Bound listeners match on this string, so it must equal the property name
                    ' exactly. Renaming a property without changing its string silently breaks
                    ' their updates.
                    Me.RaisePropertyChanged("oIDProjectDocsTypeRecordCategory")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property oIDUserApprovedBy() As Integer
            Get
                Return Me.oIDUserApprovedByField
            End Get
            Set
                If (Me.oIDUserApprovedByField.Equals(value) <> true) Then
                    Me.oIDUserApprovedByField = value
                    Me.RaisePropertyChanged("oIDUserApprovedBy")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged so data-binding frameworks can subscribe. Listeners
        ''' receive the property name, not the old or new value, and must read the property to get
        ''' the current value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own properties through the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
            ' Handlers run synchronously on the setter's thread, and an exception thrown in one
            ' leaves the setter after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
