''' <summary>
''' Setup screen: the general settings panel and the default label style. Save stores both and ends
''' the first run; Cancel stores nothing.
''' </summary>
Public Class frmSetupInterview

    Private Sub frmSetupInterview_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Under Mono, showing this form as a dialog disables every other open form, the settings
        ' panel inside it too.
        GeneralSettings.Enabled = True
        cmbLabelStyle.Items.AddRange(frmSelectItems.LabelStyles.Select(Function(style) style.Name).ToArray)
        cmbLabelStyle.SelectedIndex = CInt(APP_Config.getAppSetting("LabelStyle"))
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        GeneralSettings.SaveSettings()
        APP_Config.setAppSetting("LabelStyle", cmbLabelStyle.SelectedIndex)
        APP_Config.setAppSetting("FirstRun", False)
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

End Class
