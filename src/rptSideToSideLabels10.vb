''' <summary>
''' Sets up a label report when it starts: it narrows the side margins, shows the configured company
''' name and, when the settings allow, forces a custom paper size and binds the barcode to ALU data.
''' </summary>
Public Class rptSideToSideLabels10
    Dim LocImage As Image
    Private Sub rptSideToSideLabels10_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.PageSettings.Margins.Left = 0.05
        Me.PageSettings.Margins.Right = 0.05
        Me.PageSettings.Margins.Top = 0
        Me.PageSettings.Margins.Bottom = 0

        txtCompanyName.Text = APP_Config.getAppSetting("CompanyName")

        ' CBool throws if the stored setting text cannot convert to Boolean, which stops report
        ' start.
        If CBool(APP_Config.getAppSetting("EnforcePageSize")) Then
            Me.PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom
            Me.PageSettings.PaperWidth = 4.9
            Me.PageSettings.PaperHeight = 0.85

        End If
        If CBool(APP_Config.getAppSetting("PrintALU")) Then
            ' When the setting is off, the barcode keeps the data field it was designed with.
            Barcode1.DataField = "ALU"
        End If


    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

    End Sub
End Class
