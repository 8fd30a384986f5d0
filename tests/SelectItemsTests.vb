Imports Intuit.RSG.AddonContracts
Imports GalviBex
Imports System.Text.RegularExpressions

Public Class SelectItemsTests

    ''' <summary>
    ''' Shows the form so its load work runs. The sync test relies on Show alone filling the cache.
    ''' </summary>
    Private Shared Function Opened(ByVal screen As frmSelectItems) As frmSelectItems
        screen.Show()
        Return screen
    End Function

    ''' <summary>
    ''' The reports write each page and its label fields to standard output, so printing is checked
    ''' through the captured text. Closing after each print stops forms piling up between tests.
    ''' </summary>
    Private Shared Function Printed(ByVal screen As frmSelectItems) As String
        Dim text As String = Output(Sub() screen.cmdPrint.PerformClick())
        screen.Close()
        Return text
    End Function

    <Fact>
    Public Sub InventoryItemIsPrinted()
        Reset("FirstRun", "False", "CompanyName", "Acme Garden", "LabelStyle", "4")
        Dim service As PosHost.StoreService = TestStore()

        ' Entity 2 is item 42, Blue Pot, priced 12.5. The number comes out padded to six digits,
        ' the default BarcodePadLength, as 000042. LabelStyle 4 is recorded as rptBasicTag.
        Dim text As String = Printed(Opened(New frmSelectItems(service.Entities(2), service)))

        Assert.Contains("Printer: TEC B-572", text)
        Assert.Contains("lblItemNumber: 000042", text)
        Assert.Contains("lblDesc1: Blue Pot", text)
        Assert.Contains("lblPrice: 12.5", text)
        Assert.Contains("lblCompanyName: Acme Garden", text)
        Assert.Equal("rptBasicTag", APP_Config.getAppSetting("LastPrintedLabel"))
    End Sub

    <Fact>
    Public Sub HiddenPriceCodeHasEveryDigitUnderACommaCulture()
        Reset("FirstRun", "False", "LastPrintedLabel", "rptSideToSideLabels12")
        Dim service As PosHost.StoreService = TestStore()
        ' Under fr-FR, 21.5 formats as 21,5, yet the hidden code must be the bare digits 2150 with
        ' no separator.
        service.Entities(2).Fields("Price3") = 21.5

        Dim text As String = Nothing
        InCommaCulture(Sub() text = Printed(Opened(New frmSelectItems(service.Entities(2), service))))

        Assert.Contains("lblPriceHidden: 2150", text)
    End Sub

    <Fact>
    Public Sub VoucherLinesArePrintedOncePerUnitOrOncePerLine()
        Reset("FirstRun", "False", "LastPrintedLabel", "rptBasicTag")
        Dim service As PosHost.StoreService = TestStore()

        ' The voucher has two of Blue Pot and one of Hand Trowel, so one label per unit gives
        ' three pages. With ForceOnlyOneQty set, each line prints once, so Blue Pot appears once.
        Dim text As String = Printed(Opened(New frmSelectItems(service.Entities(4), service, POSArea.Accounting)))
        Assert.Equal(3, Regex.Matches(text, "^Page ", RegexOptions.Multiline).Count)
        Assert.Equal(2, Regex.Matches(text, "lblDesc1: Blue Pot").Count)
        Assert.Contains("lblDesc1: Hand Trowel", text)

        APP_Config.setAppSetting("ForceOnlyOneQty", "True")
        text = Printed(Opened(New frmSelectItems(service.Entities(4), service, POSArea.Accounting)))
        Assert.Equal(1, Regex.Matches(text, "lblDesc1: Blue Pot").Count)
        Assert.Contains("lblDesc1: Hand Trowel", text)
    End Sub

    <Fact>
    Public Sub SyncTakesTheItemsChangedSinceTheLastSync()
        Reset("FirstRun", "False")
        Dim service As PosHost.StoreService = TestStore()
        ' Taken a second early so that a sync stamped within the same second still counts as at or
        ' after the start.
        Dim start As String = APP_Common.FormatQBPOSTextDate(Now.AddSeconds(-1))

        Opened(New frmSelectItems(Nothing, service)).Close()
        Assert.Equal(2L, Query("SELECT COUNT(*) FROM Inventory"))
        Assert.True(String.CompareOrdinal(Query("SELECT LastSyncDate FROM SyncHistory WHERE TableName = 'Inventory'"), start) >= 0)

        ' Blue Pot's description changes in the store, but its TimeModified stays a day old, so
        ' the next sync must skip it and the cache keeps "Blue Pot". Seed Tray is modified a
        ' minute ahead, after the last sync, so it is added.
        service.Entities(2).Fields("Desc1") = "Unchanged In The Cache"
        service.Entities.Add(Entity(POSSchemaType.Inventory, "ListID", "I3", "ItemNumber", 9, "Desc1", "Seed Tray", "TimeModified", Now.AddMinutes(1)))
        Opened(New frmSelectItems(Nothing, service)).Close()
        Assert.Equal("Seed Tray", Query("SELECT Desc1 FROM Inventory WHERE ListID = 'I3'"))
        Assert.Equal("Blue Pot", Query("SELECT Desc1 FROM Inventory WHERE ListID = 'I1'"))
    End Sub

    <Fact>
    Public Sub SearchFindsByItemNumberOrDescriptionAndAddsTheOneChosen()
        ' With PreselectFromItemList off, the grid starts empty even though an item is passed in.
        Reset("FirstRun", "False", "PreselectFromItemList", "False")
        Dim service As PosHost.StoreService = TestStore()
        Dim screen As frmSelectItems = Opened(New frmSelectItems(service.Entities(2), service))
        Assert.Equal(0, screen.dgvItems.Rows.Count)

        ' Lowercase "trowel" must find Hand Trowel, and "42" must find Blue Pot by its item
        ' number. Only the chosen result is added and printed.
        screen.txtSearch.Text = "trowel"
        screen.cmdSearch.PerformClick()
        Assert.Equal(1, screen.lstFoundItems.Items.Count)
        screen.txtSearch.Text = "42"
        screen.cmdSearch.PerformClick()
        screen.lstFoundItems.SelectedIndex = 0
        screen.cmdAdd.PerformClick()

        Assert.Contains("Blue Pot", Printed(screen))
    End Sub

    <Fact>
    Public Sub DepartmentFiltersKeepOnlyItemsOfTheirDepartments()
        ' Only Tools (TLS) matches a department; XYZ matches none. Of the voucher's two items,
        ' only Hand Trowel stays in the grid. The search "o" matches both descriptions, but only
        ' one result may be found.
        Reset("FirstRun", "False", "DepartmentFilters", "TLS|XYZ")
        Dim service As PosHost.StoreService = TestStore()
        Dim screen As frmSelectItems = Opened(New frmSelectItems(service.Entities(4), service, POSArea.Accounting))
        Assert.Equal(1, screen.dgvItems.Rows.Count)

        screen.txtSearch.Text = "o"
        screen.cmdSearch.PerformClick()

        Assert.Equal(1, screen.lstFoundItems.Items.Count)
        Assert.DoesNotContain("Blue Pot", Printed(screen))
    End Sub

    <Fact>
    Public Sub EveryLabelStyleRuns()
        ' A real 4 by 4 image is saved so that styles which draw the logo load a readable file.
        Dim logo As String = IO.Path.GetTempFileName
        Using image As New Drawing.Bitmap(4, 4)
            image.Save(logo)
        End Using
        Reset("FirstRun", "False", "EnforcePageSize", "True", "PrintALU", "True", "LogoLocation", logo)
        Dim service As PosHost.StoreService = TestStore()

        ' Each style is chosen by its type name and must print a page and be recorded as
        ' LastPrintedLabel. A GalviBex.log left at the end means some report logged an error.
        For Each style As Type In frmSelectItems.LabelStyles
            Dim screen As frmSelectItems = Opened(New frmSelectItems(service.Entities(2), service))
            screen.cmbLabelStyle.SelectedItem = style.Name
            Assert.Contains("Page 1", Printed(screen))
            Assert.Equal(style.Name, APP_Config.getAppSetting("LastPrintedLabel"))
        Next
        Assert.False(IO.File.Exists(APP_Common.AppDataPath & "GalviBex.log"), "A report logged an error")
    End Sub

End Class
