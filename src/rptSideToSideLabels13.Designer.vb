<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptSideToSideLabels13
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

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents lblTearOffName As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents lblTearOffPrice As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDesc As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPrice As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Barcode2 As GrapeCity.ActiveReports.SectionReportModel.Barcode

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptSideToSideLabels13))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblTearOffName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTearOffPrice = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDesc = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPrice = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Barcode2 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        CType(Me.lblTearOffName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTearOffPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTearOffName, Me.lblTearOffPrice, Me.lblName, Me.lblDesc, Me.lblPrice, Me.Barcode1, Me.Barcode2})
        Me.Detail1.Height = 0.7354167!
        Me.Detail1.Name = "Detail1"
        Me.Detail1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'lblTearOffName
        '
        Me.lblTearOffName.DataField = "Desc1"
        Me.lblTearOffName.Height = 0.2!
        Me.lblTearOffName.HyperLink = Nothing
        Me.lblTearOffName.Left = 0.063!
        Me.lblTearOffName.Name = "lblTearOffName"
        Me.lblTearOffName.Style = "white-space: nowrap"
        Me.lblTearOffName.Text = "TearOffName"
        Me.lblTearOffName.Top = 0.013!
        Me.lblTearOffName.Width = 1.263!
        '
        'lblTearOffPrice
        '
        Me.lblTearOffPrice.DataField = "Price"
        Me.lblTearOffPrice.Height = 0.2!
        Me.lblTearOffPrice.HyperLink = Nothing
        Me.lblTearOffPrice.Left = 0.063!
        Me.lblTearOffPrice.Name = "lblTearOffPrice"
        Me.lblTearOffPrice.Style = "white-space: nowrap"
        Me.lblTearOffPrice.Text = "TearOffPrice"
        Me.lblTearOffPrice.Top = 0.518!
        Me.lblTearOffPrice.Width = 1.263!
        '
        'lblName
        '
        Me.lblName.DataField = "Desc1"
        Me.lblName.Height = 0.2!
        Me.lblName.HyperLink = Nothing
        Me.lblName.Left = 1.494!
        Me.lblName.Name = "lblName"
        Me.lblName.Style = "font-size: 12pt; white-space: nowrap"
        Me.lblName.Text = "Name"
        Me.lblName.Top = 0.09200001!
        Me.lblName.Width = 1.748!
        '
        'lblDesc
        '
        Me.lblDesc.DataField = "Desc2"
        Me.lblDesc.Height = 0.153!
        Me.lblDesc.HyperLink = Nothing
        Me.lblDesc.Left = 1.494!
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Style = "font-size: 10pt; white-space: nowrap"
        Me.lblDesc.Text = "Desc"
        Me.lblDesc.Top = 0.499!
        Me.lblDesc.Width = 1.748!
        '
        'lblPrice
        '
        Me.lblPrice.DataField = "Price"
        Me.lblPrice.Height = 0.2!
        Me.lblPrice.HyperLink = Nothing
        Me.lblPrice.Left = 3.379!
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Style = "font-size: 11.25pt; text-align: right; white-space: nowrap"
        Me.lblPrice.Text = "Price"
        Me.lblPrice.Top = 0.071!
        Me.lblPrice.Width = 0.7470002!
        '
        'Barcode1
        '
        Me.Barcode1.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.2819999!
        Me.Barcode1.Left = 2.894!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0.0!
        Me.Barcode1.QuietZoneLeft = 0.0!
        Me.Barcode1.QuietZoneRight = 0.0!
        Me.Barcode1.QuietZoneTop = 0.0!
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code_128_B
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.32!
        Me.Barcode1.Width = 1.239!
        '
        'Barcode2
        '
        Me.Barcode2.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode2.CheckSumEnabled = False
        Me.Barcode2.DataField = "ItemNumber"
        Me.Barcode2.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode2.Height = 0.3!
        Me.Barcode2.Left = 0.063!
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.QuietZoneBottom = 0.0!
        Me.Barcode2.QuietZoneLeft = 0.0!
        Me.Barcode2.QuietZoneRight = 0.0!
        Me.Barcode2.QuietZoneTop = 0.0!
        Me.Barcode2.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code_128_B
        Me.Barcode2.Text = "Barcode1"
        Me.Barcode2.Top = 0.213!
        Me.Barcode2.Width = 1.263!
        '
        'rptSideToSideLabels13
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 4.785834!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTearOffName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTearOffPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
