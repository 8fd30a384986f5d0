''' <summary>
''' Prints item labels two across. Each detail row shows the item name, size, price and a Code 128 B
''' barcode of the item number, with the company name beneath. InitializeComponent fixes the layout.
''' At ReportStart the margins are zeroed, and app settings can switch to a custom paper size, bind
''' the barcode to ALU instead, and replace the company text.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rpt2UpLabels4
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rpt2UpLabels4))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblCompanyName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblItemName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPrice1Data = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblItemSize = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        CType(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItemName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrice1Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItemSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' Detail1
        ' 
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnCount = 2
        Me.Detail1.ColumnSpacing = 0.3!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblCompanyName, Me.lblItemName, Me.lblPrice1Data, Me.lblItemSize, Me.Barcode1})
        Me.Detail1.Height = 1.35!
        Me.Detail1.Name = "Detail1"
        Me.Detail1.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.After
        ' 
        ' lblCompanyName
        ' 
        Me.lblCompanyName.Height = 0.167!
        Me.lblCompanyName.HyperLink = Nothing
        Me.lblCompanyName.Left = 0!
        Me.lblCompanyName.MultiLine = False
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Style = "font-size: 9.75pt; font-weight: bold; text-align: center; vertical-align: middle" & "; white-space: nowrap"
        Me.lblCompanyName.Text = "Company"
        Me.lblCompanyName.Top = 1.003!
        Me.lblCompanyName.Width = 2.258!
        ' 
        ' lblItemName
        ' 
        Me.lblItemName.DataField = "Desc1"
        Me.lblItemName.Height = 0.198!
        Me.lblItemName.HyperLink = Nothing
        Me.lblItemName.Left = 0!
        Me.lblItemName.Name = "lblItemName"
        Me.lblItemName.Style = "font-size: 9.75pt; font-weight: bold; text-align: center; vertical-align: middle" & "; white-space: nowrap"
        Me.lblItemName.Text = "Name"
        Me.lblItemName.Top = 0.062!
        Me.lblItemName.Width = 2.258!
        ' 
        ' lblPrice1Data
        ' 
        Me.lblPrice1Data.DataField = "Price"
        Me.lblPrice1Data.Height = 0.477!
        Me.lblPrice1Data.HyperLink = Nothing
        Me.lblPrice1Data.Left = 0.062!
        Me.lblPrice1Data.Name = "lblPrice1Data"
        Me.lblPrice1Data.Style = "font-size: 18pt; font-weight: bold; vertical-align: middle; white-space: nowrap"
        Me.lblPrice1Data.Text = "Price"
        Me.lblPrice1Data.Top = 0.526!
        Me.lblPrice1Data.Width = 1.071!
        ' 
        ' lblItemSize
        ' 
        Me.lblItemSize.DataField = "Size"
        Me.lblItemSize.Height = 0.187!
        Me.lblItemSize.HyperLink = Nothing
        Me.lblItemSize.Left = 0!
        Me.lblItemSize.Name = "lblItemSize"
        Me.lblItemSize.Style = "font-size: 11.25pt; font-weight: bold; text-align: center; vertical-align: middle" & "; white-space: nowrap"
        Me.lblItemSize.Text = "Size"
        Me.lblItemSize.Top = 0.312!
        Me.lblItemSize.Width = 2.258!
        ' 
        ' Barcode1
        ' 
        Me.Barcode1.CaptionPosition = GrapeCity.ActiveReports.SectionReportModel.BarCodeCaptionPosition.Below
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "ItemNumber"
        Me.Barcode1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Barcode1.Height = 0.4590001!
        Me.Barcode1.Left = 1.194!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0!
        Me.Barcode1.QuietZoneLeft = 0!
        Me.Barcode1.QuietZoneRight = 0!
        Me.Barcode1.QuietZoneTop = 0!
        Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code_128_B
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.544!
        Me.Barcode1.Width = 0.9369999!
        ' 
        ' rpt2UpLabels4
        ' 
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 5.0!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" & "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblCompanyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItemName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrice1Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItemSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    ''' <summary>
    ''' WithEvents is needed so the Handles clauses below can attach, such as Detail1.Format.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents lblCompanyName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblItemName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPrice1Data As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblItemSize As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode

    Private Sub rpt2UpLabels4_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The two 2.258 inch columns plus 0.3 inch spacing take 4.816 inches, which fits the 5.0
        ' inch print width only if the margins are zero.
        Me.PageSettings.Margins.Left = 0
        Me.PageSettings.Margins.Right = 0
        Me.PageSettings.Margins.Top = 0
        Me.PageSettings.Margins.Bottom = 0

        ' The 1.35 inch page height equals Detail1.Height, so each page holds one row of two
        ' labels. The 5.1 inch width leaves room for the 5.0 inch print width with zero margins.
        If (APP_Config.getAppSetting("EnforcePageSize")) Then
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
            Me.PageSettings.PaperWidth = 5.1
            Me.PageSettings.PaperHeight = 1.35
        End If

        ' If a setting read throws, the later steps are skipped: the barcode keeps ItemNumber and
        ' the company label keeps its designed text.
        Try
            If (APP_Config.getAppSetting("PrintALU")) Then Barcode1.DataField = "ALU"
            lblCompanyName.Text = APP_Config.getAppSetting("CompanyName")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format

    End Sub
End Class
