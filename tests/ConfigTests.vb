''' <summary>
''' Checks the settings file in the data folder. A fresh folder gets every default, a file missing
''' settings is rebuilt keeping the values it had, and a value that is set reads back.
''' </summary>
Public Class ConfigTests

    <Fact>
    Public Sub FreshFolderGetsEveryDefault()
        Reset()
        ' Every value is compared as the stored string, so booleans read back as "True" or "False"
        ' and numbers as their digits. DataLocation defaults to the data folder that Reset chose.
        Dim expected As New Dictionary(Of String, String) From {
            {"FirstRun", "True"}, {"dispGeneralOptions", "False"}, {"LabelPrinterName", "TEC B-572"}, {"LabelStyle", "0"},
            {"CompanyName", "Company Name"}, {"WebAddress", "www.Company.com"}, {"BarcodePadLength", "6"}, {"LogoLocation", ""},
            {"EnforcePageSize", "False"}, {"LastPrintedLabel", "None"}, {"DepartmentFilters", ""}, {"ForceOnlyOneQty", "False"},
            {"PrintALU", "False"}, {"PreselectFromItemList", "True"}, {"DataLocation", GalviBex.APP_Common.AppDataPath},
            {"PageOrientation", "1"}, {"PaperKind", "70"}, {"PaperSource", "6"}}
        For Each setting As KeyValuePair(Of String, String) In expected
            Assert.Equal(setting.Value, GalviBex.APP_Config.getAppSetting(setting.Key))
        Next
    End Sub

    <Fact>
    Public Sub FileMissingASettingIsRebuiltKeepingItsValues()
        Reset()
        Dim path As String = GalviBex.APP_Common.AppDataPath & "GalviBex.config"
        ' This file replaces the one Reset wrote and holds only two settings. ValidateAppConfig
        ' must therefore treat it as incomplete.
        IO.File.WriteAllText(path, "<ApplicationConfiguration><CompanyName>Acme</CompanyName><LabelStyle>4</LabelStyle></ApplicationConfiguration>")

        ' The rebuild must return true, carry over CompanyName and LabelStyle, fill the missing
        ' settings from the defaults and keep the replaced file as GalviBexOld.config.
        Assert.True(GalviBex.APP_Config.ValidateAppConfig())

        Assert.Equal("Acme", GalviBex.APP_Config.getAppSetting("CompanyName"))
        Assert.Equal("4", GalviBex.APP_Config.getAppSetting("LabelStyle"))
        Assert.Equal("TEC B-572", GalviBex.APP_Config.getAppSetting("LabelPrinterName"))
        Assert.True(IO.File.Exists(GalviBex.APP_Common.AppDataPath & "GalviBexOld.config"))
    End Sub

    <Fact>
    Public Sub SetValueReadsBack()
        Reset()
        GalviBex.APP_Config.setAppSetting("CompanyName", "Acme Garden")
        Assert.Equal("Acme Garden", GalviBex.APP_Config.getAppSetting("CompanyName"))
    End Sub

End Class
