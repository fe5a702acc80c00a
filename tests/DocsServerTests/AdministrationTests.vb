Imports DocsServer_API.API
Imports Mgmt = DocsServer_API.ManagementService

''' <summary>
''' Round-trips each kind of management item through save, read and delete inside a Using Connect()
''' scope, with 0 expected from every call that succeeds.
''' </summary>
Public Class AdministrationTests

    ''' <summary>
    ''' ByRef lets a save call write the new Id back into the caller's item, which the check after
    ''' each save reads; the Integer result is the call's return code.
    ''' </summary>
    Private Delegate Function Saver(Of T)(ByRef item As T) As Integer

    ''' <summary>
    ''' Saves two new items (Id -1), reads them back, changes one, deletes the other, and checks
    ''' that a second delete of it fails.
    ''' </summary>
    Private Sub SaveTwoChangeOneDeleteOne(Of T As New)(ByVal getAll As Func(Of T()), ByVal save As Saver(Of T), ByVal delete As Func(Of Integer, Integer), Optional ByVal nameProperty As String = "Name")
        ' Re-reads the whole list on each call, so every assertion sees the server's current
        ' state; the name is read by late binding because the types keep it under Name, TypeName
        ' or Description.
        Dim names = Function() getAll().Select(Function(x) CStr(CallByName(x, nameProperty, CallType.Get))).ToArray()
        Dim items = {New T, New T}
        For i = 0 To 1
            ' Id -1 asks for a new item, which must come back with a positive Id.
            CallByName(items(i), "Id", CallType.Let, -1)
            CallByName(items(i), nameProperty, CallType.Let, "item " & i)
            Assert.Equal(0, save(items(i)))
            Assert.True(CallByName(items(i), "Id", CallType.Get) > 0)
        Next
        Assert.Contains("item 0", names())
        Assert.Contains("item 1", names())
        ' Renaming item 0 and saving it again must replace the old entry, so its old name is gone
        ' rather than listed beside the new one.
        CallByName(items(0), nameProperty, CallType.Let, "changed")
        Assert.Equal(0, save(items(0)))
        Assert.Contains("changed", names())
        Assert.DoesNotContain("item 0", names())
        Dim id = CInt(CallByName(items(1), "Id", CallType.Get))
        Assert.Equal(0, delete(id))
        Assert.DoesNotContain("item 1", names())
        ' The second delete of the same Id must report a non-zero code, since no item has that Id
        ' any more.
        Assert.NotEqual(0, delete(id))
    End Sub

    <Fact>
    Public Sub Stamps_OneSetBehindBothServices()
        Using Connect()
            ' The stamp is saved through the management service, and its image bytes are read back
            ' through the information service by the Id the save wrote into it.
            Dim stamp = New Mgmt.Stamp With {.Id = -1, .Name = "Paid", .ImageData = {1, 2, 3}}
            Assert.Equal(0, manage_Stamp_Save(stamp))
            Assert.Equal({1, 2, 3}, service_Stamp_GetImageData(stamp.Id))
            ' The information service lists stamps by Description; besides the new stamp it is
            ' expected to hold one named Approved, which the delete of Id 5 then removes.
            Assert.Equal({"Approved", "Paid"}, service_stamp_get().Select(Function(s) s.Description))
            Assert.Equal(0, manage_Stamp_Delete(5))
            Assert.Equal({"Paid"}, manage_Stamps_Get().Select(Function(s) s.Name))
            ' Both services are expected to show the remaining stamp under the same Id.
            Assert.Equal({stamp.Id}, service_stamp_get().Select(Function(s) s.Id))
        End Using
    End Sub

    <Fact>
    Public Sub Users_AreKeptAndASavedUserCanLogIn()
        Using Connect()
            ' The user that Connect signs in as is expected to be an administrator, unlike the
            ' user saved below.
            Assert.True(manage_IsUserAdministrator())
            SaveTwoChangeOneDeleteOne(Of Mgmt.User)(AddressOf manage_Users_Get, AddressOf manage_User_Save, AddressOf manage_User_Delete)
            Assert.Equal(0, manage_User_Save(New Mgmt.User With {.Id = -1, .Name = "NewUser", .Password = "NewPassword"}))
            ' Signing in again with the saved user's name and password shows that the save made a
            ' user who can log in.
            InitServices("127.0.0.1:" & Port, "NewUser", "NewPassword", False, eNumServices.All, 400)
            Assert.Equal(DocsServer_API.InformationService.EnumAuthenticationResults.Success, Service_Login())
            Assert.False(manage_IsUserAdministrator())
        End Using
    End Sub

    <Fact>
    Public Sub Cabinets_MultiCabinetsAndWatermarksAreKept()
        Using Connect()
            ' The lambda fixes the save call's second argument at False so that it fits the Saver
            ' shape.
            SaveTwoChangeOneDeleteOne(Of Mgmt.Project)(AddressOf manage_Cabinets_Get, Function(ByRef cabinet As Mgmt.Project) manage_Cabinets_Save(cabinet, False), AddressOf manage_Cabinet_Delete)
            ' The cabinet renamed through the management service is expected under its new name in
            ' the information service too.
            Assert.Contains("changed", service_Cabinets_Get().Select(Function(c) c.Name))
            SaveTwoChangeOneDeleteOne(Of Mgmt.MultiProject)(AddressOf manage_MultiCabinets_Get, AddressOf manage_MultiCabinet_Save, AddressOf manage_MultiCabinet_Delete)
            SaveTwoChangeOneDeleteOne(Of Mgmt.WatermarkOptions)(AddressOf manage_WatermarkOptions_Get, AddressOf manage_WatermarkOption_Save, AddressOf manage_WatermarkOption_Delete)
        End Using
    End Sub

    <Fact>
    Public Sub Schema_GroupsFieldsTypesSpecificationsTabsAndIndexTypesAreKept()
        Using Connect()
            SaveTwoChangeOneDeleteOne(Of Mgmt.Group)(AddressOf manage_Groups_Get, AddressOf manage_Group_Save, AddressOf manage_Group_Delete)
            SaveTwoChangeOneDeleteOne(Of Mgmt.Field)(AddressOf manage_Fields_Get, AddressOf manage_Field_Save, AddressOf manage_Field_Delete)
            SaveTwoChangeOneDeleteOne(Of Mgmt.DocumentType)(AddressOf manage_DocumentTypes_Get, AddressOf manage_DocumentType_Save, AddressOf manage_DocumentType_Delete)
            SaveTwoChangeOneDeleteOne(Of Mgmt.Specification)(AddressOf manage_Specifications_Get, AddressOf manage_Specification_Save, AddressOf manage_Specification_Delete)
            SaveTwoChangeOneDeleteOne(Of Mgmt.DocumentTab)(AddressOf manage_DocumentTabs_Get, AddressOf manage_DocumentTab_Save, AddressOf manage_DocumentTab_Delete)
            SaveTwoChangeOneDeleteOne(Of Mgmt.IndexType)(AddressOf manage_IndexTypes_Get, AddressOf manage_IndexType_Save, AddressOf manage_IndexType_Delete, "TypeName")
            ' Field formats are only read here, and the list is expected to hold just Date.
            Assert.Equal({"Date"}, manage_FieldFormats_Get().Select(Function(f) f.Name))
        End Using
    End Sub

    <Fact>
    Public Sub Records_DispositionInstructionsAndRecordCategoriesAreKept()
        Using Connect()
            SaveTwoChangeOneDeleteOne(Of Mgmt.DispositionInstruction)(AddressOf manage_DispositionInstructions_Get, AddressOf manage_DispositionInstruction_Save, AddressOf manage_DispositionInstruction_Delete, "Description")
            SaveTwoChangeOneDeleteOne(Of Mgmt.RecordCategory)(AddressOf manage_RecordCategories_Get, AddressOf manage_RecordCategory_Save, AddressOf manage_RecordCategory_Delete, "Description")
        End Using
    End Sub

End Class
