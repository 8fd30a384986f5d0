Imports GrapeCity.ActiveReports.Document.Section

Public Class rpt2UpLabels

    Dim locCompanyName As String

    Private Sub rpt2UpLabels_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        'ALTER THIS SECTION TO ALTER LABEL LAYOUT

        'Set report template's page margins
        Me.PageSettings.Margins.Left = 0.05
        Me.PageSettings.Margins.Right = 0.05
        Me.PageSettings.Margins.Top = 0.0
        Me.PageSettings.Margins.Bottom = 0.0

        If APP_Config.getAppSetting("EnforcePageSize") Then
            'Sets report template's page size
            Me.PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom
            Me.PageSettings.PaperWidth = 3.9F
            ' Print width 3.8 plus 0.1 of margins equals the 3.9 inch paper width, and the 1.4
            ' inch detail fits one row of two labels per page.
            Me.PageSettings.PaperHeight = 1.45F

        End If

        'Set label barcode to print ALU instead of item number
        If APP_Config.getAppSetting("PrintALU") Then
            Me.Barcode1.DataField = "ALU"
        End If

        locCompanyName = APP_Config.getAppSetting("CompanyName")

    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format

        ' lblCompanyName has no DataField, so its text is set for every label.
        Me.lblCompanyName.Text = locCompanyName
    End Sub


End Class
