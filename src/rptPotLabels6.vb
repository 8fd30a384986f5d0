''' <summary>
''' Sets up a label report when it starts: zero margins, company name on both label copies, an
''' optional fixed custom page size, and an optional switch of both barcodes to the ALU field.
''' </summary>
Public Class rptPotLabels6

    Private Sub rptPotLabels6_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Me.PageSettings.Margins.Left = 0
        Me.PageSettings.Margins.Right = 0
        Me.PageSettings.Margins.Top = 0
        Me.PageSettings.Margins.Bottom = 0
        txtCompanyName.Text = APP_Config.getAppSetting("CompanyName")
        txtCompanyNameTear.Text = APP_Config.getAppSetting("CompanyName")

        If APP_Config.getAppSetting("EnforcePageSize") Then
            Me.PageSettings.PaperKind = Printing.PaperKind.Custom
            ' Width is two widths added, 3.504 + 1.535 = 5.039, so one page holds both label
            ' copies side by side.
            Me.PageSettings.PaperWidth = 3.504 + 1.535
            Me.PageSettings.PaperHeight = 1.071
        End If

        ' Both barcodes change together so the copies match; otherwise they keep their designed
        ' data field.
        If APP_Config.getAppSetting("PrintALU") Then
            Barcode.DataField = "ALU"
            BarcodeTear.DataField = "ALU"
        End If
    End Sub

End Class
