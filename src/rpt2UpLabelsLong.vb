Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel


Public Class rpt2UpLabelsLong
    Private LocImage As Image

    Private Sub rpt2UpLabelsLong_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        PageSettings.Margins.Left = 0.05F
        PageSettings.Margins.Right = 0.05F
        PageSettings.Margins.Top = 0.0F
        PageSettings.Margins.Bottom = 0.0F

        If CBool(APP_Config.getAppSetting("EnforcePageSize")) Then
            PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom

            ' 3.3 print width plus two 0.05 margins gives 3.4; the 2.6 detail fits in 2.65.
            PageSettings.PaperWidth = 3.4F
            PageSettings.PaperHeight = 2.65F

        End If

        'If the settings indicate that we are going to print the ALU then do so. 
        If CBool(APP_Config.getAppSetting("PrintALU")) Then
            Barcode1.DataField = "ALU"
        End If

        Try
            ' Loaded once per run and turned 90 degrees to sit beside the rotated text; if loading
            ' fails, every label prints without a logo.
            Dim l_icon As Bitmap = New Bitmap(APP_Config.getAppSetting("LogoLocation"))
            l_icon.RotateFlip(RotateFlipType.Rotate90FlipNone)
            LocImage = l_icon
        Catch ex As Exception
            'Swallow the exception if the image cannot be loaded. 
        End Try
    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        lblDate.Text = Now().ToShortDateString()
        'Also set the year so that this report is long lived 
        If LocImage IsNot Nothing Then
            Picture1.Image = LocImage
        End If
        lblYear.Text = String.Format("{0}BZ", Now.Year)

        'Set the price hidden stuff.
        lblPriceHidden.Text = String.Format(Globalization.CultureInfo.InvariantCulture, "{0:0.00}", DataLayer().Fields("Price3").Value).Replace(".", String.Empty)
    End Sub
End Class
