Imports Intuit.RSG.AddonContracts
Imports Intuit.RSG.AddonContracts.DataContract

' The settings, the cache and the licence flag are shared by the whole add-on, so the tests run
' one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestSupport

    ''' <summary>
    ''' Points the add-on at an empty temp folder (the first time, before APP_Config is touched)
    ''' and writes a config of defaults with the given settings changed.
    ''' </summary>
    Public Sub Reset(ParamArray settings As String())
        If Not GalviBex.APP_Common.AppDataPath.StartsWith(IO.Path.GetTempPath) Then
            ' The buttons and workers write to standard output when finalized, which may come after
            ' the runner's output is finalized at the end.
            Console.SetOut(IO.TextWriter.Null)
            GalviBex.APP_Common.AppDataPath = IO.Path.Combine(IO.Path.GetTempPath, "GalviBexTests" & Process.GetCurrentProcess.Id) & IO.Path.DirectorySeparatorChar
        End If
        If IO.Directory.Exists(GalviBex.APP_Common.AppDataPath) Then IO.Directory.Delete(GalviBex.APP_Common.AppDataPath, True)
        GalviBex.APP_Config.ValidateAppConfig()
        For i As Integer = 0 To settings.Length - 1 Step 2
            GalviBex.APP_Config.setAppSetting(settings(i), settings(i + 1))
        Next
    End Sub

    Public Function Query(ByVal sql As String, Optional ByVal folder As String = Nothing) As Object
        Using conn As New SQLiteConnection("Data Source=" & If(folder, GalviBex.APP_Common.AppDataPath) & "GalviBex.db")
            conn.Open()
            Using command As New SQLiteCommand(sql, conn)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Function Entity(ByVal schemaType As POSSchemaType, ParamArray fields As Object()) As POSEntity
        Dim result As New POSEntity(schemaType)
        For i As Integer = 0 To fields.Length - 1 Step 2
            result.Fields(fields(i)) = fields(i + 1)
        Next
        Return result
    End Function

    ''' <summary>
    ''' The store of the stand-in host with two departments (0, 1), two items (2, 3) and a voucher
    ''' (4) for two of the first item and one of the second.
    ''' </summary>
    Public Function TestStore() As PosHost.StoreService
        Dim store As New PosHost.StoreService
        store.Entities.AddRange({
            Entity(POSSchemaType.Department, "ListID", "D1", "DeptCode", "GRD", "DeptName", "Garden"),
            Entity(POSSchemaType.Department, "ListID", "D2", "DeptCode", "TLS", "DeptName", "Tools"),
            Entity(POSSchemaType.Inventory, "ListID", "I1", "ItemNumber", 42, "Desc1", "Blue Pot", "Price1", 12.5, "DepartmentListID", "D1", "TimeModified", Now.AddDays(-1)),
            Entity(POSSchemaType.Inventory, "ListID", "I2", "ItemNumber", 7, "Desc1", "Hand Trowel", "Price1", 8, "DepartmentListID", "D2", "TimeModified", Now.AddDays(-1)),
            Entity(POSSchemaType.AccountsPayableBill)})
        store.Entities(4).Lines.Add(Entity(POSSchemaType.AccountsPayableBill, "ListID", "I1", "Qty", 2))
        store.Entities(4).Lines.Add(Entity(POSSchemaType.AccountsPayableBill, "ListID", "I2", "Qty", 1))
        Return store
    End Function

    ''' <summary>Runs the action under a culture whose decimal separator is a comma.</summary>
    Public Sub InCommaCulture(ByVal action As Action)
        Dim original As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-FR")
        Try
            action()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = original
        End Try
    End Sub

    ''' <summary>What the action writes to standard output.</summary>
    Public Function Output(ByVal action As Action) As String
        Dim writer As New IO.StringWriter
        Dim original As IO.TextWriter = Console.Out
        Console.SetOut(writer)
        Try
            action()
        Finally
            Console.SetOut(original)
        End Try
        Return writer.ToString
    End Function

End Module
