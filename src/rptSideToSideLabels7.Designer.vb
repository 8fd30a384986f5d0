<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptSideToSideLabels7
    Inherits GrapeCity.ActiveReports.SectionReport
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptSideToSideLabels7))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblCompanyName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPrice = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.lblBarcode2Text = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSize = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDescription = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBarcode2Text, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnCount = 4
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblCompanyName, Me.lblPrice, Me.Barcode1, Me.lblBarcode2Text, Me.lblName, Me.lblSize, Me.lblDescription})
        Me.Detail1.Height = 9.4!
        Me.Detail1.Name = "Detail1"
        Me.Detail1.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.After
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Angle = 900
        Me.lblCompanyName.Height = 2.887999!
        Me.lblCompanyName.HyperLink = Nothing
        Me.lblCompanyName.Left = 0.587!
        Me.lblCompanyName.MultiLine = False
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Style = "font-size: 12pt; vertical-align: bottom; white-space: nowrap"
        Me.lblCompanyName.Text = "lblCompanyName"
        Me.lblCompanyName.Top = 4.612!
        Me.lblCompanyName.Width = 0.242!
        '
        'lblPrice
        '
        Me.lblPrice.Angle = 900
        Me.lblPrice.DataField = "Price"
        Me.lblPrice.Height = 1.074!
        Me.lblPrice.HyperLink = Nothing
        Me.lblPrice.Left = 0.2979999!
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Style = "font-size: 18pt; text-align: center; vertical-align: bottom; white-space: nowrap"
        Me.lblPrice.Text = "Price"
        Me.lblPrice.Top = 3.445!
        Me.lblPrice.Width = 0.2950001!
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 1.141999!
        Me.Barcode1.Left = 0.044!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0!
        Me.Barcode1.QuietZoneLeft = 0!
        Me.Barcode1.QuietZoneRight = 0!
        Me.Barcode1.QuietZoneTop = 0!
        Me.Barcode1.Rotation = GrapeCity.ActiveReports.SectionReportModel.Rotation.Rotate270Degrees
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code_128_B
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 8.21!
        Me.Barcode1.Width = 0.5110001!
        '
        'lblBarcode2Text
        '
        Me.lblBarcode2Text.Angle = 900
        Me.lblBarcode2Text.DataField = "ItemNumber"
        Me.lblBarcode2Text.Height = 1.131!
        Me.lblBarcode2Text.HyperLink = Nothing
        Me.lblBarcode2Text.Left = 0.581!
        Me.lblBarcode2Text.Name = "lblBarcode2Text"
        Me.lblBarcode2Text.Style = "vertical-align: middle; white-space: nowrap"
        Me.lblBarcode2Text.Text = "ItemNumber"
        Me.lblBarcode2Text.Top = 8.223!
        Me.lblBarcode2Text.Width = 0.1649999!
        '
        'lblName
        '
        Me.lblName.Angle = 900
        Me.lblName.DataField = "Desc1"
        Me.lblName.Height = 3.636!
        Me.lblName.HyperLink = Nothing
        Me.lblName.Left = 0.04399991!
        Me.lblName.Name = "lblName"
        Me.lblName.Style = "font-size: 14.25pt; vertical-align: bottom; white-space: nowrap; ddo-char-set: 0" & _
    ""
        Me.lblName.Text = "lblName"
        Me.lblName.Top = 3.935!
        Me.lblName.Width = 0.243!
        '
        'lblSize
        '
        Me.lblSize.Angle = 900
        Me.lblSize.DataField = "Size"
        Me.lblSize.Height = 1.074!
        Me.lblSize.HyperLink = Nothing
        Me.lblSize.Left = 0.6169999!
        Me.lblSize.Name = "lblSize"
        Me.lblSize.Style = "vertical-align: bottom; white-space: nowrap"
        Me.lblSize.Text = "lblSize"
        Me.lblSize.Top = 3.446!
        Me.lblSize.Width = 0.172!
        '
        'lblDescription
        '
        Me.lblDescription.Angle = 900
        Me.lblDescription.DataField = "Desc2"
        Me.lblDescription.Height = 2.978999!
        Me.lblDescription.HyperLink = Nothing
        Me.lblDescription.Left = 0.3449998!
        Me.lblDescription.MultiLine = False
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Style = "font-size: 12pt; vertical-align: bottom; white-space: nowrap"
        Me.lblDescription.Text = "lblDescription"
        Me.lblDescription.Top = 4.591!
        Me.lblDescription.Width = 0.242!
        '
        'rptSideToSideLabels7
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 4.0!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weig" & _
            "ht: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-styl" & _
            "e: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBarcode2Text, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents lblCompanyName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPrice As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents lblBarcode2Text As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSize As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDescription As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
