''' <summary>
''' Prepares the label report's page when the report starts: side margins of 0.1, no top or bottom
''' margin, and optionally a fixed 4.9 by 0.9 custom page.
''' </summary>
Public Class rptPotLabels7

    Private Sub rptPotLabels7_ReportStart(sender As Object, e As System.EventArgs) Handles MyBase.ReportStart
        Me.PageSettings.Margins.Left = 0.1
        Me.PageSettings.Margins.Right = 0.1
        Me.PageSettings.Margins.Top = 0
        Me.PageSettings.Margins.Bottom = 0

        If getAppSetting("EnforcePageSize") Then
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
            PageSettings.PaperWidth = 4.9
            PageSettings.PaperHeight = 0.9
        End If

        ' When this setting is on, the barcode reads the ALU column in place of the field it was
        ' bound to before.
        If getAppSetting("PrintALU") Then
            Barcode1.DataField = "ALU"
        End If
    End Sub
End Class
