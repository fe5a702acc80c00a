' Sample routines that call the DocsServer_API surface through the DSAPI alias. They cover
' starting services, querying cabinets, indexes, images and stamps, locking and updating indexes,
' and managing users, groups, fields and other records. Each routine is Private and
' self-contained, and none calls another. Most management samples share one shape: fetch the list,
' then rename and save its first item or, when the list is empty, build a new object with Id -1
' and save it, then delete a fixed id. Integer return codes are reported as success only when they
' equal 0.
Option Explicit On
Option Strict On

Imports DSAPI = DocsServer_API.API

Public Class SampleCode

#Region "Creating an instance of API with nessesary services"

    '--- The InitServices() will check for identical instances of API and returen it
    '--- If the requested instance doesn't exists API will check for available port on localhost and assign it to new API
    '--- and initiate all requested services locally with listenters on the available port
    '--- This is used to facilting a synchronized process of firing events in local processes
    Private Sub Example_InitiateServers()
        ' Connection details are literals here and appear nowhere else in the class; none of the
        ' other examples pass a server address or credentials to DSAPI.
        Dim serverAddress = "localhost:1263"
        Dim username = "user"
        Dim password = "pass"
        Dim useWindows = False
        ' eNumServices.All requests every service in one call rather than naming them one by one;
        ' useWindows is False in this sample.
        DSAPI.InitServices(serverAddress, username, password, useWindows, DSAPI.eNumServices.All, 400)

    End Sub

#End Region

#Region "Abort all current service calls"

    ''' <summary>
    ''' The abort is issued first, so the cabinets request that follows starts only after
    ''' service_Abort has returned.
    ''' </summary>
    Private Sub Example_Service_Abort()
        DSAPI.service_Abort()
        DSAPI.service_Cabinets_Get()
    End Sub

#End Region

#Region "Find Index by Token"

    Private Sub Example_Service_Index_FindByToken()

        ' The same literal token appears in Example_Service_Indexes_FindByToken, where the plural
        ' call takes the same two arguments.
        Dim findByToken = "C26780E4-3E72-4FB0-ABA9-23E1C24CE665"


        Dim cabinets = DSAPI.service_Cabinets_Get()
        ' AndAlso short-circuits, so Length is read only when the array is not Nothing; a missing
        ' or empty cabinet list skips the search without error.
        If cabinets IsNot Nothing AndAlso cabinets.Length > 0 Then
            Dim cab = cabinets(0)
            ' The first cabinet object itself, not its id, is passed along with the token.
            Dim index = DSAPI.service_Index_FindByToken(findByToken, cab)

        End If

    End Sub

#End Region

#Region "Get All Indexes changed by timestampe"

    ''' <summary>
    ''' Runs the same timestamp query twice, first over the last day and then over the last month,
    ''' reusing maxResults and fieldNames.
    ''' </summary>
    Private Sub Example_Service_Indexes_FindByTimeStamp()
        Dim maxResults = 10000
        Dim fieldNames As String() = {"test"}
        ' startDate and endDate each come from their own DateTime.Now call, so the window is one
        ' day plus the few ticks between the two lines.
        Dim startDate = DateTime.Now.AddDays(-1)    '--- Get changes for yesterdat untill now
        Dim endDate = DateTime.Now

        '--- Define start date and end date for the change range and set maxResult to return
        Dim indexes = DSAPI.service_Indexes_FindByTimeStamp(maxResults, fieldNames, startDate, endDate)

        '--- IF YOU GET THE FETCH EVENT TWICE with NULL value: change the MaxResults from 10000 to another value between
        '--- default value is 10000 and mimimum value is 3000			

        startDate = DateTime.Now.AddMonths(-1)

        ' Only startDate moves. endDate still holds the time captured before the first query, so
        ' if that was 10:00, the second window runs from roughly 10:00 one month earlier up to
        ' that same 10:00, not to the moment of this call.
        indexes = DSAPI.service_Indexes_FindByTimeStamp(maxResults, fieldNames, startDate, endDate)

    End Sub

#End Region

#Region "Find Indexes by token string"

    ''' <summary>
    ''' Same guard and first-cabinet choice as the single-index lookup, but the plural
    ''' service_Indexes_FindByToken is called.
    ''' </summary>
    Private Sub Example_Service_Indexes_FindByToken()


        '--- Create the token string and call the find indexes by token function to retun indexes matching the token
        Dim findByToken = "C26780E4-3E72-4FB0-ABA9-23E1C24CE665"

        '--- Get the list of cabinets and chose on to send to the function
        Dim cabinets = DSAPI.service_Cabinets_Get()
        If cabinets IsNot Nothing AndAlso cabinets.Length > 0 Then
            Dim cab = cabinets(0)
            Dim index = DSAPI.service_Indexes_FindByToken(findByToken, cab)

        End If
    End Sub

#End Region

#Region "Filter Images according to the Image Ids in the given Index Id"
    ''' <summary>
    ''' Calls service_ImagesGetAllFromId twice on index 2768 to contrast an empty filter with a
    ''' one-id filter.
    ''' </summary>
    Private Sub Example_Service_ImagesGetAllFromId()

        Dim indexId = 2768

        '--- Check the result without filter
        Dim imageArr = New List(Of Integer)

        ' imageArr is empty here, so ToArray yields a zero-length array rather than Nothing.
        Dim filteredImageArr = API.service_ImagesGetAllFromId(indexId, imageArr.ToArray)

        '--- Check the result with a filter
        imageArr.Add(2767)


        ' After the Add, ToArray builds a new one-element array {2767}; the array passed in the
        ' first call is not changed by the list update.
        filteredImageArr = API.service_ImagesGetAllFromId(indexId, imageArr.ToArray)

    End Sub
