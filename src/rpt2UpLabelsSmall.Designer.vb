<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rpt2UpLabelsSmall
    Inherits GrapeCity.ActiveReports.SectionReport


    'Required by the Designer
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail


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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rpt2UpLabelsSmall))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblDesc2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDesc1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPrice = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        CType(Me.lblDesc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnCount = 2
        Me.Detail.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
        Me.Detail.ColumnSpacing = 0.125!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblDesc2, Me.lblDesc1, Me.lblPrice, Me.Barcode1})
        Me.Detail.Height = 0.9!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'lblDesc2
        '
        Me.lblDesc2.DataField = "Size"
        Me.lblDesc2.Height = 0.1580001!
        Me.lblDesc2.HyperLink = Nothing
        Me.lblDesc2.Left = 0.067!
        Me.lblDesc2.MultiLine = False
        Me.lblDesc2.Name = "lblDesc2"
        Me.lblDesc2.Style = "font-size: 8.25pt; text-align: left; white-space: nowrap"
        Me.lblDesc2.Text = "Size"
        Me.lblDesc2.Top = 0.283!
        Me.lblDesc2.Width = 0.942!
        '
        'lblDesc1
        '
        Me.lblDesc1.DataField = "Desc1"
        Me.lblDesc1.Height = 0.2!
        Me.lblDesc1.HyperLink = Nothing
        Me.lblDesc1.Left = 0.06700001!
        Me.lblDesc1.MultiLine = False
        Me.lblDesc1.Name = "lblDesc1"
        Me.lblDesc1.Style = "font-size: 9pt; font-weight: bold; text-align: left; white-space: nowrap"
        Me.lblDesc1.Text = "Desc1"
        Me.lblDesc1.Top = 0.02!
        Me.lblDesc1.Width = 1.821!
        '
        'lblPrice
        '
        Me.lblPrice.DataField = "Price"
        Me.lblPrice.Height = 0.2!
        Me.lblPrice.HyperLink = Nothing
        Me.lblPrice.Left = 1.072!
        Me.lblPrice.MultiLine = False
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Style = "font-size: 12pt; text-align: center; white-space: nowrap"
        Me.lblPrice.Text = "Price"
        Me.lblPrice.Top = 0.27!
        Me.lblPrice.Width = 0.802!
        '
        'Barcode1
        '
        Me.Barcode1.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.3560001!
        Me.Barcode1.Left = 0.124!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0!
        Me.Barcode1.QuietZoneLeft = 0!
        Me.Barcode1.QuietZoneRight = 0!
        Me.Barcode1.QuietZoneTop = 0!
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code_128_B
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.505!
        Me.Barcode1.Width = 1.635!
        '
        'rpt2UpLabelsSmall
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 4.0!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; " & _
                    "font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblDesc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents lblDesc2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDesc1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPrice As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
End Class
