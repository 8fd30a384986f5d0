Public Class rptLargeBasicTag

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format

    End Sub

    Private Sub rptLargeBasicTag_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        'Set the margins of this report via code. If you want you can set them here, or via the property
        'box of this report.
        Me.PageSettings.Margins.Left = 0 / 100.0F
        Me.PageSettings.Margins.Right = 0 / 100.0F
        Me.PageSettings.Margins.Top = 0 / 100.0F
        Me.PageSettings.Margins.Bottom = 0 / 100.0F
        'UPDATE - moved code to configure printing enhancements here as reports are being run
        'all at the same time on new threads - this causes issues. Need to set paper size on main thread.

        'UPDATE - Set Tag Custom margins to resolve page size being not quite right.
        If APP_Config.getAppSetting("EnforcePageSize") Then
            ' With zero margins, the 3.65 in print width and 2.15 in detail leave 0.1 in spare
            ' each way on this 3.75 x 2.25 in page.
            Me.PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom
            Me.PageSettings.Orientation = -1
            Me.PageSettings.PaperWidth = 3.75F
            Me.PageSettings.PaperHeight = 2.25F
        End If

        'set alu if needed
        If APP_Config.getAppSetting("PrintALU") Then
            ' This is set before rows are bound, so every tag's barcode encodes ALU instead of
            ' ItemNumber.
            Barcode1.DataField = "ALU"
        End If

    End Sub

End Class
