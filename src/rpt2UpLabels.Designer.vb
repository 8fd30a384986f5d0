<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt2UpLabels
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rpt2UpLabels))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.lblName = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode
        Me.Price = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblCompanyName = New GrapeCity.ActiveReports.SectionReportModel.Label
        DirectCast(Me.lblName, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.Price, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnCount = 2
        Me.Detail1.ColumnSpacing = 0.05!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblName, Me.Barcode1, Me.Price, Me.lblCompanyName})
        Me.Detail1.Height = 1.4!
        Me.Detail1.Name = "Detail1"
        '
        'lblName
        '
        Me.lblName.DataField = "Desc1"
        Me.lblName.Height = 0.2!
        Me.lblName.HyperLink = Nothing
        Me.lblName.Left = 0.032!
        Me.lblName.MultiLine = False
        Me.lblName.Name = "lblName"
        Me.lblName.Style = "font-size: 12pt; text-align: center; white-space: nowrap"
        Me.lblName.Text = "Name"
        Me.lblName.Top = 0.054!
        Me.lblName.Width = 1.796!
        '
        'Barcode1
        '
        Me.Barcode1.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.4770001!
        Me.Barcode1.Left = 0.288!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0.0!
        Me.Barcode1.QuietZoneLeft = 0.0!
        Me.Barcode1.QuietZoneRight = 0.0!
        Me.Barcode1.QuietZoneTop = 0.0!
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.323!
        Me.Barcode1.Width = 1.374!
        '
        'Price
        '
        Me.Price.DataField = "Price"
        Me.Price.Height = 0.2!
        Me.Price.HyperLink = Nothing
        Me.Price.Left = 0.288!
        Me.Price.MultiLine = False
        Me.Price.Name = "Price"
        Me.Price.Style = "font-size: 12pt; text-align: center; white-space: nowrap"
        Me.Price.Text = "Price"
        Me.Price.Top = 0.84!
        Me.Price.Width = 1.374!
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Height = 0.273!
        Me.lblCompanyName.HyperLink = Nothing
        Me.lblCompanyName.Left = 0.3469999!
        Me.lblCompanyName.MultiLine = False
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Style = "font-size: 6pt; text-align: center; white-space: inherit"
        Me.lblCompanyName.Text = "lblCompanyName"
        Me.lblCompanyName.Top = 1.056!
        Me.lblCompanyName.Width = 1.255!
        '
        'rpt2UpLabels
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 3.8!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Price, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents lblName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Price As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCompanyName As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
