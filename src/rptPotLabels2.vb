' Sets up a label report when it starts, applying zero margins, the web address text, and a paper
' size and barcode field chosen by settings.
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.PageReportModel

Public Class rptPotLabels2

    Private Sub rptPotLabels2_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' Zero margins let label content start at the paper edge.
        Me.PageSettings.Margins.Left = 0
        Me.PageSettings.Margins.Right = 0
        Me.PageSettings.Margins.Top = 0
        Me.PageSettings.Margins.Bottom = 0

        txtCompanyName.Text = APP_Config.getAppSetting("WebAddress")

        If APP_Config.getAppSetting("EnforcePageSize") Then
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
            Me.PageSettings.PaperWidth = 5.039  '12.7 CM/Cm Per Inches
            Me.PageSettings.PaperHeight = 1.071
        End If

        ' Without this setting, the barcode keeps the data field it was designed with.
        If APP_Config.getAppSetting("PrintALU") Then
            Me.Barcode1.DataField = "ALU"
        End If

    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

    End Sub
End Class
