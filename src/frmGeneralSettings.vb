' Shows and edits the application's general settings, which are read and written through
' APP_Config. On load, the printer list is filled from the installed printers and each stored
' setting is copied into its control. SaveSettings writes the controls back under the same keys,
' so a key renamed in one method must be renamed in the other. The browse buttons only fill text
' boxes, and nothing is stored until SaveSettings runs. The cache button deletes the database file
' at the stored data folder.
Imports System.Drawing.Printing

Public Class frmGeneralSettings

    'Form load Code
    Private Sub frmGeneralSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        For i As Integer = 0 To (PrinterSettings.InstalledPrinters.Count - 1)
            cmbLabelPrinterName.Items.Add(PrinterSettings.InstalledPrinters.Item(i))
        Next
        ' The stored printer is selected only if it is still installed; otherwise the list stays
        ' unselected.
        If cmbLabelPrinterName.Items.Contains(APP_Config.getAppSetting("LabelPrinterName")) Then
            cmbLabelPrinterName.SelectedItem = APP_Config.getAppSetting("LabelPrinterName")
        End If

        txtCompanyName.Text = APP_Config.getAppSetting("CompanyName")
        txtWebsite.Text = APP_Config.getAppSetting("WebAddress")
        ' This relies on implicit conversion of the stored value, and a value outside the
        ' control's minimum and maximum throws.
        nudBarcodePadLength.Value = APP_Config.getAppSetting("BarcodePadLength")
        txtLogoLocation.Text = APP_Config.getAppSetting("LogoLocation")
        chkEnforcePageSize.Checked = APP_Config.getAppSetting("EnforcePageSize")
        txtDepartmentFilters.Text = APP_Config.getAppSetting("DepartmentFilters")
        chkForceOnlyOneQty.Checked = APP_Config.getAppSetting("ForceOnlyOneQty")
        chkPrintALU.Checked = APP_Config.getAppSetting("PrintALU")
        chkPreselectFromItemList.Checked = APP_Config.getAppSetting("PreselectFromItemList")
        txtDataLocation.Text = APP_Config.getAppSetting("DataLocation")
    End Sub

    'Save selected settings


    Function SaveSettings() As Boolean

        ' With no printer selected, this method leaves the stored printer name unwritten.
        If Not cmbLabelPrinterName.SelectedItem Is Nothing Then
            APP_Config.setAppSetting("LabelPrinterName", cmbLabelPrinterName.SelectedItem)
        End If

        APP_Config.setAppSetting("CompanyName", txtCompanyName.Text)
        APP_Config.setAppSetting("WebAddress", txtWebsite.Text)
        APP_Config.setAppSetting("BarcodePadLength", nudBarcodePadLength.Value)
        APP_Config.setAppSetting("LogoLocation", txtLogoLocation.Text)
        APP_Config.setAppSetting("EnforcePageSize", chkEnforcePageSize.Checked)
        APP_Config.setAppSetting("DepartmentFilters", txtDepartmentFilters.Text)
        APP_Config.setAppSetting("ForceOnlyOneQty", chkForceOnlyOneQty.Checked)
        APP_Config.setAppSetting("PrintALU", chkPrintALU.Checked)
        APP_Config.setAppSetting("PreselectFromItemList", chkPreselectFromItemList.Checked)
        APP_Config.setAppSetting("DataLocation", txtDataLocation.Text)

        ' Always returns True, whatever the settings contain.
        Return True
    End Function

    Private Sub cmdDataLocationBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDataLocationBrowse.Click
        Dim FolderBrowse As New FolderBrowserDialog
        FolderBrowse.RootFolder = Environment.SpecialFolder.CommonApplicationData
        FolderBrowse.ShowNewFolderButton = True
        FolderBrowse.Description = "Choose Database Folder Location"
        Dim browseresult As DialogResult = FolderBrowse.ShowDialog

        If browseresult = Windows.Forms.DialogResult.OK Then
            ' Trimming then appending the separator leaves exactly one separator at the end, so
            ' "C:\Data" and "C:\Data\" both become "C:\Data\". This matters because the file name
            ' is appended with no separator in between.
            txtDataLocation.Text = FolderBrowse.SelectedPath.TrimEnd(IO.Path.DirectorySeparatorChar) & IO.Path.DirectorySeparatorChar
        End If

    End Sub

    Private Sub cmdLogoLocationBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLogoLocationBrowse.Click

        Dim LogoBrowse As New OpenFileDialog
        LogoBrowse.Title = "Select An Image"
        LogoBrowse.InitialDirectory = "C:\"
        LogoBrowse.Filter = "All Image files (*.bmp, *.gif, *.jpg, *.jpeg, *.png, *.ico, *emf, *.wmf)|*.bmp;*.gif;*.jpg;*.jpeg;*.png;*.ico;*.emf;*.wmf|All files (*.*)|*.*"
        ' FilterIndex is 1-based, so the dialog opens on "All files" rather than on the image
        ' filter.
        LogoBrowse.FilterIndex = 2
        LogoBrowse.RestoreDirectory = True

        Dim browseresult As DialogResult = LogoBrowse.ShowDialog

        If browseresult = Windows.Forms.DialogResult.OK Then
            txtLogoLocation.Text = LogoBrowse.FileName
        End If
    End Sub

    Private Sub cmdClearCache_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearCache.Click

        ' This uses the saved setting rather than the text box, so an unsaved edit to the folder
        ' is ignored here.
        Dim DefaultDBLocation = APP_Config.getAppSetting("DataLocation")
        If System.IO.File.Exists(DefaultDBLocation & APP_Config.DatabaseFileName) Then
            System.IO.File.Delete(DefaultDBLocation & APP_Config.DatabaseFileName)
            ' The file is checked again after deletion before success is reported, and only then
            ' is TestDatabaseConnection called with the same folder.
            If Not System.IO.File.Exists(DefaultDBLocation & APP_Config.DatabaseFileName) Then
                APP_Config.TestDatabaseConnection(DefaultDBLocation)
                MsgBox("Cache File Reset Sucessfully")
            Else
                MsgBox("Unable to Delete Data")
            End If
        Else
            MsgBox("File Not Found")
        End If
    End Sub


End Class
