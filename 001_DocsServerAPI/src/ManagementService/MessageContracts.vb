Option Strict On
Option Explicit On

Imports System

Namespace ManagementService

    ''' <summary>
    ''' The request body is one wrapper element named SaveProject in the tempuri.org namespace, holding the members below in Order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveProject", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveProjectRequest
        
        ''' <summary>
        ''' The project element comes first inside the wrapper. Its element name is taken from this
        ''' field because the attribute gives no Name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public project As Project
        
        ''' <summary>
        ''' pathsUpdated goes second, at Order 1. As a Boolean it cannot be Nothing, so it is
        ''' written as false when the caller never set it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public pathsUpdated As Boolean
        
        ''' <summary>
        ''' Leaves project as Nothing and pathsUpdated as False. Both fields are public, so a caller
        ''' can fill them in afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Puts both arguments into the fields as given, with no check that project is not Nothing.
        ''' </summary>
        Public Sub New(ByVal project As Project, ByVal pathsUpdated As Boolean)
            MyBase.New
            Me.project = project
            Me.pathsUpdated = pathsUpdated
        End Sub
    End Class
    
    ''' <summary>
    ''' Same wrapped layout as the request. The members come back holding what the server saved.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveProjectResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveProjectResponse
        
        ''' <summary>
        ''' This project is read from the reply message, so the server's changes appear here and not
        ''' in the object that was sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public project As Project
        
        ''' <summary>
        ''' The flag returns at Order 1 too, so the server's value of pathsUpdated is read here
        ''' rather than from the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public pathsUpdated As Boolean
        
        ''' <summary>
        ''' Both members start at their defaults, Nothing and False, until the reply body is read
        ''' into them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order, project then pathsUpdated, follows the wire Order of the two
        ''' members.
        ''' </summary>
        Public Sub New(ByVal project As Project, ByVal pathsUpdated As Boolean)
            MyBase.New
            Me.project = project
            Me.pathsUpdated = pathsUpdated
        End Sub
    End Class
    
    ''' <summary>
    ''' Every request and reply class in this file is marked DebuggerStepThrough, so the debugger
    ''' steps over their constructors. SaveUserRequest wraps one user element at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveUserRequest
        
        ''' <summary>
        ''' The field name user is the element name, so renaming it breaks the match with the
        ''' server's SaveUser operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public user As User
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given user without checking it for Nothing.
        ''' </summary>
        Public Sub New(ByVal user As User)
            MyBase.New
            Me.user = user
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply uses its own wrapper, SaveUserResponse, and holds one user member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveUserResponse
        
        ''' <summary>
        ''' After the call, read the user from here. The request's user object is not updated by the
        ''' reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public user As User
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal user As User)
            MyBase.New
            Me.user = user
        End Sub
    End Class
    
    ''' <summary>
    ''' Same one-member layout as SaveUserRequest, with the element named group.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveGroupRequest
        
        ''' <summary>
        ''' group is the wrapper's only member, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public group As Group
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given group as is. A Nothing argument is accepted.
        ''' </summary>
        Public Sub New(ByVal group As Group)
            MyBase.New
            Me.group = group
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply returns a single group member inside the SaveGroupResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveGroupResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public group As Group
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal group As Group)
            MyBase.New
            Me.group = group
        End Sub
    End Class
    
    ''' <summary>
    ''' SaveStamp uses the same one-member request layout, with the element named stamp.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveStamp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveStampRequest
        
        ''' <summary>
        ''' The element name stamp comes from this field, not from the Stamp type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public stamp As Stamp
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal stamp As Stamp)
            MyBase.New
            Me.stamp = stamp
        End Sub
    End Class
    
    ''' <summary>
    ''' The stamp comes back in its own wrapper. After the call, read it from here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveStampResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveStampResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public stamp As Stamp
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal stamp As Stamp)
            MyBase.New
            Me.stamp = stamp
        End Sub
    End Class
    
    ''' <summary>
    ''' One-member request whose element is named documentType after the field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDocumentType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveDocumentTypeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public documentType As DocumentType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal documentType As DocumentType)
            MyBase.New
            Me.documentType = documentType
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply has the same single member, documentType, at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDocumentTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveDocumentTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public documentType As DocumentType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal documentType As DocumentType)
            MyBase.New
            Me.documentType = documentType
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has one member, documentTab, but its reply carries two.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDocumentTab", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveDocumentTabRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public documentTab As DocumentTab
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal documentTab As DocumentTab)
            MyBase.New
            Me.documentTab = documentTab
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply holds two DocumentTab members: SaveDocumentTabResult for the operation's return
    ''' value, and documentTab for the argument passed back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDocumentTabResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveDocumentTabResponse
        
        ''' <summary>
        ''' The return value comes first at Order 0. Its element name is the field name,
        ''' SaveDocumentTabResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveDocumentTabResult As DocumentTab
        
        ''' <summary>
        ''' documentTab follows at Order 1. It is read into an object separate from
        ''' SaveDocumentTabResult, so the two can hold different values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public documentTab As DocumentTab
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches the wire order: the return value first, then the documentTab
        ''' passed back.
        ''' </summary>
        Public Sub New(ByVal SaveDocumentTabResult As DocumentTab, ByVal documentTab As DocumentTab)
            MyBase.New
            Me.SaveDocumentTabResult = SaveDocumentTabResult
            Me.documentTab = documentTab
        End Sub
    End Class
    
    ''' <summary>
    ''' One-member request whose element is named field, after this class's field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveField", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveFieldRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public field As Field
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal field As Field)
            MyBase.New
            Me.field = field
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply holds the field as the server returned it, in the SaveFieldResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveFieldResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveFieldResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public field As Field
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal field As Field)
            MyBase.New
            Me.field = field
        End Sub
    End Class
    
    ''' <summary>
    ''' One-member request carrying indexType at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveIndexType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveIndexTypeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public indexType As IndexType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal indexType As IndexType)
            MyBase.New
            Me.indexType = indexType
        End Sub
    End Class
    
    ''' <summary>
    ''' indexType comes back in the SaveIndexTypeResponse wrapper under the same element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveIndexTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveIndexTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public indexType As IndexType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal indexType As IndexType)
            MyBase.New
            Me.indexType = indexType
        End Sub
    End Class
    
    ''' <summary>
    ''' One-member request carrying specification at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSpecification", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveSpecificationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public specification As Specification
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal specification As Specification)
            MyBase.New
            Me.specification = specification
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply returns specification under the same element name as the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSpecificationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveSpecificationResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public specification As Specification
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal specification As Specification)
            MyBase.New
            Me.specification = specification
        End Sub
    End Class
    
    ''' <summary>
    ''' The member is named watermark while its type is WatermarkOptions. The element on the wire is
    ''' watermark.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveWatermarkOption", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveWatermarkOptionRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public watermark As WatermarkOptions
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal watermark As WatermarkOptions)
            MyBase.New
            Me.watermark = watermark
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries watermark back at Order 0 under the same field name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveWatermarkOptionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveWatermarkOptionResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public watermark As WatermarkOptions
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal watermark As WatermarkOptions)
            MyBase.New
            Me.watermark = watermark
        End Sub
    End Class
    
    ''' <summary>
    ''' The element is named project, as in SaveProjectRequest, but it holds a MultiProject. The
    ''' SaveMultiProject wrapper keeps the two requests apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveMultiProject", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveMultiProjectRequest
        
        ''' <summary>
        ''' Unlike SaveProjectRequest, no pathsUpdated member follows project.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public project As MultiProject
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal project As MultiProject)
            MyBase.New
            Me.project = project
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply holds a single project member of type MultiProject.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveMultiProjectResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveMultiProjectResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public project As MultiProject
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal project As MultiProject)
            MyBase.New
            Me.project = project
        End Sub
    End Class
    
    ''' <summary>
    ''' One-member request whose element is named instruction, not after the DispositionInstruction
    ''' type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDispositionInstruction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveDispositionInstructionRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public instruction As DispositionInstruction
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal instruction As DispositionInstruction)
            MyBase.New
            Me.instruction = instruction
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply returns instruction under the same element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDispositionInstructionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveDispositionInstructionResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public instruction As DispositionInstruction
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal instruction As DispositionInstruction)
            MyBase.New
            Me.instruction = instruction
        End Sub
    End Class
    
    ''' <summary>
    ''' The member is named category and holds a RecordCategory.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveRecordCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveRecordCategoryRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public category As RecordCategory
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal category As RecordCategory)
            MyBase.New
            Me.category = category
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply returns category at Order 0 in its own wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveRecordCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveRecordCategoryResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public category As RecordCategory
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal category As RecordCategory)
            MyBase.New
            Me.category = category
        End Sub
    End Class
    
    ''' <summary>
    ''' The request holds one dataStore member. Its reply, SaveExternalDataStoreResponse, puts a
    ''' Boolean result ahead of the data store.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveExternalDataStore", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveExternalDataStoreRequest
        
        ''' <summary>
        ''' dataStore is the element name, and it matches the member name in the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public dataStore As ExternalDataStore
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dataStore As ExternalDataStore)
            MyBase.New
            Me.dataStore = dataStore
        End Sub
    End Class
    
    ''' <summary>
    ''' One-member request for a table. SaveExternalTableResponse pairs it with a Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveExternalTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveExternalTableRequest
        
        ''' <summary>
        ''' externalTable sits at Order 0 here but at Order 1 in the reply, after the result flag.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public externalTable As ExternalTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal externalTable As ExternalTable)
            MyBase.New
            Me.externalTable = externalTable
        End Sub
    End Class
    
    ''' <summary>
    ''' One-member request for a column. The element is named externalColumn, not after the
    ''' ExternalTableColumn type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveExternalTableColumn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveExternalTableColumnRequest
        
        ''' <summary>
        ''' externalColumn is at Order 0 here and at Order 1 in SaveExternalTableColumnResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public externalColumn As ExternalTableColumn
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal externalColumn As ExternalTableColumn)
            MyBase.New
            Me.externalColumn = externalColumn
        End Sub
    End Class
    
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
        
        ''' <summary>
        ''' Arguments follow the wire Order: result flag first, then the data store.
        ''' </summary>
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
        
        ''' <summary>
        ''' SaveExternalTableResult is False until set, so a reply built with the parameterless
        ''' constructor reads False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveExternalTableResult As Boolean
        
        ''' <summary>
        ''' externalTable comes second at Order 1, after the result flag.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public externalTable As ExternalTable
        
        ''' <summary>
        ''' Leaves the flag False and externalTable as Nothing until the body is read in.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order, result then table, follows the wire Order of the two members.
        ''' </summary>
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
        
        ''' <summary>
        ''' This Boolean is element 0 of the wrapper and defaults to False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SaveExternalTableColumnResult As Boolean
        
        ''' <summary>
        ''' externalColumn follows the flag at Order 1. Its element name is the field name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public externalColumn As ExternalTableColumn
        
        ''' <summary>
        ''' Leaves the flag False and externalColumn as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result flag and the column in wire order, with no check on either argument.
        ''' </summary>
        Public Sub New(ByVal SaveExternalTableColumnResult As Boolean, ByVal externalColumn As ExternalTableColumn)
            MyBase.New
            Me.SaveExternalTableColumnResult = SaveExternalTableColumnResult
            Me.externalColumn = externalColumn
        End Sub
    End Class
    
End Namespace
