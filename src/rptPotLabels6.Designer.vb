<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptPotLabels6
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptPotLabels6))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblDesc1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.lblPrice = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCompanyName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDesc1Tear = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.BarcodeTear = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.lblPriceTear = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCompanyNameTear = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblDesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompanyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDesc1Tear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPriceTear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompanyNameTear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblDesc1, Me.Barcode, Me.lblPrice, Me.txtCompanyName, Me.lblDesc1Tear, Me.BarcodeTear, Me.lblPriceTear, Me.txtCompanyNameTear})
        Me.Detail1.Height = 0.9583333!
        Me.Detail1.Name = "Detail1"
        Me.Detail1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'lblDesc1
        '
        Me.lblDesc1.DataField = "Desc1"
        Me.lblDesc1.Height = 0.19!
        Me.lblDesc1.HyperLink = Nothing
        Me.lblDesc1.Left = 0.07600001!
        Me.lblDesc1.Name = "lblDesc1"
        Me.lblDesc1.Style = "font-size: 9.75pt; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.lblDesc1.Text = "Desc1"
        Me.lblDesc1.Top = 0.206!
        Me.lblDesc1.Width = 2.419!
        '
        'Barcode
        '
        Me.Barcode.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode.CheckSumEnabled = False
        Me.Barcode.DataField = "ItemNumber"
        Me.Barcode.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode.Height = 0.332!
        Me.Barcode.Left = 0.104!
        Me.Barcode.Name = "Barcode"
        Me.Barcode.QuietZoneBottom = 0.0!
        Me.Barcode.QuietZoneLeft = 0.0!
        Me.Barcode.QuietZoneRight = 0.0!
        Me.Barcode.QuietZoneTop = 0.0!
        Me.Barcode.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode.Text = "Barcode1"
        Me.Barcode.Top = 0.604!
        Me.Barcode.Width = 1.648!
        '
        'lblPrice
        '
        Me.lblPrice.DataField = "Price"
        Me.lblPrice.Height = 0.148!
        Me.lblPrice.HyperLink = Nothing
        Me.lblPrice.Left = 0.07600001!
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle; white-space: now" & _
            "rap; ddo-font-vertical: none; ddo-wrap-mode: nowrap"
        Me.lblPrice.Text = ""
        Me.lblPrice.Top = 0.4120001!
        Me.lblPrice.Width = 1.151!
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Height = 0.137!
        Me.txtCompanyName.HyperLink = Nothing
        Me.txtCompanyName.Left = 0.06599999!
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Style = "font-size: 9pt; vertical-align: middle; white-space: nowrap; ddo-font-vertical: " & _
            "none; ddo-wrap-mode: nowrap"
        Me.txtCompanyName.Text = "txtCompanyName"
        Me.txtCompanyName.Top = 0.05!
        Me.txtCompanyName.Width = 1.922!
        '
        'lblDesc1Tear
        '
        Me.lblDesc1Tear.DataField = "Desc1"
        Me.lblDesc1Tear.Height = 0.158!
        Me.lblDesc1Tear.HyperLink = Nothing
        Me.lblDesc1Tear.Left = 2.832!
        Me.lblDesc1Tear.Name = "lblDesc1Tear"
        Me.lblDesc1Tear.Style = "font-size: 8.25pt; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.lblDesc1Tear.Text = "Desc1"
        Me.lblDesc1Tear.Top = 0.192!
        Me.lblDesc1Tear.Width = 1.095!
        '
        'BarcodeTear
        '
        Me.BarcodeTear.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.BarcodeTear.CheckSumEnabled = False
        Me.BarcodeTear.DataField = "ItemNumber"
        Me.BarcodeTear.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.BarcodeTear.Height = 0.396!
        Me.BarcodeTear.Left = 2.795!
        Me.BarcodeTear.Name = "BarcodeTear"
        Me.BarcodeTear.QuietZoneBottom = 0.0!
        Me.BarcodeTear.QuietZoneLeft = 0.0!
        Me.BarcodeTear.QuietZoneRight = 0.0!
        Me.BarcodeTear.QuietZoneTop = 0.0!
        Me.BarcodeTear.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.BarcodeTear.Text = "Barcode1"
        Me.BarcodeTear.Top = 0.539!
        Me.BarcodeTear.Width = 1.128!
        '
        'lblPriceTear
        '
        Me.lblPriceTear.DataField = "Price"
        Me.lblPriceTear.Height = 0.148!
        Me.lblPriceTear.HyperLink = Nothing
        Me.lblPriceTear.Left = 2.832!
        Me.lblPriceTear.Name = "lblPriceTear"
        Me.lblPriceTear.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle; white-space: inher" & _
            "it; ddo-font-vertical: none"
        Me.lblPriceTear.Text = ""
        Me.lblPriceTear.Top = 0.379!
        Me.lblPriceTear.Width = 1.005!
        '
        'txtCompanyNameTear
        '
        Me.txtCompanyNameTear.Height = 0.158!
        Me.txtCompanyNameTear.HyperLink = Nothing
        Me.txtCompanyNameTear.Left = 2.822!
        Me.txtCompanyNameTear.Name = "txtCompanyNameTear"
        Me.txtCompanyNameTear.Style = "font-size: 8.25pt; vertical-align: middle; white-space: nowrap; ddo-font-vertica" & _
            "l: none; ddo-wrap-mode: nowrap"
        Me.txtCompanyNameTear.Text = "txtCompanyName"
        Me.txtCompanyNameTear.Top = 0.036!
        Me.txtCompanyNameTear.Width = 1.1!
        '
        'rptPotLabels6
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 3.99!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bo" & _
                    "ld; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblDesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompanyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDesc1Tear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPriceTear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompanyNameTear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents lblDesc1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents lblPrice As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCompanyName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDesc1Tear As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents BarcodeTear As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents lblPriceTear As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCompanyNameTear As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
