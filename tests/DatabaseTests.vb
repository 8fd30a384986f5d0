''' <summary>
''' Checks the SQLite cache GalviBex.db that TestDatabaseConnection makes or checks in a data
''' location. A fresh folder gets a schema version 1.3 cache with an Inventory sync record and no
''' items. A broken or older cache is rebuilt keeping its items, and a current cache is left alone
''' even under a comma-decimal culture. Query opens the file directly to read the results.
''' </summary>
Public Class DatabaseTests

    <Fact>
    Public Sub TestDatabaseConnectionMakesTheCache()
        Reset()
        Assert.True(GalviBex.APP_Config.TestDatabaseConnection(GalviBex.APP_Common.AppDataPath))

        ' The Inventory sync record for store 1 starts at Date.MinValue in the FormatQBPOSTextDate
        ' text, the earliest possible cutoff.
        Assert.Equal("1.3", Query("SELECT Version FROM Schema_Version"))
        Assert.Equal(GalviBex.APP_Common.FormatQBPOSTextDate(Date.MinValue), Query("SELECT LastSyncDate FROM SyncHistory WHERE TableName = 'Inventory' AND StoreNumber = 1"))
        Assert.Equal(0L, Query("SELECT COUNT(*) FROM Inventory"))
    End Sub

    ''' <summary>
    ''' A cache that can't be queried, or is of an older version, is moved aside and rebuilt in its
    ''' own folder, the application data folder or another data location.
    ''' </summary>
    <Theory>
    <InlineData("DROP TABLE Schema_Version", "")>
    <InlineData("UPDATE Schema_Version SET Version = '1.2'", "Data")>
    Public Sub BrokenOrOutdatedDatabaseIsRebuiltInItsFolderKeepingItsItems(ByVal fault As String, ByVal folder As String)
        Reset()
        ' Combining with an empty folder gives the data path itself. Trimming and then appending
        ' leaves exactly one trailing separator in both cases, which matters because file names
        ' are appended directly. For example, "" gives AppDataPath and "Data" gives AppDataPath &
        ' "Data" plus a separator.
        Dim location As String = IO.Path.Combine(GalviBex.APP_Common.AppDataPath, folder).TrimEnd(IO.Path.DirectorySeparatorChar) & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(location)
        GalviBex.APP_Config.CreateDatabase(location & "GalviBex.db")
        ' The fault is applied after the cache is made and before the item is inserted. The item
        ' row therefore exists in the damaged file the rebuild must carry over.
        Query(fault, location)
        Query("INSERT INTO Inventory (ListID, ItemNumber, Desc1) VALUES ('I1', 42, 'Blue Pot')", location)

        GalviBex.APP_Config.TestDatabaseConnection(location)

        ' A count of one shows the rebuild writes a single version row rather than adding to an
        ' old one.
        Assert.Equal(1L, Query("SELECT COUNT(*) FROM Schema_Version", location))
        Assert.Equal("1.3", Query("SELECT Version FROM Schema_Version", location))
        Assert.Equal("Blue Pot", Query("SELECT Desc1 FROM Inventory WHERE ListID = 'I1'", location))
        Assert.True(IO.File.Exists(location & "GalviBexOld.db"))
    End Sub

    <Fact>
    Public Sub CurrentDatabaseIsKeptUnderACommaCulture()
        Reset()
        Dim path As String = GalviBex.APP_Common.AppDataPath
        GalviBex.APP_Config.CreateDatabase(path & "GalviBex.db")

        ' Under fr-FR a number formats with a comma, so 1.3 would read as 1,3. The absence of
        ' GalviBexOld.db shows the current cache wasn't mistaken for an older one and moved aside.
        InCommaCulture(Sub() GalviBex.APP_Config.TestDatabaseConnection(path))

        Assert.False(IO.File.Exists(path & "GalviBexOld.db"))
    End Sub

End Class
