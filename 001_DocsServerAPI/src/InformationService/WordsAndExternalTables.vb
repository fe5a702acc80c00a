' Defines the data contracts that a document server's information service exchanges: word and
' replacement pairs, coloured search words, retention schedules, external data stores, tables and
' columns, a wrapper bundling a table with its columns, validation queue entries and positioned
' image words. Every type follows one pattern: private backing fields, public properties marked as
' data members, and a PropertyChanged event raised only when a setter actually changes a field.
' Each type also keeps an ExtensionDataObject so that members it does not declare survive a read
' and rewrite through the data contract serializer. No method here calls another type in this
' file; ServerExternalTableWrapper is the only type that holds instances of the others.
Option Strict On
Option Explicit On


Namespace InformationService
    
    ''' <summary>
    ''' Pairs a word with a replacement and an identifier. Its contract name and namespace must stay
    ''' equal to the ones the service uses, because the data contract serializer matches types by
    ''' that pair and not by the class name, so a change to either string makes received instances
    ''' stop binding.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Words", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Public Class Words
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members found in incoming data that this contract does not declare; the serializer
        ''' fills it on read and writes it back on write. The NonSerialized mark keeps it out of the
        ''' older attribute-based serialization that the Serializable mark enables, so only the data
        ''' contract path carries it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets attribute-based serialization read a stream that lacks this field
        ''' without failing; the field then keeps its default, which is 0 for an Integer and Nothing
        ''' for a String.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReplacementField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WordField As String
        
        ''' <summary>
        ''' Implements IExtensibleDataObject with no logic of its own; the serializer reads and
        ''' writes the stored object directly. Browsable(false) hides it from property grids and
        ''' designers, and this setter raises no change event, unlike the data members.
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
        ''' DataMember with no Name argument takes the wire name from the property name, so renaming
        ''' this property renames the element on the wire and breaks matching with the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' Integers are compared by value, so the event only fires on a real change.
                ' Example: a new instance holds 0, so setting Id to 0 raises nothing, while
                ' setting it to 5 stores 5 and raises PropertyChanged with "Id"; setting 5 again
                ' raises nothing.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Replacement() As String
            Get
                Return Me.ReplacementField
            End Get
            Set
                ' Strings are compared by reference here, not by content. Two strings with the
                ' same text held as different instances count as a change and raise the event,
                ' while assigning the very same instance does not. Setting Nothing over Nothing
                ' raises nothing.
                If (Object.ReferenceEquals(Me.ReplacementField, value) <> true) Then
                    Me.ReplacementField = value
                    Me.RaisePropertyChanged("Replacement")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Word() As String
            Get
                Return Me.WordField
            End Get
            Set
                If (Object.ReferenceEquals(Me.WordField, value) <> true) Then
                    Me.WordField = value
                    Me.RaisePropertyChanged("Word")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes Visual Basic create a hidden backing delegate field named
        ''' PropertyChangedEvent, which RaisePropertyChanged reads directly; RaiseEvent is not used.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local before the check so that a handler removed on
            ' another thread between the test and the call cannot leave a Nothing delegate to be
            ' invoked; with no subscribers the call is skipped entirely.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        
        ''' <summary>
        ''' A nested value type that pairs a word with a colour. Its contract name joins the outer
        ''' class name and its own with a dot, and its namespace string is split across two source
        ''' lines and concatenated to the same namespace the outer class uses. Being a Structure, it
        ''' is copied on assignment, so changing a copy does not change the original.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
         System.Diagnostics.DebuggerStepThroughAttribute(),  _
         System.Runtime.Serialization.DataContractAttribute(Name:="Words.SearchWord", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Informatio"& _ 
            "n"),  _
         System.SerializableAttribute()>  _
        Public Structure SearchWord
            Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
            
            <System.NonSerializedAttribute()>  _
            Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
            
            ''' <summary>
            ''' Color is a value type; an unset field holds Color.Empty, which is what a fresh
            ''' structure reports until a colour is assigned.
            ''' </summary>
            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private colorField As System.Drawing.Color
            
            <System.Runtime.Serialization.OptionalFieldAttribute()>  _
            Private wordField As String
            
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
            Public Property color() As System.Drawing.Color
                Get
                    Return Me.colorField
                End Get
                Set
                    ' Color.Equals compares the colour value together with its name and
                    ' known-colour state, so a named colour and one built from the same ARGB
                    ' numbers are not equal. Example: assigning the built colour 255,255,0,0 over
                    ' the named red counts as a change and raises "color".
                    If (Me.colorField.Equals(value) <> true) Then
                        Me.colorField = value
                        Me.RaisePropertyChanged("color")
                    End If
                End Set
            End Property
            
            ''' <summary>
            ''' The property name starts in lower case, and since the wire name comes from it, the
            ''' element is sent as "word", unlike the capitalised Word member of the outer class.
            ''' </summary>
            <System.Runtime.Serialization.DataMemberAttribute()>  _
            Public Property word() As String
                Get
                    Return Me.wordField
                End Get
                Set
                    ' As with the outer class, the comparison is by string reference, so equal
                    ' text in a new instance still raises "word".
                    If (Object.ReferenceEquals(Me.wordField, value) <> true) Then
                        Me.wordField = value
                        Me.RaisePropertyChanged("word")
                    End If
                End Set
            End Property
            
            ''' <summary>
            ''' Handlers attach to one copy of the structure; a copy made by assignment or by
            ''' returning the value from a property or collection carries the delegate list as it
            ''' was at copy time, and changes made on the copy raise events only on the copy's list.
            ''' </summary>
            Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
            
            ''' <summary>
            ''' Public rather than Protected because a Structure cannot be inherited and Visual
            ''' Basic does not allow Protected members on it; the body matches the class versions.
            ''' </summary>
            Public Sub RaisePropertyChanged(ByVal propertyName As String)
                Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
                If (Not (propertyChanged) Is Nothing) Then
                    propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
                End If
            End Sub
        End Structure
    End Class
    
    ''' <summary>
    ''' Describes a retention entry with a category name, identifier, status and target text, in the
    ''' same contract namespace as Words.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RetentionSchedule", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Public Class RetentionSchedule
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CategoryNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' The status is an enumeration from the same service namespace, written fully qualified;
        ''' unset, it holds the enumeration's zero value, whatever name that value has.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusField As DocsServer_API.InformationService.EnumRetentionStatus
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TargetField As String
        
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
        Public Property CategoryName() As String
            Get
                Return Me.CategoryNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CategoryNameField, value) <> true) Then
                    Me.CategoryNameField = value
                    Me.RaisePropertyChanged("CategoryName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' Value comparison as in the other Integer setters: assigning the current number
                ' raises nothing.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Status() As DocsServer_API.InformationService.EnumRetentionStatus
            Get
                Return Me.StatusField
            End Get
            Set
                ' Enum values are compared by their underlying number, so the event only fires
                ' when the numeric value changes.
                If (Me.StatusField.Equals(value) <> true) Then
                    Me.StatusField = value
                    Me.RaisePropertyChanged("Status")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Target() As String
            Get
                Return Me.TargetField
            End Get
            Set
                ' Target is compared by reference, so a new string with identical text still
                ' raises "Target".
                If (Object.ReferenceEquals(Me.TargetField, value) <> true) Then
                    Me.TargetField = value
                    Me.RaisePropertyChanged("Target")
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
    ''' Describes an external data store by identifier, description and connection string. Its
    ''' contract namespace is the base server namespace, not the Information one used by Words,
    ''' RetentionSchedule and ImageWords, so the two groups are matched under different namespaces.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ExternalDataStore", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer"),  _
     System.SerializableAttribute()>  _
    Public Class ExternalDataStore
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The connection string is only stored and carried; nothing here parses, checks or masks
        ''' it.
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
                ' Reference comparison: reassigning the same instance is a no-op, but an equal
                ' string from elsewhere raises "ConnectionString".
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
                ' Same value-comparison rule as the other Integer setters; the default identifier
                ' of a fresh instance is 0.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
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
    ''' Describes a table in an external data store: its store and cabinet identifiers, several
    ''' column identifiers, initial and update values, an interval and a row selection limit. All
    ''' members are optional fields, so a partly filled instance still serializes and deserializes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ExternalTable", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer"),  _
     System.SerializableAttribute()>  _
    Public Class ExternalTable
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The column identifiers here, like ActionColumnId, DateCreatedColumnId,
        ''' PrimaryKeyColumnId and StatusColumnId, are plain integers; nothing in this type checks
        ''' that they match any column's Id, and unset ones read as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActionColumnIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CabinetIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateCreatedColumnIdField As Integer
        
        ''' <summary>
        ''' An integer link by name to a data store's identifier; no lookup or check is made here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExternalDataStoreIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' InitialValue and UpdateValue are free text; this type gives them no format and applies
        ''' no validation.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InitialValueField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IntervalField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrimaryKeyColumnIdField As Integer
        
        ''' <summary>
        ''' Interval and RowSelectionLimit accept any Integer, including zero and negative numbers;
        ''' no range is enforced anywhere in this type.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RowSelectionLimitField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusColumnIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UpdateValueField As String
        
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
                ' Setting ActionColumnId to its current value raises nothing; any different
                ' number, including a negative one, is stored and announced.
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
                ' No validation before storing: for example, Interval set from 0 to -1 is kept as
                ' -1 and raises "Interval".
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
                ' A RowSelectionLimit of 0 is both the default and a value that raises no event
                ' when assigned to a fresh instance.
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
                ' Reference comparison again: a new string with the same text as the current
                ' UpdateValue still triggers "UpdateValue".
                If (Object.ReferenceEquals(Me.UpdateValueField, value) <> true) Then
                    Me.UpdateValueField = value
                    Me.RaisePropertyChanged("UpdateValue")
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
    ''' Describes one column of an external table by name, table identifier, its own identifier, an
    ''' index number and a uniqueness flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ExternalTableColumn", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer"),  _
     System.SerializableAttribute()>  _
    Public Class ExternalTableColumn
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ColumnNameField As String
        
        ''' <summary>
        ''' An integer index carried as-is; its meaning is not defined or checked in this type.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocsServerIndexField As Integer
        
        ''' <summary>
        ''' Ties the column to a table only by number; no link to an ExternalTable instance is kept
        ''' here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExternalTableIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' Unset, this flag is False, so a column read from data that omits it counts as not
        ''' unique.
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
                ' Booleans compare by value: setting False on a fresh column raises nothing,
                ' setting True raises "IsUnique".
                If (Me.IsUniqueField.Equals(value) <> true) Then
                    Me.IsUniqueField = value
                    Me.RaisePropertyChanged("IsUnique")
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
    ''' Bundles a connection string, one ExternalTable and an array of ExternalTableColumn into a
    ''' single message, so a table, its columns and where to reach them travel together.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ServerExternalTableWrapper", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer"),  _
     System.SerializableAttribute()>  _
    Public Class ServerExternalTableWrapper
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Unlike the other types, these fields carry no OptionalField mark, so attribute-based
        ''' deserialization expects them to be present in the stream.
        ''' </summary>
        Private mConnectionStringField As String
        
        Private mExternalTableField As ExternalTable
        
        Private mExternalTableColumnsField() As ExternalTableColumn
        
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
        ''' IsRequired makes the data contract serializer fail on read when this member is missing
        ''' from incoming data, instead of leaving it at its default; all three members here are
        ''' required. The m prefix is part of the wire name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property mConnectionString() As String
            Get
                Return Me.mConnectionStringField
            End Get
            Set
                If (Object.ReferenceEquals(Me.mConnectionStringField, value) <> true) Then
                    Me.mConnectionStringField = value
                    Me.RaisePropertyChanged("mConnectionString")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The table is held by reference; the setter compares references, so assigning a different
        ''' ExternalTable with identical contents still raises "mExternalTable".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property mExternalTable() As ExternalTable
            Get
                Return Me.mExternalTableField
            End Get
            Set
                If (Object.ReferenceEquals(Me.mExternalTableField, value) <> true) Then
                    Me.mExternalTableField = value
                    Me.RaisePropertyChanged("mExternalTable")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The array is stored as the caller's reference. Replacing the whole array raises the
        ''' event; changing elements inside it, or properties of a column in it, does not raise this
        ''' type's event.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property mExternalTableColumns() As ExternalTableColumn()
            Get
                Return Me.mExternalTableColumnsField
            End Get
            Set
                ' Example: assigning the same array instance twice raises one event; assigning a
                ' new array of the same columns raises another.
                If (Object.ReferenceEquals(Me.mExternalTableColumnsField, value) <> true) Then
                    Me.mExternalTableColumnsField = value
                    Me.RaisePropertyChanged("mExternalTableColumns")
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
    ''' Describes a validation queue entry with a date range, machine name, primary lookup text,
    ''' request and completion times, a status and an identifier.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ValidateQueue", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer"),  _
     System.SerializableAttribute()>  _
    Public Class ValidateQueue
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Unset Date fields hold Date.MinValue; RequestTime, TimeComplete, DateFrom and DateTo all
        ''' read as that value until assigned.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateFromField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateToField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MachineNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrimaryLookupField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RequestTimeField As Date
        
        ''' <summary>
        ''' EnumStatus is written unqualified, so it resolves through the enclosing namespace; it is
        ''' a different type from the retention status enumeration used above.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusField As EnumStatus
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TimeCompleteField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private _IDField As Integer
        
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
        Public Property DateFrom() As Date
            Get
                Return Me.DateFromField
            End Get
            Set
                ' Date.Equals compares only the tick count, not the Kind, so assigning the same
                ' instant marked as local over one marked as UTC with equal ticks raises no event
                ' and keeps the old Kind.
                If (Me.DateFromField.Equals(value) <> true) Then
                    Me.DateFromField = value
                    Me.RaisePropertyChanged("DateFrom")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateTo() As Date
            Get
                Return Me.DateToField
            End Get
            Set
                If (Me.DateToField.Equals(value) <> true) Then
                    Me.DateToField = value
                    Me.RaisePropertyChanged("DateTo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MachineName() As String
            Get
                Return Me.MachineNameField
            End Get
            Set
                ' Reference comparison: a new string with the same machine name text raises
                ' "MachineName".
                If (Object.ReferenceEquals(Me.MachineNameField, value) <> true) Then
                    Me.MachineNameField = value
                    Me.RaisePropertyChanged("MachineName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrimaryLookup() As String
            Get
                Return Me.PrimaryLookupField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PrimaryLookupField, value) <> true) Then
                    Me.PrimaryLookupField = value
                    Me.RaisePropertyChanged("PrimaryLookup")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RequestTime() As Date
            Get
                Return Me.RequestTimeField
            End Get
            Set
                If (Me.RequestTimeField.Equals(value) <> true) Then
                    Me.RequestTimeField = value
                    Me.RaisePropertyChanged("RequestTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Status() As EnumStatus
            Get
                Return Me.StatusField
            End Get
            Set
                ' The enumeration compares by underlying number, so only a different numeric
                ' status raises "Status".
                If (Me.StatusField.Equals(value) <> true) Then
                    Me.StatusField = value
                    Me.RaisePropertyChanged("Status")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TimeComplete() As Date
            Get
                Return Me.TimeCompleteField
            End Get
            Set
                ' No order is enforced between the time fields; TimeComplete may be set before
                ' RequestTime or left at Date.MinValue.
                If (Me.TimeCompleteField.Equals(value) <> true) Then
                    Me.TimeCompleteField = value
                    Me.RaisePropertyChanged("TimeComplete")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The leading underscore is part of the property name and therefore of the wire name
        ''' "_ID"; renaming it changes the element the service expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property _ID() As Integer
            Get
                Return Me._IDField
            End Get
            Set
                If (Me._IDField.Equals(value) <> true) Then
                    Me._IDField = value
                    Me.RaisePropertyChanged("_ID")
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
    ''' Describes a word located on an image: confidence, status, the image and word identifiers,
    ''' and a box given by left, top, width and height. It shares the Information contract namespace
    ''' with Words and RetentionSchedule.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ImageWords", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Public Class ImageWords
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Confidence is a plain Integer with no range check; any value, negative included, is
        ''' stored.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConfidenceField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HeightField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageIDField As Integer
        
        ''' <summary>
        ''' Left, Top, Width and Height are independent integers; nothing keeps width or height
        ''' positive or ties the box to the image's size.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LeftField As Integer
        
        ''' <summary>
        ''' Status here is a raw Integer, not an enumeration as in RetentionSchedule and
        ''' ValidateQueue, so any number is accepted.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TopField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WidthField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WordIDField As Integer
        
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
        Public Property Confidence() As Integer
            Get
                Return Me.ConfidenceField
            End Get
            Set
                If (Me.ConfidenceField.Equals(value) <> true) Then
                    Me.ConfidenceField = value
                    Me.RaisePropertyChanged("Confidence")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Height() As Integer
            Get
                Return Me.HeightField
            End Get
            Set
                If (Me.HeightField.Equals(value) <> true) Then
                    Me.HeightField = value
                    Me.RaisePropertyChanged("Height")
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
        Public Property ImageID() As Integer
            Get
                Return Me.ImageIDField
            End Get
            Set
                If (Me.ImageIDField.Equals(value) <> true) Then
                    Me.ImageIDField = value
                    Me.RaisePropertyChanged("ImageID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Left() As Integer
            Get
                Return Me.LeftField
            End Get
            Set
                If (Me.LeftField.Equals(value) <> true) Then
                    Me.LeftField = value
                    Me.RaisePropertyChanged("Left")
                End If
            End Set
        End Property
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Top() As Integer
            Get
                Return Me.TopField
            End Get
            Set
                If (Me.TopField.Equals(value) <> true) Then
                    Me.TopField = value
                    Me.RaisePropertyChanged("Top")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Width() As Integer
            Get
                Return Me.WidthField
            End Get
            Set
                If (Me.WidthField.Equals(value) <> true) Then
                    Me.WidthField = value
                    Me.RaisePropertyChanged("Width")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property WordID() As Integer
            Get
                Return Me.WordIDField
            End Get
            Set
                ' WordID is an integer only; no check is made that it matches a Words identifier.
                If (Me.WordIDField.Equals(value) <> true) Then
                    Me.WordIDField = value
                    Me.RaisePropertyChanged("WordID")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the other types: the delegate is copied to a local so removal of the
        ''' last handler between check and call cannot cause a call on Nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
