Imports Intuit.RSG.AddonContracts

Public Class AddonTests

    <Fact>
    Public Sub RefusedLicenceLeavesTheFlagFalse()
        Reset()
        GalviBex.APP_Globals.LicenceIsValid = False

        Dim button As New GalviBex.HomeSideButton
        ' The licensing events keep the button alive to the end, when its finalizer would write to a
        ' standard output that the runner has already finalized.
        GC.SuppressFinalize(button)

        Assert.False(GalviBex.APP_Globals.LicenceIsValid)
        Assert.True(IO.File.Exists(GalviBex.APP_Common.AppDataPath & "GalviBex.db"))
    End Sub

    <Fact>
    Public Sub ItemListWorkerKeepsTheLastInventoryItemSelected()
        Reset()
        GalviBex.APP_Globals.LicenceIsValid = True
        Dim service As New TestService
        Dim worker As New GalviBex.ItemListWorker(service)

        service.Selected.OnNext(service.Entities(3))
        service.Selected.OnNext(service.Entities(2))
        service.Selected.OnNext(service.Entities(0))

        Assert.Same(service.Entities(2), GalviBex.APP_Globals._SelectedItemListEntity)
        worker.Dispose()
    End Sub

    <Fact>
    Public Sub VoucherWorkerKeepsTheLastVoucherChanged()
        Reset()
        GalviBex.APP_Globals.LicenceIsValid = True
        Dim service As New TestService
        Dim worker As New GalviBex.VoucherWorker(service)

        service.Changed.OnNext(service.Voucher)
        service.Changed.OnNext(service.Entities(2))
        service.Selected.OnNext(Entity(POSSchemaType.AccountsPayableBill))

        Assert.Same(service.Voucher, GalviBex.APP_Globals._VoucherEntity)
        worker.Dispose()
    End Sub

End Class
