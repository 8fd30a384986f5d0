' Prepares the label report before it runs: it zeroes the page margins, shows the configured
' company name, and, depending on app settings, forces a custom paper size and binds the barcode
' to the ALU field. Any exception is logged rather than raised.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Public Class rptSideToSideLabels7
    Private Sub rptSideToSideLabels7_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        Try
            Me.PageSettings.Margins.Left = 0.0
            Me.PageSettings.Margins.Right = 0.0
            Me.PageSettings.Margins.Top = 0.0
            Me.PageSettings.Margins.Bottom = 0.0

            lblCompanyName.Text = APP_Config.getAppSetting("CompanyName")

            ' If CBool cannot convert a setting, it throws, and the catch skips every later step,
            ' including the ALU binding.
            If CBool(APP_Config.getAppSetting("EnforcePageSize")) Then
                Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
                Me.PageSettings.PaperWidth = 3.917
                Me.PageSettings.PaperHeight = 9.953
            End If

            If CBool(APP_Config.getAppSetting("PrintALU")) Then
                Barcode1.DataField = "ALU"
            End If
        Catch ex As Exception
            APP_Common.WriteLog(" --- rptSideToSideLabels7.ReportStart() --- " & ex.Message, APP_Common.POSLoggerSeverity.Info)
        End Try

    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format

    End Sub
End Class
