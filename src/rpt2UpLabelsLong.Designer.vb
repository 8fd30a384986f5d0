<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rpt2UpLabelsLong
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If LocImage IsNot Nothing Then LocImage.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rpt2UpLabelsLong))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.lblPrice2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblItemName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPrice2Data = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Picture1 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.lblPriceHidden = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblYear = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblPrice2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItemName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice2Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPriceHidden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnCount = 2
        Me.Detail1.ColumnSpacing = 0.3!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Barcode1, Me.lblPrice2, Me.lblItemName, Me.lblPrice2Data, Me.Picture1, Me.lblPriceHidden, Me.lblYear, Me.lblDate})
        Me.Detail1.Height = 2.6!
        Me.Detail1.Name = "Detail1"
        Me.Detail1.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.After
        '
        'Barcode1
        '
        Me.Barcode1.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barcode1.Height = 0.4770001!
        Me.Barcode1.Left = 0.282!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0!
        Me.Barcode1.QuietZoneLeft = 0!
        Me.Barcode1.QuietZoneRight = 0!
        Me.Barcode1.QuietZoneTop = 0!
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 2.072!
        Me.Barcode1.Width = 0.937!
        '
        'lblPrice2
        '
        Me.lblPrice2.Angle = 2700
        Me.lblPrice2.Height = 1.125!
        Me.lblPrice2.HyperLink = Nothing
        Me.lblPrice2.Left = 0.06199998!
        Me.lblPrice2.Name = "lblPrice2"
        Me.lblPrice2.Style = "font-size: 9.75pt; font-weight: bold; white-space: nowrap"
        Me.lblPrice2.Text = "NO WARRANTY"
        Me.lblPrice2.Top = 0.197!
        Me.lblPrice2.Width = 0.22!
        '
        'lblItemName
        '
        Me.lblItemName.Angle = 2700
        Me.lblItemName.DataField = "Desc1"
        Me.lblItemName.Height = 2.374!
        Me.lblItemName.HyperLink = Nothing
        Me.lblItemName.Left = 1.25!
        Me.lblItemName.Name = "lblItemName"
        Me.lblItemName.Style = "font-size: 9.75pt; font-weight: bold; white-space: nowrap"
        Me.lblItemName.Text = "Name"
        Me.lblItemName.Top = 0.198!
        Me.lblItemName.Width = 0.2!
        '
        'lblPrice2Data
        '
        Me.lblPrice2Data.Angle = 2700
        Me.lblPrice2Data.DataField = "Price2"
        Me.lblPrice2Data.Height = 0.75!
        Me.lblPrice2Data.HyperLink = Nothing
        Me.lblPrice2Data.Left = 0.06199998!
        Me.lblPrice2Data.Name = "lblPrice2Data"
        Me.lblPrice2Data.Style = "font-size: 12pt; font-weight: bold; white-space: nowrap"
        Me.lblPrice2Data.Text = "Price2"
        Me.lblPrice2Data.Top = 1.322!
        Me.lblPrice2Data.Width = 0.22!
        '
        'Picture1
        '
        Me.Picture1.Height = 1.375!
        Me.Picture1.HyperLink = Nothing
        Me.Picture1.ImageData = Nothing
        Me.Picture1.Left = 0.282!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Stretch
        Me.Picture1.Top = 0.385!
        Me.Picture1.Width = 0.9370001!
        '
        'lblPriceHidden
        '
        Me.lblPriceHidden.Height = 0.1877079!
        Me.lblPriceHidden.HyperLink = Nothing
        Me.lblPriceHidden.Left = 0.875!
        Me.lblPriceHidden.Name = "lblPriceHidden"
        Me.lblPriceHidden.Style = "font-size: 9.75pt; font-weight: bold; text-align: center; white-space: nowrap"
        Me.lblPriceHidden.Text = "215"
        Me.lblPriceHidden.Top = 0.01000002!
        Me.lblPriceHidden.Width = 0.574!
        '
        'lblYear
        '
        Me.lblYear.Height = 0.1877079!
        Me.lblYear.HyperLink = Nothing
        Me.lblYear.Left = 0.065!
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Style = "font-size: 9.75pt; font-weight: bold; text-align: center; white-space: nowrap"
        Me.lblYear.Text = "2020BZ"
        Me.lblYear.Top = 0.01000002!
        Me.lblYear.Width = 0.8100001!
        '
        'lblDate
        '
        Me.lblDate.Height = 0.1877079!
        Me.lblDate.HyperLink = Nothing
        Me.lblDate.Left = 0.312!
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Style = "font-size: 9.75pt; font-weight: bold; text-align: center; white-space: nowrap"
        Me.lblDate.Text = "Date"
        Me.lblDate.Top = 1.884!
        Me.lblDate.Width = 0.938!
        '
        'rpt2UpLabelsLong
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 3.3!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: nor" & _
                    "mal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblPrice2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItemName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice2Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPriceHidden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents lblPrice2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblItemName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPrice2Data As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents lblPriceHidden As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblYear As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDate As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
