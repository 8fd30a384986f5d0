''' <summary>
''' Prepares a two-barcode label report when it starts: it zeroes all margins, forces a custom paper
''' size when enforced, and switches both barcodes to ALU data when that setting is on, then shows
''' the company name.
''' </summary>
Public Class rptSideToSideLabels11
    Private Sub rptSideToSideLabels11_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.PageSettings.Margins.Left = 0
        Me.PageSettings.Margins.Right = 0
        Me.PageSettings.Margins.Top = 0
        Me.PageSettings.Margins.Bottom = 0

        If CBool(APP_Config.getAppSetting("EnforcePageSize")) Then
            Me.PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom
            Me.PageSettings.PaperWidth = 3.9
            Me.PageSettings.PaperHeight = 9.4
        End If

        If CBool(APP_Config.getAppSetting("PrintALU")) Then
            ' Both barcodes change together, so they never bind to different fields.
            Barcode1.DataField = "ALU"
            Barcode2.DataField = "ALU"
        End If

        lblCompanyName.Text = APP_Config.getAppSetting("CompanyName")
    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format


    End Sub
End Class
