''' <summary>
''' Sets up a small label page when the report starts. All four margins become zero, a custom 4 by
''' 0.9 paper size applies only when the EnforcePageSize setting is on, and the PrintALU setting
''' rebinds the barcode to the ALU field.
''' </summary>
Public Class rpt2UpLabelsSmall

    Private Sub rpt2UpLabelsSmall_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        PageSettings.Margins.Left = 0.0
        PageSettings.Margins.Right = 0.0
        PageSettings.Margins.Top = 0
        PageSettings.Margins.Bottom = 0


        If APP_Config.getAppSetting("EnforcePageSize") Then
            PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom
            PageSettings.PaperWidth = 4
            PageSettings.PaperHeight = 0.9

        End If

        If APP_Config.getAppSetting("PrintALU") Then
            Barcode1.DataField = "ALU"
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format


    End Sub

End Class