#End Region

#Region "Get DocumentTabs"
    Private Sub Example_Service_DocumentTabs_Get()

        '--- Get all the Tabs for an Index
        Dim tabs = service_DocumentTabs_Get(10000)

    End Sub

#End Region

#Region "Getting all Index information from given Cabinet"

    Private Sub Example_Service_Index_Get()

        Dim index = DSAPI.service_Index_Get(10000)

    End Sub

#End Region



#Region "Indexes, Stamps and Images"
    ''' <summary>
    ''' Order matters here: the image data of stamp 5 is read first, then that stamp may be deleted,
    ''' and the bytes already read are reused for the new stamp, so they stay available after the
    ''' deletion.
    ''' </summary>
    Private Sub Example_Stamps()
        '--- For retriving Stamp Information user is not requairing the INDEX_ADMINISTRATION permissions
        '--- for updating the Stamp Information user must have the INDEX_ADMINISTRATION permissions
        Dim stampId = 5
        Dim imageData = DSAPI.service_Stamp_GetImageData(stampId)

        '--- Getting all the Stamps information
        Dim stampsInfo = DSAPI.service_stamp_get()

        '--- Getting all the Stamps management information
        Dim stampsMng = DSAPI.manage_Stamps_Get()
        ' stampsMng comes from the management API and is a separate list from stampsInfo; renaming
        ' a match changes only the local object until manage_Stamp_Save sends it.
        For Each stampMng In stampsMng
            If (stampMng.Id = stampId) Then
                stampMng.Name = "New Name"

                ' Saved inside the loop, so each entry whose Id equals stampId produces its own
                ' save call.
                DSAPI.manage_Stamp_Save(stampMng)

            End If
        Next

        '--- Delete Stamp
        For Each stamp In stampsInfo
            ' Deletion walks the information-service list, fetched before the rename, and passes
            ' only the Id.
            If (stamp.Id = stampId) Then
                DSAPI.manage_Stamp_Delete(stamp.Id)
            End If
        Next

        '--- Save Stamp
        Dim newStamp As New DocsServer_API.ManagementService.Stamp()
        ' Id is set to -1 as in every create branch of this class, rather than reusing stampId.
        newStamp.Id = -1
        newStamp.Name = "New stamp"
        newStamp.IsUserStamp = False
        ' When service_Stamp_GetImageData returned Nothing, ImageData is left at its default and
        ' the stamp is saved without copied bytes.
        If (imageData IsNot Nothing) Then
            newStamp.ImageData = imageData

        End If

        DSAPI.manage_Stamp_Save(newStamp)

    End Sub

#End Region

    ''' <summary>
    ''' Locks index 5 twice, once with the index object and once by its Id. It updates the index
    ''' only under the second lock, then refreshes and releases every lock recorded in indexIds.
    ''' </summary>
    Private Sub Example_Index_Lock()
        ' Fetched before any lock and used only in the refresh message, so the minutes printed are
        ' the value read at the start of the routine.
        Dim lockTimeout = DSAPI.service_Index_LockTimeout()

        Dim indexId = 5
        Dim indexIds = New List(Of Integer)()

        Dim theIndex = DSAPI.service_Index_Get(indexId)
        Dim fieldValues = New List(Of String)()
        fieldValues.Add("value1")
        fieldValues.Add("value2")

        ' When index 5 is not returned, no lock is attempted and the else branch creates a new
        ' index instead.
        If (theIndex IsNot Nothing) Then

            '--- Trying to lock this Index
            Dim lockResult = DSAPI.service_Index_Lock(theIndex, False, True)
            ' Only successful locks add their id to indexIds, so refresh and unlock receive just
            ' the ids this routine locked; if both lock calls succeed, the same id is in the list
            ' twice.
            If (lockResult.Success) Then
                Console.WriteLine("Index was locked using service_Index_Lock.")
                '--- Add this index to the list of indexes to lock
                indexIds.Add(indexId)

            Else
                Console.WriteLine("Index wasn't locked using service_Index_Lock.")

            End If


            indexId = 6
            '--- Trying to lock this Index
            lockResult = DSAPI.service_Index_LockById(theIndex.Id, False, True)
            ' The field change and service_Index_Update sit inside this success branch, so the
            ' existing index is updated only after this lock succeeded.
            If (lockResult.Success) Then
                Console.WriteLine("Index was locked using service_Index_LockById.")
                '--- Add this index to the list of indexes to lock
                indexIds.Add(theIndex.Id)

                '--- Change the Key value of this Index
                theIndex.FieldValues = fieldValues.ToArray()

                '--- Do the update in index
                DSAPI.service_Index_Update(theIndex, False, True)

            Else
                Console.WriteLine("Index wasn't locked using service_Index_LockById.")
            End If

            ' Refresh comes after the update and before the unlock; when no lock succeeded, both
            ' calls still run with a zero-length array.
            Dim refreshResult = DSAPI.service_Locks_Refresh(indexIds.ToArray)
            If (refreshResult = 0) Then
                Console.WriteLine($"The lock of given indexes was refreshed with {lockTimeout} minutes")
            End If

            ' Unlock is the last step, so the lock covers the update above; a result of 0 is read
            ' as all locks removed.
            Dim unlockResult = DSAPI.service_Indexes_Unlock(indexIds.ToArray)
            If (unlockResult = 0) Then
                Console.WriteLine("The locks where deleted")

            End If
        Else

            '--- Adding a new index
            theIndex = New DocsServer_API.InformationService.Index()
            ' With no index to lock, a new one is built with Id -1 and the two field values, and
            ' it is saved through the same update call without locking.
            theIndex.Id = -1
            theIndex.FieldValues = fieldValues.ToArray()
            DSAPI.service_Index_Update(theIndex, False, True)
        End If

    End Sub

    ''' <summary>
    ''' Finds an index by field values, requests it as PDF and a PDF range, checks it in two
    ''' cabinets, deletes it, and then restores it from the delete audit trail.
    ''' </summary>
    Private Sub Example_Index()

        Dim vals As New List(Of String)
        vals.Add("value1")
        vals.Add("value2")

        Dim foundIndex = DSAPI.service_Index_Find(10000, vals.ToArray)

        ' Everything below depends on a found index; when none matches, the routine does nothing.
        If (foundIndex IsNot Nothing) Then

            ' The id is copied before the delete so the audit search after it can still use it.
            ' The PDF range request below is one pipe-joined string, so with indexId 42 it reads
            ' "10000|42|1|2".
            Dim indexId = foundIndex.Id
            '---Get an IndexAsPdf
            DSAPI.service_IndexAsPdf_Get(10000, vals.ToArray, True)

            '--- Geting the pdf range
            DSAPI.service_PDF_GetRange($"{10000}|{indexId}|{1}|{2}")

            '--- IndexInCabinet_Find
            '--- The user need to have the access to the cabinet
            Dim indexInCabinet = DSAPI.manage_IndexInCabinet_Find(10001, indexId)

            ' Called again with 10000, the value used for the find, after the 10001 call; per the
            ' comment above, each call needs access to the cabinet it names.
            indexInCabinet = DSAPI.manage_IndexInCabinet_Find(10000, indexId)

            ' Delete is keyed by foundIndex.Id, the same value held in indexId.
            Dim deleteResult = DSAPI.service_Index_Delete(foundIndex.Id)

            ' The audit search and both restores run only when the delete reports True.
            If (deleteResult) Then
                Dim auditList = New List(Of DocsServer_API.ManagementService.IndexAudit)

                ' Both date arguments are Nothing, and the search is keyed on indexId and the
                ' Delete audit type; -1 and 1000 are passed through as given.
                Dim indexAuditArray = DSAPI.manage_IndexAudits_Search(Nothing, Nothing, indexId, ManagementService.EnumIndexAuditType.Delete, -1, 1000)
                ' List.AddRange throws ArgumentNullException on Nothing, so this step relies on
                ' the search returning an array, possibly empty.
                auditList.AddRange(indexAuditArray)
                If (auditList.Count > 0) Then
                    ' Only the first audit entry is used: first with RestoreJustIndex, then again
                    ' with RestoreIndexWithAllImages on the same entry, and each 0 result prints
                    ' its own message.
                    Dim resultUndelete = DSAPI.manage_IndexAudit_Undelete(auditList(0), ManagementService.UndeleteIndexAuditOption.RestoreJustIndex)
                    If (resultUndelete = 0) Then
                        Console.WriteLine("The index was undeleted without images")
                    End If

                    resultUndelete = DSAPI.manage_IndexAudit_Undelete(auditList(0), ManagementService.UndeleteIndexAuditOption.RestoreIndexWithAllImages)
                    If (resultUndelete = 0) Then
                        Console.WriteLine("The index was undeleted with all the images")
                    End If

                End If

                Dim indexResult = New List(Of DocsServer_API.InformationService.Index)()
                ' A final search with the same field values gathers every matching index into
                ' indexResult after the restore attempts.
                indexResult.AddRange(DSAPI.service_Indexes_Find(10000, vals.ToArray, True))

            End If

        End If

    End Sub

#Region "Example User"
    ''' <summary>
    ''' Every step runs only for an administrator; otherwise the routine returns without calling the
    ''' user services.
    ''' </summary>
    Private Sub Example_User()
        If (DSAPI.manage_IsUserAdministrator() = True) Then
            Dim usersResult = New List(Of DocsServer_API.ManagementService.User)()
            usersResult.AddRange(DSAPI.manage_Users_Get)
            '--- Delete a user
            If (usersResult.Count > 0) Then
                ' The first user fetched is deleted on the server and then removed from the local
                ' list, so usersResult no longer holds it.
                DSAPI.manage_User_Delete(usersResult(0).Id)
                usersResult.RemoveAt(0)
            End If

            '--- Save A user
            Dim user = New DocsServer_API.ManagementService.User()
            ' The new user gets Id -1, a name and a password, and a save result of 0 is reported
            ' as success.
            user.Id = -1
            user.Name = "NewUser"
            user.Password = "NewPassword"
            Dim result = DSAPI.manage_User_Save(user)
            If (result = 0) Then
                Console.WriteLine("The user was saved successfully")
            Else
                Console.WriteLine("The user was not saved")
            End If

            ' The list is cleared and fetched again, so the update works on the server's current
            ' users, which may now include NewUser.
            usersResult.Clear()
            usersResult.AddRange(DSAPI.manage_Users_Get)
            If (usersResult.Count > 0) Then
                '--- Update a user
                Dim userUpdate = usersResult(0)
                ' The first user of the fresh list is renamed in place and sent back through the
                ' same manage_User_Save used for the create.
                userUpdate.Name = "UpdatedName"
                result = DSAPI.manage_User_Save(userUpdate)
                If (result = 0) Then
                    Console.WriteLine("The user was saved successfully")
                Else
                    Console.WriteLine("The user was not saved")
                End If
            End If

        End If

    End Sub
#End Region

#Region "Service: Example Cabinet"
    ''' <summary>
    ''' The Project built on the declaring line is replaced by the result of
    ''' service_Cabinet_Get(10000), and a Nothing result is read as missing or not permitted.
    ''' </summary>
    Private Sub Example_ServiceCabinet()
        Dim cabinets As New List(Of DocsServer_API.InformationService.Project)
        Dim cabinet = New DocsServer_API.InformationService.Project()
        Dim cab = 10000
        cabinets.AddRange(DSAPI.service_Cabinets_Get())
        cabinet = DSAPI.service_Cabinet_Get(cab)
        If (cabinet Is Nothing) Then
            Console.WriteLine("The cabinet doesn't exists or you do not have permission")

        End If
    End Sub
#End Region

#Region "Management: Example Management"
    ''' <summary>
    ''' Works in three phases: watermark options (update the first or create one, then delete id 8),
    ''' cabinets (update the first or create one with the fetched marks, then delete 10000), and a
    ''' multi-cabinet built from the refreshed cabinet list.
    ''' </summary>
    Private Sub Example_Cabinet()
        Dim cabinets As New List(Of DocsServer_API.ManagementService.Project)
        Dim marks As New List(Of DocsServer_API.ManagementService.WatermarkOptions)
        Dim cabinet As DocsServer_API.ManagementService.Project
        Dim mark As DocsServer_API.ManagementService.WatermarkOptions
        Dim markId = 8
        Dim idDelete = 10000
        Dim multiCabinetId = 5
        Dim returnCode As Integer
        Dim multiCabinets As New List(Of DocsServer_API.ManagementService.MultiProject)

        cabinets.AddRange(DSAPI.manage_Cabinets_Get())
        marks.AddRange(DSAPI.manage_WatermarkOptions_Get())
        ' The update path renames marks(0) in place, so that same renamed object is later attached
        ' to the cabinet through marks.ToArray.
        If (marks.Count > 0) Then
            mark = marks(0)
            If (mark IsNot Nothing) Then
                mark.Name = "NewName"
                returnCode = DSAPI.manage_WatermarkOption_Save(mark)
                If (returnCode = 0) Then
                    Console.WriteLine("The Watermark Option was updated successfully")
                End If
            End If
        Else
            '--- Create new mark option
            mark = New DocsServer_API.ManagementService.WatermarkOptions()
            mark.Id = -1
            mark.Name = "NewName"
            returnCode = DSAPI.manage_WatermarkOption_Save(mark)
            If (returnCode = 0) Then
                Console.WriteLine("The Watermark Option was saved successfully")

            End If
        End If
        ' Deleting markId 8 runs whichever branch ran above and does not touch the local marks
        ' list.
        returnCode = DSAPI.manage_WatermarkOption_Delete(markId)
        If (returnCode = 0) Then
            Console.WriteLine("The Watermark Option was deleted successfully")

        End If

        ' cabinet.Watermarks receives marks.ToArray; a mark created in the else branch above was
        ' never added to marks, so in that case an empty array is assigned.
        If (cabinets.Count > 0) Then
            cabinet = cabinets(0)
            If (cabinet IsNot Nothing) Then
                cabinet.Watermarks = marks.ToArray
                returnCode = DSAPI.manage_Cabinets_Save(cabinet, False)
                If (returnCode = 0) Then
                    Console.WriteLine("The Cabinet was updated successfully")
                End If
            End If
        Else
            '--- Create new cabinet
            cabinet = New DocsServer_API.ManagementService.Project()
            cabinet.Id = -1
            cabinet.Watermarks = marks.ToArray
            cabinet.Name = "New cabinet"
            returnCode = DSAPI.manage_Cabinets_Save(cabinet, False)
            If (returnCode = 0) Then
                Console.WriteLine("The Cabinet was saved successfully")

            End If
        End If

        ' idDelete 10000 is deleted after the save, whichever cabinet was saved.
        returnCode = DSAPI.manage_Cabinet_Delete(idDelete)
        If (returnCode = 0) Then
            Console.WriteLine("The cabinet was deleted successfully")

        End If

        '--- Save, Get and Delete Multi cabinet
        cabinets.Clear()
        ' The cabinet list is fetched again, so the multi-cabinet is built from what the server
        ' returns after the save and delete above.
        cabinets.AddRange(DSAPI.manage_Cabinets_Get())
        Dim multiCabinet = New DocsServer_API.ManagementService.MultiProject
        Dim cabinetIds = New List(Of Integer)
        multiCabinet.Id = -1
        For Each cab In cabinets
            ' Every current cabinet id becomes a child, so with cabinets 10001 and 10002 returned,
            ' ChildProjectIds becomes {10001, 10002}.
            cabinetIds.Add(cab.Id)

        Next
        multiCabinet.ChildProjectIds = cabinetIds.ToArray()
        Dim resultMulti = DSAPI.manage_MultiCabinet_Save(multiCabinet)
        If (resultMulti = 0) Then
            Console.WriteLine("The Multi Cabinet was saved successfully")

        End If

        ' multiCabinets is empty before this fetch, so the update touches the first multi-cabinet
        ' the server returns, which is not chosen by matching the one just saved.
        multiCabinets.AddRange(DSAPI.manage_MultiCabinets_Get())
        If (multiCabinets.Count > 0) Then
            Dim multiCabinetToBeUpdated = multiCabinets(0)
            If (multiCabinetToBeUpdated IsNot Nothing) Then
                multiCabinetToBeUpdated.Description = "New description"

                resultMulti = DSAPI.manage_MultiCabinet_Save(multiCabinetToBeUpdated)
                If (resultMulti = 0) Then
                    Console.WriteLine("The Multi Cabinet was saved successfully")
                End If
            End If
        End If


        ' multiCabinetId 5 is deleted last, whichever multi-cabinet was saved or updated above.
        resultMulti = DSAPI.manage_MultiCabinet_Delete(multiCabinetId)
        If (resultMulti = 0) Then
            Console.WriteLine("The MultiCabinet was deleted successfully")
        End If

    End Sub
