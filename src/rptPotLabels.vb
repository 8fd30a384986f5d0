Imports Intuit.RSG.AddonContracts.DataContract
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing.Printing

''' <summary>
''' Label layout built by the ActiveReports designer. Each bound record prints one detail band
''' holding a description, a barcode and a rotated price.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptPotLabels
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptPotLabels))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.lblTearOffName = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        CType(Me.lblTearOffName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTearOffName, Me.Barcode1, Me.Label1})
        Me.Detail1.Height = 0.9!
        Me.Detail1.Name = "Detail1"
        '
        'lblTearOffName
        '
        Me.lblTearOffName.DataField = "Desc1"
        Me.lblTearOffName.Height = 0.2!
        Me.lblTearOffName.HyperLink = Nothing
        Me.lblTearOffName.Left = 0.669!
        Me.lblTearOffName.Name = "lblTearOffName"
        Me.lblTearOffName.Style = "white-space: nowrap"
        Me.lblTearOffName.Text = "TearOffName"
        Me.lblTearOffName.Top = 0.125!
        Me.lblTearOffName.Width = 2.187!
        '
        'Barcode1
        '
        Me.Barcode1.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.3660001!
        Me.Barcode1.Left = 0.669!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code_128_B
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.385!
        Me.Barcode1.Width = 1.239!
        '
        'Label1
        '
        Me.Label1.Angle = 900
        Me.Label1.DataField = "Price"
        Me.Label1.Height = 0.741!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.08599997!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 12pt; white-space: inherit; ddo-font-vertical: none"
        Me.Label1.Text = "$100.00"
        Me.Label1.Top = 0.07300001!
        Me.Label1.Width = 0.2660001!
        '
        'rptPotLabels
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 3.239583!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fon" & _
                    "t-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: itali" & _
                    "c", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTearOffName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


    ''' <summary>
    ''' Bound to Desc1 and kept on a single line by nowrap.
    ''' </summary>
    Private WithEvents lblTearOffName As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Code 128 B barcode bound to ItemNumber, drawn without a checksum and with its caption below.
    ''' </summary>
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    ''' <summary>
    ''' Shows Price rotated by Angle 900, which is tenths of a degree, so 90 degrees, along the
    ''' label's left edge.
    ''' </summary>
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Runs before any record prints, so the settings made here override the designer's 8.5 by 11
    ''' inch page and margins.
    ''' </summary>
    Private Sub rptPotLabels_ReportStart(sender As Object, e As System.EventArgs) Handles Me.ReportStart
        Me.PageSettings.Margins.Left = 0.1
        Me.PageSettings.Margins.Right = 0.1
        Me.PageSettings.Margins.Top = 0.0
        Me.PageSettings.Margins.Bottom = 0.0


        ' When EnforcePageSize is set, the paper becomes a custom 4.9 by 0.9 inch strip. Its
        ' height equals the 0.9 inch detail band and the top and bottom margins are zero, so each
        ' record fills exactly one page.
        If CBool(APP_Config.getAppSetting("EnforcePageSize")) Then
            Me.PageSettings.PaperKind = PaperKind.Custom
            Me.PageSettings.PaperWidth = 4.9F
            Me.PageSettings.PaperHeight = 0.9F
        End If

        ' When PrintALU is set, the barcode is re-bound to ALU before any rows are printed.
        If CBool(APP_Config.getAppSetting("PrintALU")) Then Me.Barcode1.DataField = "ALU"

    End Sub

End Class
