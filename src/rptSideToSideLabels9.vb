Imports GrapeCity.ActiveReports.Document

Public Class rptSideToSideLabels9
    Dim LocImage As System.Drawing.Image

    Private Sub rptSideToSideLabels9_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        'Set the margins of this report via code. If you want you can set them here, or via the property
        'box of this report.
        Me.PageSettings.Margins.Left = 5 / 100.0F
        Me.PageSettings.Margins.Right = 5 / 100.0F
        Me.PageSettings.Margins.Top = 0 / 100.0F
        Me.PageSettings.Margins.Bottom = 0 / 100.0F
        'UPDATE - moved code to configure printing enhancements here as reports are being run
        'all at the same time on new threads - this causes issues. Need to set paper size on main thread.

        'set company name
        txtCompanyName.Text = APP_Config.getAppSetting("CompanyName")

        'UPDATE - Set Custom margins to resolve page size being not quite right.
        If APP_Config.getAppSetting("EnforcePageSize") Then
            ' The 4.9 in width holds the 4.646 in print width plus the 0.05 in left and right
            ' margins (4.746 in). The 0.85 in height holds the 0.827 in detail row.
            Me.PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom
            Me.PageSettings.PaperWidth = 4.9F
            Me.PageSettings.PaperHeight = 0.85F
        End If

        'set alu if needed
        If APP_Config.getAppSetting("PrintALU") Then
            ' This is changed at report start, before rows bind, so every label's barcode encodes
            ' ALU instead of ItemNumber.
            Barcode1.DataField = "ALU"
        End If

    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format

    End Sub
End Class
