Imports System.Data.SQLite
Imports Intuit.RSG.AddonContracts
Imports Intuit.RSG.AddonContracts.Host

''' <summary>
''' Label printing screen. On Load it brings the item cache up to date from the host and lists the
''' item or the voucher lines it was opened with; Print makes one label for each unit on the list
''' in the chosen style.
''' </summary>
Public Class frmSelectItems

    ''' <summary>
    ''' The label styles. The LabelStyle setting is an index into this list.
    ''' </summary>
    Friend Shared ReadOnly LabelStyles As Type() = {GetType(rpt2UpLabels), GetType(rpt2UpLabels4), GetType(rpt2UpLabelsLong), GetType(rpt2UpLabelsSmall),
        GetType(rptBasicTag), GetType(rptBottleLabel), GetType(rptLargeBasicTag), GetType(rptPostCard), GetType(rptPostCard90),
        GetType(rptPotLabels), GetType(rptPotLabels2), GetType(rptPotLabels3), GetType(rptPotLabels4), GetType(rptPotLabels5), GetType(rptPotLabels6), GetType(rptPotLabels7), GetType(rptPotLabels8),
        GetType(rptSideToSideLabels1), GetType(rptSideToSideLabels2), GetType(rptSideToSideLabels3), GetType(rptSideToSideLabels4), GetType(rptSideToSideLabels5), GetType(rptSideToSideLabels6), GetType(rptSideToSideLabels7),
        GetType(rptSideToSideLabels8), GetType(rptSideToSideLabels9), GetType(rptSideToSideLabels10), GetType(rptSideToSideLabels11), GetType(rptSideToSideLabels12), GetType(rptSideToSideLabels13),
        GetType(rptTearOffPotLabels), GetType(rptTieLabel)}

    ''' <summary>
    ''' The host's fields that the Inventory table keeps, by the table's column names.
    ''' </summary>
    Private Shared ReadOnly InventoryColumns As String() = {"ListID", "ItemNumber", "Desc1", "Desc2", "Price1", "Price2", "Price3", "Price4", "Price5", "DepartmentListID",
        "ALU", "Size", "Attribute", "UDF1Value", "UDF2Value", "UDF3Value", "UDF4Value", "UDF5Value"}

    ''' <summary>
    ''' The host entity the screen was opened with; it is read only on Load, and only to preselect
    ''' lines.
    ''' </summary>
    Private ReadOnly _entity As IPOSEntityReader
    Private ReadOnly _service As IPOSService
    Private ReadOnly _area As POSArea
    Private _DataLocation As String
    ''' <summary>
    ''' Departments by their ListID, filled once on Load. Both the filter and the printed DeptName
    ''' look items up here, and a repeated ListID keeps the last one listed.
    ''' </summary>
    Private ReadOnly _Departments As New Dictionary(Of String, IPOSEntityReader)
    ''' <summary>
    ''' The DepartmentFilters setting split on |, with empty pieces dropped, so an empty setting or
    ''' "||" gives an empty array, which IsInDepartmentFilters reads as no filter.
    ''' </summary>
    Private _DepartmentCodes As String()
    ''' <summary>
    ''' Kept in the same order as lstFoundItems, so cmdAdd_Click can use the list's SelectedIndex as
    ''' an index here.
    ''' </summary>
    Private ReadOnly _FoundItems As New List(Of DataRow)

    ''' <summary>
    ''' Only POSArea.Accounting takes the voucher path on Load; any other area is treated as the
    ''' item list.
    ''' </summary>
    Public Sub New(ByVal entity As IPOSEntityReader, ByVal service As IPOSService, Optional ByVal area As POSArea = POSArea.Inventory)
        InitializeComponent()
        _entity = entity
        _service = service
        _area = area
    End Sub

    Private Sub frmSelectItems_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The setup dialog is modal and comes before DataLocation is read, so the settings it
        ' saves apply to this load.
        If CBool(APP_Config.getAppSetting("FirstRun")) Then
            Dim setup As New frmSetupInterview
            setup.ShowDialog()
            setup.Dispose()
        End If

        ' The database path is this setting with DatabaseFileName appended directly, so the
        ' setting must end with a separator.
        _DataLocation = APP_Config.getAppSetting("DataLocation")
        APP_Config.TestDatabaseConnection(_DataLocation)
        ' The cache must be current before the preselection below and any search, since both read
        ' only the local Inventory table.
        SyncInventory()

        ' Date.MinValue asks the host for every department, whatever its modification time.
        For Each department As IPOSEntityReader In _service.GetEntities(POSSchemaType.Department, Date.MinValue)
            _Departments(department.GetValue("ListID").ToString) = department
        Next
        _DepartmentCodes = APP_Config.getAppSetting("DepartmentFilters").Split({"|"c}, StringSplitOptions.RemoveEmptyEntries)

        cmbLabelStyle.Items.AddRange(LabelStyles.Select(Function(style) style.Name).ToArray)
        ' cmdPrint_Click stores the style's type name here, so the last style used wins over the
        ' default. A name no longer in LabelStyles falls back to the index.
        If cmbLabelStyle.Items.Contains(APP_Config.getAppSetting("LastPrintedLabel")) Then
            cmbLabelStyle.SelectedItem = APP_Config.getAppSetting("LastPrintedLabel")
        Else
            ' An index into LabelStyles; for example, "4" selects rptBasicTag. An index outside
            ' the list throws.
            cmbLabelStyle.SelectedIndex = CInt(APP_Config.getAppSetting("LabelStyle"))
        End If

        ' A voucher's lines come with their quantities; an item from the item list comes once.
        If _area = POSArea.Accounting Then
            Dim forceOnlyOneQty As Boolean = CBool(APP_Config.getAppSetting("ForceOnlyOneQty"))
            ' Here _entity must be an IPOSEntity; each line's item is found by ListID, and a line
            ' whose item is not cached or is filtered out adds no row.
            For Each line As IPOSEntityReader In CType(_entity, IPOSEntity).Lines
                ' With ForceOnlyOneQty set, a line of Qty 5 still gives one label.
                AddItems(ReadItems("ListID = @Value", line.GetValue("ListID")), If(forceOnlyOneQty, 1, CInt(line.GetValue("Qty"))))
            Next
        ElseIf _entity IsNot Nothing AndAlso CBool(APP_Config.getAppSetting("PreselectFromItemList")) Then
            AddItems(ReadItems("ListID = @Value", _entity.GetValue("ListID")), 1)
        End If
    End Sub

    ''' <summary>
    ''' Writes the Inventory items that the host changed since the last sync into the cache. The
    ''' time is taken before the host is asked, so an item changed meanwhile comes again next time.
    ''' </summary>
    Private Sub SyncInventory()
        Dim syncStart As Date = Now
        Using conn As New SQLiteConnection("Data Source=" & _DataLocation & APP_Config.DatabaseFileName)
            conn.Open()
            Using transaction As SQLiteTransaction = conn.BeginTransaction, command As SQLiteCommand = conn.CreateCommand
                command.CommandText = "SELECT LastSyncDate FROM SyncHistory WHERE TableName = @TableName AND StoreNumber = @StoreNumber"
                command.Parameters.AddWithValue("@TableName", "Inventory")
                command.Parameters.AddWithValue("@StoreNumber", 1)
                ' ExecuteScalar gives Nothing when SyncHistory has no Inventory row for store 1,
                ' so that row must exist. The invariant parse reads back the sortable form that is
                ' written below.
                Dim lastSync As Date = Date.Parse(command.ExecuteScalar().ToString, Globalization.CultureInfo.InvariantCulture)

                ' @TableName and @StoreNumber from the SELECT stay on the command and are reused
                ' by this UPDATE.
                command.CommandText = "UPDATE SyncHistory SET LastSyncDate = @LastSyncDate WHERE TableName = @TableName AND StoreNumber = @StoreNumber"
                command.Parameters.AddWithValue("@LastSyncDate", APP_Common.FormatQBPOSTextDate(syncStart))
                ' The new date is written inside the transaction, so if anything fails before
                ' Commit the transaction is disposed uncommitted, and the old date and cache stay.
                command.ExecuteNonQuery()

                ' Builds "INSERT OR REPLACE INTO Inventory (ListID, ItemNumber, …) VALUES
                ' (@ListID, @ItemNumber, …)", so a row that clashes on a unique key is replaced by
                ' the host's newer copy.
                command.CommandText = String.Format("INSERT OR REPLACE INTO Inventory ({0}) VALUES (@{1})", String.Join(", ", InventoryColumns), String.Join(", @", InventoryColumns))
                For Each item As IPOSEntityReader In _service.GetEntities(POSSchemaType.Inventory, lastSync)
                    ' Clearing also drops the sync parameters, which this INSERT does not use.
                    command.Parameters.Clear()
                    For Each column As String In InventoryColumns
                        ' A field the host entity lacks gives Nothing, which is stored as NULL.
                        command.Parameters.AddWithValue("@" & column, If(item.GetValue(column), DBNull.Value))
                    Next
                    command.ExecuteNonQuery()
                Next
                transaction.Commit()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The cached items that fit the condition, less those outside the department filters.
    ''' </summary>
    Private Function ReadItems(ByVal condition As String, ByVal value As Object) As List(Of DataRow)
        Dim items As New DataTable
        Using conn As New SQLiteConnection("Data Source=" & _DataLocation & APP_Config.DatabaseFileName)
            conn.Open()
            ' Only the value is a parameter; the condition is joined into the SQL, and callers
            ' pass fixed conditions that refer to @Value.
            Using command As New SQLiteCommand("SELECT * FROM Inventory WHERE " & condition & " ORDER BY ItemNumber", conn)
                command.Parameters.AddWithValue("@Value", value)
                items.Load(command.ExecuteReader)
            End Using
        End Using
        ' The department filter is applied in memory after the query, because department codes
        ' come from the host, not the cache.
        Return items.Rows.Cast(Of DataRow).Where(AddressOf IsInDepartmentFilters).ToList
    End Function

    Private Function IsInDepartmentFilters(ByVal item As DataRow) As Boolean
        If _DepartmentCodes.Length = 0 Then Return True
        Dim department As IPOSEntityReader = DepartmentOf(item)
        ' While filters are set, an item whose department is unknown is left out.
        Return department IsNot Nothing AndAlso _DepartmentCodes.Contains(department.GetValue("DeptCode").ToString)
    End Function

    ''' <summary>The host's department of a cached item, or Nothing.</summary>
    Private Function DepartmentOf(ByVal item As DataRow) As IPOSEntityReader
        Dim department As IPOSEntityReader = Nothing
        _Departments.TryGetValue(item("DepartmentListID").ToString, department)
        Return department
    End Function

    Private Sub AddItems(ByVal items As List(Of DataRow), ByVal qty As Integer)
        For Each item As DataRow In items
            Dim index As Integer = dgvItems.Rows.Add(item("ItemNumber"), item("Desc1"), item("Size"), item("Attribute"), item("Price1"), qty)
            ' The cached row rides in the Tag, so printing uses the cache's values and takes only
            ' the quantity from the grid.
            dgvItems.Rows(index).Tag = item
        Next
    End Sub

    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        _FoundItems.Clear()
        lstFoundItems.Items.Clear()
        ' An exact ItemNumber or any Desc1 containing the text. An empty search becomes LIKE '%%',
        ' which lists every item with a Desc1.
        For Each item As DataRow In ReadItems("ItemNumber = @Value OR Desc1 LIKE '%' || @Value || '%'", txtSearch.Text)
            _FoundItems.Add(item)
            lstFoundItems.Items.Add(item("ItemNumber") & "  " & item("Desc1").ToString)
        Next
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ' SelectedIndex is -1 when nothing is selected, so nothing is added.
        If lstFoundItems.SelectedIndex >= 0 Then
            AddItems(New List(Of DataRow) From {_FoundItems(lstFoundItems.SelectedIndex)}, 1)
        End If
    End Sub

    ''' <summary>
    ''' Runs the chosen report on one row for each label and sends it to the label printer.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim labels As New DataTable
        ' The reports bind by these names, so Price carries Price1, SID carries the ListID, and
        ' the Price columns are Double.
        For Each name As String In {"ItemNumber", "Desc1", "Desc2", "Price", "Price2", "Price3", "Price4", "Price5", "ALU", "Size", "Attribute", "DepartmentName", "SID"}
            labels.Columns.Add(name, If(name.StartsWith("Price"), GetType(Double), GetType(String)))
        Next

        ' PadLeft only lengthens; with 6, "123" prints as "000123", and "1234567" stays as it is.
        Dim padLength As Integer = CInt(APP_Config.getAppSetting("BarcodePadLength"))
        For Each row As DataGridViewRow In dgvItems.Rows
            Dim item As DataRow = row.Tag
            Dim department As IPOSEntityReader = DepartmentOf(item)
            ' One label row per unit, so a quantity of 3 prints three labels; 0 or a negative
            ' quantity prints none.
            For i As Integer = 1 To CInt(row.Cells(colQty.Index).Value)
                ' Val reads the leading number of the text, so "12.50" gives 12.5 and an empty or
                ' non-numeric price gives 0.
                labels.Rows.Add(item("ItemNumber").ToString.PadLeft(padLength, "0"c), item("Desc1"), item("Desc2"),
                                Val(item("Price1").ToString), Val(item("Price2").ToString), Val(item("Price3").ToString), Val(item("Price4").ToString), Val(item("Price5").ToString),
                                item("ALU"), item("Size"), item("Attribute"), If(department Is Nothing, "", department.GetValue("DeptName")), item("ListID"))
            Next
        Next

        ' The post cards also print item pictures, and nothing here has any.
        Dim style As Type = LabelStyles(cmbLabelStyle.SelectedIndex)
        Dim report As GrapeCity.ActiveReports.SectionReport
        If style Is GetType(rptPostCard) OrElse style Is GetType(rptPostCard90) Then
            ' These two styles are built with a Collection argument, here an empty one.
            report = Activator.CreateInstance(style, New Object() {New Collection})
        Else
            report = Activator.CreateInstance(style)
        End If
        report.DataSource = labels
        report.Document.Printer.PrinterName = APP_Config.getAppSetting("LabelPrinterName")
        ' Run fills the pages from the labels table; Print then sends them to the printer named in
        ' LabelPrinterName.
        report.Run()
        report.Document.Print()
        ' Saved only after printing returns, so a failed print keeps the previous choice.
        APP_Config.setAppSetting("LastPrintedLabel", style.Name)
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
