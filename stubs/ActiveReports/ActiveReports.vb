' Stand-in for the report engine and its printer (GrapeCity.ActiveReports): no layout and no
' drawing. Run binds each row of the DataTable in DataSource to the controls, raises the events the
' reports handle, and keeps the text each control then shows as one page; Document.Print writes
' those pages to standard output.
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class SectionReport
    Inherits Component
    Implements ISupportInitialize

    Public Event ReportStart(sender As Object, e As EventArgs)

    Public ReadOnly Property PageSettings As New PageSettings
    Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)
    Public ReadOnly Property Sections As New List(Of Detail)
    Public Property PrintWidth As Single
    Public Property MasterReport As Boolean
    Public Property DataSource As Object
    Public ReadOnly Property DataLayer As New DataLayer
    Public ReadOnly Property CurrentPage As Page
    Public ReadOnly Property Document As New ReportDocument

    ''' <summary>One page for each row of the DataTable in DataSource.</summary>
    Public Sub Run()
        ' Only ReportStart is raised here; ActiveReports also raises DataInitialize, FetchData and
        ' ReportEnd, which this stub never does.
        RaiseEvent ReportStart(Me, EventArgs.Empty)
        Document.Pages.Clear()
        ' Only a DataTable is accepted; any other DataSource throws an InvalidCastException,
        ' although ActiveReports also binds data views, data sets and lists.
        For Each row As DataRow In CType(DataSource, DataTable).Rows
            DataLayer.Row = row
            ' Every row gets a page of its own, whatever the Detail's ColumnCount, NewColumn or
            ' NewPage. ActiveReports, by contrast, lays several rows on a page when the section
            ' has columns.
            _CurrentPage = New Page
            For Each section As Detail In Sections
                For Each control As TextControl In section.Controls.OfType(Of TextControl)()
                    If Not String.IsNullOrEmpty(control.DataField) AndAlso row.Table.Columns.Contains(control.DataField) Then
                        control.Text = row(control.DataField).ToString()
                    End If
                Next
                section.OnFormat()
                For Each control As TextControl In section.Controls.OfType(Of TextControl)()
                    CurrentPage.Texts.Add(New KeyValuePair(Of String, String)(control.Name, control.Text))
                Next
            Next
            Document.Pages.Add(CurrentPage)
        Next
    End Sub

    ''' <summary>
    ''' An empty body here; the control settings made between BeginInit and EndInit take effect at
    ''' once.
    ''' </summary>
    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class PageSettings
    Public Property PaperKind As Printing.PaperKind
    Public Property PaperWidth As Single
    Public Property PaperHeight As Single
    Public Property PaperName As String
    Public Property DefaultPaperSize As Boolean
    Public Property Orientation As Document.Section.PageOrientation
    Public ReadOnly Property Margins As New Margins
End Class

Public Class Margins
    Public Property Left As Single
    Public Property Right As Single
    Public Property Top As Single
    Public Property Bottom As Single
End Class

''' <summary>The row being printed, read by field name.</summary>
Public Class DataLayer
    Friend Row As DataRow

    Public ReadOnly Property Fields As New FieldCollection(Me)
End Class

Public Class FieldCollection
    Private ReadOnly _layer As DataLayer

    Friend Sub New(layer As DataLayer)
        _layer = layer
    End Sub

    Default Public ReadOnly Property Item(name As String) As Field
        Get
            Return New Field(_layer.Row(name))
        End Get
    End Property
End Class

Public Class Field
    Public ReadOnly Property Value As Object

    Friend Sub New(value As Object)
        Me.Value = value
    End Sub
End Class

''' <summary>One printed label: the name and text of each control.</summary>
Public Class Page
    Public Property Font As Font
    Public ReadOnly Property Texts As New List(Of KeyValuePair(Of String, String))

    ''' <summary>The size of the text in Font, in inches.</summary>
    Public Function MeasureText(text As String) As SizeF
        Using image As New Bitmap(1, 1), graphics As Graphics = Graphics.FromImage(image)
            Dim size As SizeF = graphics.MeasureString(text, Font)
            Return New SizeF(size.Width / graphics.DpiX, size.Height / graphics.DpiY)
        End Using
    End Function
End Class

