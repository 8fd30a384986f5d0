'''<summary>
'''Summary description for rptPotLabels3.
'''</summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptPotLabels3
	Inherits GrapeCity.ActiveReports.SectionReport

	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
		End If
		MyBase.Dispose(disposing)
	End Sub

	Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptPotLabels3))
		Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.lblDesc1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
		Me.lblSize = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtCompanyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.lblDesc2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		CType(Me.lblDesc1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSize, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCompanyName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblDesc2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail1
		'
		Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblDesc1, Me.Barcode1, Me.lblSize, Me.txtCompanyName, Me.lblDesc2})
		Me.Detail1.Height = 0.827!
		Me.Detail1.Name = "Detail1"
		'
		'lblDesc1
		'
		Me.lblDesc1.DataField = "Desc1"
		Me.lblDesc1.Height = 0.165!
		Me.lblDesc1.HyperLink = Nothing
		Me.lblDesc1.Left = 0.06900001!
		Me.lblDesc1.Name = "lblDesc1"
		Me.lblDesc1.Style = "font-size: 9pt; white-space: inherit"
		Me.lblDesc1.Text = "Desc1"
		Me.lblDesc1.Top = 0.187!
		Me.lblDesc1.Width = 1.656!
		'
		'Barcode1
		'
		Me.Barcode1.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
		Me.Barcode1.CheckSumEnabled = False
		Me.Barcode1.DataField = "ItemNumber"
		Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
		Me.Barcode1.Height = 0.25!
		Me.Barcode1.Left = 0.288!
		Me.Barcode1.Name = "Barcode1"
		Me.Barcode1.QuietZoneBottom = 0.0!
		Me.Barcode1.QuietZoneLeft = 0.0!
		Me.Barcode1.QuietZoneRight = 0.0!
		Me.Barcode1.QuietZoneTop = 0.0!
		Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
		Me.Barcode1.Text = "Barcode1"
		Me.Barcode1.Top = 0.562!
		Me.Barcode1.Width = 1.437001!
		'
		'lblSize
		'
		Me.lblSize.Angle = 900
		Me.lblSize.DataField = "Size"
		Me.lblSize.Height = 0.76!
		Me.lblSize.HyperLink = Nothing
		Me.lblSize.Left = 1.812!
		Me.lblSize.Name = "lblSize"
		Me.lblSize.Style = "font-size: 12pt; vertical-align: middle; white-space: inherit; ddo-font-vertical: none"
		Me.lblSize.Text = "Size"
		Me.lblSize.Top = 0.052!
		Me.lblSize.Width = 0.2770004!
		'
		'txtCompanyName
		'
		Me.txtCompanyName.Height = 0.169!
		Me.txtCompanyName.Left = 0.06900001!
		Me.txtCompanyName.Name = "txtCompanyName"
		Me.txtCompanyName.Style = "text-align: center; white-space: nowrap; ddo-font-vertical: none"
		Me.txtCompanyName.Text = "txtCompanyName"
		Me.txtCompanyName.Top = 0.01200002!
		Me.txtCompanyName.Width = 1.656!
		'
		'lblDesc2
		'
		Me.lblDesc2.DataField = "Desc2"
		Me.lblDesc2.Height = 0.165!
		Me.lblDesc2.HyperLink = Nothing
		Me.lblDesc2.Left = 0.064!
		Me.lblDesc2.Name = "lblDesc2"
		Me.lblDesc2.Style = "font-size: 9pt; white-space: inherit"
		Me.lblDesc2.Text = "Desc2"
		Me.lblDesc2.Top = 0.375!
		Me.lblDesc2.Width = 1.656!
		'
		'rptPotLabels3
		'
		Me.MasterReport = False
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 3.91875!
		Me.Sections.Add(Me.Detail1)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.lblDesc1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblSize, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCompanyName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblDesc2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Private WithEvents lblDesc1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
	Private WithEvents lblSize As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents txtCompanyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents lblDesc2 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
