' Before the side-to-side label report renders, this sets narrow side margins and no top or bottom
' margins. Depending on settings, it also forces a fixed custom paper size and binds both barcodes
' to the ALU field.
Imports GrapeCity.ActiveReports

Public Class rptSideToSideLabels13
    Private Sub rptSideToSideLabels13_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        PageSettings.Margins.Left = 0.05
        PageSettings.Margins.Right = 0.05
        PageSettings.Margins.Top = 0
        PageSettings.Margins.Bottom = 0

        ' The designer's paper size stays in effect unless this setting converts to True; a value
        ' CBool cannot convert raises an error at report start.
        If (CBool(getAppSetting("EnforcePageSize"))) Then
            Me.PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom
            Me.PageSettings.PaperWidth = 4.9
            Me.PageSettings.PaperHeight = 0.9
        End If

        ' Both barcodes must switch together, so every label in the row prints the same field.
        If (CBool(getAppSetting("PrintALU"))) Then
            Barcode1.DataField = "ALU"
            Barcode2.DataField = "ALU"
        End If
    End Sub
End Class
