' Sets the page layout and the barcode data source when the side-to-side label report starts,
' based on application settings.
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports

Partial Public Class rptSideToSideLabels1
    Private Sub rptSideToSideLabels1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Page Size
        Me.PageSettings.Margins.Left = 0.05
        Me.PageSettings.Margins.Right = 0.05
        Me.PageSettings.Margins.Top = 0
        Me.PageSettings.Margins.Bottom = 0
        ' Custom 4.9 by 0.9 paper is used only when EnforcePageSize is set; otherwise only the
        ' narrow margins apply.
        If APP_Config.getAppSetting("EnforcePageSize") Then
            ' Add Paper Size
            Me.PageSettings.PaperKind = PaperKind.Custom
            Me.PageSettings.PaperWidth = 4.9
            Me.PageSettings.PaperHeight = 0.9
        End If

        ' When PrintALU is set, both barcodes encode the ALU field instead of their designer-set
        ' field.
        If APP_Config.getAppSetting("PrintALU") Then
            Barcode1.DataField = "ALU"
            Barcode2.DataField = "ALU"
        End If

    End Sub

End Class
