' Serializable data-contract base type that other contract types derive from. The KnownType
' attributes name BusinessObject, Image and two related types, so the DataContractSerializer can
' resolve them wherever a DataObject is declared. Members the contract does not define are kept in
' ExtensionData through IExtensibleDataObject. Derived classes announce property changes through
' RaisePropertyChanged.
Imports System.Runtime.Serialization
Imports System.ComponentModel

Namespace ActionService
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Runtime.Serialization.DataContractAttribute(Name:="DataObject", [Namespace]:="http://schemas.datacontract.org/2004/07/BusinessObjects"),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BusinessObject)),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BusinessObjectOfImageanyTypeoUHnjZHu)),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(BusinessObjectWithIdOfImageanyTypeoUHnjZHu)),
     System.Runtime.Serialization.KnownTypeAttribute(GetType(Image))>
    Partial Public Class DataObject
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized keeps this field out of formatter serialization under
        ''' SerializableAttribute; the data-contract serializer reaches it through the ExtensionData
        ''' property instead.
        ''' </summary>
        <System.NonSerialized()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' VB's RaiseEvent does nothing when no handler is attached, so callers need no Nothing
        ''' check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
