' Sets up page layout when the report starts: near-zero margins and, if the EnforcePageSize
' setting is true, a custom 5 by 10 inch page.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Public Class rptSideToSideLabels5

    Private Sub rptSideToSideLabels5_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Only a 0.05 inch side margin and no top or bottom margin, so the printable area covers
        ' nearly the whole page.
        Me.PageSettings.Margins.Left = 0.05F
        Me.PageSettings.Margins.Right = 0.05F
        Me.PageSettings.Margins.Top = 0.0F
        Me.PageSettings.Margins.Bottom = 0.0F

        If CBool(APP_Config.getAppSetting("EnforcePageSize")) Then
            ' The page is marked Custom so the explicit width and height below are used instead of
            ' a standard paper size.
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
            Me.PageSettings.PaperWidth = 5.0F
            Me.PageSettings.PaperHeight = 10.0F
        End If

        If CBool(APP_Config.getAppSetting("PrintALU")) Then
        End If
    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

End Class
