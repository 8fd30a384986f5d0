' When the tear-off pot label report starts, this removes all margins and fills the company-name
' box from the WebAddress setting. Depending on settings, it also forces a custom page size and
' binds the barcode to the ALU field.
Imports GrapeCity.ActiveReports

Public Class rptTearOffPotLabels
    Private Sub rptTearOffPotLabels_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        PageSettings.Margins.Left = 0
        PageSettings.Margins.Right = 0
        PageSettings.Margins.Top = 0
        PageSettings.Margins.Bottom = 0

        ' The box named for the company shows the WebAddress setting's value.
        txtCompanyName.Text = getAppSetting("WebAddress")

        ' With this setting off, the paper size set in the designer is used.
        If (CBool(getAppSetting("EnforcePageSize"))) Then
            Me.PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom
            Me.PageSettings.PaperWidth = 5.039
            Me.PageSettings.PaperHeight = 1.071
        End If

        ' When this setting is off, the barcode keeps the data field set in the designer.
        If (CBool(getAppSetting("PrintALU"))) Then
            Me.Barcode1.DataField = "ALU"
        End If
    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format

    End Sub

End Class
