' Stand-in for the point-of-sale host, a program that can't be had here. It loads GalviBex.dll
' from its own folder with MEF, hands it a host service over a store read from a data file, and
' shows the store's items and vouchers with a button for each of the add-on's access points.
Imports System.ComponentModel.Composition
Imports System.ComponentModel.Composition.Hosting
Imports System.Reactive.Subjects
Imports System.Windows.Forms
Imports Intuit.RSG.AddonContracts
Imports Intuit.RSG.AddonContracts.DataContract
Imports Intuit.RSG.AddonContracts.Host

Public Module Program

    ''' <summary>Usage: PosHost.exe STORE-FILE</summary>
    Public Sub Main(ByVal args As String())
        Dim service As New StoreService
        service.Load(args(0))
        Using addon As New AddonParts(service)
            Application.Run(New HostWindow(service, addon))
        End Using
    End Sub

End Module

''' <summary>
''' What the add-on exports, created as the host does: the access points first, since the Home
''' button checks the licence when it is made, then the workers.
''' </summary>
Public Class AddonParts
    Implements IDisposable

    Private ReadOnly _container As CompositionContainer
    Public ReadOnly AccessPoints As List(Of Lazy(Of IAccessPoint, IDictionary(Of String, Object)))
    Public ReadOnly Workers As List(Of Lazy(Of IAddon, IDictionary(Of String, Object)))

    Public Sub New(ByVal service As IPOSService)
        _container = New CompositionContainer(New AssemblyCatalog(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GalviBex.dll")))
        _container.ComposeExportedValue(service)
        AccessPoints = _container.GetExports(Of IAccessPoint, IDictionary(Of String, Object)).ToList
        AccessPoints.ForEach(Sub(part) part.Value.ToString())
        Workers = _container.GetExports(Of IAddon, IDictionary(Of String, Object)).ToList
        Workers.ForEach(Sub(part) part.Value.ToString())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _container.Dispose()
    End Sub
End Class

''' <summary>
''' The host's service over a store of entities. Selected and Changed publish what the window
''' chooses.
''' </summary>
Public Class StoreService
    Implements IPOSService

    Public ReadOnly Selected As New Subject(Of IPOSEntityReader)
    Public ReadOnly Changed As New Subject(Of IPOSEntityReader)
    Public ReadOnly Entities As New List(Of POSEntity)

    ''' <summary>
    ''' Reads a store file: an entity a line, its schema type, then Field=Value pairs, all separated
    ''' by |. A line of type Line is a line of the voucher above it. Lines starting with # are notes.
    ''' </summary>
    Public Sub Load(ByVal path As String)
        For Each text As String In IO.File.ReadAllLines(path).Where(Function(line) line.Trim <> "" AndAlso Not line.StartsWith("#"))
            Dim parts As String() = text.Split("|"c)
            Dim entity As New POSEntity(If(parts(0) = "Line", POSSchemaType.AccountsPayableBill, [Enum].Parse(GetType(POSSchemaType), parts(0))))
            For Each pair As String In parts.Skip(1)
                Dim name As String = pair.Substring(0, pair.IndexOf("="c)), value As String = pair.Substring(name.Length + 1)
                entity.Fields(name) = If(name = "TimeModified", CObj(Date.Parse(value, Globalization.CultureInfo.InvariantCulture)), value)
            Next
            If parts(0) = "Line" Then Entities.Last.Lines.Add(entity) Else Entities.Add(entity)
        Next
    End Sub

    Public ReadOnly Property WhenDocumentSelected As IObservable(Of IPOSEntityReader) Implements IPOSService.WhenDocumentSelected
        Get
            Return Selected
        End Get
    End Property

    Public ReadOnly Property WhenDocumentChanged As IObservable(Of IPOSEntityReader) Implements IPOSService.WhenDocumentChanged
        Get
            Return Changed
        End Get
    End Property

    ''' <summary>An entity without TimeModified counts as modified at any time.</summary>
    Public Function GetEntities(ByVal schemaType As POSSchemaType, ByVal modifiedSince As Date) As IEnumerable(Of IPOSEntityReader) Implements IPOSService.GetEntities
        Return Entities.Where(Function(entity) entity.SchemaType = schemaType AndAlso (entity.GetValue("TimeModified") Is Nothing OrElse entity.GetValue("TimeModified") > modifiedSince)).ToList
    End Function
End Class

''' <summary>
''' Lists the store's items and vouchers; choosing one publishes it. A button for each access
''' point calls its Execute.
''' </summary>
Public Class HostWindow
    Inherits Form

    Public Sub New(ByVal service As StoreService, ByVal addon As AddonParts)
        Text = "Point of Sale (stand-in host)"
        ClientSize = New Drawing.Size(640, 400)
        Dim items As New ListBox With {.FormattingEnabled = True, .Dock = DockStyle.Left, .Width = 320, .DataSource = service.Entities.Where(Function(e) e.SchemaType = POSSchemaType.Inventory).ToList}
        Dim vouchers As New ListBox With {.FormattingEnabled = True, .Dock = DockStyle.Fill, .DataSource = service.Entities.Where(Function(e) e.SchemaType = POSSchemaType.AccountsPayableBill).ToList}
        AddHandler items.Format, Sub(sender, e) e.Value = String.Format("{0}  {1}", e.ListItem.GetValue("ItemNumber"), e.ListItem.GetValue("Desc1"))
        AddHandler vouchers.Format, Sub(sender, e) e.Value = String.Format("Voucher {0} ({1} lines)", e.ListItem.GetValue("VoucherNumber"), e.ListItem.Lines.Count)
        AddHandler items.SelectedIndexChanged, Sub() service.Selected.OnNext(items.SelectedItem)
        AddHandler vouchers.SelectedIndexChanged, Sub() service.Changed.OnNext(vouchers.SelectedItem)

        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .AutoSize = True}
        For Each part As Lazy(Of IAccessPoint, IDictionary(Of String, Object)) In addon.AccessPoints
            Dim accessPoint As IAccessPoint = part.Value
            Dim button As New Button With {.AutoSize = True, .Text = String.Format("{0} ({1}, {2})", accessPoint.Caption, part.Metadata("Area"), part.Metadata("AccessPoint"))}
            AddHandler button.Click, Sub() accessPoint.Execute(Nothing)
            buttons.Controls.Add(button)
        Next
        Controls.AddRange({vouchers, items, buttons})
    End Sub
End Class