Public Class ReportDocument
    Public ReadOnly Property Pages As New List(Of Page)
    Public ReadOnly Property Printer As New Printer

    ''' <summary>Writes the printer's name, then each page's controls, to standard output.</summary>
    Public Sub Print()
        Console.WriteLine("Printer: " & Printer.PrinterName)
        For i As Integer = 0 To Pages.Count - 1
            Console.WriteLine("Page " & (i + 1))
            For Each text As KeyValuePair(Of String, String) In Pages(i).Texts
                Console.WriteLine("  " & text.Key & ": " & text.Value)
            Next
        Next
    End Sub
End Class

Public Class Printer
    Public Property PrinterName As String
End Class

Namespace Document.Section
    Public Enum PageOrientation
        Portrait = 1
    End Enum
End Namespace

Namespace Controls
    Public Class CornersRadius
        Public Sub New(radius As Single, Optional topLeft As Single? = Nothing, Optional topRight As Single? = Nothing, Optional bottomLeft As Single? = Nothing, Optional bottomRight As Single? = Nothing)
        End Sub
    End Class
End Namespace

Namespace SectionReportModel
    Public MustInherit Class ARControl
        Implements ISupportInitialize
        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A control that shows text, filled from its DataField when a row is bound.</summary>
    Public MustInherit Class TextControl
        Inherits ARControl
        Public Property Text As String
        Public Property DataField As String
    End Class

    Public Class Label
        Inherits TextControl
        Public Property Style As String
        Public Property Angle As Integer
        Public Property HyperLink As String
        Public Property MultiLine As Boolean
        Public Property ShrinkToFit As Boolean
        Public Property Font As New Font(FontFamily.GenericSansSerif, 10)

        Public ReadOnly Property Size As SizeF
            Get
                Return New SizeF(Width, Height)
            End Get
        End Property
    End Class

    Public Class TextBox
        Inherits TextControl
        Public Property Style As String
    End Class

    Public Class Barcode
        Inherits TextControl
        Public Property Style As BarCodeStyle
        Public Property CaptionPosition As BarCodeCaptionPosition
        Public Property CheckSumEnabled As Boolean
        Public Property Font As Font
        Public Property Rotation As Rotation
        Public Property QuietZoneLeft As Single
        Public Property QuietZoneRight As Single
        Public Property QuietZoneTop As Single
        Public Property QuietZoneBottom As Single
    End Class

    Public Class Picture
        Inherits ARControl
        Public Property Image As Image
        Public Property ImageData As IO.Stream
        Public Property HyperLink As String
        Public Property SizeMode As SizeModes
    End Class

    Public Class Shape
        Inherits ARControl
        Public Property RoundingRadius As Controls.CornersRadius
    End Class

    Public Class Line
        Inherits ARControl
        Public Property LineWeight As Single
        Public Property X1 As Single
        Public Property X2 As Single
        Public Property Y1 As Single
        Public Property Y2 As Single
    End Class

    Public Class Detail
        Public Event Format(sender As Object, e As EventArgs)
        Public Property Name As String
        Public Property Height As Single
        Public Property CanGrow As Boolean
        Public Property CanShrink As Boolean
        Public Property KeepTogether As Boolean
        Public Property ColumnCount As Integer
        Public Property ColumnSpacing As Single
        Public Property ColumnDirection As ColumnDirection
        Public Property NewColumn As NewColumn
        Public Property NewPage As NewPage
        Public ReadOnly Property Controls As New List(Of ARControl)

        Friend Sub OnFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Enum BarCodeStyle
        Code39
        Code_128_B
        Code_25_intlv
    End Enum

    Public Enum BarCodeCaptionPosition
        Above
        Below
    End Enum

    Public Enum Rotation
        Rotate90Degrees
        Rotate180Degrees
        Rotate270Degrees
    End Enum

    Public Enum SizeModes
        Stretch
        Zoom
    End Enum

    Public Enum ColumnDirection
        AcrossDown
    End Enum

    Public Enum NewColumn
        After
    End Enum

    Public Enum NewPage
        After
    End Enum
End Namespace

Namespace Global.DDCssLib
    Public Class StyleSheetRule
        Public Sub New(style As String, name As String, Optional parentName As String = Nothing)
        End Sub
    End Class
End Namespace
