' Holds shared module-wide state: the licensing switch, its result, the license object, selected
' host entity references and a five-slot UDFName array.
Imports Intuit.RSG.AddonContracts.Host
Imports DeployLX.Licensing.v5
Module APP_Globals

    Public Const UseLicensing As Boolean = True
    Public LicenceIsValid As Boolean

    Public timedExpire As Date = CDate(5 & "/" & 1 & "/" & 2012)
    Public _license As SecureLicense
    Public _SelectedItemListEntity As IPOSEntityReader
    Public _VoucherEntity As IPOSEntity
    Public UDFName(4) As String
End Module
