' Defines four data contracts that move report pages, annotations, page borders and document types
' between this program and a remote information service: ReportPage, Annotation, Borders and
' DocumentType. Each class keeps its values in private fields and exposes them through data-member
' properties. A setter raises PropertyChanged only when the incoming value is not the same as the
' stored one, comparing strings, arrays and Borders by reference and other values with Equals.
' ReportPage holds a Borders object by reference, so edits made inside that object raise events on
' the Borders instance and not on the page. Members the service sends that these classes do not
' declare are kept in ExtensionData, so they are written back when the object is sent again.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace InformationService
    
    ''' <summary>
    ''' The Name and Namespace in the contract attribute decide the XML element names on the wire,
    ''' not the class name, so changing those strings breaks the exchange with the service.
    ''' Serializable lets binary serialization read and write the private fields directly, which is
    ''' why the fields carry their own attributes. DebuggerStepThrough makes the debugger step over
    ''' these accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportPage", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Informa"& _ 
        "tion"),  _
     System.SerializableAttribute()>  _
    Public Class ReportPage
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from binary serialization, so after a binary round trip this is Nothing and any
        ''' unknown members the service sent are lost. The data contract path fills it through the
        ''' ExtensionData property instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream that lacks this field and
        ''' leaves it at its default. That default is Nothing for strings and arrays, 0 for numbers
        ''' and False for booleans, and the same holds for every field marked this way below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BackGroundImageUrlField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FontColorField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FontNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FontSizeField As Single
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' Starts as Nothing until it is assigned or deserialized, so code reading mLeft and the
        ''' other margins through PaperBorders must check for Nothing first.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaperBordersField As Borders
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PaperSizeField As System.Drawing.SizeF
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResolutionField As Single
        
        ''' <summary>
        ''' A missing value stays Nothing, not an empty array, so callers must test for both.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TextField() As Byte
        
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
        ''' With no IsRequired, an absent element on input leaves the property at its default
        ''' instead of failing. The XML element name is the property name exactly, and its case
        ''' matters.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BackGroundImageUrl() As String
            Get
                Return Me.BackGroundImageUrlField
            End Get
            Set
                ' Reference comparison means two strings built separately with the same text count
                ' as a change and raise the event. Assigning the same instance again raises
                ' nothing, and neither does assigning Nothing when the field is already Nothing.
                If (Object.ReferenceEquals(Me.BackGroundImageUrlField, value) <> true) Then
                    Me.BackGroundImageUrlField = value
                    Me.RaisePropertyChanged("BackGroundImageUrl")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FontColor() As String
            Get
                Return Me.FontColorField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FontColorField, value) <> true) Then
                    Me.FontColorField = value
                    Me.RaisePropertyChanged("FontColor")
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FontSize() As Single
            Get
                Return Me.FontSizeField
            End Get
            Set
                ' Single.Equals treats NaN as equal to NaN and 0.0 as equal to -0.0. Setting NaN
                ' twice raises one event, and flipping the sign of a zero raises none.
                If (Me.FontSizeField.Equals(value) <> true) Then
                    Me.FontSizeField = value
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
                ' Integer equality: setting 5 when the field already holds 5 raises nothing, while
                ' setting 6 raises "Id" once.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaperBorders() As Borders
            Get
                Return Me.PaperBordersField
            End Get
            Set
                ' Replacing the borders with a new Borders object holding identical margins still
                ' raises "PaperBorders", because only references are compared. Changing mTop on
                ' the existing object never reaches this setter, so listeners must also subscribe
                ' to that Borders object's own PropertyChanged.
                If (Object.ReferenceEquals(Me.PaperBordersField, value) <> true) Then
                    Me.PaperBordersField = value
                    Me.RaisePropertyChanged("PaperBorders")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PaperSize() As System.Drawing.SizeF
            Get
                Return Me.PaperSizeField
            End Get
            Set
                ' SizeF.Equals compares Width and Height. Setting (210, 297) over (210, 297)
                ' raises nothing, and changing only Height to 300 raises "PaperSize".
                If (Me.PaperSizeField.Equals(value) <> true) Then
                    Me.PaperSizeField = value
                    Me.RaisePropertyChanged("PaperSize")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Resolution() As Single
            Get
                Return Me.ResolutionField
            End Get
            Set
                If (Me.ResolutionField.Equals(value) <> true) Then
                    Me.ResolutionField = value
                    Me.RaisePropertyChanged("Resolution")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Text() As Byte()
            Get
                ' Returns the stored array itself, so a caller that changes bytes in place alters
                ' the page's content without any event.
                Return Me.TextField
            End Get
            Set
                ' Only assigning a different array raises "Text", even if its bytes match the old
                ' ones. The data contract serializer writes byte arrays as base64 text.
                If (Object.ReferenceEquals(Me.TextField, value) <> true) Then
                    Me.TextField = value
                    Me.RaisePropertyChanged("Text")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter calls this after storing its value, so a handler that reads the property
        ''' sees the new value. The name passed must match the property name exactly for bindings to
        ''' react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler list is copied into a local before the test, so a handler removed on
            ' another thread between the test and the call cannot cause a call through Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, nothing happens and no event args are allocated.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries an annotation record with the same field, property and event pattern as ReportPage.
    ''' The data contract serializer orders members alphabetically by ordinal comparison, so names
    ''' starting in upper case come before deleted, isPermanent and oIDProjectIndexAnnotation,
    ''' matching the declaration order here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Annotation", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Informa"& _ 
        "tion"),  _
     System.SerializableAttribute()>  _
    Public Class Annotation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnnotationXmlField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConfidenceField As Integer
        
        ''' <summary>
        ''' When the element is absent this stays at Date.MinValue, not Nothing, because Date is a
        ''' value type.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreationDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreatorAddressField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreatorNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsPersonalField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsSectionBreakField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProcessedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StampIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private deletedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private isPermanentField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private oIDProjectIndexAnnotationField As Integer
        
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
        Public Property AnnotationXml() As String
            Get
                Return Me.AnnotationXmlField
            End Get
            Set
                ' The XML is held as a plain string, so the serializer escapes it as text, and it
                ' travels as a string rather than as nested elements.
                If (Object.ReferenceEquals(Me.AnnotationXmlField, value) <> true) Then
                    Me.AnnotationXmlField = value
                    Me.RaisePropertyChanged("AnnotationXml")
                End If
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
        Public Property CreationDate() As Date
            Get
                Return Me.CreationDateField
            End Get
            Set
                ' Date.Equals compares ticks only. A value that differs from the stored one only
                ' in Kind, such as local versus UTC with the same ticks, counts as unchanged and
                ' raises nothing.
                If (Me.CreationDateField.Equals(value) <> true) Then
                    Me.CreationDateField = value
                    Me.RaisePropertyChanged("CreationDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreatorAddress() As String
            Get
                Return Me.CreatorAddressField
            End Get
            Set
                ' Same reference rule as the other strings: an equal address built as a new string
                ' still raises "CreatorAddress".
                If (Object.ReferenceEquals(Me.CreatorAddressField, value) <> true) Then
                    Me.CreatorAddressField = value
                    Me.RaisePropertyChanged("CreatorAddress")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreatorName() As String
            Get
                Return Me.CreatorNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CreatorNameField, value) <> true) Then
                    Me.CreatorNameField = value
                    Me.RaisePropertyChanged("CreatorName")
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
        Public Property IsPersonal() As Boolean
            Get
                Return Me.IsPersonalField
            End Get
            Set
                ' A fresh instance already holds False here, so assigning False to it raises no
                ' event.
                If (Me.IsPersonalField.Equals(value) <> true) Then
                    Me.IsPersonalField = value
                    Me.RaisePropertyChanged("IsPersonal")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsSectionBreak() As Boolean
            Get
                Return Me.IsSectionBreakField
            End Get
            Set
                If (Me.IsSectionBreakField.Equals(value) <> true) Then
                    Me.IsSectionBreakField = value
                    Me.RaisePropertyChanged("IsSectionBreak")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Processed() As Boolean
            Get
                Return Me.ProcessedField
            End Get
            Set
                If (Me.ProcessedField.Equals(value) <> true) Then
                    Me.ProcessedField = value
                    Me.RaisePropertyChanged("Processed")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StampId() As Integer
            Get
                Return Me.StampIdField
            End Get
            Set
                If (Me.StampIdField.Equals(value) <> true) Then
                    Me.StampIdField = value
                    Me.RaisePropertyChanged("StampId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property deleted() As Boolean
            Get
                Return Me.deletedField
            End Get
            Set
                If (Me.deletedField.Equals(value) <> true) Then
                    Me.deletedField = value
                    ' The event name keeps the lower-case spelling of the property, and bindings
                    ' look names up exactly, so the two must stay identical.
                    Me.RaisePropertyChanged("deleted")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property isPermanent() As Boolean
            Get
                Return Me.isPermanentField
            End Get
            Set
                If (Me.isPermanentField.Equals(value) <> true) Then
                    Me.isPermanentField = value
                    Me.RaisePropertyChanged("isPermanent")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property oIDProjectIndexAnnotation() As Integer
            Get
                Return Me.oIDProjectIndexAnnotationField
            End Get
            Set
                If (Me.oIDProjectIndexAnnotationField.Equals(value) <> true) Then
                    Me.oIDProjectIndexAnnotationField = value
                    ' The name passed here must match the property's mixed case character for
                    ' character, as with "deleted".
                    Me.RaisePropertyChanged("oIDProjectIndexAnnotation")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class carries its own copy of this routine with no shared base class, so a change
        ''' to how events are raised must be repeated in all four classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds four margin values. Its contract namespace differs from the other three classes, so
    ''' inside a ReportPage payload its elements are qualified with a different XML namespace, and
    ''' that string must match the service exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Borders", [Namespace]:="http://schemas.datacontract.org/2004/07/Erm.Processing"),  _
     System.SerializableAttribute()>  _
    Public Class Borders
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' These fields carry no OptionalField mark, unlike the other classes, so binary
        ''' deserialization expects all four margins to be present in the stream.
        ''' </summary>
        Private mBottomField As Single
        
        Private mLeftField As Single
        
        Private mRightField As Single
        
        Private mTopField As Single
        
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
        ''' IsRequired makes the data contract serializer throw a SerializationException when
        ''' mBottom is missing from the input, instead of defaulting it to 0. The same applies to
        ''' mLeft, mRight and mTop.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property mBottom() As Single
            Get
                Return Me.mBottomField
            End Get
            Set
                ' Uses the same Single comparison as the other classes: a new value of 10.0 over a
                ' stored 10.0 raises nothing, and NaN over NaN raises nothing.
                If (Me.mBottomField.Equals(value) <> true) Then
                    Me.mBottomField = value
                    Me.RaisePropertyChanged("mBottom")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property mLeft() As Single
            Get
                Return Me.mLeftField
            End Get
            Set
                If (Me.mLeftField.Equals(value) <> true) Then
                    Me.mLeftField = value
                    Me.RaisePropertyChanged("mLeft")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property mRight() As Single
            Get
                Return Me.mRightField
            End Get
            Set
                If (Me.mRightField.Equals(value) <> true) Then
                    Me.mRightField = value
                    Me.RaisePropertyChanged("mRight")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property mTop() As Single
            Get
                Return Me.mTopField
            End Get
            Set
                If (Me.mTopField.Equals(value) <> true) Then
                    Me.mTopField = value
                    ' Only this Borders object's subscribers hear this event; a ReportPage that
                    ' holds the object raises nothing of its own.
                    Me.RaisePropertyChanged("mTop")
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
    ''' Pairs an integer Id with a description string, following the same pattern as ReportPage.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DocumentType", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Informa"& _ 
        "tion"),  _
     System.SerializableAttribute()>  _
    Public Class DocumentType
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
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
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                ' Reference comparison again: a separately built string with the same description
                ' text still raises "Description".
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
                ' Equal integers raise nothing, so reloading the same Id does not notify
                ' listeners.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The same local copy guards against a handler being removed between the null test and
            ' the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
