' Keeps an XML settings file and a local SQLite database in the application data folder. The XML
' file must exist before getAppSetting or setAppSetting can work, so ValidateAppConfig has to run
' first. It creates the file from GetConfigDefaults, or rebuilds it when any default element is
' missing. A rebuild renames the current file to a backup and carries each existing value into the
' new file. TestDatabaseConnection checks the schema version stored in the database. When that
' version is below 1.3, or when any step fails, it moves the database aside, creates the current
' schema and copies Inventory rows back from the moved file.
Imports System.Data.SQLite
Imports System.Text
Imports System.Xml

Module APP_Config
    Public DatabaseFileName As String = "GalviBex.db"
    Private AppSettingFileName As String = "GalviBex.config"
    ''' <summary>
    ''' Full path used by the get and set methods; ValidateAppConfig builds the same path inline
    ''' from AppDataPath and AppSettingFileName.
    ''' </summary>
    Private AppSettingconfigFilepath As String = APP_Common.AppDataPath & AppSettingFileName

    ''' <summary>
    ''' Overwrites the text of the first element with this tag name; PreserveWhitespace keeps the
    ''' indentation written by CreateConfigFile when saving.
    ''' </summary>
    Public Sub setAppSetting(ByVal name As String, ByVal value As String)
        Try
            Dim doc As New XmlDocument
            doc.PreserveWhitespace = True
            doc.Load(AppSettingconfigFilepath)
            Dim nodelist As XmlNodeList = doc.GetElementsByTagName(name)
            ' GetElementsByTagName searches at any depth, and Item(0) is Nothing when nothing
            ' matches, so an unknown name throws here and the value is only logged, never stored.
            nodelist.Item(0).InnerText = value
            doc.Save(AppSettingconfigFilepath)
        Catch ex As Exception
            APP_Common.WriteLog(String.Format(" --- App_Config.setAppSetting({1}) --- {0}", ex.Message, name), POSLoggerSeverity.Info)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the first matching element's text, or String.Empty when the file cannot be loaded or
    ''' has no such element, so a blank setting and a missing one look the same to callers.
    ''' </summary>
    Public Function getAppSetting(ByVal name As String) As String
        Dim result As String = String.Empty
        Try
            Dim doc As New XmlDocument
            doc.Load(AppSettingconfigFilepath)
            Dim nodelist As XmlNodeList = doc.GetElementsByTagName(name)
            result = nodelist.Item(0).InnerText
        Catch ex As Exception
            APP_Common.WriteLog(String.Format(" --- App_Config.getAppSetting({1}) --- {0}", ex.Message, name), POSLoggerSeverity.Info)
        End Try
        Return result
    End Function

    Private Function getAppSettingExists(ByVal name As String, ByVal configFilepath As String) As Boolean
        Dim result As String = String.Empty
        Try
            Dim doc As New XmlDocument
            doc.Load(configFilepath)
            Dim nodelist As XmlNodeList = doc.GetElementsByTagName(name)
            ' Reading InnerText makes a missing element throw, because Item(0) is Nothing, so the
            ' Catch turns "not found" into False.
            result = nodelist.Item(0).InnerText
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the backup beside the config file, e.g. "GalviBex.config" becomes
    ''' "GalviBexOld.config". Any failure, including no backup or no such element, yields
    ''' PassBackIfNull.
    ''' </summary>
    Private Function getOldAppSetting(ByVal name As String, ByVal PassBackIfNull As String, ByVal configFilepath As String) As String
        Dim result As String = String.Empty
        Try
            Dim doc As New XmlDocument
            doc.Load(configFilepath.Replace(".config", "Old.config"))
            Dim nodelist As XmlNodeList = doc.GetElementsByTagName(name)
            result = nodelist.Item(0).InnerText
        Catch ex As Exception
            result = PassBackIfNull
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Returns False only when a filesystem step throws; CreateConfigFile logs its own errors, so a
    ''' failed write can still end in True.
    ''' </summary>
    Public Function ValidateAppConfig() As Boolean
        Try
            If Not My.Computer.FileSystem.DirectoryExists(APP_Common.AppDataPath) Then My.Computer.FileSystem.CreateDirectory(APP_Common.AppDataPath)
            ' A fresh file still goes through getOldAppSetting, so values from a backup left by an
            ' earlier rebuild are reused instead of the defaults.
            If Not My.Computer.FileSystem.FileExists(APP_Common.AppDataPath & AppSettingFileName) Then CreateConfigFile(APP_Common.AppDataPath & AppSettingFileName) : Return True

            Dim IsCreateNewConfigFile As Boolean = False

            ' Stops at the first missing element; comment entries are skipped because they are
            ' written as XML comments, not as elements.
            For Each ConfigItem As ConfigDefault In GetConfigDefaults()
                If ConfigItem.IsComment Then
                Else
                    If Not getAppSettingExists(ConfigItem.ConfigName, APP_Common.AppDataPath & AppSettingFileName) Then
                        IsCreateNewConfigFile = True
                        Exit For
                    End If

                End If
            Next

            ' The current file becomes the backup and the new file is filled from it, so existing
            ' values survive and only missing names get defaults; e.g. a file that has CompanyName
            ' set but no PaperSource keeps its CompanyName and gains PaperSource "6".
            If IsCreateNewConfigFile Then
                'create a new config file
                If My.Computer.FileSystem.FileExists(APP_Common.AppDataPath & AppSettingFileName.Replace(".config", "Old.config")) Then My.Computer.FileSystem.DeleteFile(APP_Common.AppDataPath & AppSettingFileName.Replace(".config", "Old.config"))

                ' RenameFile takes a bare new name, not a path, so the backup stays beside the
                ' live file; the earlier backup is deleted first because a rename onto an existing
                ' name fails.
                My.Computer.FileSystem.RenameFile(APP_Common.AppDataPath & AppSettingFileName, AppSettingFileName.Replace(".config", "Old.config"))
                CreateConfigFile(APP_Common.AppDataPath & AppSettingFileName)
            End If

            Return True
        Catch ex As Exception
            APP_Common.WriteLog(" --- App_Config.ValidateAppConfig() --- " & ex.Message, POSLoggerSeverity.Info)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes one root element with a child per default, in list order, each valued from the backup
    ''' when it has that element and otherwise from the default.
    ''' </summary>
    Private Sub CreateConfigFile(ByVal configFilepath As String)
        Try
            Dim xmlWriter As New XmlTextWriter(configFilepath, Nothing)
            xmlWriter.Formatting = Formatting.Indented
            xmlWriter.WriteStartDocument()
            xmlWriter.WriteStartElement("ApplicationConfiguration")

            For Each ConfigItem As ConfigDefault In GetConfigDefaults()
                If ConfigItem.IsComment Then
                    xmlWriter.WriteComment(ConfigItem.ConfigName)
                Else
                    ' Receives the live path; getOldAppSetting works out the backup path itself.
                    xmlWriter.WriteElementString(ConfigItem.ConfigName, getOldAppSetting(ConfigItem.ConfigName, ConfigItem.DefaultValue, configFilepath))
                End If
            Next

            xmlWriter.WriteEndElement() ' End Applicationconfiguration
            xmlWriter.WriteEndDocument()
            xmlWriter.Close()
        Catch ex As Exception
            APP_Common.WriteLog(" --- App_Config.CreateConfigFile() --- " & ex.Message, POSLoggerSeverity.Info)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a new list on every call; the order here sets the element order in the file, and
    ''' adding a name here makes ValidateAppConfig rebuild any existing file that lacks it.
    ''' </summary>
    Private Function GetConfigDefaults() As ConfigDefaultList
        Dim AppConfigList As New ConfigDefaultList
        ' Non-string defaults pass through ConfigDefault's String parameter, so True is stored as
        ' "True" and 6 as "6".
        AppConfigList.Add(New ConfigDefault("FirstRun", True))
        AppConfigList.Add(New ConfigDefault("dispGeneralOptions", False))
        AppConfigList.Add(New ConfigDefault("LabelPrinterName", "TEC B-572"))
        AppConfigList.Add(New ConfigDefault("LabelStyle", 0))
        AppConfigList.Add(New ConfigDefault("CompanyName", "Company Name"))
        AppConfigList.Add(New ConfigDefault("WebAddress", "www.Company.com"))
        AppConfigList.Add(New ConfigDefault("BarcodePadLength", 6))
        AppConfigList.Add(New ConfigDefault("LogoLocation", String.Empty))
        AppConfigList.Add(New ConfigDefault("EnforcePageSize", False))
        AppConfigList.Add(New ConfigDefault("LastPrintedLabel", "None"))
        AppConfigList.Add(New ConfigDefault("DepartmentFilters", String.Empty))
        AppConfigList.Add(New ConfigDefault("ForceOnlyOneQty", False))
        AppConfigList.Add(New ConfigDefault("PrintALU", False))
        AppConfigList.Add(New ConfigDefault("PreselectFromItemList", True))
        ' By default DataLocation points at the same folder that holds the config file.
        AppConfigList.Add(New ConfigDefault("DataLocation", APP_Common.AppDataPath))
        AppConfigList.Add(New ConfigDefault("PageOrientation", "1"))
        AppConfigList.Add(New ConfigDefault("PaperKind", "70"))
        AppConfigList.Add(New ConfigDefault("PaperSource", "6"))


        Return AppConfigList
    End Function

#Region " SQLite Relative "

    ''' <summary>
    ''' LocalDataBaseLoc must end with a path separator, since the file name is appended by plain
    ''' concatenation; the normal path returns True, the failure path returns CreateDatabase's
    ''' result.
    ''' </summary>
    Public Function TestDatabaseConnection(ByVal LocalDataBaseLoc As String) As Boolean
        Dim conn As SQLiteConnection = Nothing
        Dim command As SQLiteCommand = Nothing
        Dim NeedsToUpdate As Boolean
        Try
            APP_Common.CheckIfSettingsDirectoryExists(LocalDataBaseLoc)
            If My.Computer.FileSystem.FileExists(LocalDataBaseLoc & DatabaseFileName) Then
                ' Test connection 
                conn = New SQLiteConnection
                command = New SQLiteCommand

                conn.ConnectionString = "Data Source=" & LocalDataBaseLoc & DatabaseFileName
                conn.Open()

                command.Connection = conn
                command.CommandType = System.Data.CommandType.Text
                command.CommandText = "SELECT Version FROM Schema_Version;"

                Dim myReader As SQLiteDataReader = command.ExecuteReader
                If myReader.HasRows Then
                    If myReader.Read Then
                        'check version
                        If 1.3 > Double.Parse(myReader("Version").ToString, Globalization.CultureInfo.InvariantCulture) Then
                            NeedsToUpdate = True
                        End If

                    End If
                End If
                myReader.Close()
                command.Dispose()
                conn.Close()
                conn.Dispose()
            Else
                CreateDatabase(LocalDataBaseLoc & DatabaseFileName)
            End If

            ' Order matters: the rename frees the original name, CreateDatabase builds the new
            ' schema there, and UpdateDatabase copies Inventory from the renamed file.
            If NeedsToUpdate Then
                RenameCurrentDatabase(LocalDataBaseLoc)
                CreateDatabase(LocalDataBaseLoc & DatabaseFileName)
                UpdateDatabase(LocalDataBaseLoc & DatabaseFileName)
            End If

            Return True
        Catch ex As Exception
            'databases was bad, so rename old one, create new one, and update new one
            If command IsNot Nothing Then command.Dispose()
            If conn IsNot Nothing AndAlso conn.State Then conn.Close() : conn.Dispose()

            APP_Common.WriteLog(" ---Common.TestDataBaseConnection() --- Calling Create Database Function ---" & ex.Message, POSLoggerSeverity.Info)

            ' A missing Schema_Version table, an unparsable version or an open failure all end up
            ' here and rebuild exactly as an upgrade would, keeping Inventory rows wherever the
            ' old file is readable.
            RenameCurrentDatabase(LocalDataBaseLoc)
            Dim retVal As Boolean = CreateDatabase(LocalDataBaseLoc & DatabaseFileName)
            UpdateDatabase(LocalDataBaseLoc & DatabaseFileName)

            Return retVal

        End Try
    End Function

    ''' <summary>
    ''' Keeps a single backup. An earlier GalviBexOld.db is deleted because the rename fails if
    ''' the target exists.
    ''' </summary>
    Private Sub RenameCurrentDatabase(ByVal LocalDataBaseLoc As String)
        Try
            If My.Computer.FileSystem.FileExists(LocalDataBaseLoc & "GalviBexOld.db") Then My.Computer.FileSystem.DeleteFile(LocalDataBaseLoc & "GalviBexOld.db")
            If My.Computer.FileSystem.FileExists(LocalDataBaseLoc & DatabaseFileName) Then My.Computer.FileSystem.RenameFile(LocalDataBaseLoc & DatabaseFileName, "GalviBexOld.db")
        Catch ex As Exception
            APP_Common.WriteLog(" ---Common.RenameCurrentDatabase() --- " & ex.Message, POSLoggerSeverity.Info)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the full database path, unlike TestDatabaseConnection, and looks for the backup in the
    ''' same folder. An open failure is outside any Try and reaches the caller; each later step has
    ''' its own Try, so a failed copy still reaches DETACH and the connection is closed.
    ''' </summary>
    Public Function UpdateDatabase(ByVal LocalDataBaseLoc As String) As Boolean
        Dim conn As New SQLiteConnection
        Dim command As New SQLiteCommand


        conn.ConnectionString = "Data Source=" & LocalDataBaseLoc
        conn.Open()


        command.Connection = conn
        command.CommandType = System.Data.CommandType.Text

        Try
            'ATTACH
            command.CommandText = "ATTACH DATABASE @OldDataPath AS OldData;"
            ' The backup path is bound as a parameter rather than spliced into the SQL text.
            command.Parameters.AddWithValue("@OldDataPath", IO.Path.Combine(IO.Path.GetDirectoryName(LocalDataBaseLoc), "GalviBexOld.db"))
            command.ExecuteNonQuery()
        Catch ex As Exception
            APP_Common.WriteLog(" ---Common.UpdateDatabase ATTACH() --- " & ex.Message, POSLoggerSeverity.Info)
        Finally
            ' Clearing prevents the ATTACH parameter from being sent with the following
            ' statements, which reuse this command.
            command.Parameters.Clear()
        End Try

        Try
            'Inventory
            command.CommandText = "INSERT INTO Inventory SELECT * FROM OldData.Inventory;"
            command.ExecuteNonQuery()
        Catch ex As Exception
            APP_Common.WriteLog(" ---Common.UpdateDatabase Inventory() --- " & ex.Message, POSLoggerSeverity.Info)
        End Try

        Try
            'DETACH
            command.CommandText = "DETACH DATABASE OldData;"
            command.ExecuteNonQuery()
        Catch ex As Exception
            APP_Common.WriteLog(" ---Common.UpdateDatabase DETACH() --- " & ex.Message, POSLoggerSeverity.Info)
        End Try

        command.Dispose()
        conn.Close()
        conn.Dispose()

        Return True
    End Function

    ''' <summary>
    ''' Runs each statement separately through CreateTable, so one failure, such as a table that
    ''' already exists, does not stop the others. The SyncHistory seeding below is outside any Try,
    ''' so its errors reach the caller.
    ''' </summary>
    Public Function CreateDatabase(ByVal LocalDataBaseLoc As String) As Boolean
        ' Create database tables
        Dim strSQL As StringBuilder
        Dim conn As New SQLiteConnection
        conn.ConnectionString = "Data Source=" & LocalDataBaseLoc
        conn.Open()

        Dim isSchemaVersion As Boolean = False
        Dim isSyncHistory As Boolean = False
        Dim isInventory As Boolean = False


        strSQL = New StringBuilder

        strSQL.Append("CREATE TABLE Schema_Version(")
        strSQL.Append("Version  TEXT);")
        isSchemaVersion = CreateTable(conn, strSQL.ToString)

        strSQL = New StringBuilder
        strSQL.Append("INSERT INTO Schema_Version (Version) VALUES ('1.3')")
        isSchemaVersion = CreateTable(conn, strSQL.ToString)

        strSQL = New StringBuilder
        strSQL.Append("CREATE TABLE SyncHistory(")
        strSQL.Append("TID INTEGER PRIMARY KEY AUTOINCREMENT, ")
        strSQL.Append("TableName TEXT, ")
        strSQL.Append("StoreNumber INTEGER, ")
        strSQL.Append("LastSyncDate TEXT, UNIQUE (TableName, StoreNumber));")
        isSyncHistory = CreateTable(conn, strSQL.ToString)

        strSQL = New StringBuilder
        strSQL.Append("CREATE TABLE Inventory( ")
        strSQL.Append("UID INTEGER PRIMARY KEY AUTOINCREMENT, ")
        strSQL.Append("ListID TEXT UNIQUE, ")
        strSQL.Append("Desc1 TEXT, ")
        strSQL.Append("Desc2 TEXT, ")
        strSQL.Append("Price1 TEXT, ")
        strSQL.Append("Price2 TEXT, ")
        strSQL.Append("Price3 TEXT, ")
        strSQL.Append("Price4 TEXT, ")
        strSQL.Append("Price5 TEXT, ")
        strSQL.Append("DepartmentListID TEXT, ")
        strSQL.Append("ALU TEXT, ")
        strSQL.Append("Size TEXT, ")
        strSQL.Append("Attribute TEXT, ")
        strSQL.Append("ItemNumber INTEGER, ")
        strSQL.Append("UDF1Value TEXT, ")
        strSQL.Append("UDF2Value TEXT, ")
        strSQL.Append("UDF3Value TEXT, ")
        strSQL.Append("UDF4Value TEXT, ")
        strSQL.Append("UDF5Value TEXT ")
        strSQL.Append(");")
        isInventory = CreateTable(conn, strSQL.ToString)

        strSQL = New StringBuilder
        strSQL.Append("CREATE INDEX indInvListID ON Inventory(ListID);")
        ' This reassigns isInventory, so from here on the flag reflects the index rather than the
        ' table.
        isInventory = CreateTable(conn, strSQL.ToString)

        Dim command As SQLiteCommand = conn.CreateCommand
        command.CommandText = "INSERT OR REPLACE INTO SyncHistory (TableName, StoreNumber, LastSyncDate) VALUES (@TableName, @StoreNumber, @LastSyncDate)"
        command.CommandType = System.Data.CommandType.Text

        ' The loop runs once and seeds store 1 with the earliest DateTime, formatted by
        ' APP_Common; the UNIQUE (TableName, StoreNumber) constraint makes INSERT OR REPLACE reset
        ' an existing row instead of adding a duplicate.
        For i = 1 To 1
            command.Parameters.Clear()
            command.Parameters.AddWithValue("@TableName", "Inventory")
            command.Parameters.AddWithValue("@StoreNumber", i)
            command.Parameters.AddWithValue("@LastSyncDate", APP_Common.FormatQBPOSTextDate(DateTime.MinValue))
            command.ExecuteNonQuery()
        Next

        command.Dispose()
        conn.Close()
        conn = Nothing

        ' Each flag holds only its last statement's result, so this is True if the version insert,
        ' the SyncHistory table or the Inventory index succeeded.
        If isSchemaVersion Or isSyncHistory Or isInventory Then Return True
        Return False
    End Function

    ''' <summary>
    ''' Runs any non-query statement, not only CREATE TABLE, and reports failure as False after
    ''' logging instead of throwing.
    ''' </summary>
    Private Function CreateTable(ByRef conn As SQLiteConnection, ByVal sql As String) As Boolean
        Try

            ' Create new table
            Dim command As SQLiteCommand
            command = conn.CreateCommand
            command.CommandText = sql
            command.ExecuteNonQuery()
            command.Dispose()
            Return True
        Catch ex As Exception
            APP_Common.WriteLog(" ---Common.CreateTable() --- " & ex.Message, POSLoggerSeverity.Info)
            Debug.Print(ex.Message)
            Return False
        End Try
    End Function

#End Region

End Module
