''' <summary>
''' Shared helpers: the folder of the config file, database and log, logging, and the text form of
''' dates stored in the database.
''' </summary>
Module APP_Common

    Public Enum POSLoggerSeverity
        Info
        [Error]
    End Enum

    ''' <summary>
    ''' Ends with a separator, so file names are appended directly.
    ''' </summary>
    Public AppDataPath As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "GalviBex") & IO.Path.DirectorySeparatorChar

    Public Sub WriteLog(ByVal message As String, ByVal severity As POSLoggerSeverity)
        Try
            CheckIfSettingsDirectoryExists(AppDataPath)
            IO.File.AppendAllText(AppDataPath & "GalviBex.log", String.Format("{0:s} {1} {2}{3}", Now, severity, message, Environment.NewLine))
        Catch
        End Try
    End Sub

    Public Sub CheckIfSettingsDirectoryExists(ByVal path As String)
        If Not IO.Directory.Exists(path) Then IO.Directory.CreateDirectory(path)
    End Sub

    ''' <summary>
    ''' The sortable form, e.g. 2012-05-01T13:45:00, so text order is date order.
    ''' </summary>
    Public Function FormatQBPOSTextDate(ByVal value As Date) As String
        Return value.ToString("s", Globalization.CultureInfo.InvariantCulture)
    End Function

End Module
