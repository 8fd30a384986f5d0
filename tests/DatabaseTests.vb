Public Class DatabaseTests

    <Fact>
    Public Sub TestDatabaseConnectionMakesTheCache()
        Reset()
        Assert.True(GalviBex.APP_Config.TestDatabaseConnection(GalviBex.APP_Common.AppDataPath))

        Assert.Equal("1.3", Query("SELECT Version FROM Schema_Version"))
        Assert.Equal(GalviBex.APP_Common.FormatQBPOSTextDate(Date.MinValue), Query("SELECT LastSyncDate FROM SyncHistory WHERE TableName = 'Inventory' AND StoreNumber = 1"))
        Assert.Equal(0L, Query("SELECT COUNT(*) FROM Inventory"))
    End Sub

    <Fact>
    Public Sub DatabaseThatCantBeQueriedIsRebuiltKeepingItsItems()
        Reset()
        Dim path As String = GalviBex.APP_Common.AppDataPath
        GalviBex.APP_Config.CreateDatabase(path & "GalviBex.db")
        Query("DROP TABLE Schema_Version")
        Query("INSERT INTO Inventory (ListID, ItemNumber, Desc1) VALUES ('I1', 42, 'Blue Pot')")

        GalviBex.APP_Config.TestDatabaseConnection(path)

        Assert.Equal("1.3", Query("SELECT Version FROM Schema_Version"))
        Assert.Equal("Blue Pot", Query("SELECT Desc1 FROM Inventory WHERE ListID = 'I1'"))
        Assert.True(IO.File.Exists(path & "GalviBexOld.db"))
    End Sub

End Class
