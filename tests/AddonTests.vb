Imports Intuit.RSG.AddonContracts

''' <summary>
''' Each test starts with Reset, which deletes the temp data folder and writes a fresh default
''' config. The licence flag is then set by hand, so each test fixes its own starting state.
''' </summary>
Public Class AddonTests

    <Fact>
    Public Sub RefusedLicenceLeavesTheFlagFalse()
        Reset()
        GalviBex.APP_Globals.LicenceIsValid = False

        ' The asserts require that building the button while the flag is false leaves the flag
        ' false and still creates GalviBex.db in the data folder.
        Dim button As New GalviBex.HomeSideButton

        Assert.False(GalviBex.APP_Globals.LicenceIsValid)
        Assert.True(IO.File.Exists(GalviBex.APP_Common.AppDataPath & "GalviBex.db"))
    End Sub

    <Fact>
    Public Sub ItemListWorkerKeepsTheLastInventoryItemSelected()
        Reset()
        GalviBex.APP_Globals.LicenceIsValid = True
        Dim service As PosHost.StoreService = TestStore()
        Dim worker As New GalviBex.ItemListWorker(service)

        ' Entities 3 and 2 are inventory items and entity 0 is a department. The held entity must
        ' therefore be entity 2, the last inventory item selected; the later department selection
        ' doesn't replace it.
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
        Dim service As PosHost.StoreService = TestStore()
        Dim worker As New GalviBex.VoucherWorker(service)

        ' Entity 4 is the voucher and entity 2 is an item. A fresh bill is only selected, not
        ' changed. So the held voucher must stay entity 4: changes to other types and selections
        ' of vouchers are both ignored.
        service.Changed.OnNext(service.Entities(4))
        service.Changed.OnNext(service.Entities(2))
        service.Selected.OnNext(Entity(POSSchemaType.AccountsPayableBill))

        Assert.Same(service.Entities(4), GalviBex.APP_Globals._VoucherEntity)
        worker.Dispose()
    End Sub

    <Fact>
    Public Sub HostComposesFiveAccessPointsAndTwoWorkers()
        Reset()
        GalviBex.APP_Globals.LicenceIsValid = True
        Dim service As PosHost.StoreService = TestStore()

        ' The names are sorted before they are compared, so the order in which composition returns
        ' the parts doesn't matter.
        Using addon As New PosHost.AddonParts(service)
            Assert.Equal({"Accounting SideButton", "Accounting WantToButton", "Home POSAdmin", "Inventory POSAdmin", "Inventory WantToButton"},
                         addon.AccessPoints.Select(Function(part) part.Metadata("Area").ToString & " " & part.Metadata("AccessPoint").ToString).OrderBy(Function(name) name))
            Assert.Equal({"Accounting", "Inventory"}, addon.Workers.Select(Function(part) part.Metadata("Area").ToString).OrderBy(Function(name) name))

            ' Selecting through the same service reaches the global, which shows the composed
            ' Inventory worker listens to that service.
            service.Selected.OnNext(service.Entities(3))
            Assert.Same(service.Entities(3), GalviBex.APP_Globals._SelectedItemListEntity)
        End Using
    End Sub

End Class
