' Adds a button to the admin Home area of the POS host, exported through MEF as an IAccessPoint so
' the host can find it and fill in the imported POS service. Construction checks the configuration
' and the database connection. It then runs license validation, which sets the shared
' APP_Globals.LicenceIsValid flag and APP_Globals._license object. Execute reads that flag and the
' imported service to decide whether to open the setup interview form. Delayed-validation handlers
' registered during construction can clear the flag later.
Imports Intuit.RSG.AddonContracts
Imports System.ComponentModel.Composition ' Library  System.ComponentModel.Composition   (.NET Framework 4.0.3 / 4.5)
Imports System.Windows.Forms
Imports DeployLX.Licensing.v5


<Export(GetType(IAccessPoint))>
<AccessPointMetadata(AccessPoint:=Intuit.RSG.AddonContracts.POSAccessPoint.POSAdmin, Area:=Intuit.RSG.AddonContracts.POSArea.Home)>
<System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1812:AvoidUninstantiatedInternalClasses")>
Public Class HomeSideButton
    Implements IAccessPoint, IDisposable
    Public Event CanExecuteChanged(ByVal sender As Object, ByVal e As System.EventArgs) Implements Intuit.RSG.AddonContracts.IAccessPoint.CanExecuteChanged

    ''' <summary>
    ''' The composition container sets this after the constructor has run, so it is Nothing inside
    ''' New; while it stays unset, Execute returns without showing anything.
    ''' </summary>
    <Import()> Private _service As Host.IPOSService

    Public Sub New()
        ' Configuration and database failures are only logged, so the license step below still
        ' runs when they throw.
        Try
            APP_Config.ValidateAppConfig()
            APP_Config.TestDatabaseConnection(APP_Config.getAppSetting("DataLocation"))
        Catch ex As Exception
            APP_Common.WriteLog(" --- GalviBex.HomeSideButton.New(config/DB) --- " & ex.Message, APP_Common.POSLoggerSeverity.Error)
        End Try


        Try
            Try
                ' Validation runs only while the shared flag is False, so once any instance has
                ' set it True, later constructions skip this block. The flag is set True before
                ' Validate is called, and the Catch handlers below set it back to False if
                ' validation throws.
                If APP_Globals.LicenceIsValid = False Then
                    APP_Globals.LicenceIsValid = True
                    Me.DelayedLimitEvents()

                    Dim info As New LicenseValidationRequestInfo
                    ' An earlier license object is disposed before it is replaced by the new
                    ' validation result.
                    If APP_Globals._license IsNot Nothing Then
                        APP_Globals._license.Dispose()
                    End If
                    APP_Globals._license = SecureLicenseManager.Validate(Me, Nothing, info)

                End If

            Catch ex As NoLicenseException
                ' After NoLicenseException, a second validation is tried with forms suppressed. A
                ' trial license counts as valid. Any other result, or a second exception, leaves
                ' the flag False.
                Try
                    'Not Licensed 
                    Dim info As New LicenseValidationRequestInfo
                    info.DontShowForms = True
                    APP_Globals._license = SecureLicenseManager.Validate(Me, Nothing, info)
                    If APP_Globals._license.IsTrial Then
                        APP_Globals.LicenceIsValid = True
                    Else
                        APP_Globals.LicenceIsValid = False
                    End If
                Catch
                    APP_Globals.LicenceIsValid = False
                End Try
            Catch ex As Exception
                APP_Globals.LicenceIsValid = False
            End Try
        Catch ex As Exception
            APP_Common.WriteLog(" --- GalviBex.HomeSideButton.New(License) --- " & ex.Message, APP_Common.POSLoggerSeverity.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The button is always enabled; the license is checked when it is clicked, and
    ''' CanExecuteChanged is never raised in this class.
    ''' </summary>
    Public Function CanExecute(parameter As Object) As Boolean Implements IAccessPoint.CanExecute
        Return True
    End Function

    Public ReadOnly Property Caption() As String Implements IAccessPoint.Caption
        Get
            Return "GalviBex"
        End Get
    End Property
    Protected Overrides Sub Finalize()
        Console.WriteLine("Button Destroyed")
        MyBase.Finalize()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Console.WriteLine("Button Disposed")
    End Sub

    Public Sub Execute(parameter As Object) Implements IAccessPoint.Execute

        Try
            ' For example, after a delayed validation fails the flag is False, so a click shows
            ' the license message instead of the form.
            If APP_Globals.LicenceIsValid Then
                If Me._service IsNot Nothing Then
                    Try
                        Dim input As New frmSetupInterview
                        input.ShowDialog()
                        input.Dispose()

                    Catch ex As Exception
                        MsgBox("Ability - HomeSideButton: " & ex.Message)
                    End Try
                End If
            Else
                MsgBox("Unable to Validate your license to use this software.", , "GalviBex")
            End If

        Catch ex As Exception
            APP_Common.WriteLog(Date.Now.ToString & " --- GalviBex.HomeSideButton.Execute() --- " & ex.Message, APP_Common.POSLoggerSeverity.Error)

        End Try


    End Sub

    ''' <summary>
    ''' Subscribes to the shared SecureLicenseManager events. Each call adds another pair of
    ''' handlers, and it is called only when the constructor runs validation.
    ''' </summary>
    Sub DelayedLimitEvents()
        Try

            AddHandler SecureLicenseManager.DelayedValidationComplete, New LicenseEventHandler(AddressOf Me.SecureLicenseManager_DelayedValidationComplete)
            AddHandler SecureLicenseManager.DelayedValidationFailed, New LicenseEventHandler(AddressOf Me.SecureLicenseManager_DelayedValidationFailed)

        Catch ex As Exception
            APP_Common.WriteLog(" --- AbilityAddons.SideSettingsButton.DelayedLimitEvents.AddHandlers --- " & ex.Message, APP_Common.POSLoggerSeverity.Error)

        End Try

    End Sub

    Private Sub SecureLicenseManager_DelayedValidationFailed(sender As Object, e As LicenseEventArgs)
        APP_Globals.LicenceIsValid = False
    End Sub

    Private Sub SecureLicenseManager_DelayedValidationComplete(sender As Object, e As LicenseEventArgs)

        ' Lets pending Windows messages be processed when delayed validation completes; the
        ' license flag is left unchanged.
        Application.DoEvents()

    End Sub


End Class
