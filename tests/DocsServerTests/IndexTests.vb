Imports System.Text
Imports DocsServer_API.API
Imports DocsServer_API.InformationService
Imports Mgmt = DocsServer_API.ManagementService

''' <summary>
''' Reads, changes, locks and audits indexes and images of the seeded cabinets, with Nothing or a
''' non-zero code expected for anything not found.
''' </summary>
Public Class IndexTests

    <Fact>
    Public Sub FindAndRead_IndexesByValuesTokenTimeAndImageId()
        Using Connect()
            Assert.Equal({"invoices/1-1.tif", "invoices/1-2.tif"}, service_Index_Get(1).Images.Select(Function(m) m.Url))
            Assert.Null(service_Index_Get(99))
            ' A Nothing value matches any value in its field, so {"2", Nothing} is expected to
            ' find index 2 alone.
            Assert.Equal(2, service_Index_Find(2, {"2", Nothing}).Id)
            Assert.Null(service_Index_Find(2, {"3", Nothing}))
            Dim found = service_Indexes_Find(2, {Nothing, Nothing}, True)
            Assert.Equal({1, 2}, found.Select(Function(i) i.Id))
            Assert.Equal(2, found(0).Images.Length)
            ' Values are compared without regard to case, so "a" finds the one index whose
            ' Customer is A; with False passed, its Images is Nothing.
            Assert.Null(service_Indexes_Find(2, {Nothing, "a"}, False).Single().Images)
            Dim contracts = service_Cabinet_Get(10000)
            Assert.Equal(3, service_Index_FindByToken("C26780E4-3E72-4FB0-ABA9-23E1C24CE665", contracts).Id)
            Assert.Equal({3}, service_Indexes_FindByToken("C26780E4-3E72-4FB0-ABA9-23E1C24CE665", contracts).Select(Function(i) i.Id))
            ' Both seeded indexes of cabinet 2 are expected to carry a time stamp within the last
            ' minute, and none within the next two minutes.
            Assert.Empty(service_Indexes_FindByTimeStamp(2, {}, Date.Now.AddMinutes(1), Date.Now.AddMinutes(2)))
            Assert.Equal(2, service_Indexes_FindByTimeStamp(2, {}, Date.Now.AddMinutes(-1), Date.Now).Length)
            Assert.Equal({2}, service_ImagesGetAllFromId(2, {3}).Select(Function(m) m.Id))
            Assert.True(manage_IndexInCabinet_Find(10000, 3))
            Assert.False(manage_IndexInCabinet_Find(2, 3))
        End Using
    End Sub

    <Fact>
    Public Sub SaveAndDelete_CreatesUpdatesAndRemovesIndexes()
        Using Connect()
            ' Id -1 creates a new index, and its Id comes back in the returned index.
            Dim created = service_Index_Update(New Index With {.Id = -1, .ProjectId = 2, .FieldValues = {"3", "C"}}, False, True)
            Assert.Equal({"3", "C"}, service_Index_Get(created.Id).FieldValues)
            created.FieldValues = {"3", "D"}
            service_Index_Update(created, False, True)
            Assert.Equal(created.Id, service_Index_Find(2, {"3", "D"}).Id)
            Assert.True(service_Index_Delete(created.Id))
            Assert.Null(service_Index_Get(created.Id))
            ' A second delete of the same index is expected to return False.
            Assert.False(service_Index_Delete(created.Id))
        End Using
    End Sub

    <Fact>
    Public Sub Locks_BelongToTheirOwnerUntilUnlocked()
        Using Connect()
            ' The lock timeout is expected to be 20, and Store counts it in minutes from when a
            ' lock was taken or last refreshed.
            Assert.Equal(20, service_Index_LockTimeout())
            Assert.True(service_Index_Lock(service_Index_Get(1), False, True).Success)
            Assert.True(service_Index_LockById(2, False, False).Success)
            Assert.Equal(0, service_Locks_Refresh({1, 2}))
            ' As clerk, the locks that sysop holds must refuse clerk's lock and name sysop as
            ' owner; they must also make an update return Nothing and a refresh fail.
            InitServices("127.0.0.1:" & Port, "clerk", "clerk", False, eNumServices.All, 400)
            Dim refused = service_Index_LockById(1, False, False)
            Assert.False(refused.Success)
            Assert.Equal("sysop", refused.Owner)
            Assert.Null(service_Index_Update(service_Index_Get(1), False, True))
            Assert.NotEqual(0, service_Locks_Refresh({1}))
            InitServices("127.0.0.1:" & Port, "sysop", "sysop", False, eNumServices.All, 400)
            ' Once sysop releases both locks, clerk can lock index 1.
            Assert.Equal(0, service_Indexes_Unlock({1, 2}))
            InitServices("127.0.0.1:" & Port, "clerk", "clerk", False, eNumServices.All, 400)
            Assert.True(service_Index_LockById(1, False, False).Success)
        End Using
    End Sub

    <Fact>
    Public Sub Pdfs_ListTheIndexValuesAndImages()
        Using Connect()
            ' Pdf.Write draws each line from a parenthesised string, so the test looks for
            ' "(Number: 1)" with its parentheses.
            Dim pdf = Encoding.ASCII.GetString(Convert.FromBase64String(service_IndexAsPdf_Get(2, {"1", "A"}, True)))
            Assert.StartsWith("%PDF-1.4", pdf)
            Assert.Contains("(Number: 1)", pdf)
            Assert.Contains("(Image: invoices/1-2.tif)", pdf)
            Assert.Null(service_IndexAsPdf_Get(2, {"9", "Z"}, True))
            ' For "2|1|2|2" the PDF is expected to list invoices/1-2.tif but not 1-1.tif; with
            ' 10000 first, no PDF comes back at all.
            Dim range = Encoding.ASCII.GetString(Convert.FromBase64String(service_PDF_GetRange("2|1|2|2")))
            Assert.Contains("(Image: invoices/1-2.tif)", range)
            Assert.DoesNotContain("1-1.tif", range)
            Assert.Null(service_PDF_GetRange("10000|1|1|1"))
        End Using
    End Sub

    <Fact>
    Public Sub Images_AreImportedMovedCopiedAndDeleted()
        Using Connect()
            ' Worked counts: index 1 starts with two images and index 2 with one, so the import
            ' makes index 2 two. The move gives index 1 four and empties index 2, the copy gives
            ' index 2 four, and the delete leaves index 1 three.
            Assert.Equal(0, action_Image_Import(2, {"2", "B"}, "new/1.tif"))
            Assert.Equal(0, action_Images_Move(2, {"2", "B"}, {"1", "A"}))
            Assert.Empty(service_Index_Get(2).Images)
            Assert.Equal(0, action_Images_Copy(2, {"1", "A"}, {"2", "B"}))
            Assert.Equal(0, action_Image_Delete(2, {"1", "A"}, "new/1.tif"))
            Assert.Equal(3, service_Index_Get(1).Images.Length)
            Assert.Equal(4, service_Index_Get(2).Images.Length)
            ' Deleting an image that is no longer there, or importing into values of no index,
            ' must give a non-zero code.
            Assert.NotEqual(0, action_Image_Delete(2, {"1", "A"}, "new/1.tif"))
            Assert.NotEqual(0, action_Image_Import(2, {"9", "Z"}, "new/2.tif"))
        End Using
    End Sub

    <Fact>
    Public Sub Audits_RecordDeletesAndUndeleteRestoresThem()
        Using Connect()
            Dim auditId As Integer
            ' The audit is written for image 3 and its number comes back through the ByRef
            ' auditId; image 99 is refused.
            Assert.True(service_ImageAudit_Perform(2, 3, ImageAuditType.Export, auditId))
            ' Nothing for a Date is Date.MinValue, and the search is expected to find the audit
            ' with no dates given.
            Assert.Equal(3, manage_ImageAudits_Search(Nothing, Nothing, 3, Mgmt.EnumImageAuditType.Export, -1, 10).Single().ImageId)
            Assert.False(service_ImageAudit_Perform(2, 99, ImageAuditType.Export, auditId))

            ' Deleting image 2 (invoices/1-2.tif) and then index 1 leaves one delete audit of each
            ' kind to undo.
            action_Image_Delete(2, {"1", "A"}, "invoices/1-2.tif")
            service_Index_Delete(1)
            Dim indexAudit = manage_IndexAudits_Search(Date.Now.AddMinutes(-1), Date.Now.AddMinutes(1), 1, Mgmt.EnumIndexAuditType.Delete, -1, 10).Single()
            Dim imageAudit = manage_ImageAudits_Search(Nothing, Nothing, 2, Mgmt.EnumImageAuditType.Delete, 1, 10).Single()
            ' An image can't come back while its index is deleted; restoring just the index brings
            ' back no images, and a second restore of it is refused.
            Assert.Equal(Mgmt.UndeleteAuditEnum.IndexIsDeleted, manage_ImageAudit_TryUndelete(imageAudit))
            Assert.Equal(Mgmt.UndeleteAuditEnum.Success, manage_IndexAudit_Undelete(indexAudit, Mgmt.UndeleteIndexAuditOption.RestoreJustIndex))
            Assert.Empty(service_Index_Get(1).Images)
            Assert.Equal(Mgmt.UndeleteAuditEnum.IndexAlreadyUndeleted, manage_IndexAudit_Undelete(indexAudit, Mgmt.UndeleteIndexAuditOption.RestoreIndexWithAllImages))
            ' With the index back, the image returns; restoring it again finds it already there,
            ' and only image 2 is in index 1, not the image deleted along with the index.
            Assert.Equal(Mgmt.UndeleteAuditEnum.Success, manage_ImageAudit_TryUndelete(imageAudit))
            Assert.Equal(Mgmt.UndeleteAuditEnum.ImageAlreadyExists, manage_ImageAudit_UndeleteWithOption(imageAudit, Mgmt.UndeleteImageAuditOption.RestoreIndexWithAllImages))
            Assert.Equal({2}, service_Index_Get(1).Images.Select(Function(m) m.Id))

            service_Index_Delete(2)
            indexAudit = manage_IndexAudits_Search(Nothing, Nothing, 2, Mgmt.EnumIndexAuditType.Delete, -1, 10).Single()
            ' Restoring index 2 with all its images brings back its one image.
            Assert.Equal(Mgmt.UndeleteAuditEnum.Success, manage_IndexAudit_Undelete(indexAudit, Mgmt.UndeleteIndexAuditOption.RestoreIndexWithAllImages))
            Assert.Single(service_Index_Get(2).Images)
            ' An audit of an index that never existed gives IndexNotFound.
            Assert.Equal(Mgmt.UndeleteAuditEnum.IndexNotFound, manage_IndexAudit_Undelete(New Mgmt.IndexAudit With {.IndexId = 99}, Mgmt.UndeleteIndexAuditOption.RestoreJustIndex))
        End Using
    End Sub

    <Fact>
    Public Sub RetentionSchedules_AreReadAndUpdated()
        Using Connect()
            Dim schedules = service_RetentionSchedules_Get(2)
            ' The status is changed on the client's copy and sent back, and a second read shows it
            ' kept; cabinet 10000 has no schedules.
            schedules.Single().Status = EnumRetentionStatus.Processed
            Assert.Equal(0, service_RetentionSchedules_Update(2, schedules))
            Assert.Equal(EnumRetentionStatus.Processed, service_RetentionSchedules_Get(2).Single().Status)
            Assert.Empty(service_RetentionSchedules_Get(10000))
        End Using
    End Sub

End Class
