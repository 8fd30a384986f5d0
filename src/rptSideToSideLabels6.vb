Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section


Public Class rptSideToSideLabels6

	Public Sub New()
		InitializeComponent()
	End Sub

	Private Sub rptSideToSideLabels6_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
		' Zero margins leave the whole page width for the 3.92-inch, four-column print area.
		Me.PageSettings.Margins.Left = 0
		Me.PageSettings.Margins.Right = 0
		Me.PageSettings.Margins.Top = 0
		Me.PageSettings.Margins.Bottom = 0

		'set design specific label text
		Me.lblCompanyName.Text = APP_Config.getAppSetting("CompanyName")
		Me.lblWebAddress.Text = APP_Config.getAppSetting("WebAddress")


		If APP_Config.getAppSetting("EnforcePageSize") Then
			Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom		'set as custom in case size isn't found in the enum
			Me.PageSettings.PaperWidth = 3.917F
			Me.PageSettings.PaperHeight = 9.953	'by experimentation, printing width puts it on the page so that it prints at 9.953 inches

		End If

		'encode the ALU in the barcodes if it is to be printed
		If APP_Config.getAppSetting("PrintALU") Then

			' Set in ReportStart, before any record binds, so every tag in the run encodes ALU;
			' the barcode text labels keep their ItemNumber field.
			Me.Barcode1.DataField = "ALU"
			Me.Barcode2.DataField = "ALU"

		End If

	End Sub

	Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs)


	End Sub

	Private Sub Detail1_Format_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format


	End Sub
End Class