#End Region

#Region "Management: Example Groups"
    ''' <summary>
    ''' Groups follow the update-or-create-then-delete shape, and id 5 is deleted at the end
    ''' whichever branch ran.
    ''' </summary>
    Private Sub Example_Groups()
        Dim groups As New List(Of DocsServer_API.ManagementService.Group)
        Dim group As DocsServer_API.ManagementService.Group
        Dim groupId = 5
        groups.AddRange(DSAPI.manage_Groups_Get())
        If (groups.Count > 0) Then
            group = groups(0)
            group.Name = "Updated Group"
            Dim returnCode = DSAPI.manage_Group_Save(group)
            If (returnCode = 0) Then
                Console.WriteLine("The Group was updated successfully")
            End If
        Else
            '--- Create new group
            group = New DocsServer_API.ManagementService.Group()
            group.Id = -1
            group.Name = "New Group"
            ' VB array bounds are upper bounds, so userIds(1) has two slots, filled with 1 and 4.
            Dim userIds(1) As Integer
            userIds(0) = 1
            userIds(1) = 4
            group.UserIds = userIds
            Dim returnCode = DSAPI.manage_Group_Save(group)
            If (returnCode = 0) Then
                Console.WriteLine("The Group was saved successfully")
            End If
        End If

        Dim result = DSAPI.manage_Group_Delete(groupId)
        If (result = 0) Then
            Console.WriteLine("The Group was deleted successfully")
        End If

    End Sub
