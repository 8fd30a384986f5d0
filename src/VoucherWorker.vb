Imports System.ComponentModel.Composition
Imports Intuit.RSG.AddonContracts
Imports Intuit.RSG.AddonContracts.Host

''' <summary>
''' Exported as an IAddon for the Accounting area. The host creates it through the importing
''' constructor and keeps it alive.
''' </summary>
<Export(GetType(IAddon))>
<AddonMetadata(Area:=POSArea.Accounting)>
Public Class VoucherWorker
    Implements IAddon
    ' Worker must be instantiated and kept alive since the constructor hooks into the host observables
    Private _WhenVoucherChanged As IDisposable


    ''' <summary>
    ''' MEF calls this constructor with the host service. With a valid license it subscribes to
    ''' document changes, filtered to accounts payable bills, and keeps the handle. Otherwise no
    ''' subscription is made and _WhenVoucherChanged stays Nothing.
    ''' </summary>
    <ImportingConstructor()>
    Public Sub New(service As Host.IPOSService)
        Try
            If LicenceIsValid Then
                _WhenVoucherChanged = service.WhenDocumentChanged.Where(Function(x) x.SchemaType = POSSchemaType.AccountsPayableBill).Subscribe(AddressOf UpdateLocalCopyOfVoucherEntity)
            Else
                MsgBox("GalviBex Seems to have found a problem with your license. Ensure you have an active connection to the internet and restart QuickBooks POS. If you no longer want to use this addon please disable it by going to the tools menu under File. If you continue to have problems, call Zenlenix Business.")
            End If
        Catch ex As Exception
            WriteLog(Now.ToString() & " --- QBPOSAddon.ReceiptWorker.New() --- " & ex.Message, POSLoggerSeverity.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Called once for each matching bill change. It overwrites the _VoucherEntity that both
    ''' voucher buttons read, so they always act on the latest bill reported.
    ''' </summary>
    Private Sub UpdateLocalCopyOfVoucherEntity(posEntity As IPOSEntityReader)
        Try
            _VoucherEntity = posEntity
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Disposing the handle ends the subscription. When no subscription was made, the Dispose call
    ''' throws, the empty Catch swallows it, and the log line is skipped.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            _WhenVoucherChanged.Dispose()
            Console.WriteLine("Worker Disposed")
        Catch ex As Exception
        End Try
    End Sub

    Protected Overrides Sub Finalize()
        Console.WriteLine("Worker Destroyed")
    End Sub


End Class
