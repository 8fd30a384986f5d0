' Adds a "Print Custom Labels" button to the admin Inventory area of the POS host, exported
' through MEF as an IAccessPoint. Its constructor does no work, so it depends on the shared
' APP_Globals.LicenceIsValid flag being set elsewhere, for example by HomeSideButton's
' constructor. When the flag is set and the host has supplied the service, Execute opens
' frmSelectItems with the shared selected-item list and that service.
Imports Intuit.RSG.AddonContracts
Imports System.ComponentModel.Composition ' Library  System.ComponentModel.Composition   (.NET Framework 4.0.3 / 4.5)
Imports System.Windows.Forms
Imports DeployLX.Licensing.v5
Imports System.ComponentModel
Imports System.ComponentModel.Composition.Hosting

<Export(GetType(IAccessPoint))>
<AccessPointMetadata(AccessPoint:=Intuit.RSG.AddonContracts.POSAccessPoint.POSAdmin, Area:=Intuit.RSG.AddonContracts.POSArea.Inventory)>
<System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1812:AvoidUninstantiatedInternalClasses")>
Public Class InventoryPrintSideButton
    Implements IAccessPoint, IDisposable
    Public Event CanExecuteChanged(ByVal sender As Object, ByVal e As System.EventArgs) Implements Intuit.RSG.AddonContracts.IAccessPoint.CanExecuteChanged

    ''' <summary>
    ''' Set by the composition container after construction; while it is Nothing, clicking does
    ''' nothing.
    ''' </summary>
    <Import()> Private _service As Host.IPOSService
    Public Sub New()
        Try
        Catch ex As Exception
            APP_Common.WriteLog(" --- GalviBex.InventoryPrintSideButton.New() --- " & ex.Message, APP_Common.POSLoggerSeverity.Error)
        End Try

    End Sub
    Public Function CanExecute(parameter As Object) As Boolean Implements IAccessPoint.CanExecute
        Return True
    End Function
    Public ReadOnly Property Caption() As String Implements IAccessPoint.Caption
        Get
            Return "Print Custom Labels"
        End Get
    End Property
    Protected Overrides Sub Finalize()
        Console.WriteLine("Button Destroyed")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Console.WriteLine("Button Disposed")
    End Sub

    Public Sub Execute(parameter As Object) Implements IAccessPoint.Execute
        Try
            ' If the license flag is False, a message box appears instead of the form.
            If APP_Globals.LicenceIsValid Then

                If Me._service IsNot Nothing Then
                    Try
                        ' The form gets the shared APP_Globals._SelectedItemListEntity and the
                        ' imported service. Errors while it runs are shown in a message box, not
                        ' logged.
                        Dim input As New frmSelectItems(APP_Globals._SelectedItemListEntity, Me._service)
                    input.ShowDialog()
                    input.Dispose()

                    Catch ex As Exception
                        MsgBox("Ability InventoryPrintSideButton: " & ex.Message)
                    End Try
                End If
            Else
                MsgBox("Unable to Validate your license to use this software.", , "GalviBex")
            End If

        Catch ex As Exception
        APP_Common.WriteLog(Date.Now.ToString & " --- GalviBex.InventoryPrintSideButton.Execute() --- " & ex.Message, APP_Common.POSLoggerSeverity.Error)

        End Try


    End Sub

End Class
