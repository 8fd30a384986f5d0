<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptSideToSideLabels3
    Inherits GrapeCity.ActiveReports.SectionReport
	Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If LocImage IsNot Nothing Then LocImage.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptSideToSideLabels3))
		Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.lblName = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.lblPrice = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
		Me.Picture1 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
		CType(Me.lblName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail1
		'
		Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblName, Me.lblPrice, Me.Barcode1, Me.Picture1})
		Me.Detail1.Height = 0.6!
		Me.Detail1.Name = "Detail1"
		'
		'lblName
		'
		Me.lblName.DataField = "Desc1"
		Me.lblName.Height = 0.2!
		Me.lblName.HyperLink = Nothing
		Me.lblName.Left = 0.087!
		Me.lblName.Name = "lblName"
		Me.lblName.Style = "white-space: nowrap"
		Me.lblName.Text = "Name"
		Me.lblName.Top = 0.074!
		Me.lblName.Width = 2.333!
        '
        'lblPrice
        '
        Me.lblPrice.DataField = "Price"
		Me.lblPrice.Height = 0.2!
		Me.lblPrice.HyperLink = Nothing
		Me.lblPrice.Left = 0.087!
		Me.lblPrice.Name = "lblPrice"
		Me.lblPrice.Style = "font-size: 12pt; font-weight: bold; white-space: nowrap"
		Me.lblPrice.Text = "Price"
		Me.lblPrice.Top = 0.339!
		Me.lblPrice.Width = 2.333!
		'
		'Barcode1
		'
		Me.Barcode1.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
		Me.Barcode1.CheckSumEnabled = False
		Me.Barcode1.DataField = "ItemNumber"
		Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
		Me.Barcode1.Height = 0.4700001!
		Me.Barcode1.Left = 2.474!
		Me.Barcode1.Name = "Barcode1"
		Me.Barcode1.QuietZoneBottom = 0.0!
		Me.Barcode1.QuietZoneLeft = 0.0!
		Me.Barcode1.QuietZoneRight = 0.0!
		Me.Barcode1.QuietZoneTop = 0.0!
		Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code_128_B
		Me.Barcode1.Text = "Barcode1"
		Me.Barcode1.Top = 0.074!
		Me.Barcode1.Width = 1.364!
		'
		'Picture1
		'
		Me.Picture1.Height = 0.434!
		Me.Picture1.ImageData = Nothing
		Me.Picture1.Left = 3.87!
		Me.Picture1.Name = "Picture1"
		Me.Picture1.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Stretch
		Me.Picture1.Top = 0.074!
		Me.Picture1.Width = 0.7299998!
		'
		'rptSideToSideLabels3
		'
		Me.MasterReport = False
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 4.6!
		Me.Sections.Add(Me.Detail1)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; " & _
				"font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
				"lic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.lblName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Private WithEvents lblName As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblPrice As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
	Private WithEvents Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class
