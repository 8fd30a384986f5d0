Imports System.ComponentModel.Composition
Imports Intuit.RSG.AddonContracts
Imports Intuit.RSG.AddonContracts.Host

''' <summary>
''' A Worker Addon does not interact with the user and it typically does not enable any access points.
''' The worker addon implements the IAddon interface alone.
''' In this case, the Area property of the AddonMetadataAttribute indicates whether the worker is active or not.
''' </summary>
<Export(GetType(IAddon))>
<AddonMetadata(Area:=POSArea.Inventory)>
Public Class ItemListWorker
    Implements IAddon

    Private _WhenItemSelected As IDisposable

    <ImportingConstructor>
    Public Sub New(service As Host.IPOSService)
        Try
            If LicenceIsValid Then
                _WhenItemSelected = _
                       service.WhenDocumentSelected.Where(Function(x) x.SchemaType = POSSchemaType.Inventory) _
                              .Subscribe(AddressOf UpdateLocalCopyOfSelectedEntity)
            Else
                MsgBox("GalviBex Seems to have found a problem with your license. Ensure you have an active connection to the internet and restart QuickBooks POS. If you no longer want to use this addon please disable it by going to the tools menu under File. If you continue to have problems, call Zenlenix Business.")
            End If
        Catch ex As Exception
            WriteLog(Now.ToString() & " --- QBPOSAddon.ReceiptWorker.New() --- " & ex.Message, POSLoggerSeverity.Error)
        End Try
    End Sub

    Private Sub UpdateLocalCopyOfSelectedEntity(posEntity As IPOSEntityReader)
        Try
            _SelectedItemListEntity = posEntity
        Catch ex As Exception
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            _WhenItemSelected.Dispose()
            Console.WriteLine("Worker Disposed")
        Catch ex As Exception
        End Try
    End Sub

    Protected Overrides Sub Finalize()
        Console.WriteLine("Worker Destroyed")
    End Sub
End Class
