''' <summary>
''' Prints narrow price tags as an ActiveReports section report, with one detail band per data row.
''' Each band shows the description, attribute, price and item number as rotated text, plus the item
''' number as an interleaved 2-of-5 barcode. At report start the code trims the margins and can
''' shrink the paper to one tag per page. It also caches the configured company name, which each
''' detail format then copies into its label.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptTieLabel
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Stays Nothing until ReportStart fills it, and Detail1_Format reads it for every row.
    ''' </summary>
    Private locCompanyName As String
    Private WithEvents lblDesc2 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Shares the ItemNumber field with lblItemNumber, so the bars and the printed digits come from
    ''' one value.
    ''' </summary>
    Private WithEvents Barcode2 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Price As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCompanyName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDesc1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAttribute As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblItemNumber As GrapeCity.ActiveReports.SectionReportModel.Label

    Public Sub New()
        Me.InitializeComponent()

    End Sub


    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptTieLabel))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblDesc2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode2 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Price = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCompanyName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDesc1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblAttribute = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblItemNumber = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblDesc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Price, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAttribute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItemNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblDesc2, Me.Barcode2, Me.Price, Me.lblCompanyName, Me.lblDesc1, Me.lblAttribute, Me.lblItemNumber})
        Me.Detail1.Height = 1.4!
        Me.Detail1.Name = "Detail1"
        '
        'lblDesc2
        '
        Me.lblDesc2.Angle = 900
        Me.lblDesc2.DataField = "Desc2"
        Me.lblDesc2.Height = 1.316!
        Me.lblDesc2.HyperLink = Nothing
        Me.lblDesc2.Left = 0.645!
        Me.lblDesc2.MultiLine = False
        Me.lblDesc2.Name = "lblDesc2"
        Me.lblDesc2.Style = "font-size: 6.75pt; text-align: left; vertical-align: bottom; white-space: nowrap"
        Me.lblDesc2.Text = "Desc2"
        Me.lblDesc2.Top = 0.042!
        Me.lblDesc2.Width = 0.1710001!
        '
        'Barcode2
        '
        Me.Barcode2.CheckSumEnabled = False
        Me.Barcode2.DataField = "ItemNumber"
        Me.Barcode2.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode2.Height = 1.140972!
        Me.Barcode2.Left = 0.8390001!
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.QuietZoneBottom = 0!
        Me.Barcode2.QuietZoneLeft = 0!
        Me.Barcode2.QuietZoneRight = 0!
        Me.Barcode2.QuietZoneTop = 0!
        Me.Barcode2.Rotation = GrapeCity.ActiveReports.SectionReportModel.Rotation.Rotate270Degrees
        Me.Barcode2.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code_25_intlv
        Me.Barcode2.Text = "000123"
        Me.Barcode2.Top = 0.12!
        Me.Barcode2.Width = 0.16!
        '
        'Price
        '
        Me.Price.Angle = 900
        Me.Price.DataField = "Price"
        Me.Price.Height = 1.263!
        Me.Price.HyperLink = Nothing
        Me.Price.Left = 1.491!
        Me.Price.MultiLine = False
        Me.Price.Name = "Price"
        Me.Price.Style = "font-size: 15.75pt; text-align: center; vertical-align: middle; white-space: now" & _
    "rap"
        Me.Price.Text = "Price"
        Me.Price.Top = 0.072!
        Me.Price.Width = 0.291!
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Angle = 900
        Me.lblCompanyName.Height = 1.282!
        Me.lblCompanyName.HyperLink = Nothing
        Me.lblCompanyName.Left = 0.4610001!
        Me.lblCompanyName.MultiLine = False
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Style = "font-size: 8.25pt; text-align: left; vertical-align: middle; white-space: inherit"
        Me.lblCompanyName.Text = "lblCompanyName"
        Me.lblCompanyName.Top = 0.06200002!
        Me.lblCompanyName.Width = 0.182!
        '
        'lblDesc1
        '
        Me.lblDesc1.Angle = 900
        Me.lblDesc1.DataField = "Desc1"
        Me.lblDesc1.Height = 1.314!
        Me.lblDesc1.HyperLink = Nothing
        Me.lblDesc1.Left = 0.559!
        Me.lblDesc1.MultiLine = False
        Me.lblDesc1.Name = "lblDesc1"
        Me.lblDesc1.Style = "font-size: 6.75pt; text-align: left; vertical-align: bottom; white-space: nowrap"
        Me.lblDesc1.Text = "Desc1"
        Me.lblDesc1.Top = 0.043!
        Me.lblDesc1.Width = 0.155!
        '
        'lblAttribute
        '
        Me.lblAttribute.Angle = 900
        Me.lblAttribute.DataField = "Attribute"
        Me.lblAttribute.Height = 1.315!
        Me.lblAttribute.HyperLink = Nothing
        Me.lblAttribute.Left = 0.7410001!
        Me.lblAttribute.MultiLine = False
        Me.lblAttribute.Name = "lblAttribute"
        Me.lblAttribute.Style = "font-size: 6.75pt; text-align: left; vertical-align: bottom; white-space: nowrap"
        Me.lblAttribute.Text = "Attribute"
        Me.lblAttribute.Top = 0.044!
        Me.lblAttribute.Width = 0.1719999!
        '
        'lblItemNumber
        '
        Me.lblItemNumber.Angle = 900
        Me.lblItemNumber.DataField = "ItemNumber"
        Me.lblItemNumber.Height = 1.138!
        Me.lblItemNumber.HyperLink = Nothing
        Me.lblItemNumber.Left = 0.9850001!
        Me.lblItemNumber.Name = "lblItemNumber"
        Me.lblItemNumber.Style = "font-size: 6.75pt; text-align: left; text-justify: auto; vertical-align: middle"
        Me.lblItemNumber.Text = "ItemNumber"
        Me.lblItemNumber.Top = 0.135!
        Me.lblItemNumber.Width = 0.145!
        '
        'rptTieLabel
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 1.833166!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" & _
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblDesc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Price, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAttribute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItemNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        If (disposing) Then

        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub rptTieLabel_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.PageSettings.Margins.Left = 0.05F
        Me.PageSettings.Margins.Right = 0.05F
        Me.PageSettings.Margins.Top = 0
        Me.PageSettings.Margins.Bottom = 0

        ' When this setting is not True, the 8.5 by 11 inch paper from InitializeComponent stays,
        ' with only the new margins.
        If APP_Config.getAppSetting("EnforcePageSize") = True Then 'Set in Config ... Keep control with main program
            Me.PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom

            ' The 1.95 inch width holds the 1.833 inch print width plus the two 0.05 inch side
            ' margins, 1.933 inches in all.
            Me.PageSettings.PaperWidth = 1.95F
            ' This height equals the 1.4 inch detail height, and with zero top and bottom margins
            ' each tag fills one page.
            Me.PageSettings.PaperHeight = 1.4F

        End If

        locCompanyName = APP_Config.getAppSetting("CompanyName") 'Assign Company Name from config to vb.net variable

    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

        ' The company name label has no data field, so its text is set on every detail format from
        ' the value read once at report start.
        lblCompanyName.Text = locCompanyName

    End Sub

End Class
