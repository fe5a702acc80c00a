' Defines the wrapped SOAP request and response messages that WCF exchanges with an information
' service for these operations: updating an index flag by barcode, auditing an image, locking an
' index by object or by id, building PDFs with counts, and fetching index objects. Each operation
' pairs a Request class, whose public fields become the body elements sent, with a Response class
' whose first field holds the operation result and whose later fields carry values the service
' sends back under the same names as request fields. The runtime writes each body in ascending
' Order inside a wrapper element named by WrapperName in the tempuri.org namespace, so field
' names, Order values and namespaces must match the service exactly. The classes hold no logic,
' and constructors only copy arguments into fields. Option Strict Off allows implicit narrowing
' conversions and late binding anywhere in the file.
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
        
        ''' <summary>
        ''' Leaves every field at its default (index, owner and machineName Nothing, lockNewIndex
        ''' False), so a caller using this form must set each field before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters map one-to-one onto body members Order 0 to 3, so the argument order here is
        ''' the element order on the wire.
        ''' </summary>
        Public Sub New(ByVal index As Index, ByVal owner As String, ByVal machineName As String, ByVal lockNewIndex As Boolean)
            MyBase.New
            ' Me. selects the field over the same-named parameter; without it the parameter would
            ' be assigned to itself and the field would stay Nothing.
            Me.index = index
            Me.owner = owner
            Me.machineName = machineName
            ' lockNewIndex is a plain Boolean, so it is always present in the body, as False
            ' unless set.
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
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result (Order 0) and the returned index (Order 1) arrive as two separate body
        ''' elements of the same type, so a caller must read the one it needs rather than treat them
        ''' as interchangeable.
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
        ''' With this constructor projectId, imageId and auditId are 0 and type holds the numeric
        ''' value zero of ImageAuditType until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three of the four parameters are Integers, so positions matter: New(4, 9, t, 0) sets
        ''' projectId 4, imageId 9 and auditId 0, and swapping the first two still compiles.
        ''' </summary>
        Public Sub New(ByVal projectId As Integer, ByVal imageId As Integer, ByVal type As ImageAuditType, ByVal auditId As Integer)
            MyBase.New
            Me.projectId = projectId
            Me.imageId = imageId
            Me.type = type
            ' auditId is sent here and also appears in PerformImageAuditResponse under the same
            ' name, where the service's returned value can be read.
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
        
        ''' <summary>
        ''' A default-constructed response reads PerformImageAuditResult as False and auditId as 0,
        ''' the same values an unset reply would give.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Boolean result comes first at Order 0 and the returned auditId follows at Order 1.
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
        ''' fake and modifyTimeStampOnLock both start False here, like index, owner and machineName
        ''' start Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Five parameters fill Order 0 to 4; fake and modifyTimeStampOnLock are adjacent Booleans,
        ''' so New(idx, "u", "pc", True, False) sets fake True and modifyTimeStampOnLock False, and
        ''' swapping them compiles without warning.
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
        ''' LockIndexResult carries a LockStatus value at Order 0, and the index sent with the
        ''' request comes back at Order 1.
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
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same shape and order as LockIndexRequest, but the index is named by its Integer id
        ''' instead of an Index value.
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
        ''' The returned indexId at Order 1 mirrors the request field of the same name, with
        ''' LockIndexByIdResult ahead of it at Order 0.
        ''' </summary>
        Public Sub New(ByVal LockIndexByIdResult As LockStatus, ByVal indexId As Integer)
            MyBase.New
            Me.LockIndexByIdResult = LockIndexByIdResult
            Me.indexId = indexId
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the classes above, this one is not Partial, yet the same wrapped contract rules
    ''' apply; four counters appear in both this request and its response under identical names, so
    ''' they go out and come back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPdfWithCount", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPdfWithCountRequest
        
        ''' <summary>
        ''' The square brackets escape the keyword Namespace; the named argument means the same as
        ''' the unbracketed form used above.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public IndexID As Integer
        
        ''' <summary>
        ''' Images here is a single Integer count, not the Integer array that GetImagesAsPDFRequest
        ''' uses under the same name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Images As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Pages As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public ImageError As Integer
        
        ''' <summary>
        ''' The element name comes from the field name, so pageError is sent with a lower-case p
        ''' while ImageError starts upper-case; XML names are case-sensitive.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public pageError As Integer
        
        ''' <summary>
        ''' Path exists only on the request and has no counterpart in GetPdfWithCountResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public Path As String
        
        ''' <summary>
        ''' All four counters and IndexID start at 0 and Path at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Five Integer parameters sit side by side, so New(7, 3, 5, 0, 1, "x") gives IndexID 7,
        ''' Images 3, Pages 5, ImageError 0, pageError 1 and Path "x", and a shifted argument
        ''' compiles silently.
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
        ''' The String result takes Order 0 and pushes the returned counters to Order 1 to 4, one
        ''' place later than in the request.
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
        
        ''' <summary>
        ''' Argument order follows the Order values: result first, then Images, Pages, ImageError
        ''' and pageError.
        ''' </summary>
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
        ''' projectId is the only Integer body member ahead of the array, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public projectId As Integer
        
        ''' <summary>
        ''' fieldValues is sent as a String array whose element order is kept in the message;
        ''' Nothing and an empty array are distinct values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public fieldValues() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public documentSize As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public machineName As String
        
        ''' <summary>
        ''' address and machineName are separate String elements at Order 4 and 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public address As String
        
        ''' <summary>
        ''' Filename is sent here and returned in GetIndexObjectsResponse under the same name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public Filename As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six parameters fill Order 0 to 5; machineName, address and Filename are adjacent
        ''' Strings, so their positions must not be mixed up at a call site.
        ''' </summary>
        Public Sub New(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String, ByVal Filename As String)
            MyBase.New
            Me.projectId = projectId
            ' The field stores the array reference itself, so changes the caller makes to that
            ' array before the message is sent appear in the message.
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
        
        ''' <summary>
        ''' The String result at Order 0 precedes the returned Filename at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetIndexObjectsResult As String
        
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
        
        ''' <summary>
        ''' The field Index has the type Index; Visual Basic tells them apart by context, so Index.X
        ''' after Me refers to the field.
        ''' </summary>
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
        ''' Delete is sent with a capital D, while GetImagesAsPDFRequest sends delete in lower case;
        ''' the two element names differ on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public Delete As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter list follows Order 0 to 5, from Index to Delete.
        ''' </summary>
        Public Sub New(ByVal Index As Index, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String, ByVal Filename As String, ByVal Delete As Boolean)
            MyBase.New
            ' Visual Basic names are case-insensitive, so Me. is what separates the field from the
            ' Index parameter.
            Me.Index = Index
            Me.documentSize = documentSize
            Me.machineName = machineName
            Me.address = address
            Me.Filename = Filename
            ' Delete is a Boolean, so it is always sent, as False unless set.
            Me.Delete = Delete
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexImagesAsPDFResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetIndexImagesAsPDFResponse
        
        ''' <summary>
        ''' As in the other PDF replies, a String result and the returned Filename are the two body
        ''' elements.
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
        
        ''' <summary>
        ''' ProjectID and the Images array start the body at Order 0 and 1, ahead of the same
        ''' trailing fields GetIndexImagesAsPDFRequest has.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ProjectID As Integer
        
        ''' <summary>
        ''' Images is an Integer array here, so each element is sent in array order; compare the
        ''' single count of the same name in GetPdfWithCountRequest.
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
        
        ''' <summary>
        ''' delete is the lower-case element name, unlike Delete in GetIndexImagesAsPDFRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public delete As Boolean
        
        ''' <summary>
        ''' The parameterless form leaves Images Nothing, documentSize 0 and delete False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven parameters fill Order 0 to 6, with the array second and the Boolean last.
        ''' </summary>
        Public Sub New(ByVal ProjectID As Integer, ByVal Images() As Integer, ByVal documentSize As Integer, ByVal machineName As String, ByVal address As String, ByVal Filename As String, ByVal delete As Boolean)
            MyBase.New
            Me.ProjectID = ProjectID
            ' Only the array reference is stored, so the caller's array and the message field are
            ' the same object until the message is sent.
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
        ''' The result and Filename mirror the other PDF responses in name pattern and order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetImagesAsPDFResult As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Filename As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order follows Order 0 then 1, result before Filename.
        ''' </summary>
        Public Sub New(ByVal GetImagesAsPDFResult As String, ByVal Filename As String)
            MyBase.New
            Me.GetImagesAsPDFResult = GetImagesAsPDFResult
            Me.Filename = Filename
        End Sub
    End Class
    
End Namespace
