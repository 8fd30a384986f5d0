''' <summary>
''' Sets every margin to zero when the report starts, optionally forces a custom 5.039 by 1.071
''' page, and can rebind the barcode to the ALU column.
''' </summary>
Public Class rptPotLabels8

    Private Sub rptPotLabels8_ReportStart(sender As Object, e As System.EventArgs) Handles MyBase.ReportStart
        Me.PageSettings.Margins.Left = 0
        Me.PageSettings.Margins.Right = 0
        Me.PageSettings.Margins.Top = 0
        Me.PageSettings.Margins.Bottom = 0

        ' Despite its name, this text box shows the WebAddress setting, not a company name.
        txtCompanyName.Text = getAppSetting("WebAddress")

        If getAppSetting("EnforcePageSize") Then
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
            PageSettings.PaperWidth = 5.039
            PageSettings.PaperHeight = 1.071
        End If

        If getAppSetting("PrintALU") Then
            Barcode1.DataField = "ALU"
        End If
    End Sub

    Private Sub Detail1_Format(sender As Object, e As System.EventArgs) Handles Detail1.Format

    End Sub
End Class
