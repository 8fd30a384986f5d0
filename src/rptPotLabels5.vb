' Sets up the label report as it starts, using application settings: zero margins, the company
' name, and, when enabled, a fixed custom paper size and a barcode bound to the ALU field.
Imports GrapeCity.ActiveReports
Imports GalviBex.APP_Config
Public Class rptPotLabels5

    Private Sub rptPotLabels5_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        With PageSettings.Margins
            .Left = 0.0!
            .Right = 0.0!
            .Top = 0.0!
            .Bottom = 0.0!
        End With

        txtCompanyName.Text = getAppSetting("CompanyName")

        If getAppSetting("EnforcePageSize") Then
            PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom
            PageSettings.PaperWidth = 5.039
            PageSettings.PaperHeight = 1.071
        End If

        If getAppSetting("PrintALU") Then
            Barcode1.DataField = "ALU"
        End If

    End Sub
End Class
