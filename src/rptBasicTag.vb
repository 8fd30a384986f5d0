Imports GrapeCity.ActiveReports.Document.Section

''' <summary>
''' Each data row becomes one 1.4in-tall detail band laid out as a tag: company name, description
''' lines with the attribute beside the first, a Code39 barcode, and the price framed by a rounded
''' shape next to the item number.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptBasicTag
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptBasicTag))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblDesc2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.lblPrice = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCompanyName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblDesc1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblAttribute = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblItemNumber = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblDesc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAttribute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItemNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblDesc2, Me.Barcode1, Me.lblPrice, Me.lblCompanyName, Me.Shape1, Me.lblDesc1, Me.lblAttribute, Me.lblItemNumber})
        Me.Detail1.Height = 1.4!
        Me.Detail1.Name = "Detail1"
        '
        'lblDesc2
        '
        Me.lblDesc2.DataField = "Desc2"
        Me.lblDesc2.Height = 0.1580001!
        Me.lblDesc2.HyperLink = Nothing
        Me.lblDesc2.Left = 0.052!
        Me.lblDesc2.MultiLine = False
        Me.lblDesc2.Name = "lblDesc2"
        Me.lblDesc2.Style = "font-size: 8.25pt; text-align: left; white-space: nowrap"
        Me.lblDesc2.Text = "Desc2"
        Me.lblDesc2.Top = 0.648!
        Me.lblDesc2.Width = 1.734!
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.2350001!
        Me.Barcode1.Left = 0.042!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0.0!
        Me.Barcode1.QuietZoneLeft = 0.0!
        Me.Barcode1.QuietZoneRight = 0.0!
        Me.Barcode1.QuietZoneTop = 0.0!
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.839!
        Me.Barcode1.Width = 1.744!
        '
        'lblPrice
        '
        Me.lblPrice.DataField = "Price"
        Me.lblPrice.Height = 0.2!
        Me.lblPrice.HyperLink = Nothing
        Me.lblPrice.Left = 0.062!
        Me.lblPrice.MultiLine = False
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Style = "font-size: 12pt; text-align: center; white-space: nowrap"
        Me.lblPrice.Text = "Price"
        Me.lblPrice.Top = 1.104!
        Me.lblPrice.Width = 0.802!
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Height = 0.221!
        Me.lblCompanyName.HyperLink = Nothing
        Me.lblCompanyName.Left = 0.052!
        Me.lblCompanyName.MultiLine = False
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Style = "font-size: 8.25pt; text-align: left; white-space: inherit"
        Me.lblCompanyName.Text = "lblCompanyName"
        Me.lblCompanyName.Top = 0.085!
        Me.lblCompanyName.Width = 1.734!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.1980833!
        Me.Shape1.Left = 0.072!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 1.104!
        Me.Shape1.Width = 0.7915!
        '
        'lblDesc1
        '
        Me.lblDesc1.DataField = "Desc1"
        Me.lblDesc1.Height = 0.2!
        Me.lblDesc1.HyperLink = Nothing
        Me.lblDesc1.Left = 0.052!
        Me.lblDesc1.MultiLine = False
        Me.lblDesc1.Name = "lblDesc1"
        Me.lblDesc1.Style = "font-size: 8.25pt; text-align: left; white-space: nowrap"
        Me.lblDesc1.Text = "Desc1"
        Me.lblDesc1.Top = 0.418!
        Me.lblDesc1.Width = 0.936!
        '
        'lblAttribute
        '
        Me.lblAttribute.DataField = "Attribute"
        Me.lblAttribute.Height = 0.2!
        Me.lblAttribute.HyperLink = Nothing
        Me.lblAttribute.Left = 1.082!
        Me.lblAttribute.MultiLine = False
        Me.lblAttribute.Name = "lblAttribute"
        Me.lblAttribute.Style = "font-size: 8.25pt; text-align: left; white-space: nowrap"
        Me.lblAttribute.Text = "Attribute"
        Me.lblAttribute.Top = 0.418!
        Me.lblAttribute.Width = 0.7040001!
        '
        'lblItemNumber
        '
        Me.lblItemNumber.DataField = "ItemNumber"
        Me.lblItemNumber.Height = 0.2!
        Me.lblItemNumber.HyperLink = Nothing
        Me.lblItemNumber.Left = 1.161!
        Me.lblItemNumber.Name = "lblItemNumber"
        Me.lblItemNumber.Style = ""
        Me.lblItemNumber.Text = "ItemNumber"
        Me.lblItemNumber.Top = 1.114!
        Me.lblItemNumber.Width = 0.625!
        '
        'rptBasicTag
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 1.842417!
        Me.Sections.Add(Me.Detail1)
        CType(Me.lblDesc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAttribute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItemNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents lblDesc2 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Bound to ItemNumber like lblItemNumber unless ReportStart rebinds it. Quiet zones are zero
    ''' and no checksum is added, so the bars use the full 1.744in width.
    ''' </summary>
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents lblPrice As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCompanyName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents lblDesc1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAttribute As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblItemNumber As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Set in ReportStart, which runs before any detail band is formatted. Detail1_Format only
    ''' reads it.
    ''' </summary>
    Private locCompanyName As String
    Private Sub rptBasicTag_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' These margins are set at run time, so they replace any margins from the designer.
        ' Together they add 0.1in horizontally and nothing vertically.
        Me.PageSettings.Margins.Left = 0.05
        Me.PageSettings.Margins.Right = 0.05
        Me.PageSettings.Margins.Top = 0.0
        Me.PageSettings.Margins.Bottom = 0.0
        If APP_Config.getAppSetting("EnforcePageSize") Then
            Me.PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom
            ' 1.95in fits the 1.842in print width plus the 0.05in left and right margins. 1.4in
            ' equals the detail height, so with zero top and bottom margins each tag fills exactly
            ' one page.
            Me.PageSettings.PaperWidth = 1.95
            Me.PageSettings.PaperHeight = 1.4
        End If
        If APP_Config.getAppSetting("PrintALU") Then
            ' Only the barcode switches to ALU; lblItemNumber still prints ItemNumber.
            Barcode1.DataField = "ALU"
        End If
        ' Read once per run. lblCompanyName has no DataField, so Detail1_Format copies this value
        ' onto every tag.
        locCompanyName = APP_Config.getAppSetting("CompanyName")
    End Sub

    ''' <summary>
    ''' Runs for each detail record before that tag is rendered, so every tag gets the same company
    ''' name.
    ''' </summary>
    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        lblCompanyName.Text = locCompanyName
    End Sub

End Class
