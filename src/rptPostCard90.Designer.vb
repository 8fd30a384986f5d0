<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptPostCard90
  Inherits GrapeCity.ActiveReports.SectionReport

  'Component overrides dispose to clean up the component list.
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing Then
      If LocImage IsNot Nothing Then LocImage.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptPostCard90))
    Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
    Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape
    Me.lblMembership = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblSpanishMembership = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Picture1 = New GrapeCity.ActiveReports.SectionReportModel.Picture
    Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.lblPrice2 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblPrice3 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblPrice1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Picture2 = New GrapeCity.ActiveReports.SectionReportModel.Picture
    Me.lblItemNumber = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblDepartment = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblItemName = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblPriceValue2 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblPriceValue3 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblPriceValue1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode
    Me.lblBarcodeCaption = New GrapeCity.ActiveReports.SectionReportModel.Label
    CType(Me.lblMembership, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblSpanishMembership, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPrice2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPrice3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPrice1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblItemNumber, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblDepartment, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblItemName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPriceValue2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPriceValue3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPriceValue1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblBarcodeCaption, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail1
    '
    Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.lblMembership, Me.lblSpanishMembership, Me.Picture1, Me.Line1, Me.Line2, Me.Line3, Me.lblPrice2, Me.lblPrice3, Me.lblPrice1, Me.Picture2, Me.lblItemNumber, Me.lblDepartment, Me.lblItemName, Me.lblPriceValue2, Me.lblPriceValue3, Me.lblPriceValue1, Me.Barcode1, Me.lblBarcodeCaption})
    Me.Detail1.Height = 5.660417!
    Me.Detail1.Name = "Detail1"
    '
    'Shape1
    '
    Me.Shape1.Height = 4.628!
    Me.Shape1.Left = 1.65!
    Me.Shape1.Name = "Shape1"
    Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Shape1.Top = 0.58!
    Me.Shape1.Width = 1.188!
    '
    'lblMembership
    '
    Me.lblMembership.Angle = 900
    Me.lblMembership.Height = 1.542!
    Me.lblMembership.HyperLink = Nothing
    Me.lblMembership.Left = 2.91!
    Me.lblMembership.Name = "lblMembership"
    Me.lblMembership.Style = "color: Red; font-family: Calibri; font-size: 9.75pt; font-weight: bold; text-alig" & _
        "n: center; vertical-align: middle"
    Me.lblMembership.Text = "*Free Membership*"
    Me.lblMembership.Top = 2.124!
    Me.lblMembership.Width = 0.2920001!
    '
    'lblSpanishMembership
    '
    Me.lblSpanishMembership.Angle = 900
    Me.lblSpanishMembership.Height = 1.542!
    Me.lblSpanishMembership.HyperLink = Nothing
    Me.lblSpanishMembership.Left = 3.236!
    Me.lblSpanishMembership.Name = "lblSpanishMembership"
    Me.lblSpanishMembership.Style = "color: Red; font-family: Calibri; font-size: 9.75pt; font-weight: bold; text-alig" & _
        "n: center; vertical-align: middle"
    Me.lblSpanishMembership.Text = "*Membresía gratis*"
    Me.lblSpanishMembership.Top = 2.124!
    Me.lblSpanishMembership.Width = 0.3009999!
    '
    'Picture1
    '
    Me.Picture1.Height = 1.0!
    Me.Picture1.ImageData = Nothing
    Me.Picture1.Left = 0.1900001!
    Me.Picture1.Name = "Picture1"
    Me.Picture1.Top = 4.541!
    Me.Picture1.Width = 1.0!
    '
    'Line1
    '
    Me.Line1.Height = 4.628006!
    Me.Line1.Left = 2.196!
    Me.Line1.LineWeight = 1.0!
    Me.Line1.Name = "Line1"
    Me.Line1.Top = 0.58!
    Me.Line1.Width = 0.0!
    Me.Line1.X1 = 2.196!
    Me.Line1.X2 = 2.196!
    Me.Line1.Y1 = 0.58!
    Me.Line1.Y2 = 5.208006!
    '
    'Line2
    '
    Me.Line2.Height = 0.0!
    Me.Line2.Left = 1.649999!
    Me.Line2.LineWeight = 1.0!
    Me.Line2.Name = "Line2"
    Me.Line2.Top = 3.666!
    Me.Line2.Width = 1.188001!
    Me.Line2.X1 = 2.838!
    Me.Line2.X2 = 1.649999!
    Me.Line2.Y1 = 3.666!
    Me.Line2.Y2 = 3.666!
    '
    'Line3
    '
    Me.Line3.Height = 0.0!
    Me.Line3.Left = 1.65!
    Me.Line3.LineWeight = 1.0!
    Me.Line3.Name = "Line3"
    Me.Line3.Top = 2.124!
    Me.Line3.Width = 1.188001!
    Me.Line3.X1 = 1.65!
    Me.Line3.X2 = 2.838001!
    Me.Line3.Y1 = 2.124!
    Me.Line3.Y2 = 2.124!
    '
    'lblPrice2
    '
    Me.lblPrice2.Angle = 900
    Me.lblPrice2.Height = 1.482!
    Me.lblPrice2.HyperLink = Nothing
    Me.lblPrice2.Left = 1.729!
    Me.lblPrice2.Name = "lblPrice2"
    Me.lblPrice2.Style = "font-size: 18pt; font-weight: bold; text-align: center; vertical-align: middle"
    Me.lblPrice2.Text = "6+ PRICE"
    Me.lblPrice2.Top = 3.699!
    Me.lblPrice2.Width = 0.4070001!
    '
    'lblPrice3
    '
    Me.lblPrice3.Angle = 900
    Me.lblPrice3.Height = 1.482!
    Me.lblPrice3.HyperLink = Nothing
    Me.lblPrice3.Left = 1.729!
    Me.lblPrice3.Name = "lblPrice3"
    Me.lblPrice3.Style = "color: Red; font-size: 14.25pt; font-weight: bold; text-align: center; vertical-al" & _
        "ign: middle"
    Me.lblPrice3.Text = "Member Price"
    Me.lblPrice3.Top = 2.154!
    Me.lblPrice3.Width = 0.4070001!
    '
    'lblPrice1
    '
    Me.lblPrice1.Angle = 900
    Me.lblPrice1.Height = 1.482!
    Me.lblPrice1.HyperLink = Nothing
    Me.lblPrice1.Left = 1.729!
    Me.lblPrice1.Name = "lblPrice1"
    Me.lblPrice1.Style = "color: Black; font-size: 14.25pt; font-weight: bold; text-align: center; vertical-" & _
        "align: middle"
    Me.lblPrice1.Text = "Regular Price"
    Me.lblPrice1.Top = 0.619!
    Me.lblPrice1.Width = 0.4070001!
    '
    'Picture2
    '
    Me.Picture2.Height = 1.0!
    Me.Picture2.HyperLink = Nothing
    Me.Picture2.ImageData = Nothing
    Me.Picture2.Left = 2.86!
    Me.Picture2.Name = "Picture2"
    Me.Picture2.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
    Me.Picture2.Top = 0.227!
    Me.Picture2.Width = 1.0!
    '
    'lblItemNumber
    '
    Me.lblItemNumber.Angle = 900
    Me.lblItemNumber.Height = 1.804!
    Me.lblItemNumber.HyperLink = Nothing
    Me.lblItemNumber.Left = 0.1900001!
    Me.lblItemNumber.Name = "lblItemNumber"
    Me.lblItemNumber.Style = "font-family: Calibri; font-size: 26.25pt; ddo-char-set: 1"
    Me.lblItemNumber.Text = "lblItemNumber"
    Me.lblItemNumber.Top = 0.2270001!
    Me.lblItemNumber.Width = 0.396!
    '
    'lblDepartment
    '
    Me.lblDepartment.Angle = 900
    Me.lblDepartment.Height = 3.054!
    Me.lblDepartment.HyperLink = Nothing
    Me.lblDepartment.Left = 0.708!
    Me.lblDepartment.Name = "lblDepartment"
    Me.lblDepartment.Style = "font-family: Calibri; font-size: 26.25pt; font-weight: bold; text-align: center; " & _
        "text-justify: auto; vertical-align: middle; ddo-char-set: 1; ddo-font-vertical: " & _
        "none"
    Me.lblDepartment.Text = "lblDepartment"
    Me.lblDepartment.Top = 1.371!
    Me.lblDepartment.Width = 0.438!
    '
    'lblItemName
    '
    Me.lblItemName.Angle = 900
    Me.lblItemName.Height = 4.628!
    Me.lblItemName.HyperLink = Nothing
    Me.lblItemName.Left = 1.255!
    Me.lblItemName.Name = "lblItemName"
    Me.lblItemName.Style = "font-family: Calibri; font-size: 18pt; font-weight: bold; text-align: center; vert" & _
        "ical-align: middle; ddo-char-set: 1"
    Me.lblItemName.Text = "lblItemName"
    Me.lblItemName.Top = 0.58!
    Me.lblItemName.Width = 0.3009998!
    '
    'lblPriceValue2
    '
    Me.lblPriceValue2.Angle = 900
    Me.lblPriceValue2.Height = 1.482!
    Me.lblPriceValue2.HyperLink = Nothing
    Me.lblPriceValue2.Left = 2.259!
    Me.lblPriceValue2.Name = "lblPriceValue2"
    Me.lblPriceValue2.Style = "color: Red; font-size: 26.25pt; font-weight: bold; text-align: center; vertical-a" & _
        "lign: middle; ddo-char-set: 1"
    Me.lblPriceValue2.Text = "Price2"
    Me.lblPriceValue2.Top = 2.154!
    Me.lblPriceValue2.Width = 0.5109999!
    '
    'lblPriceValue3
    '
    Me.lblPriceValue3.Angle = 900
    Me.lblPriceValue3.Height = 1.482!
    Me.lblPriceValue3.HyperLink = Nothing
    Me.lblPriceValue3.Left = 2.259!
    Me.lblPriceValue3.Name = "lblPriceValue3"
    Me.lblPriceValue3.Style = "color: Black; font-size: 26.25pt; font-weight: bold; text-align: center; vertical" & _
        "-align: middle; ddo-char-set: 1"
    Me.lblPriceValue3.Text = "Price3"
    Me.lblPriceValue3.Top = 3.699!
    Me.lblPriceValue3.Width = 0.5109999!
    '
    'lblPriceValue1
    '
    Me.lblPriceValue1.Angle = 900
    Me.lblPriceValue1.Height = 1.482!
    Me.lblPriceValue1.HyperLink = Nothing
    Me.lblPriceValue1.Left = 2.259!
    Me.lblPriceValue1.Name = "lblPriceValue1"
    Me.lblPriceValue1.Style = "font-size: 26.25pt; font-weight: bold; text-align: center; vertical-align: middle" & _
        "; ddo-char-set: 1"
    Me.lblPriceValue1.Text = "Price1"
    Me.lblPriceValue1.Top = 0.6190001!
    Me.lblPriceValue1.Width = 0.5110011!
    '
    'Barcode1
    '
    Me.Barcode1.CheckSumEnabled = False
    Me.Barcode1.DataField = "ItemNumber"
    Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
    Me.Barcode1.Height = 1.792!
    Me.Barcode1.Left = 2.955!
    Me.Barcode1.Name = "Barcode1"
    Me.Barcode1.QuietZoneBottom = 0.0!
    Me.Barcode1.QuietZoneLeft = 0.0!
    Me.Barcode1.QuietZoneRight = 0.0!
    Me.Barcode1.QuietZoneTop = 0.0!
    Me.Barcode1.Rotation = GrapeCity.ActiveReports.SectionReportModel.Rotation.Rotate270Degrees
    Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
    Me.Barcode1.Text = "123"
    Me.Barcode1.Top = 3.699!
    Me.Barcode1.Width = 0.4689999!
    '
    'lblBarcodeCaption
    '
    Me.lblBarcodeCaption.Angle = 900
    Me.lblBarcodeCaption.Height = 1.127!
    Me.lblBarcodeCaption.HyperLink = Nothing
    Me.lblBarcodeCaption.Left = 3.442!
    Me.lblBarcodeCaption.Name = "lblBarcodeCaption"
    Me.lblBarcodeCaption.Style = "font-size: 8.25pt; vertical-align: middle"
    Me.lblBarcodeCaption.Text = "Label1"
    Me.lblBarcodeCaption.Top = 4.030999!
    Me.lblBarcodeCaption.Width = 0.145!
    '
    'rptPostCard90
    '
    Me.MasterReport = False
    Me.PageSettings.DefaultPaperSize = False
    Me.PageSettings.Margins.Bottom = 0.0!
    Me.PageSettings.Margins.Left = 0.0!
    Me.PageSettings.Margins.Right = 0.0!
    Me.PageSettings.Margins.Top = 0.0!
    Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
    Me.PageSettings.PaperHeight = 4.0!
    Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
    Me.PageSettings.PaperName = "ARCustomForm"
    Me.PageSettings.PaperWidth = 6.0!
    Me.PrintWidth = 3.889583!
    Me.Sections.Add(Me.Detail1)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: nor" & _
            "mal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
            "lic", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
    CType(Me.lblMembership, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblSpanishMembership, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPrice2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPrice3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPrice1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblItemNumber, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblDepartment, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblItemName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPriceValue2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPriceValue3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPriceValue1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblBarcodeCaption, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Private WithEvents lblMembership As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblSpanishMembership As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture
  Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents lblPrice2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblPrice3 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblPrice1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Picture2 As GrapeCity.ActiveReports.SectionReportModel.Picture
  Private WithEvents lblItemNumber As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblDepartment As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblItemName As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblPriceValue2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblPriceValue3 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblPriceValue1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
  Private WithEvents lblBarcodeCaption As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
