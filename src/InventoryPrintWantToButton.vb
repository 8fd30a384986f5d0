Imports System.ComponentModel.Composition
Imports Intuit.RSG.AddonContracts

''' <summary>
''' Exported through MEF as an IAccessPoint. The metadata places it as a want-to button in the
''' Inventory area, so the host finds and shows it from the export alone.
''' </summary>
<Export(GetType(IAccessPoint))>
<AccessPointMetadata(AccessPoint:=POSAccessPoint.WantToButton, Area:=POSArea.Inventory)>
Public Class InventoryPrintWantToButton
    Implements IAccessPoint

    ''' <summary>
    ''' MEF fills this field after the constructor has run, so it is still Nothing inside New and
    ''' can only be used in later calls such as Execute.
    ''' </summary>
    <Import()>
    Private _service As Host.IPOSService

    Public Sub New()
        Try

        Catch ex As Exception
            WriteLog(" --- GalviBex.InventoryPrintWantToButton.New() --- " & ex.Message, POSLoggerSeverity.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Always returns True, and this class never raises CanExecuteChanged, so the host keeps the
    ''' button enabled. The license is checked only when the button is clicked.
    ''' </summary>
    Public Function CanExecute(parameter As Object) As Boolean Implements System.Windows.Input.ICommand.CanExecute
        Return True
    End Function

    Public Event CanExecuteChanged(sender As Object, e As System.EventArgs) Implements System.Windows.Input.ICommand.CanExecuteChanged

    ReadOnly Property Caption As String Implements IAccessPoint.Caption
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

    ''' <summary>
    ''' Opens the form only when the license flag is set and the host service has been injected.
    ''' With no service the click does nothing. The form is shown modally, so Execute blocks until
    ''' the user closes it, and the form is disposed afterwards.
    ''' </summary>
    Public Sub Execute(parameter As Object) Implements System.Windows.Input.ICommand.Execute
        Try
            If APP_Globals.LicenceIsValid = True Then
                If Not _service Is Nothing Then
                    Try
                        Dim input As New frmSelectItems(_SelectedItemListEntity, _service)
                        input.ShowDialog()
                        input.Dispose()
                    Catch ex As Exception
                        MsgBox("Zenlenix InventoryPrintWantToButton: " & ex.Message)
                    End Try
                End If
            Else
                MsgBox("Unable to Validate your license to use this software.", , "GalviBex")
            End If
        Catch ex As Exception
            WriteLog(Now.ToString() & " --- GalviBex.InventoryPrintWantToButton.Execute() --- " & ex.Message, POSLoggerSeverity.Error)
        End Try
    End Sub

End Class
