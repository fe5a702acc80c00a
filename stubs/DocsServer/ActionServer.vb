' Stand-in for the document server: its Action service, working on the images of the index that
' the field values name. Every change leaves an image audit.
Imports Info = DocsServer_API.InformationService
Imports Mgmt = DocsServer_API.ManagementService

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class ActionServer
    Implements IActionService

    Private ReadOnly mStore As Store

    Public Sub New(ByVal store As Store)
        mStore = store
    End Sub

    Public Sub ImportImage(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal imageUrl As String) Implements IActionService.ImportImage
        mStore.Caller()
        Dim index = mStore.Target(projectId, fieldValues)
        Dim image = New Info.Image With {.Id = mStore.NextId(), .Url = imageUrl, .IndexId = index.Id, .ProjectId = projectId}
        index.Images = index.Images.Concat({image}).ToArray()
        mStore.AuditImage(image, Mgmt.EnumImageAuditType.Import)
    End Sub

    ''' <summary>
    ''' Copies every image of the source index to the destination index, under new Ids.
    ''' </summary>
    Public Sub CopyImages(ByVal projectId As Integer, ByVal sourceFieldValues() As String, ByVal destinationFieldValues() As String) Implements IActionService.CopyImages
        mStore.Caller()
        Dim source = mStore.Target(projectId, sourceFieldValues)
        Dim destination = mStore.Target(projectId, destinationFieldValues)
        For Each image In source.Images
            Dim copy = New Info.Image With {.Id = mStore.NextId(), .Url = image.Url, .IndexId = destination.Id, .ProjectId = projectId}
            destination.Images = destination.Images.Concat({copy}).ToArray()
            mStore.AuditImage(copy, Mgmt.EnumImageAuditType.Copy)
        Next
    End Sub

    ''' <summary>
    ''' Moves every image of the source index to the destination index.
    ''' </summary>
    Public Sub MoveImages(ByVal projectId As Integer, ByVal sourceFieldValues() As String, ByVal destinationFieldValues() As String) Implements IActionService.MoveImages
        mStore.Caller()
        Dim source = mStore.Target(projectId, sourceFieldValues)
        Dim destination = mStore.Target(projectId, destinationFieldValues)
        For Each image In source.Images
            image.IndexId = destination.Id
            mStore.AuditImage(image, Mgmt.EnumImageAuditType.Move)
        Next
        destination.Images = destination.Images.Concat(source.Images).ToArray()
        source.Images = New Info.Image() {}
    End Sub

    ''' <summary>
    ''' Deletes the index's image with that Url; the audit it leaves lets an undelete restore it.
    ''' </summary>
    Public Sub DeleteImage(ByVal projectId As Integer, ByVal fieldValues() As String, ByVal imageUrl As String) Implements IActionService.DeleteImage
        mStore.Caller()
        Dim index = mStore.Target(projectId, fieldValues)
        Dim image = index.Images.FirstOrDefault(Function(m) m.Url = imageUrl)
        If image Is Nothing Then Throw New FaultException(String.Format("Index {0} has no image {1}.", index.Id, imageUrl))
        index.Images = index.Images.Where(Function(m) m IsNot image).ToArray()
        mStore.DeletedImages(image.Id) = image
        mStore.AuditImage(image, Mgmt.EnumImageAuditType.Delete)
    End Sub

End Class