#End Region

#Region "Management: Example Field"
    ''' <summary>
    ''' Fields follow the same shape: rename the first field or create one named New Field with Id
    ''' -1, then delete field 5.
    ''' </summary>
    Private Sub Example_Field()
        Dim fieldsArray As New List(Of DocsServer_API.ManagementService.Field)
        Dim field As DocsServer_API.ManagementService.Field
        Dim fieldId = 5
        fieldsArray.AddRange(DSAPI.manage_Fields_Get())
        If (fieldsArray.Count > 0) Then
            field = fieldsArray(0)
            field.Name = "Updated Field"
            Dim returnCode = DSAPI.manage_Field_Save(field)
            If (returnCode = 0) Then
                Console.WriteLine("The Field was updated successfully")
            End If
        Else
            '--- Create new field
            field = New DocsServer_API.ManagementService.Field()
            field.Id = -1
            field.Name = "New Field"
            Dim returnCode = DSAPI.manage_Field_Save(field)
            If (returnCode = 0) Then
                Console.WriteLine("The Field was saved successfully")
            End If
        End If

        Dim result = DSAPI.manage_Field_Delete(fieldId)
        If (result = 0) Then
            Console.WriteLine("The Field was deleted successfully")
        End If

    End Sub
#End Region

#Region "Management: Example DocumentType"
    ''' <summary>
    ''' Document types use the same fetch, update-or-create, delete sequence, with id 5 as the
    ''' delete target.
    ''' </summary>
    Private Sub Example_DocumentType()
        Dim docTypeArray As New List(Of DocsServer_API.ManagementService.DocumentType)
        Dim docType As DocsServer_API.ManagementService.DocumentType
        Dim docTypeId = 5
        docTypeArray.AddRange(DSAPI.manage_DocumentTypes_Get())
        If (docTypeArray.Count > 0) Then
            docType = docTypeArray(0)
            docType.Name = "Updated DocumentType"
            Dim returnCode = DSAPI.manage_DocumentType_Save(docType)
            If (returnCode = 0) Then
                Console.WriteLine("The DocumentType was updated successfully")
            End If
        Else
            '--- Create new docType
            docType = New DocsServer_API.ManagementService.DocumentType()
            docType.Id = -1
            docType.Name = "New DocumentType"
            Dim returnCode = DSAPI.manage_DocumentType_Save(docType)
            If (returnCode = 0) Then
                Console.WriteLine("The DocumentType was saved successfully")
            End If
        End If

        Dim result = DSAPI.manage_DocumentType_Delete(docTypeId)
        If (result = 0) Then
            Console.WriteLine("The DocumentType was deleted successfully")
        End If
    End Sub
