<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptBottleLabel
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " ActiveReports Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptBottleLabel))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblItemName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblItemNumber = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPriceValue1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblAttribute = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        CType(Me.lblItemName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItemNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPriceValue1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAttribute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblItemName, Me.lblItemNumber, Me.lblPriceValue1, Me.lblAttribute, Me.Barcode1})
        Me.Detail1.Height = 3.45!
        Me.Detail1.Name = "Detail1"
        '
        'lblItemName
        '
        Me.lblItemName.Angle = 900
        Me.lblItemName.DataField = "Desc1"
        Me.lblItemName.Height = 3.384!
        Me.lblItemName.HyperLink = Nothing
        Me.lblItemName.Left = 0.056!
        Me.lblItemName.Name = "lblItemName"
        Me.lblItemName.ShrinkToFit = True
        Me.lblItemName.Style = "font-family: Calibri; font-size: 44.25pt; font-weight: bold; text-align: center;" & _
    " vertical-align: middle; white-space: inherit; ddo-char-set: 0; ddo-shrink-to-fi" & _
    "t: true; ddo-wrap-mode: inherit"
        Me.lblItemName.Text = "lblItemName"
        Me.lblItemName.Top = 0.032!
        Me.lblItemName.Width = 0.6350001!
        '
        'lblItemNumber
        '
        Me.lblItemNumber.Angle = 900
        Me.lblItemNumber.DataField = "ItemNumber"
        Me.lblItemNumber.Height = 1.175!
        Me.lblItemNumber.HyperLink = Nothing
        Me.lblItemNumber.Left = 0.8520001!
        Me.lblItemNumber.MultiLine = False
        Me.lblItemNumber.Name = "lblItemNumber"
        Me.lblItemNumber.Style = "font-size: 8.25pt; vertical-align: middle; white-space: nowrap"
        Me.lblItemNumber.Text = "ItemNumber"
        Me.lblItemNumber.Top = 1.268!
        Me.lblItemNumber.Width = 0.152!
        '
        'lblPriceValue1
        '
        Me.lblPriceValue1.Angle = 900
        Me.lblPriceValue1.Height = 0.9289999!
        Me.lblPriceValue1.HyperLink = Nothing
        Me.lblPriceValue1.Left = 0.743!
        Me.lblPriceValue1.MultiLine = False
        Me.lblPriceValue1.Name = "lblPriceValue1"
        Me.lblPriceValue1.ShrinkToFit = True
        Me.lblPriceValue1.Style = "font-family: Microsoft Sans Serif; font-size: 15.75pt; font-weight: bold; text-al" & _
    "ign: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 0; ddo-s" & _
    "hrink-to-fit: true"
        Me.lblPriceValue1.Text = "Price1"
        Me.lblPriceValue1.Top = 2.487!
        Me.lblPriceValue1.Width = 0.2710011!
        '
        'lblAttribute
        '
        Me.lblAttribute.Angle = 900
        Me.lblAttribute.DataField = "Attribute"
        Me.lblAttribute.Height = 1.196!
        Me.lblAttribute.HyperLink = Nothing
        Me.lblAttribute.Left = 0.743!
        Me.lblAttribute.MultiLine = False
        Me.lblAttribute.Name = "lblAttribute"
        Me.lblAttribute.ShrinkToFit = True
        Me.lblAttribute.Style = "font-family: Microsoft Sans Serif; font-size: 15.75pt; font-weight: bold; text-al" & _
    "ign: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 0; ddo-s" & _
    "hrink-to-fit: true"
        Me.lblAttribute.Text = "Attribute"
        Me.lblAttribute.Top = 0.0319999!
        Me.lblAttribute.Width = 0.2710011!
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 1.175!
        Me.Barcode1.Left = 0.7430001!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0.0!
        Me.Barcode1.QuietZoneLeft = 0.0!
        Me.Barcode1.QuietZoneRight = 0.0!
        Me.Barcode1.QuietZoneTop = 0.0!
        Me.Barcode1.Rotation = GrapeCity.ActiveReports.SectionReportModel.Rotation.Rotate270Degrees
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode1.Text = "123"
        Me.Barcode1.Top = 1.268!
        Me.Barcode1.Width = 0.09900004!
        '
        'rptBottleLabel
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 1.05!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" & _
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblItemName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItemNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPriceValue1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAttribute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents lblItemName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents lblItemNumber As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPriceValue1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAttribute As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
