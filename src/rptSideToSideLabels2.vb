' Lays out and fills one label per data record. Each label has a narrow tear-off column on the
' left and a wider main column beside it, and both columns are bound to the same fields.
' ReportStart reads the app settings once to set margins, an optional custom paper size and the
' barcode source field, and it caches the company name. Detail1_Format then writes that cached
' name onto each label and fills empty ALU labels.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

''' <summary>
''' Provides is designed to handle thermal printers and label pages.  It's a flexible layout
''' so you can do a price right next to an tags - running in parallel down the page.
''' Or you can put the 1 tag on top of the other.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptSideToSideLabels2
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Detail1 cannot grow and starts a new page after itself, so each record prints alone on one
    ''' fixed-height label.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents lblTearOffName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTearOffPrice As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode2 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents lblName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPrice As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents lblCompanyName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblALU As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTearOffALU As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Set once in ReportStart so that Detail1_Format does not read the setting again for every
    ''' record.
    ''' </summary>
    Private locCompanyName As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptSideToSideLabels2))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.lblTearOffName = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblTearOffPrice = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Barcode2 = New GrapeCity.ActiveReports.SectionReportModel.Barcode
        Me.lblName = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblPrice = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode
        Me.lblCompanyName = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblALU = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblTearOffALU = New GrapeCity.ActiveReports.SectionReportModel.Label
        CType(Me.lblTearOffName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTearOffPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblALU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTearOffALU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.CanGrow = False
        Me.Detail1.CanShrink = True
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTearOffName, Me.lblTearOffPrice, Me.Barcode2, Me.lblName, Me.lblPrice, Me.Barcode1, Me.lblCompanyName, Me.lblALU, Me.lblTearOffALU})
        Me.Detail1.Height = 0.8795833!
        Me.Detail1.Name = "Detail1"
        Me.Detail1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'lblTearOffName
        '
        Me.lblTearOffName.DataField = "Desc1"
        Me.lblTearOffName.Height = 0.307!
        Me.lblTearOffName.HyperLink = Nothing
        Me.lblTearOffName.Left = 0.07!
        Me.lblTearOffName.Name = "lblTearOffName"
        Me.lblTearOffName.Style = "font-size: 8.25pt; white-space: inherit"
        Me.lblTearOffName.Text = "TearOffName"
        Me.lblTearOffName.Top = 0.004000001!
        Me.lblTearOffName.Width = 1.374!
        '
        'lblTearOffPrice
        '
        Me.lblTearOffPrice.DataField = "Price"
        Me.lblTearOffPrice.Height = 0.2!
        Me.lblTearOffPrice.HyperLink = Nothing
        Me.lblTearOffPrice.Left = 0.07!
        Me.lblTearOffPrice.Name = "lblTearOffPrice"
        Me.lblTearOffPrice.Style = "text-align: center; white-space: nowrap"
        Me.lblTearOffPrice.Text = "TearOffPrice"
        Me.lblTearOffPrice.Top = 0.311!
        Me.lblTearOffPrice.Width = 1.374!
        '
        'Barcode2
        '
        Me.Barcode2.CheckSumEnabled = False
        Me.Barcode2.DataField = "ItemNumber"
        Me.Barcode2.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode2.Height = 0.2000001!
        Me.Barcode2.Left = 0.07!
        Me.Barcode2.Name = "Barcode2"
        Me.Barcode2.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode2.Text = "Barcode1"
        Me.Barcode2.Top = 0.511!
        Me.Barcode2.Width = 1.374!
        '
        'lblName
        '
        Me.lblName.DataField = "Desc1"
        Me.lblName.Height = 0.2!
        Me.lblName.HyperLink = Nothing
        Me.lblName.Left = 1.66!
        Me.lblName.Name = "lblName"
        Me.lblName.Style = "font-size: 12pt; white-space: nowrap"
        Me.lblName.Text = "Name"
        Me.lblName.Top = 0.0!
        Me.lblName.Width = 3.046!
        '
        'lblPrice
        '
        Me.lblPrice.DataField = "Price"
        Me.lblPrice.Height = 0.292!
        Me.lblPrice.HyperLink = Nothing
        Me.lblPrice.Left = 3.334!
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Style = "font-size: 15.75pt; text-align: left; white-space: nowrap"
        Me.lblPrice.Text = "$19,122.00"
        Me.lblPrice.Top = 0.311!
        Me.lblPrice.Width = 1.329!
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.252!
        Me.Barcode1.Left = 1.66!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code39
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.351!
        Me.Barcode1.Width = 1.499!
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Height = 0.148!
        Me.lblCompanyName.HyperLink = Nothing
        Me.lblCompanyName.Left = 1.66!
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Style = "font-size: 8.25pt; font-style: italic; white-space: nowrap"
        Me.lblCompanyName.Text = "CompanyName"
        Me.lblCompanyName.Top = 0.203!
        Me.lblCompanyName.Width = 1.499!
        '
        'lblALU
        '
        Me.lblALU.DataField = "ALU"
        Me.lblALU.Height = 0.148!
        Me.lblALU.HyperLink = Nothing
        Me.lblALU.Left = 1.66!
        Me.lblALU.Name = "lblALU"
        Me.lblALU.Style = "font-size: 8.25pt; text-align: center; white-space: nowrap"
        Me.lblALU.Text = "ALU"
        Me.lblALU.Top = 0.603!
        Me.lblALU.Width = 1.499!
        '
        'lblTearOffALU
        '
        Me.lblTearOffALU.DataField = "ALU"
        Me.lblTearOffALU.Height = 0.148!
        Me.lblTearOffALU.HyperLink = Nothing
        Me.lblTearOffALU.Left = 0.07!
        Me.lblTearOffALU.Name = "lblTearOffALU"
        Me.lblTearOffALU.Style = "font-size: 8.25pt; text-align: center; white-space: nowrap"
        Me.lblTearOffALU.Text = "TearOffALU"
        Me.lblTearOffALU.Top = 0.713!
        Me.lblTearOffALU.Width = 1.374!
        '
        'rptSideToSideLabels2
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 4.733334!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: nor" & _
                    "mal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: itali" & _
                    "c", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTearOffName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTearOffPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblALU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTearOffALU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ' ------------------------------------------------------------------------------
    ' Report Methods - 
    ' ------------------------------------------------------------------------------
    Private Sub rptSideToSideLabels2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' setup top-bottom margins to zero, because our label stock has it's own padding
        Me.PageSettings.Margins.Left = 0.05
        ' A 0.05 margin on each side plus PrintWidth 4.733 gives about 4.83 inches, which fits
        ' inside the 4.9-inch custom width.
        Me.PageSettings.Margins.Right = 0.05
        Me.PageSettings.Margins.Top = 0.0
        Me.PageSettings.Margins.Bottom = 0.0

        ' We will enforce a custom page size when the setting asks for it
        If CBool(APP_Config.getAppSetting("EnforcePageSize")) Then
            Me.PageSettings.PaperKind = Drawing.Printing.PaperKind.Custom
            ' The detail height of 0.88 inches fits within this 0.9-inch page, so each label fills
            ' exactly one page.
            Me.PageSettings.PaperWidth = 4.9
            Me.PageSettings.PaperHeight = 0.9
        End If

        ' If we're printing the ALU - make it so -
        If CBool(APP_Config.getAppSetting("PrintALU")) Then
            ' Both barcodes are switched together so the main and tear-off labels encode the same
            ' value.
            Me.Barcode1.DataField = "ALU"
            Me.Barcode2.DataField = "ALU"
        End If

        locCompanyName = APP_Config.getAppSetting("CompanyName")

    End Sub

#Region "Detail1 Controls Supressed First - Then Shown Based On Conditions"

    ''' <summary>
    ''' Fires for each record once its fields are bound and before the section is rendered.
    ''' </summary>
    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail1.Format

        ' Update this back to the original company name -
        lblCompanyName.Text = locCompanyName

        ' Only do the ALU if we're not showing it in the top
        If lblALU.Text = String.Empty Then
            ' When a record has no ALU, both ALU labels show the barcode's bound text instead.
            lblALU.Text = Me.Barcode1.Text
            lblTearOffALU.Text = Me.Barcode1.Text
        End If

    End Sub

#End Region

End Class
