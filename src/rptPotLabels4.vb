''' <summary>
''' Prepares the label report when it starts: it zeroes all margins, fills in the company name from
''' app settings, and, if the settings say so, fixes a custom page size and binds the barcode to
''' ALU.
''' </summary>
Public Class rptPotLabels4

    Private Sub rptPotLabels4_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Me.PageSettings.Margins.Left = 0
        Me.PageSettings.Margins.Right = 0
        Me.PageSettings.Margins.Top = 0
        Me.PageSettings.Margins.Bottom = 0
        txtCompanyName.Text = APP_Config.getAppSetting("CompanyName")

        ' The setting value is tested directly as a condition, so it must convert to True or
        ' False.
        If APP_Config.getAppSetting("EnforcePageSize") Then
            Me.PageSettings.PaperKind = Printing.PaperKind.Custom
            ' Custom paper is 3.504 + 1.535 = 5.039 inches wide by 1.071 inches high.
            Me.PageSettings.PaperWidth = 3.504 + 1.535
            Me.PageSettings.PaperHeight = 1.071
        End If

        ' If this is off, the barcode keeps the data field set in the report designer.
        If APP_Config.getAppSetting("PrintALU") Then
            ' Barcode encodes ALU instead of ItemNumber.
            Barcode1.DataField = "ALU"
        End If
    End Sub

End Class
