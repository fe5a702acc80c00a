Imports DocsServer_API.API

Public Class CabinetTests

    <Fact>
    Public Sub Cabinets_ComeWithTheirFieldsAndTabs()
        Using Connect()
            ' The seeded cabinets are expected in this order, with Id 2 as Invoices.
            Assert.Equal({"Invoices", "Contracts"}, service_Cabinets_Get().Select(Function(c) c.Name))
            Dim invoices = service_Cabinet_Get(2)
            ' Fields are sorted by FieldIndex, their place in the cabinet, before their
            ' descriptions are compared.
            Assert.Equal({"Number", "Customer"}, invoices.Fields.OrderBy(Function(f) f.FieldIndex).Select(Function(f) f.Description))
            Assert.Equal({"Contract", "Annexes"}, service_DocumentTabs_Get(10000).Select(Function(t) t.Description))
            ' An unknown cabinet Id is expected to give Nothing, not a fault.
            Assert.Null(service_Cabinet_Get(99))
        End Using
    End Sub

    <Fact>
    Public Sub Service_Abort_LeavesTheNextCallWorking()
        Using Connect()
            ' After an abort, the next call must still be answered.
            service_Abort()
            Assert.Equal(2, service_Cabinets_Get().Length)
        End Using
        ' A scope over a client that can no longer open raises that failure, and no call goes out.
        Dim aborted As New InformationService.InformationServiceClient(New ServiceModel.BasicHttpBinding(), New ServiceModel.EndpointAddress("http://127.0.0.1:" & Port & "/"))
        aborted.Abort()
        Assert.Throws(Of ObjectDisposedException)(Sub()
                                                      Using New ChangeScope(Of InformationService.IInformationService)(aborted)
                                                      End Using
                                                  End Sub)
    End Sub

End Class
