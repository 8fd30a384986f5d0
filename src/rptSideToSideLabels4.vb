Imports GrapeCity.ActiveReports.Document.Section


Public Class rptSideToSideLabels4

    Dim LocImage As Image

    Private Sub rptSideToSideLabels4_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        'ALTER THIS SECTION TO ALTER LABEL LAYOUT

        'Set report template's page margins
        Me.PageSettings.Margins.Left = 0.05
        Me.PageSettings.Margins.Right = 0.05
        Me.PageSettings.Margins.Top = 0.0
        Me.PageSettings.Margins.Bottom = 0.0

        If APP_Config.getAppSetting("EnforcePageSize") Then
            'Sets report template's page size
            Me.PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom
            Me.PageSettings.PaperWidth = 4.9F
            ' Detail height is 0.85 and top and bottom margins are zero, so each page holds one
            ' label.
            Me.PageSettings.PaperHeight = 0.85F
        End If

        'Set label barcode to print ALU instead of item number
        If APP_Config.getAppSetting("PrintALU") Then
            Me.Barcode1.DataField = "ALU"
        End If

        ' A missing or unreadable logo is ignored and labels print without it.
        Try
            LocImage = New Bitmap(APP_Config.getAppSetting("LogoLocation"))

        Catch ex As Exception
        End Try


    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        ' The bitmap is loaded once at start and reused for every label.
        If Not LocImage Is Nothing Then Picture1.Image = LocImage
    End Sub
End Class
