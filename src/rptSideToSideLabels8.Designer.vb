<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptSideToSideLabels8
    Inherits GrapeCity.ActiveReports.SectionReport


    'Required by the Designer
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail


    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptSideToSideLabels8))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPrice = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.lblDesc2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSize = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDesc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblName, Me.lblPrice, Me.Barcode1, Me.lblDesc2, Me.lblSize})
        Me.Detail1.Height = 0.85!
        Me.Detail1.Name = "Detail1"
        '
        'lblName
        '
        Me.lblName.DataField = "Desc1"
        Me.lblName.Height = 0.207!
        Me.lblName.HyperLink = Nothing
        Me.lblName.Left = 0.04!
        Me.lblName.Name = "lblName"
        Me.lblName.Style = "font-size: 12pt; white-space: nowrap"
        Me.lblName.Text = "Desc1"
        Me.lblName.Top = 0.012!
        Me.lblName.Width = 3.698!
        '
        'lblPrice
        '
        Me.lblPrice.DataField = "Price"
        Me.lblPrice.Height = 0.2520001!
        Me.lblPrice.HyperLink = Nothing
        Me.lblPrice.Left = 0.04!
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Style = "font-size: 14.25pt; font-weight: bold; white-space: nowrap"
        Me.lblPrice.Text = "Price"
        Me.lblPrice.Top = 0.505!
        Me.lblPrice.Width = 0.9160001!
        '
        'Barcode1
        '
        Me.Barcode1.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.32!
        Me.Barcode1.Left = 2.964!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0!
        Me.Barcode1.QuietZoneLeft = 0!
        Me.Barcode1.QuietZoneRight = 0!
        Me.Barcode1.QuietZoneTop = 0!
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code_128_B
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.478!
        Me.Barcode1.Width = 1.677!
        '
        'lblDesc2
        '
        Me.lblDesc2.DataField = "Desc2"
        Me.lblDesc2.Height = 0.217!
        Me.lblDesc2.HyperLink = Nothing
        Me.lblDesc2.Left = 0.04!
        Me.lblDesc2.Name = "lblDesc2"
        Me.lblDesc2.Style = "font-size: 12pt; white-space: nowrap"
        Me.lblDesc2.Text = "Desc2"
        Me.lblDesc2.Top = 0.24!
        Me.lblDesc2.Width = 3.698!
        '
        'lblSize
        '
        Me.lblSize.DataField = "Size"
        Me.lblSize.Height = 0.217!
        Me.lblSize.HyperLink = Nothing
        Me.lblSize.Left = 1.124!
        Me.lblSize.Name = "lblSize"
        Me.lblSize.Style = "font-size: 12pt; white-space: nowrap"
        Me.lblSize.Text = "Size"
        Me.lblSize.Top = 0.523!
        Me.lblSize.Width = 1.6675!
        '
        'rptSideToSideLabels8
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 4.719!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; " & _
                    "font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDesc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents lblName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPrice As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents lblDesc2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSize As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
