<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptSideToSideLabels6
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents lblTearOffName As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblTearOffPrice As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblName As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblPrice As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
	Private WithEvents Barcode2 As GrapeCity.ActiveReports.SectionReportModel.Barcode
	Private WithEvents lblBarcode1Text As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblBarcode2Text As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblCompanyName As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblALU As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblWebAddress As GrapeCity.ActiveReports.SectionReportModel.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptSideToSideLabels6))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblTearOffName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTearOffPrice = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPrice = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Barcode2 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.lblBarcode1Text = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblBarcode2Text = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCompanyName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblALU = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblWebAddress = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblTearOffName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTearOffPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBarcode1Text, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBarcode2Text, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblALU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWebAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnCount = 4
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTearOffName, Me.lblTearOffPrice, Me.lblName, Me.lblPrice, Me.Barcode1, Me.Barcode2, Me.lblBarcode1Text, Me.lblBarcode2Text, Me.lblCompanyName, Me.lblALU, Me.Label25, Me.lblWebAddress})
        Me.Detail1.Height = 9.296F
        Me.Detail1.Name = "Detail1"
        Me.Detail1.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.After
        '
        'lblTearOffName
        '
        Me.lblTearOffName.Angle = 900
        Me.lblTearOffName.DataField = "Desc1"
        Me.lblTearOffName.Height = 1.133F
        Me.lblTearOffName.HyperLink = Nothing
        Me.lblTearOffName.Left = 0.217F
        Me.lblTearOffName.Name = "lblTearOffName"
        Me.lblTearOffName.Style = "font-size: 9pt; white-space: inherit"
        Me.lblTearOffName.Text = "TearOffName"
        Me.lblTearOffName.Top = 8.133F
        Me.lblTearOffName.Width = 0.299F
        '
        'lblTearOffPrice
        '
        Me.lblTearOffPrice.Angle = 900
        Me.lblTearOffPrice.DataField = "Price"
        Me.lblTearOffPrice.Height = 0.6090004F
        Me.lblTearOffPrice.HyperLink = Nothing
        Me.lblTearOffPrice.Left = 0.07500001F
        Me.lblTearOffPrice.Name = "lblTearOffPrice"
        Me.lblTearOffPrice.Style = "font-size: 11.25pt; white-space: nowrap"
        Me.lblTearOffPrice.Text = "TearOffPrice"
        Me.lblTearOffPrice.Top = 7.437F
        Me.lblTearOffPrice.Width = 0.29F
        '
        'lblName
        '
        Me.lblName.Angle = 900
        Me.lblName.DataField = "Desc1"
        Me.lblName.Height = 3.627F
        Me.lblName.HyperLink = Nothing
        Me.lblName.Left = 0.516F
        Me.lblName.MultiLine = False
        Me.lblName.Name = "lblName"
        Me.lblName.Style = "font-size: 12pt; vertical-align: bottom; white-space: nowrap"
        Me.lblName.Text = "Name"
        Me.lblName.Top = 1.973F
        Me.lblName.Width = 0.242F
        '
        'lblPrice
        '
        Me.lblPrice.Angle = 900
        Me.lblPrice.DataField = "Price"
        Me.lblPrice.Height = 1.074F
        Me.lblPrice.HyperLink = Nothing
        Me.lblPrice.Left = 0.07500005F
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Style = "font-size: 14.25pt; text-align: center; vertical-align: top; white-space: nowrap"
        Me.lblPrice.Text = "Price"
        Me.lblPrice.Top = 6.068001F
        Me.lblPrice.Width = 0.341F
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 1.073999F
        Me.Barcode1.Left = 0.427F
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0.0!
        Me.Barcode1.QuietZoneLeft = 0.0!
        Me.Barcode1.QuietZoneRight = 0.0!
        Me.Barcode1.QuietZoneTop = 0.0!
        Me.Barcode1.Rotation = GrapeCity.ActiveReports.SectionReportModel.Rotation.Rotate270Degrees
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 6.068001F
        Me.Barcode1.Width = 0.25F
        '
        'Barcode2
        '
        Me.Barcode2.CheckSumEnabled = False
        Me.Barcode2.DataField = "ItemNumber"
        Me.Barcode2.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode2.Height = 1.517F
        Me.Barcode2.Left = 0.516F
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.QuietZoneBottom = 0.0!
        Me.Barcode2.QuietZoneLeft = 0.0!
        Me.Barcode2.QuietZoneRight = 0.0!
        Me.Barcode2.QuietZoneTop = 0.0!
        Me.Barcode2.Rotation = GrapeCity.ActiveReports.SectionReportModel.Rotation.Rotate270Degrees
        Me.Barcode2.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode2.Text = "Barcode1"
        Me.Barcode2.Top = 7.749F
        Me.Barcode2.Width = 0.2610001F
        '
        'lblBarcode1Text
        '
        Me.lblBarcode1Text.Angle = 900
        Me.lblBarcode1Text.DataField = "ItemNumber"
        Me.lblBarcode1Text.Height = 1.073999F
        Me.lblBarcode1Text.HyperLink = Nothing
        Me.lblBarcode1Text.Left = 0.673F
        Me.lblBarcode1Text.Name = "lblBarcode1Text"
        Me.lblBarcode1Text.Style = "vertical-align: middle; white-space: nowrap"
        Me.lblBarcode1Text.Text = "ItemNumber"
        Me.lblBarcode1Text.Top = 6.068001F
        Me.lblBarcode1Text.Width = 0.187F
        '
        'lblBarcode2Text
        '
        Me.lblBarcode2Text.Angle = 900
        Me.lblBarcode2Text.DataField = "ItemNumber"
        Me.lblBarcode2Text.Height = 1.517F
        Me.lblBarcode2Text.HyperLink = Nothing
        Me.lblBarcode2Text.Left = 0.7850001F
        Me.lblBarcode2Text.Name = "lblBarcode2Text"
        Me.lblBarcode2Text.Style = "vertical-align: middle; white-space: nowrap"
        Me.lblBarcode2Text.Text = "ItemNumber"
        Me.lblBarcode2Text.Top = 7.749F
        Me.lblBarcode2Text.Width = 0.1649999F
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Angle = 900
        Me.lblCompanyName.Height = 2.251F
        Me.lblCompanyName.HyperLink = Nothing
        Me.lblCompanyName.Left = 0.06400001F
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Style = "font-size: 14.25pt; vertical-align: middle; white-space: nowrap; ddo-char-set: 0"
        Me.lblCompanyName.Text = "lblCompanyName"
        Me.lblCompanyName.Top = 3.348F
        Me.lblCompanyName.Width = 0.243F
        '
        'lblALU
        '
        Me.lblALU.Angle = 900
        Me.lblALU.DataField = "ALU"
        Me.lblALU.Height = 2.096F
        Me.lblALU.HyperLink = Nothing
        Me.lblALU.Left = 0.778F
        Me.lblALU.Name = "lblALU"
        Me.lblALU.Style = "vertical-align: middle; white-space: nowrap"
        Me.lblALU.Text = "lblALU"
        Me.lblALU.Top = 3.502F
        Me.lblALU.Width = 0.172F
        '
        'Label25
        '
        Me.Label25.Angle = 900
        Me.Label25.DataField = "ALU"
        Me.Label25.Height = 1.133F
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.06400001F
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-size: 8.25pt; vertical-align: middle; white-space: nowrap"
        Me.Label25.Text = "lblALU"
        Me.Label25.Top = 8.133F
        Me.Label25.Width = 0.153F
        '
        'lblWebAddress
        '
        Me.lblWebAddress.Angle = 900
        Me.lblWebAddress.Height = 2.25F
        Me.lblWebAddress.HyperLink = Nothing
        Me.lblWebAddress.Left = 0.307F
        Me.lblWebAddress.MultiLine = False
        Me.lblWebAddress.Name = "lblWebAddress"
        Me.lblWebAddress.Style = "font-size: 12pt; vertical-align: middle; white-space: nowrap"
        Me.lblWebAddress.Text = "lblWebAddress"
        Me.lblWebAddress.Top = 3.348F
        Me.lblWebAddress.Width = 0.242F
        '
        'rptSideToSideLabels6
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 3.92F
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTearOffName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTearOffPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBarcode1Text, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBarcode2Text, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblALU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWebAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
