Option Strict On
Option Explicit On

Imports System

Namespace ManagementService
    
    ''' <summary>
    ''' The reply body is one wrapper element named SaveExternalDataStoreResponse in the tempuri.org
    ''' namespace, holding the members below in Order. Changing names, namespace or Order stops the
    ''' reply from matching what the server sends.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveExternalDataStoreResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveExternalDataStoreResponse
        
        ''' <summary>
        ''' With no Name given, the field name is the XML element name, so renaming this field
        ''' changes the wire format.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveExternalDataStoreResult As Boolean
        
        ''' <summary>
        ''' Order 1 puts the saved definition after the success flag inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public dataStore As ExternalDataStore
        
        ''' <summary>
        ''' Lets WCF create the reply before it fills the body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveExternalDataStoreResult As Boolean, ByVal dataStore As ExternalDataStore)
            MyBase.New
            ' Parameters share the field names, so Me. is needed to reach the fields.
            Me.SaveExternalDataStoreResult = SaveExternalDataStoreResult
            Me.dataStore = dataStore
        End Sub
    End Class
    
    ''' <summary>
    ''' Same wrapped layout as SaveExternalDataStoreResponse, for a saved table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveExternalTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveExternalTableResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveExternalTableResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public externalTable As ExternalTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveExternalTableResult As Boolean, ByVal externalTable As ExternalTable)
            MyBase.New
            Me.SaveExternalTableResult = SaveExternalTableResult
            Me.externalTable = externalTable
        End Sub
    End Class
    
    ''' <summary>
    ''' Same wrapped layout, for a saved table column.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveExternalTableColumnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveExternalTableColumnResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveExternalTableColumnResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public externalColumn As ExternalTableColumn
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveExternalTableColumnResult As Boolean, ByVal externalColumn As ExternalTableColumn)
            MyBase.New
            Me.SaveExternalTableColumnResult = SaveExternalTableColumnResult
            Me.externalColumn = externalColumn
        End Sub
    End Class
End Namespace
