Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics


Namespace InformationService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateIndexFlagBarcode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateIndexFlagBarcodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public index As Index
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public owner As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public machineName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public lockNewIndex As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters match the body Order values 0 to 3, so this argument order is the wire order.
        ''' Change the Order attributes and this signature together.
        ''' </summary>
        Public Sub New(ByVal index As Index, ByVal owner As String, ByVal machineName As String, ByVal lockNewIndex As Boolean)
            MyBase.New
            Me.index = index
            Me.owner = owner
            Me.machineName = machineName
            Me.lockNewIndex = lockNewIndex
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateIndexFlagBarcodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateIndexFlagBarcodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public UpdateIndexFlagBarcodeResult As Index
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public index As Index
        
        ''' <summary>
        ''' Lets a response object exist before any field is set. Members stay Nothing until they
        ''' are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply carries index as a second body member next to the returned Index. After the
        ''' update, the caller can read both values from the reply.
        ''' </summary>
        Public Sub New(ByVal UpdateIndexFlagBarcodeResult As Index, ByVal index As Index)
            MyBase.New
            Me.UpdateIndexFlagBarcodeResult = UpdateIndexFlagBarcodeResult
            Me.index = index
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PerformImageAudit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class PerformImageAuditRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public projectId As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public imageId As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public type As ImageAuditType
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public auditId As Integer
        
        ''' <summary>
        ''' Using this constructor leaves projectId, imageId and auditId at 0 and type at its
        ''' default value. Set each one before sending, because nothing here checks them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three of the four parameters are Integers, so passing projectId, imageId and auditId in
        ''' the wrong order compiles without any warning.
        ''' </summary>
        Public Sub New(ByVal projectId As Integer, ByVal imageId As Integer, ByVal type As ImageAuditType, ByVal auditId As Integer)
            MyBase.New
            Me.projectId = projectId
            Me.imageId = imageId
            Me.type = type
            Me.auditId = auditId
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PerformImageAuditResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class PerformImageAuditResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public PerformImageAuditResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public auditId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' auditId comes back in its own member, next to the Boolean result. Read it from the
        ''' reply, because it is separate from the request's auditId.
        ''' </summary>
        Public Sub New(ByVal PerformImageAuditResult As Boolean, ByVal auditId As Integer)
            MyBase.New
            Me.PerformImageAuditResult = PerformImageAuditResult
            Me.auditId = auditId
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LockIndex", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LockIndexRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public index As Index
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public owner As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public machineName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public fake As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public modifyTimeStampOnLock As Boolean
        
        ''' <summary>
        ''' With this constructor, index, owner and machineName stay Nothing and both flags stay
        ''' False until they are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the body Order values 0 to 4. fake and modifyTimeStampOnLock are
        ''' adjacent Booleans, so swapping them still compiles but sends the two flags reversed.
        ''' </summary>
        Public Sub New(ByVal index As Index, ByVal owner As String, ByVal machineName As String, ByVal fake As Boolean, ByVal modifyTimeStampOnLock As Boolean)
            MyBase.New
            Me.index = index
            Me.owner = owner
            Me.machineName = machineName
            Me.fake = fake
            Me.modifyTimeStampOnLock = modifyTimeStampOnLock
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LockIndexResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LockIndexResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public LockIndexResult As LockStatus
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public index As Index
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Alongside the LockStatus result, the reply returns the index as it came back from the
        ''' server. Read the index from here after the lock attempt.
        ''' </summary>
        Public Sub New(ByVal LockIndexResult As LockStatus, ByVal index As Index)
            MyBase.New
            Me.LockIndexResult = LockIndexResult
            Me.index = index
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LockIndexById", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LockIndexByIdRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public indexId As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public owner As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public machineName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public fake As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public modifyTimeStampOnLock As Boolean
        
        ''' <summary>
        ''' Leaves indexId at 0 and both flags at False. Set each field before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same order as LockIndexRequest with indexId in place of index. The two trailing Booleans
        ''' can be swapped without a compile error, so pass them in Order 3 then 4.
        ''' </summary>
        Public Sub New(ByVal indexId As Integer, ByVal owner As String, ByVal machineName As String, ByVal fake As Boolean, ByVal modifyTimeStampOnLock As Boolean)
            MyBase.New
            Me.indexId = indexId
            Me.owner = owner
            Me.machineName = machineName
            Me.fake = fake
            Me.modifyTimeStampOnLock = modifyTimeStampOnLock
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LockIndexByIdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LockIndexByIdResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public LockIndexByIdResult As LockStatus
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public indexId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' indexId is returned next to the LockStatus, so each reply names the index it refers to.
        ''' </summary>
        Public Sub New(ByVal LockIndexByIdResult As LockStatus, ByVal indexId As Integer)
            MyBase.New
            Me.LockIndexByIdResult = LockIndexByIdResult
            Me.indexId = indexId
        End Sub
    End Class
End Namespace
