' Defines five data contracts that travel under the DocumentServer contract namespaces: spool file
' entries, report templates, image payloads, stamps and lock results. Each class pairs private
' backing fields with public properties marked as data members, and the data contract serializer
' reads and writes those members under the stated contract names. Every setter first checks
' whether the incoming value differs from the stored one. Only then does it store the value and
' call the class's own RaisePropertyChanged, which fires PropertyChanged for bound listeners. Each
' class also keeps an ExtensionData object, so members it does not declare can be carried through
' a read-modify-write round trip. The classes share no state and need no call order.
Option Strict On
Option Explicit On

Imports System

Namespace InformationService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SpoolFile", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Partial Public Class SpoolFile
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members of an incoming message that this contract does not declare, so they can be
        ''' written back out unchanged. NonSerialized leaves this field out of runtime serialization
        ''' driven by SerializableAttribute, which covers the other fields.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets field-based deserialization accept a stream that lacks this field,
        ''' leaving it Nothing instead of failing. The same holds for every field marked this way
        ''' below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FilePathField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' Holds the zero value of SpoolFileStatus until it is set or read from a message.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusField As SpoolFileStatus
        
        ''' <summary>
        ''' The serializer fills this while reading and consults it while writing. EditorBrowsable
        ''' Advanced hides it from ordinary member lists.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Assigning replaces any stored unknown members. Assigning Nothing drops them, so
                ' they are not written back on the next send.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Name is given, so the member is called FilePath on the wire; renaming the property
        ''' changes the contract.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FilePath() As String
            Get
                Return Me.FilePathField
            End Get
            Set
                ' Strings compare by reference, not by text. Setting the same instance, or Nothing
                ' over Nothing, raises nothing. A different instance with identical text, such as
                ' one read back from a message, is still stored and still raises the event.
                If (Object.ReferenceEquals(Me.FilePathField, value) <> true) Then
                    Me.FilePathField = value
                    Me.RaisePropertyChanged("FilePath")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me.IdField
            End Get
            Set
                ' Value types compare with Equals, so repeating the current number does nothing.
                ' For example, with Id at 0, setting 5 raises "Id", setting 5 again raises
                ' nothing, and setting 0 on a fresh object raises nothing either.
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Status() As SpoolFileStatus
            Get
                Return Me.StatusField
            End Get
            Set
                ' An enum compares by its underlying value, so assigning the status it already
                ' holds raises no event.
                If (Me.StatusField.Equals(value) <> true) Then
                    Me.StatusField = value
                    Me.RaisePropertyChanged("Status")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The setters raise this event through RaisePropertyChanged, each passing its property's
        ''' own name as the changed property.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the event's implicit backing delegate into a local first. A handler removed
            ' on another thread between the check and the call then cannot leave a null delegate
            ' to invoke.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the change simply goes unreported.
            If (Not (propertyChangedHandler) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread after the field already holds
                ' the new value, so a handler that reads the property sees the update.
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportTemplate", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ReportTemplate
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Byte arrays are stored as given, with no copy made, so the caller and this object share
        ''' one array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BackgroundImageField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormatDefinitionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' This is a separate array from BackgroundImage; nothing here ties the two together or
        ''' keeps them in step.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OriginalBackgroundImageField() As Byte
        
        ''' <summary>
        ''' Zero is both the default and a storable value, so the property cannot tell "unset" from
        ''' 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProjectIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SampleTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TemplateDefinitionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TitleField As String
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BackgroundImage() As Byte()
            Get
                Return Me.BackgroundImageField
            End Get
            Set
                ' Array comparison is by identity. Changing bytes inside the held array raises no
                ' event, while assigning a new array with the same bytes does: img(0) = 1 on the
                ' held array is silent, but BackgroundImage = CType(img.Clone(), Byte()) raises
                ' "BackgroundImage".
                If (Object.ReferenceEquals(Me.BackgroundImageField, value) <> true) Then
                    Me.BackgroundImageField = value
                    Me.RaisePropertyChanged("BackgroundImage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FormatDefinition() As String
            Get
                Return Me.FormatDefinitionField
            End Get
            Set
                ' Same reference test as the other strings, so replacing the definition with an
                ' equal but newly built string still notifies listeners.
                If (Object.ReferenceEquals(Me.FormatDefinitionField, value) <> true) Then
                    Me.FormatDefinitionField = value
                    Me.RaisePropertyChanged("FormatDefinition")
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
        Public Property OriginalBackgroundImage() As Byte()
            Get
                Return Me.OriginalBackgroundImageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OriginalBackgroundImageField, value) <> true) Then
                    Me.OriginalBackgroundImageField = value
                    Me.RaisePropertyChanged("OriginalBackgroundImage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProjectId() As Integer
            Get
                Return Me.ProjectIdField
            End Get
            Set
                ' Equals on Integer means only a different number is stored and announced; a
                ' ProjectId of 0 set on a fresh object raises nothing.
                If (Me.ProjectIdField.Equals(value) <> true) Then
                    Me.ProjectIdField = value
                    Me.RaisePropertyChanged("ProjectId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SampleText() As String
            Get
                Return Me.SampleTextField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SampleTextField, value) <> true) Then
                    Me.SampleTextField = value
                    Me.RaisePropertyChanged("SampleText")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TemplateDefinition() As String
            Get
                Return Me.TemplateDefinitionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TemplateDefinitionField, value) <> true) Then
                    Me.TemplateDefinitionField = value
                    Me.RaisePropertyChanged("TemplateDefinition")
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
            ' Same pattern as in SpoolFile: the delegate is read once, then checked and invoked
            ' from the local copy.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ImageBytes", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ImageBytes
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike the other four classes, this contract's namespace is DocumentServer without
        ''' ".Information". Keep it matching the sender, or the serializer will not match the
        ''' incoming elements to this type.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnchorNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DownloadUrlField As String
        
        ''' <summary>
        ''' Backs ImageBytesMember, which travels on the wire under the element name ImageBytes.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ImageBytesMemberField() As Byte
        
        ''' <summary>
        ''' IsImage, IsPdf and IsTifImage are independent flags. Nothing here keeps them exclusive,
        ''' so all three may be True or all may be False, and each is False when absent from a
        ''' message.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsImageField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsPdfField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsTifImageField As Boolean
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AnchorName() As String
            Get
                Return Me.AnchorNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AnchorNameField, value) <> true) Then
                    Me.AnchorNameField = value
                    Me.RaisePropertyChanged("AnchorName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DownloadUrl() As String
            Get
                Return Me.DownloadUrlField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DownloadUrlField, value) <> true) Then
                    Me.DownloadUrlField = value
                    Me.RaisePropertyChanged("DownloadUrl")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Name maps this property to the ImageBytes element, so the wire name and the property
        ''' name differ. The setter's notification still uses the property name ImageBytesMember,
        ''' which is the name binding listeners must watch.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Name:="ImageBytes")>  _
        Public Property ImageBytesMember() As Byte()
            Get
                Return Me.ImageBytesMemberField
            End Get
            Set
                ' Identity comparison again: refilling the current byte array in place sends no
                ' notification.
                If (Object.ReferenceEquals(Me.ImageBytesMemberField, value) <> true) Then
                    Me.ImageBytesMemberField = value
                    Me.RaisePropertyChanged("ImageBytesMember")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsImage() As Boolean
            Get
                Return Me.IsImageField
            End Get
            Set
                ' Boolean Equals means toggling to the same state is silent; only a real change
                ' from False to True, or back, raises "IsImage".
                If (Me.IsImageField.Equals(value) <> true) Then
                    Me.IsImageField = value
                    Me.RaisePropertyChanged("IsImage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsPdf() As Boolean
            Get
                Return Me.IsPdfField
            End Get
            Set
                If (Me.IsPdfField.Equals(value) <> true) Then
                    Me.IsPdfField = value
                    Me.RaisePropertyChanged("IsPdf")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsTifImage() As Boolean
            Get
                Return Me.IsTifImageField
            End Get
            Set
                If (Me.IsTifImageField.Equals(value) <> true) Then
                    Me.IsTifImageField = value
                    Me.RaisePropertyChanged("IsTifImage")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' As in the other classes, the local copy guards the invocation against a concurrent
            ' unsubscribe.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Stamp", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Stamp
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdField As Integer
        
        ''' <summary>
        ''' IsUserStamp and UserId are stored independently; nothing here enforces a UserId when the
        ''' flag is True or clears it when False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsUserStampField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As Integer
        
        ''' <summary>
        ''' Holds an integer that defaults to 0 when the message omits it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValueField As Integer
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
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
                ' Reference comparison, so Nothing over Nothing is silent while any new string
                ' instance notifies.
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
                If (Me.IdField.Equals(value) <> true) Then
                    Me.IdField = value
                    Me.RaisePropertyChanged("Id")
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
                ' Inside this setter the unqualified value is the setter's implicit parameter, not
                ' the Value property, because the parameter shadows the property name. Keep that
                ' in mind when renaming either one.
                If (Me.ValueField.Equals(value) <> true) Then
                    Me.ValueField = value
                    Me.RaisePropertyChanged("Value")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same delegate-copy pattern as the classes above.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LockStatus", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information"),  _
     System.SerializableAttribute()>  _
    Partial Public Class LockStatus
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' MachineName and Owner are plain strings filled from the message. Either may be Nothing
        ''' when the sender omits it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MachineNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OwnerField As String
        
        ''' <summary>
        ''' Success and WasModifiedInTheMeantime are separate flags, both False when absent. A
        ''' caller must read both, since nothing here derives one from the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WasModifiedInTheMeantimeField As Boolean
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MachineName() As String
            Get
                Return Me.MachineNameField
            End Get
            Set
                ' Reference comparison, as in every string setter in this set of contracts.
                If (Object.ReferenceEquals(Me.MachineNameField, value) <> true) Then
                    Me.MachineNameField = value
                    Me.RaisePropertyChanged("MachineName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Owner() As String
            Get
                Return Me.OwnerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OwnerField, value) <> true) Then
                    Me.OwnerField = value
                    Me.RaisePropertyChanged("Owner")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property WasModifiedInTheMeantime() As Boolean
            Get
                Return Me.WasModifiedInTheMeantimeField
            End Get
            Set
                ' A Boolean change is announced only when the stored flag actually flips.
                If (Me.WasModifiedInTheMeantimeField.Equals(value) <> true) Then
                    Me.WasModifiedInTheMeantimeField = value
                    Me.RaisePropertyChanged("WasModifiedInTheMeantime")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the event delegate once so the null check and the call see the same subscriber
            ' list.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
