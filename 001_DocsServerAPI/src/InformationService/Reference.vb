' Describes records read from an information service. An Index carries field values, lock details,
' timestamps and an array of Image records. Each Image carries annotations, a tab order, OCR
' details and a ReportPage. Both classes follow one pattern: a private backing field for each
' serialized property, a setter that stores the value and raises PropertyChanged only when it
' differs, and an ExtensionData slot. That slot keeps elements the reader did not recognise, so
' they survive a read-modify-write round trip. No setter validates its input, so any value the
' service sends is stored as is.
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace InformationService
    
    ''' <summary>
    ''' Implements IExtensibleDataObject and INotifyPropertyChanged directly. Unlike the action
    ''' service contracts, it has no base business class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Index", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Public Class Index
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the extension data out of field-based Serializable formatting. Only
        ''' the data contract serializer carries it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The serializer fills this slot with unrecognised elements during reads and writes them
        ''' back out on the next serialization. The setter raises no notification.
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
        ''' Arrays compare by reference. Changing an element inside the current array raises
        ''' nothing, while assigning a new array always raises, even when its contents are
        ''' identical.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FieldValues() As String()
            Get
                Return Me.FieldValuesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FieldValuesField, value) <> true) Then
                    Me.FieldValuesField = value
                    Me.RaisePropertyChanged("FieldValues")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FieldValuesField() As String
        
        ''' <summary>
        ''' HasLockOnIt and LockMessage are stored independently. Clearing the flag leaves any
        ''' earlier message in place.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HasLockOnIt() As Boolean
            Get
                Return Me.HasLockOnItField
            End Get
            Set
                If (Me.HasLockOnItField.Equals(value) <> true) Then
                    Me.HasLockOnItField = value
                    Me.RaisePropertyChanged("HasLockOnIt")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HasLockOnItField As Boolean
        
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
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' Elements are InformationService.Image, not the action service Image of the same name.
        ''' The two are separate contracts and cannot be used in place of each other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Images() As Image()
            Get
                Return Me.ImagesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ImagesField, value) <> true) Then
                    Me.ImagesField = value
                    Me.RaisePropertyChanged("Images")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImagesField() As Image
        
        ''' <summary>
        ''' LastModifiedTimeStamp and TimeStamp are separate members; setting one never updates the
        ''' other. Date equality ignores Kind.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastModifiedTimeStamp() As System.DateTime
            Get
                Return Me.LastModifiedTimeStampField
            End Get
            Set
                If (Me.LastModifiedTimeStampField.Equals(value) <> true) Then
                    Me.LastModifiedTimeStampField = value
                    Me.RaisePropertyChanged("LastModifiedTimeStamp")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastModifiedTimeStampField As Date
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LockMessage() As String
            Get
                Return Me.LockMessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LockMessageField, value) <> true) Then
                    Me.LockMessageField = value
                    Me.RaisePropertyChanged("LockMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LockMessageField As String
        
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
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIdField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProjectName() As String
            Get
                Return Me.ProjectNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ProjectNameField, value) <> true) Then
                    Me.ProjectNameField = value
                    Me.RaisePropertyChanged("ProjectName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectNameField As String
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TimeStamp() As System.DateTime
            Get
                Return Me.TimeStampField
            End Get
            Set
                If (Me.TimeStampField.Equals(value) <> true) Then
                    Me.TimeStampField = value
                    Me.RaisePropertyChanged("TimeStamp")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TimeStampField As Date
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserID() As Integer
            Get
                Return Me.UserIDField
            End Get
            Set
                If (Me.UserIDField.Equals(value) <> true) Then
                    Me.UserIDField = value
                    Me.RaisePropertyChanged("UserID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIDField As Integer
        
        ''' <summary>
        ''' The contract member name is the property name, so this lowercase size differs from
        ''' Image's Size on the wire. Renaming the property would make incoming values land in
        ''' ExtensionData, leaving the property at 0 without any error.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property size() As Integer
            Get
                Return Me.sizeField
            End Get
            Set
                If (Me.sizeField.Equals(value) <> true) Then
                    Me.sizeField = value
                    Me.RaisePropertyChanged("size")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private sizeField As Integer
        
        ''' <summary>
        ''' Also lowercase on the wire. The name passed to RaisePropertyChanged must match the
        ''' property exactly for bindings that listen by name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                If (Me.statusField.Equals(value) <> true) Then
                    Me.statusField = value
                    Me.RaisePropertyChanged("status")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private statusField As Integer
        
        ''' <summary>
        ''' Raised from each serialized property's setter. Nothing raises it for ExtensionData.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached. Handlers run synchronously on the
        ''' setter's thread before the setter returns. Protected, so derived classes can raise it
        ''' for their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Separate contract from the action service Image, with its own namespace and a wider member
    ''' set. It follows the same change-notification and extension-data pattern as Index.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Image", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Public Class Image
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from field-based formatting, for the same reason as in Index.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reference comparison again: editing an Annotation already in the array raises nothing
        ''' here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Annotations() As Annotation()
            Get
                Return Me.AnnotationsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AnnotationsField, value) <> true) Then
                    Me.AnnotationsField = value
                    Me.RaisePropertyChanged("Annotations")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnotationsField() As Annotation
        
        ''' <summary>
        ''' Setting a new tab order array does not set TabOrderChanged. The two flags are
        ''' independent members that the caller must keep in step.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentTabOrder() As Integer()
            Get
                Return Me.DocumentTabOrderField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DocumentTabOrderField, value) <> true) Then
                    Me.DocumentTabOrderField = value
                    Me.RaisePropertyChanged("DocumentTabOrder")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentTabOrderField() As Integer
        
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
        
        ''' <summary>
        ''' A separate integer member; there is no member here with the name Status.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ExternalStatus() As Integer
            Get
                Return Me.ExternalStatusField
            End Get
            Set
                If (Me.ExternalStatusField.Equals(value) <> true) Then
                    Me.ExternalStatusField = value
                    Me.RaisePropertyChanged("ExternalStatus")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExternalStatusField As Integer
        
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
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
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
        
        ''' <summary>
        ''' Serialized as OCRTextURL. The action service Image spells it OcrTextUrl, so the two
        ''' contracts do not map onto each other by name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OCRTextURL() As String
            Get
                Return Me.OCRTextURLField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OCRTextURLField, value) <> true) Then
                    Me.OCRTextURLField = value
                    Me.RaisePropertyChanged("OCRTextURL")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OCRTextURLField As String
        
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
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIdField As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Redline() As Boolean
            Get
                Return Me.RedlineField
            End Get
            Set
                If (Me.RedlineField.Equals(value) <> true) Then
                    Me.RedlineField = value
                    Me.RaisePropertyChanged("Redline")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RedlineField As Boolean
        
        ''' <summary>
        ''' Compared by reference, so changes made inside the current ReportPage object raise no
        ''' notification at this level.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReportPage() As ReportPage
            Get
                Return Me.ReportPageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportPageField, value) <> true) Then
                    Me.ReportPageField = value
                    Me.RaisePropertyChanged("ReportPage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportPageField As ReportPage
        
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
        
        ''' <summary>
        ''' Capitalised Size here, unlike Index's size, so each class's member keeps its own wire
        ''' name.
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
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SizeField As Integer
        
        ''' <summary>
        ''' Set only by the serializer or the caller; assigning DocumentTabOrder never changes it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TabOrderChanged() As Boolean
            Get
                Return Me.TabOrderChangedField
            End Get
            Set
                If (Me.TabOrderChangedField.Equals(value) <> true) Then
                    Me.TabOrderChangedField = value
                    Me.RaisePropertyChanged("TabOrderChanged")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TabOrderChangedField As Boolean
        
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same behaviour as Index.RaisePropertyChanged: no handlers means no effect, and the name
        ''' string must match the property name exactly.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
