Option Strict On
Option Explicit On


Namespace InformationService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ServerExternalTableWrapper", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer"),  _
     System.SerializableAttribute()>  _
    Public Class ServerExternalTableWrapper
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps extension data out of the SerializableAttribute formatter path.
        ''' DataContractSerializer fills this field with any members the class does not declare and
        ''' writes them back out, so a round trip keeps members this client has no property for.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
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
        ''' IsRequired makes DataContractSerializer throw a SerializationException when this element
        ''' is absent from the incoming data. An element that is present but nil is accepted, so the
        ''' property can still be Nothing after a read.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property mConnectionString() As String
            Get
                Return Me.mConnectionStringField
            End Get
            Set
                ' Strings are compared by reference, not by value. Assigning an equal string that
                ' is a different instance still raises PropertyChanged. Only the very same
                ' instance, or Nothing over Nothing, is silent.
                If (Object.ReferenceEquals(Me.mConnectionStringField, value) <> true) Then
                    Me.mConnectionStringField = value
                    Me.RaisePropertyChanged("mConnectionString")
                End If
            End Set
        End Property
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property mExternalTableColumns() As ExternalTableColumn()
            Get
                Return Me.mExternalTableColumnsField
            End Get
            Set
                ' The array is compared by reference, so replacing elements inside the current
                ' array never raises PropertyChanged. Bound views refresh only when a different
                ' array instance is assigned.
                If (Object.ReferenceEquals(Me.mExternalTableColumnsField, value) <> true) Then
                    Me.mExternalTableColumnsField = value
                    Me.RaisePropertyChanged("mExternalTableColumns")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed in must equal the property name exactly, because bindings match
        ''' PropertyChanged by that string. The method is Protected, so derived classes can raise it
        ''' for their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the handler into a local before the null test matters if another thread
            ' removes the last subscriber between the test and the call: the call still goes to
            ' the copied delegate and cannot become a null invocation. PropertyChangedEvent is the
            ' hidden field VB creates behind the PropertyChanged event.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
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
        ''' OptionalField lets a SerializableAttribute formatter read a stream that lacks this
        ''' field; the field then keeps its default instead of failing. The DataMember on DateFrom
        ''' is not IsRequired either, so a missing element gives Date.MinValue there too.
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
        ''' A missing Status arrives as the zero value of EnumStatus, whatever that enum defines for
        ''' 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusField As EnumStatus
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TimeCompleteField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private _IDField As Integer
        
        ''' <summary>
        ''' Browsable(false) hides ExtensionData from property grids and designers. It carries no
        ''' DataMember, so it is never written as a named member of its own.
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
        Public Property DateFrom() As Date
            Get
                Return Me.DateFromField
            End Get
            Set
                ' Date.Equals compares ticks and ignores Kind. A value with the same ticks but a
                ' different Kind counts as equal, so it is not stored and raises nothing.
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
                If (Me.TimeCompleteField.Equals(value) <> true) Then
                    Me.TimeCompleteField = value
                    Me.RaisePropertyChanged("TimeComplete")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With no explicit Name, the wire element name is the property name, leading underscore
        ''' included. Members without Order are written in ordinal name order, which puts _ID after
        ''' TimeComplete, so renaming a property changes both its element name and its position.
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
            ' Same local copy of the handler as in ServerExternalTableWrapper, for the same
            ' reason.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ImageWords", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Public Class ImageWords
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConfidenceField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HeightField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LeftField As Integer
        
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
                ' Integer.Equals compares by value, so assigning the current Confidence again
                ' stores nothing and raises no event; the other Integer setters in this class
                ' follow the same rule.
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
                If (Me.WordIDField.Equals(value) <> true) Then
                    Me.WordIDField = value
                    Me.RaisePropertyChanged("WordID")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local copy of the handler as in ServerExternalTableWrapper, for the same
            ' reason.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="tblProjectTemplate", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer"),  _
     System.SerializableAttribute()>  _
    Public Class tblProjectTemplate
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentTypeIdField As Integer
        
        ''' <summary>
        ''' HasChanges is a DataMember, so its value is sent with the record rather than staying on
        ''' the client.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HasChangesField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIdField As Integer
        
        ''' <summary>
        ''' A missing TemplateImage element leaves this field as Nothing, not an empty array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TemplateImageField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TitleField As String
        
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
                ' Same reference rule as for strings: writing new bytes into the existing
                ' TemplateImage array raises nothing, while assigning a copy with identical bytes
                ' does raise.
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
                If (Object.ReferenceEquals(Me.TitleField, value) <> true) Then
                    Me.TitleField = value
                    Me.RaisePropertyChanged("Title")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local copy of the handler as in ServerExternalTableWrapper, for the same
            ' reason.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPdfWithCount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPdfWithCountRequest
        
        ''' <summary>
        ''' The Order values 0 to 5 set the element sequence inside the GetPdfWithCount wrapper.
        ''' Reordering the fields in this class has no effect on the wire, but changing an Order
        ''' value does.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public IndexID As Integer
        
        ''' <summary>
        ''' Images, Pages, ImageError and pageError are sent in the request and also come back as
        ''' members of GetPdfWithCountResponse. Read the results from the response object; the call
        ''' does not write them back into this request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Images As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Pages As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public ImageError As Integer
        
        ''' <summary>
        ''' XML element names are case-sensitive, so the lower-case p in pageError is part of the
        ''' contract and must stay as it is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public pageError As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public Path As String
        
        ''' <summary>
        ''' WCF creates the incoming message through this public parameterless constructor and then
        ''' sets the fields, so the constructor has to remain and stay free of work that depends on
        ''' field values.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments map one-to-one onto the body members; the wire order comes from the Order
        ''' values, not from the parameter order here.
        ''' </summary>
        Public Sub New(ByVal IndexID As Integer, ByVal Images As Integer, ByVal Pages As Integer, ByVal ImageError As Integer, ByVal pageError As Integer, ByVal Path As String)
            MyBase.New
            Me.IndexID = IndexID
            Me.Images = Images
            Me.Pages = Pages
            Me.ImageError = ImageError
            Me.pageError = pageError
            Me.Path = Path
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPdfWithCountResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPdfWithCountResponse
        
        ''' <summary>
        ''' GetPdfWithCountResult comes first in the response wrapper, followed by the same four
        ''' counts that were sent in the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetPdfWithCountResult As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Images As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Pages As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public ImageError As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public pageError As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetPdfWithCountResult As String, ByVal Images As Integer, ByVal Pages As Integer, ByVal ImageError As Integer, ByVal pageError As Integer)
            MyBase.New
            Me.GetPdfWithCountResult = GetPdfWithCountResult
            Me.Images = Images
            Me.Pages = Pages
            Me.ImageError = ImageError
            Me.pageError = pageError
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexObjects", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetIndexObjectsRequest
        
        ''' <summary>
        ''' The lower-case projectId is the element name in this message, while
        ''' GetImagesAsPDFRequest uses ProjectID; each spelling must match its own operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public projectId As Integer
        
        ''' <summary>
        ''' DataContractSerializer writes Nothing as a nil element and an empty array as an empty
        ''' element, so the two are distinct on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public fieldValues() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public documentSize As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public machineName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public address As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public Filename As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String, ByVal Filename As String)
            MyBase.New
            Me.projectId = projectId
            Me.fieldValues = fieldValues
            Me.documentSize = documentSize
            Me.machineName = machineName
            Me.address = address
            Me.Filename = Filename
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexObjectsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetIndexObjectsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetIndexObjectsResult As String
        
        ''' <summary>
        ''' Filename is a member of both GetIndexObjectsRequest and this response. After the call,
        ''' this response copy is the value the server sent back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Filename As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetIndexObjectsResult As String, ByVal Filename As String)
            MyBase.New
            Me.GetIndexObjectsResult = GetIndexObjectsResult
            Me.Filename = Filename
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexImagesAsPDF", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetIndexImagesAsPDFRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Index As Index
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public documentSize As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public machineName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public address As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public Filename As String
        
        ''' <summary>
        ''' Delete is capitalised here while GetImagesAsPDFRequest uses lower-case delete; each name
        ''' must match the element of its own operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public Delete As Boolean
        
        ''' <summary>
        ''' WCF uses this parameterless constructor when reading the message, so Delete starts as
        ''' False until the body sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Index As Index, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String, ByVal Filename As String, ByVal Delete As Boolean)
            MyBase.New
            Me.Index = Index
            Me.documentSize = documentSize
            Me.machineName = machineName
            Me.address = address
            Me.Filename = Filename
            Me.Delete = Delete
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexImagesAsPDFResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetIndexImagesAsPDFResponse
        
        ''' <summary>
        ''' GetIndexImagesAsPDFResult precedes Filename in the response wrapper because of its lower
        ''' Order value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetIndexImagesAsPDFResult As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Filename As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetIndexImagesAsPDFResult As String, ByVal Filename As String)
            MyBase.New
            Me.GetIndexImagesAsPDFResult = GetIndexImagesAsPDFResult
            Me.Filename = Filename
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetImagesAsPDF", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetImagesAsPDFRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ProjectID As Integer
        
        ''' <summary>
        ''' Images here is an array of Integer, unlike the single Integer of the same name in
        ''' GetPdfWithCountRequest. The two belong to different messages and share only the name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Images() As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public documentSize As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public machineName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public address As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public Filename As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public delete As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ProjectID As Integer, ByVal Images() As Integer, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String, ByVal Filename As String, ByVal delete As Boolean)
            MyBase.New
            Me.ProjectID = ProjectID
            Me.Images = Images
            Me.documentSize = documentSize
            Me.machineName = machineName
            Me.address = address
            Me.Filename = Filename
            Me.delete = delete
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetImagesAsPDFResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetImagesAsPDFResponse
        
        ''' <summary>
        ''' As in the other PDF responses, the result string has Order 0 and the returned Filename
        ''' has Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetImagesAsPDFResult As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Filename As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetImagesAsPDFResult As String, ByVal Filename As String)
            MyBase.New
            Me.GetImagesAsPDFResult = GetImagesAsPDFResult
            Me.Filename = Filename
        End Sub
    End Class
    
End Namespace