#End Region

#Region "Management: Example Specification"
    ''' <summary>
    ''' Specifications repeat the pattern, with id 5 as the delete target.
    ''' </summary>
    Private Sub Example_Specification()
        Dim specsArray As New List(Of DocsServer_API.ManagementService.Specification)
        Dim specs As DocsServer_API.ManagementService.Specification
        Dim specsId = 5
        specsArray.AddRange(DSAPI.manage_Specifications_Get())
        If (specsArray.Count > 0) Then
            specs = specsArray(0)
            specs.Name = "Updated Specification"
            Dim returnCode = DSAPI.manage_Specification_Save(specs)
            If (returnCode = 0) Then
                Console.WriteLine("The Specification was updated successfully")
            End If
        Else
            '--- Create new specs
            specs = New DocsServer_API.ManagementService.Specification()
            specs.Id = -1
            specs.Name = "New Specification"
            Dim returnCode = DSAPI.manage_Specification_Save(specs)
            If (returnCode = 0) Then
                Console.WriteLine("The Specification was saved successfully")
            End If
        End If

        Dim result = DSAPI.manage_Specification_Delete(specsId)
        If (result = 0) Then
            Console.WriteLine("The Specification was deleted successfully")
        End If
    End Sub
#End Region

#Region "Management: Example Document Tab"
    ''' <summary>
    ''' Document tabs follow the pattern, but a newly built tab also carries a DocumentTypeIds
    ''' array.
    ''' </summary>
    Private Sub Example_DocumentTab()
        Dim docTabsArray As New List(Of DocsServer_API.ManagementService.DocumentTab)
        Dim docTabs As DocsServer_API.ManagementService.DocumentTab
        Dim docTabsId = 5
        docTabsArray.AddRange(DSAPI.manage_DocumentTabs_Get())
        If (docTabsArray.Count > 0) Then
            docTabs = docTabsArray(0)
            docTabs.Name = "Updated DocumentTab"
            Dim returnCode = DSAPI.manage_DocumentTab_Save(docTabs)
            If (returnCode = 0) Then
                Console.WriteLine("The DocumentTab was updated successfully")
            End If
        Else
            '--- Create new docTabs
            docTabs = New DocsServer_API.ManagementService.DocumentTab
            docTabs.Id = -1
            ' documentType(2) declares three slots, holding 1, 3 and 5.
            Dim documentType(2) As Integer
            documentType(0) = 1
            documentType(1) = 3
            documentType(2) = 5

            docTabs.DocumentTypeIds = documentType
            docTabs.Name = "New DocumentTab"
            Dim returnCode = DSAPI.manage_DocumentTab_Save(docTabs)
            If (returnCode = 0) Then
                Console.WriteLine("The DocumentTab was saved successfully")
            End If
        End If

        Dim result = DSAPI.manage_DocumentTab_Delete(docTabsId)
        If (result = 0) Then
            Console.WriteLine("The DocumentTab was deleted successfully")
        End If
    End Sub

#End Region

#Region "Management: Example IndexType"
    ''' <summary>
    ''' Index types are renamed through TypeName rather than Name; otherwise the sequence is the
    ''' same, deleting id 5 at the end.
    ''' </summary>
    Private Sub Example_IndexType()
        Dim indexTypeArray As New List(Of DocsServer_API.ManagementService.IndexType)
        Dim indexType As DocsServer_API.ManagementService.IndexType
        Dim indexTypeId = 5
        indexTypeArray.AddRange(DSAPI.manage_IndexTypes_Get())
        If (indexTypeArray.Count > 0) Then
            indexType = indexTypeArray(0)
            indexType.TypeName = "Updated IndexType"
            Dim returnCode = DSAPI.manage_IndexType_Save(indexType)
            If (returnCode = 0) Then
                Console.WriteLine("The IndexType was updated successfully")
            End If
        Else
            '--- Create new indexType
            indexType = New DocsServer_API.ManagementService.IndexType
            indexType.Id = -1
            indexType.TypeName = "New IndexType"
            Dim returnCode = DSAPI.manage_IndexType_Save(indexType)
            If (returnCode = 0) Then
                Console.WriteLine("The IndexType was saved successfully")
            End If
        End If

        Dim result = DSAPI.manage_IndexType_Delete(indexTypeId)
        If (result = 0) Then
            Console.WriteLine("The IndexType was deleted successfully")
        End If
    End Sub
#End Region

#Region "Service: Example RetentionSchedule"
    ''' <summary>
    ''' Sets every retention schedule of cabinet 10000 to Processed and sends the list back to the
    ''' service.
    ''' </summary>
    Private Sub Example_RetentionSchedule()
        Dim retentionScheduleArray As New List(Of DocsServer_API.InformationService.RetentionSchedule)
        Dim cabinetId = 10000

        retentionScheduleArray.AddRange(DSAPI.service_RetentionSchedules_Get(cabinetId))
        If (retentionScheduleArray.Count > 0) Then
            For Each retentionSchedule As DocsServer_API.InformationService.RetentionSchedule In retentionScheduleArray
                ' The status is changed on the list's own objects, so the ToArray below carries
                ' the changes.
                retentionSchedule.Status = InformationService.EnumRetentionStatus.Processed

                ' The update sits inside the loop, so the whole array is sent once per schedule;
                ' with three schedules there are three calls, the first carrying one Processed
                ' status and the last all three.
                Dim returnCode = DSAPI.service_RetentionSchedules_Update(cabinetId, retentionScheduleArray.ToArray())
                If (returnCode = 0) Then
                    Console.WriteLine("The RetentionSchedules were updated successfully")
                End If
            Next
        End If

    End Sub
#End Region

#Region "Management: Example RecordCategory"
    ''' <summary>
    ''' Two linked parts: a disposition instruction is updated or created and id 5 is deleted, then
    ''' a record category is updated or created pointing at that instruction's Id, and category 8 is
    ''' deleted.
    ''' </summary>
    Private Sub Example_RecordCategory()
        Dim dispositionInstructionArray As New List(Of DocsServer_API.ManagementService.DispositionInstruction)
        Dim dispositionInstruction As DocsServer_API.ManagementService.DispositionInstruction
        Dim dispositionInstructionId = 5

        dispositionInstructionArray.AddRange(DSAPI.manage_DispositionInstructions_Get())
        '--- Save and Get
        If (dispositionInstructionArray.Count > 0) Then
            dispositionInstruction = dispositionInstructionArray(0)

            dispositionInstruction.Description = "Updated DispositionInstruction"
            Dim returnCode = DSAPI.manage_DispositionInstruction_Save(dispositionInstruction)
            If (returnCode = 0) Then
                Console.WriteLine("The DispositionInstruction was updated successfully")
            End If
        Else
            '--- Create new dispositionInstruction
            dispositionInstruction = New DocsServer_API.ManagementService.DispositionInstruction()

            dispositionInstruction.Id = -1
            dispositionInstruction.Description = "New DispositionInstruction"
            Dim returnCode = DSAPI.manage_DispositionInstruction_Save(dispositionInstruction)
            If (returnCode = 0) Then
                Console.WriteLine("The DispositionInstruction was saved successfully")
            End If
        End If

        '--- Delete
        Dim result = DSAPI.manage_DispositionInstruction_Delete(dispositionInstructionId)
        If (result = 0) Then
            Console.WriteLine("The DispositionInstruction was deleted successfully")
        End If

        '--- RecordCategory
        Dim recordCategoriesArray As New List(Of DocsServer_API.ManagementService.RecordCategory)
        Dim recordCategory As DocsServer_API.ManagementService.RecordCategory
        Dim recordCategoryId = 8

        '--- Save and Get
        recordCategoriesArray.AddRange(DSAPI.manage_RecordCategories_Get())
        If (recordCategoriesArray.Count > 0) Then
            recordCategory = recordCategoriesArray(0)
            recordCategory.Description = "Updated RecordCategory"
            ' dispositionInstruction is assigned in both branches above, so this link is set
            ' unless the fetched list held a Nothing entry.
            If (dispositionInstruction IsNot Nothing) Then
                recordCategory.DispositionInstructionId = dispositionInstruction.Id
            End If

            Dim returnCode = DSAPI.manage_RecordCategory_Save(recordCategory)
            If (returnCode = 0) Then
                Console.WriteLine("The RecordCategory was updated successfully")
            End If
        Else
            '--- Create new recordCategory
            recordCategory = New DocsServer_API.ManagementService.RecordCategory
            recordCategory.Id = -1
            recordCategory.Description = "New RecordCategory"
            ' Same link as in the update branch, applied to the newly built category.
            If (dispositionInstruction IsNot Nothing) Then
                recordCategory.DispositionInstructionId = dispositionInstruction.Id
            End If
            Dim returnCode = DSAPI.manage_RecordCategory_Save(recordCategory)
            If (returnCode = 0) Then
                Console.WriteLine("The RecordCategory was saved successfully")
            End If
        End If

        '--- Delete
        Dim deleteResult = DSAPI.manage_RecordCategory_Delete(recordCategoryId)
        If (deleteResult = 0) Then
            Console.WriteLine("The RecordCategory was deleted successfully")
        End If
    End Sub
