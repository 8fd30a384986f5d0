' Sets up a narrow label report from app settings, loads a logo once at report start and assigns
' it to the picture control each time a detail section is formatted.
Imports GrapeCity.ActiveReports.Document.Section
Public Class rptSideToSideLabels3

#Region "Variables"
    Dim LocImage As Drawing.Image
#End Region

    Private Sub rptSideToSideLabels3_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Me.PageSettings.Margins.Left = 0.05
        Me.PageSettings.Margins.Right = 0.05
        Me.PageSettings.Margins.Top = 0
        Me.PageSettings.Margins.Bottom = 0

        If CBool(getAppSetting("EnforcePageSize")) Then
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
            Me.PageSettings.PaperWidth = 4.7
            Me.PageSettings.PaperHeight = 0.7
        End If

        If CBool(getAppSetting("PrintALU")) Then Barcode1.DataField = "ALU"

        Try
            ' If the logo fails to load, LocImage stays Nothing, so labels print without a picture
            ' instead of the report failing.
            LocImage = New System.Drawing.Bitmap(getAppSetting("LogoLocation"))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Detail1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail1.Format
        ' The same bitmap from ReportStart is reused for every detail record.
        If LocImage IsNot Nothing Then
            Picture1.Image = LocImage
        End If
    End Sub

End Class
