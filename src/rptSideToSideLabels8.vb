' Configures the page for side-to-side labels when the report starts: EnforcePageSize switches to
' a custom 4.9 by 0.85 paper, and PrintALU rebinds the barcode to the ALU field.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing.Printing


Public Class rptSideToSideLabels8

    Dim LocImage As Image


    Private Sub rptSideToSideLabels8_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Thin side margins and no top or bottom margin leave almost the whole paper for the
        ' labels.
        PageSettings.Margins.Left = 0.05
        PageSettings.Margins.Right = 0.05
        PageSettings.Margins.Top = 0
        PageSettings.Margins.Bottom = 0

        If APP_Config.getAppSetting("EnforcePageSize") Then
            PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom
            PageSettings.PaperWidth = 4.9
            PageSettings.PaperHeight = 0.85


        End If

        If APP_Config.getAppSetting("PrintALU") Then
            Barcode1.DataField = "ALU"
        End If

    End Sub


    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format


    End Sub


End Class
