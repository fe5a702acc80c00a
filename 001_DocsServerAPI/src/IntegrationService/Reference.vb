' Defines the client side of a remote integration service: two serializable value types carrying
' an image record and an index record, and a proxy class whose methods send them to the service or
' fetch them from it. Callers build a record, set its properties, and pass it with a project name
' and label to a Publish method, which returns the service's Integer result. ReadImageQue and
' ReadIndexQue take only a project name and return one record. Every proxy method hands its
' arguments unchanged to the channel held by ClientBase, so the contract interface and the data
' contract names must match what the service exposes.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace IntegrationService
    
    ''' <summary>
    ''' Image record sent to PublishImage and returned by ReadImageQue. The service matches on the
    ''' DataContract Name and Namespace, not on the VB structure name, so changing those values
    ''' breaks the exchange while renaming the structure does not. Because it is a Structure, it is
    ''' copied on assignment and when passed ByVal, so setting a property on a copy leaves the
    ''' original unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IntegrationService.DocsIntegratorImage", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer"),  _
     System.SerializableAttribute()>  _
    Public Structure IntegrationServiceDocsIntegratorImage
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members received from the service that this contract does not declare, so they are
        ''' written back when the record is sent again; it is excluded from the binary serialization
        ''' enabled by Serializable.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization of a payload that lacks this member succeed,
        ''' leaving the default value, such as 0 here or Nothing for the string and array fields.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PathField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeField As IntegrationServicePublishType
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember puts the property on the wire under its own name, so renaming it changes the
        ''' contract the service sees.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ID() As Integer
            Get
                Return Me.IDField
            End Get
            Set
                ' Integer and enum fields use value equality, so assigning 5 over an existing 5
                ' leaves the field alone and raises no event.
                If (Me.IDField.Equals(value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IndexID() As Integer
            Get
                Return Me.IndexIDField
            End Get
            Set
                If (Me.IndexIDField.Equals(value) <> true) Then
                    Me.IndexIDField = value
                    Me.RaisePropertyChanged("IndexID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Path() As String
            Get
                Return Me.PathField
            End Get
            Set
                ' Strings are compared by reference, not content, so a new String with the same
                ' characters still counts as a change and raises PropertyChanged.
                If (Object.ReferenceEquals(Me.PathField, value) <> true) Then
                    Me.PathField = value
                    Me.RaisePropertyChanged("Path")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Type() As IntegrationServicePublishType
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
        
        ''' <summary>
        ''' Handlers are stored in the structure's own delegate field, so they travel with each copy
        ''' of the value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this after updating its field; the sender is a boxed copy of the
        ''' structure taken at that moment, so handlers cannot change the caller's value through it.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Structure
    
    ''' <summary>
    ''' Index record carrying a cabinet identifier and an array of field values; it is sent to
    ''' PublishIndex and returned by ReadIndexQue, with the same wire-name rule and copy behaviour
    ''' as the image record.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IntegrationService.DocsIntegratorIndex", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer"),  _
     System.SerializableAttribute()>  _
    Public Structure IntegrationServiceDocsIntegratorIndex
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IDCabinetField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeField As IntegrationServicePublishType
        
        ''' <summary>
        ''' Nothing when the member was absent on deserialization, so readers must allow for a
        ''' missing array as well as an empty one.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValuesField() As String
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IDCabinet() As Integer
            Get
                Return Me.IDCabinetField
            End Get
            Set
                If (Me.IDCabinetField.Equals(value) <> true) Then
                    Me.IDCabinetField = value
                    Me.RaisePropertyChanged("IDCabinet")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Type() As IntegrationServicePublishType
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
        Public Property Values() As String()
            Get
                Return Me.ValuesField
            End Get
            Set
                ' Arrays are compared by reference, so changing an element in place, as in
                ' Values(0) = "x", raises no event; the new content is only seen when the record
                ' is next sent.
                If (Object.ReferenceEquals(Me.ValuesField, value) <> true) Then
                    Me.ValuesField = value
                    Me.RaisePropertyChanged("Values")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Structure
    
    ''' <summary>
    ''' Proxy for the service contract. ClientBase opens the channel on first use of Channel, and
    ''' the client holds a communication object that the caller should close, or abort after a
    ''' fault, when done.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class IntegrationServiceClient
        Inherits System.ServiceModel.ClientBase(Of DocsServer_API.IntegrationService.IIntegrationService)
        Implements DocsServer_API.IntegrationService.IIntegrationService
        
        ''' <summary>
        ''' Uses the only endpoint configured for this contract in the application configuration;
        ''' ClientBase throws if there is none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from configuration, taking both its binding and its address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding from the named configuration entry but replaces its address with the
        ''' given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, so no configuration entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Blocks until the service replies. The Integer is whatever the service returns, passed
        ''' through unchecked, and service faults surface as exceptions from the channel.
        ''' </summary>
        Public Function PublishImage(ByVal value As DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorImage, ByVal projectName As String, ByVal Label As String) As Integer Implements DocsServer_API.IntegrationService.IIntegrationService.PublishImage
            Return MyBase.Channel.PublishImage(value, projectName, Label)
        End Function
        
        ''' <summary>
        ''' Returns the channel's Task without awaiting it, so failures appear when the Task is
        ''' awaited rather than at the call.
        ''' </summary>
        Public Function PublishImageAsync(ByVal value As DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorImage, ByVal projectName As String, ByVal Label As String) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.IntegrationService.IIntegrationService.PublishImageAsync
            Return MyBase.Channel.PublishImageAsync(value, projectName, Label)
        End Function
        
        ''' <summary>
        ''' Same forwarding as PublishImage, but for index records; the structure is serialized at
        ''' the call, so later changes to the caller's copy are not sent.
        ''' </summary>
        Public Function PublishIndex(ByVal value As DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorIndex, ByVal projectName As String, ByVal Label As String) As Integer Implements DocsServer_API.IntegrationService.IIntegrationService.PublishIndex
            Return MyBase.Channel.PublishIndex(value, projectName, Label)
        End Function
        
        Public Function PublishIndexAsync(ByVal value As DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorIndex, ByVal projectName As String, ByVal Label As String) As System.Threading.Tasks.Task(Of Integer) Implements DocsServer_API.IntegrationService.IIntegrationService.PublishIndexAsync
            Return MyBase.Channel.PublishIndexAsync(value, projectName, Label)
        End Function
        
        ''' <summary>
        ''' Returns one index record by value. Since the result is a Structure it is never Nothing,
        ''' and members absent from the reply keep their defaults, such as ID = 0.
        ''' </summary>
        Public Function ReadIndexQue(ByVal ProjectName As String) As DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorIndex Implements DocsServer_API.IntegrationService.IIntegrationService.ReadIndexQue
            Return MyBase.Channel.ReadIndexQue(ProjectName)
        End Function
        
        Public Function ReadIndexQueAsync(ByVal ProjectName As String) As System.Threading.Tasks.Task(Of DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorIndex) Implements DocsServer_API.IntegrationService.IIntegrationService.ReadIndexQueAsync
            Return MyBase.Channel.ReadIndexQueAsync(ProjectName)
        End Function
        
        ''' <summary>
        ''' Image counterpart of ReadIndexQue, likewise forwarded unchanged to the channel and
        ''' returned by value.
        ''' </summary>
        Public Function ReadImageQue(ByVal ProjectName As String) As DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorImage Implements DocsServer_API.IntegrationService.IIntegrationService.ReadImageQue
            Return MyBase.Channel.ReadImageQue(ProjectName)
        End Function
        
        Public Function ReadImageQueAsync(ByVal ProjectName As String) As System.Threading.Tasks.Task(Of DocsServer_API.IntegrationService.IntegrationServiceDocsIntegratorImage) Implements DocsServer_API.IntegrationService.IIntegrationService.ReadImageQueAsync
            Return MyBase.Channel.ReadImageQueAsync(ProjectName)
        End Function
    End Class
End Namespace
