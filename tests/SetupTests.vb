Imports System.Windows.Forms
Imports GalviBex

Public Class SetupTests

    <Fact>
    Public Sub SaveWritesThePanelAndTheStyleAndTheyLoadBack()
        Reset()
        ' Shown before editing so that the controls hold the loaded settings, which the edits then
        ' overwrite.
        Dim setup As New frmSetupInterview
        setup.Show()
        setup.GeneralSettings.txtCompanyName.Text = "Acme Garden"
        setup.GeneralSettings.nudBarcodePadLength.Value = 8
        setup.GeneralSettings.chkForceOnlyOneQty.Checked = True
        setup.GeneralSettings.txtDepartmentFilters.Text = "GRD|TLS"
        ' The style is saved as its index, so index 7 is stored as "7" and selected again on load.
        setup.cmbLabelStyle.SelectedIndex = 7

        ' Save must write every edited value, set FirstRun to False and close and dispose the
        ' form.
        setup.cmdSave.PerformClick()

        Assert.True(setup.IsDisposed)
        Assert.Equal("Acme Garden", APP_Config.getAppSetting("CompanyName"))
        Assert.Equal("8", APP_Config.getAppSetting("BarcodePadLength"))
        Assert.Equal("True", APP_Config.getAppSetting("ForceOnlyOneQty"))
        Assert.Equal("GRD|TLS", APP_Config.getAppSetting("DepartmentFilters"))
        Assert.Equal("7", APP_Config.getAppSetting("LabelStyle"))
        Assert.Equal("False", APP_Config.getAppSetting("FirstRun"))

        ' A new form has to read every saved value back into the same controls.
        setup = New frmSetupInterview
        setup.Show()
        Assert.Equal("Acme Garden", setup.GeneralSettings.txtCompanyName.Text)
        Assert.Equal(8D, setup.GeneralSettings.nudBarcodePadLength.Value)
        Assert.True(setup.GeneralSettings.chkForceOnlyOneQty.Checked)
        Assert.Equal("GRD|TLS", setup.GeneralSettings.txtDepartmentFilters.Text)
        Assert.Equal(7, setup.cmbLabelStyle.SelectedIndex)
        setup.Close()
    End Sub

    <Fact>
    Public Sub CancelWritesNothing()
        Reset()
        ' The file text is taken before editing and compared in full afterwards, so Cancel must
        ' not rewrite even unchanged values.
        Dim config As String = IO.File.ReadAllText(APP_Common.AppDataPath & "GalviBex.config")
        Dim setup As New frmSetupInterview
        setup.Show()
        setup.GeneralSettings.txtCompanyName.Text = "Acme Garden"
        setup.cmbLabelStyle.SelectedIndex = 7

        setup.cmdCancel.PerformClick()

        Assert.True(setup.IsDisposed)
        Assert.Equal(config, IO.File.ReadAllText(APP_Common.AppDataPath & "GalviBex.config"))
    End Sub

    <Fact>
    Public Sub FolderChosenWithBrowseHoldsTheDatabase()
        Reset()
        ' The dialog browses the common application data folder only.
        Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "GalviBexBrowse" & Process.GetCurrentProcess.Id)
        IO.Directory.CreateDirectory(folder)
        Try
            Dim setup As New frmSetupInterview
            setup.Show()
            ' The watcher is armed before the click because the folder dialog is modal and
            ' PerformClick doesn't return until the dialog closes.
            ChooseFolderWhenAsked(IO.Path.GetFileName(folder))
            setup.GeneralSettings.cmdDataLocationBrowse.PerformClick()
            setup.cmdSave.PerformClick()

            ' The saved DataLocation has to be the chosen folder, so the cache is made there.
            APP_Config.TestDatabaseConnection(APP_Config.getAppSetting("DataLocation"))

            Assert.True(IO.File.Exists(IO.Path.Combine(folder, "GalviBex.db")))
        Finally
            ' The folder lies outside the temp folder that Reset clears, so it is deleted here
            ' even when an assert fails.
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    ''' <summary>
    ''' Chooses the named folder in the folder dialog that opens next, and presses its OK.
    ''' </summary>
    Private Shared Sub ChooseFolderWhenAsked(ByVal name As String)
        ' A Windows Forms timer ticks on the UI thread, so it keeps ticking inside the modal
        ' dialog's message loop and checks for the dialog every 100 ms.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' The first open form with a TreeView among its direct controls is taken as the
                ' dialog. Until one appears, the tick returns and polling continues.
                Dim dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(form) form.Controls.OfType(Of TreeView).Any)
                If dialog Is Nothing Then Return
                ' Stopped before acting so that a later tick can't press OK a second time.
                timer.Stop()
                Dim tree As TreeView = dialog.Controls.OfType(Of TreeView).First
                ' The name is matched exactly among the children of the first root node only.
                tree.SelectedNode = tree.Nodes(0).Nodes.Cast(Of TreeNode).FirstOrDefault(Function(node) node.Text = name)
                dialog.Controls.OfType(Of Button).First(Function(button) button.Text = "OK").PerformClick()
            End Sub
        timer.Start()
    End Sub

End Class