#End Region

#Region "Management: Example FieldFormat"
    ''' <summary>
    ''' Only reads: it prints the name of each field format and sends nothing back.
    ''' </summary>
    Private Sub Example_FieldFormat()
        Dim fieldFormatArray As New List(Of DocsServer_API.ManagementService.FieldFormat)

        '--- Save and Get
        fieldFormatArray.AddRange(DSAPI.manage_FieldFormats_Get())
        For Each fieldFormat As DocsServer_API.ManagementService.FieldFormat In fieldFormatArray
            Console.WriteLine(fieldFormat.Name)
        Next
    End Sub
#End Region

#Region "Usage of services and actions for Images "
    ''' <summary>
    ''' Runs one image flow over indexes 1 and 2 in cabinet 1: import, move, copy back, delete,
    ''' undelete from the audit trail, then record an export audit.
    ''' </summary>
    Private Sub Example_Image()
        Dim index1 As InformationService.Index = service_Index_Get(1)
        Dim index2 As InformationService.Index = service_Index_Get(2)
        ' The actions address indexes by cabinetId and FieldValues rather than by index id, so
        ' index1 and index2 must be returned before their FieldValues are read.
        Dim cabinetId = 1

        Dim image1 As New InformationService.Image
        Dim image2 As New InformationService.Image
        Dim auditId As Integer
        Dim auditArray = New List(Of ManagementService.ImageAudit)

        '--- Importing an Image
        action_Image_Import(cabinetId, index1.FieldValues, image1.Url)
        '--- Importing an Image
        action_Image_Import(cabinetId, index1.FieldValues, image2.Url)

        '--- Moving Images
        action_Images_Move(cabinetId, index1.FieldValues, index2.FieldValues)
        '--- Copying Images
        action_Images_Copy(cabinetId, index2.FieldValues, index1.FieldValues)

        '--- Deleting an image located in particular index
        action_Image_Delete(cabinetId, index1.FieldValues, image1.Url)
        ' image1 is deleted from index1 and image2 from index2, after the move and copy between
        ' those indexes.
        action_Image_Delete(cabinetId, index2.FieldValues, image2.Url)

        '--- Undeleting an Image
        auditArray.AddRange(manage_ImageAudits_Search(Date.Now.AddDays(-1), Date.Now, image1.Id, ManagementService.EnumImageAuditType.Delete, 1, 10))

        ' The entries come from a search of the last day's Delete audits for image1.Id; each one
        ' gets its own TryUndelete call, with 0 read as success.
        For Each audit As ManagementService.ImageAudit In auditArray
            If (manage_ImageAudit_TryUndelete(audit) = 0) Then
                Console.WriteLine("Image was undeleted successfully")
            End If
        Next

        ' Cleared so the image2 search below does not repeat entries from image1's search.
        auditArray.Clear()

        auditArray.AddRange(manage_ImageAudits_Search(Date.Now.AddDays(-1), Date.Now, image2.Id, ManagementService.EnumImageAuditType.Delete, 1, 10))

        For Each audit As ManagementService.ImageAudit In auditArray
            ' image2's audits are restored with the explicit RestoreIndexWithAllImages option
            ' instead of TryUndelete.
            If (manage_ImageAudit_UndeleteWithOption(audit, ManagementService.UndeleteImageAuditOption.RestoreIndexWithAllImages) = 0) Then
                Console.WriteLine("Image was undeleted successfully")
            End If
        Next

        '--- Performin Audit on an image
        If (service_ImageAudit_Perform(cabinetId, image1.Id, InformationService.ImageAuditType.Export, auditId)) Then
            ' Reached only when service_ImageAudit_Perform returns True for an Export audit on
            ' image1.
            Console.WriteLine("The Audit was perfromed successfully")

        End If
    End Sub
#End Region

#Region "Getting an image"
    Private Sub Example_GetImage()

        Dim indexId = 1
        Dim index = service_Index_Get(indexId)
        Dim imageArray = New List(Of InformationService.Image)
        ' No Nothing check is made, so AddRange succeeds only when index 1 is returned and its
        ' Images is an array.
        imageArray.AddRange(index.Images)
        For Each image As InformationService.Image In imageArray


        Next

    End Sub

#End Region

    ''' <summary>
    ''' Looks up one index in cabinet 10000 by two field values, and the result is not kept.
    ''' </summary>
    Private Sub ExampleIndex()
        Dim cabinetId = 10000
        Dim listOfValues As New List(Of String)
        listOfValues.Add("value1")
        listOfValues.Add("value2")
        service_Index_Find(cabinetId, listOfValues.ToArray)
    End Sub

    ''' <summary>
    ''' Same cabinet and values as ExampleIndex, but through service_Indexes_Find with True as the
    ''' third argument, the form Example_Index uses after its restore.
    ''' </summary>
    Private Sub ExampleIndexes()
        Dim cabinetId = 10000

        '--- Add to list()
        Dim listOfValues As New List(Of String)
        listOfValues.Add("value1")
        listOfValues.Add("value2")

        service_Indexes_Find(cabinetId, listOfValues.ToArray, True)
    End Sub

    '--- Create a new Index or Update a Index
    Private Sub Example_Index_Update()
        ' Same fetch of index 5 as Example_Index_Lock but with no lock taken: an existing index
        ' gets its field values replaced and is updated directly, and a missing one is created
        ' with Id -1.
        Dim lockTimeout = DSAPI.service_Index_LockTimeout()

        Dim indexId = 5
        Dim indexIds = New List(Of Integer)()

        Dim theIndex = DSAPI.service_Index_Get(indexId)
        Dim fieldValues = New List(Of String)()
        fieldValues.Add("value1")
        fieldValues.Add("value2")

        ' Both branches call service_Index_Update with the same False, True flags; only the Id
        ' differs, the fetched one or -1.
        If (theIndex IsNot Nothing) Then

            '--- Change the Key value of this Index
            theIndex.FieldValues = fieldValues.ToArray()

            '--- Do the update in index
            DSAPI.service_Index_Update(theIndex, False, True)

        Else
            '--- Adding a new index
            theIndex = New DocsServer_API.InformationService.Index()
            theIndex.Id = -1
            theIndex.FieldValues = fieldValues.ToArray()
            DSAPI.service_Index_Update(theIndex, False, True)
        End If

    End Sub
End Class
