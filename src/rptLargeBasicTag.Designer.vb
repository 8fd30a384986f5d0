<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptLargeBasicTag
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer. 
    'Do not modify it using the code editor.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptLargeBasicTag))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblDesc2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDesc1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPrice = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSize = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.lblDesc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblDesc2, Me.lblDesc1, Me.lblPrice, Me.lblSize, Me.Barcode1, Me.Line1})
        Me.Detail1.Height = 2.15!
        Me.Detail1.Name = "Detail1"
        '
        'lblDesc2
        '
        Me.lblDesc2.DataField = "Desc2"
        Me.lblDesc2.Height = 0.439!
        Me.lblDesc2.HyperLink = Nothing
        Me.lblDesc2.Left = 0.071!
        Me.lblDesc2.Name = "lblDesc2"
        Me.lblDesc2.Style = "font-size: 12pt; text-align: center; white-space: inherit; ddo-wrap-mode: inherit"& _
    ""
        Me.lblDesc2.Text = "Desc2"
        Me.lblDesc2.Top = 0.365!
        Me.lblDesc2.Width = 3.51!
        '
        'lblDesc1
        '
        Me.lblDesc1.DataField = "Desc1"
        Me.lblDesc1.Height = 0.242!
        Me.lblDesc1.HyperLink = Nothing
        Me.lblDesc1.Left = 0.071!
        Me.lblDesc1.MultiLine = False
        Me.lblDesc1.Name = "lblDesc1"
        Me.lblDesc1.Style = "font-size: 14.25pt; text-align: center; white-space: nowrap"
        Me.lblDesc1.Text = "Desc1"
        Me.lblDesc1.Top = 0.04!
        Me.lblDesc1.Width = 3.51!
        '
        'lblPrice
        '
        Me.lblPrice.DataField = "Price"
        Me.lblPrice.Height = 0.3429999!
        Me.lblPrice.HyperLink = Nothing
        Me.lblPrice.Left = 0.071!
        Me.lblPrice.MultiLine = False
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Style = "font-size: 18pt; text-align: center; white-space: nowrap"
        Me.lblPrice.Text = "Price"
        Me.lblPrice.Top = 1.132!
        Me.lblPrice.Width = 3.51!
        '
        'lblSize
        '
        Me.lblSize.DataField = "Size"
        Me.lblSize.Height = 0.2209999!
        Me.lblSize.HyperLink = Nothing
        Me.lblSize.Left = 0.071!
        Me.lblSize.MultiLine = False
        Me.lblSize.Name = "lblSize"
        Me.lblSize.Style = "font-size: 14.25pt; text-align: center; white-space: nowrap"
        Me.lblSize.Text = "Size"
        Me.lblSize.Top = 0.8570001!
        Me.lblSize.Width = 3.51!
        '
        'Barcode1
        '
        Me.Barcode1.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.5330001!
        Me.Barcode1.Left = 1.049!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0!
        Me.Barcode1.QuietZoneLeft = 0!
        Me.Barcode1.QuietZoneRight = 0!
        Me.Barcode1.QuietZoneTop = 0!
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 1.548!
        Me.Barcode1.Width = 1.552!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.32!
        Me.Line1.Width = 3.65!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 3.65!
        Me.Line1.Y1 = 0.32!
        Me.Line1.Y2 = 0.32!
        '
        'rptLargeBasicTag
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 3.65!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" & _
                    "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblDesc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents lblDesc2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDesc1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPrice As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSize As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
