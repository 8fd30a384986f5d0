' Stand-in for the point-of-sale host's add-on contracts (Intuit.RSG.AddonContracts), which no
' registry serves: only the types and members that GalviBex and the stand-in host call.
Imports System.ComponentModel.Composition
Imports System.Windows.Input
Imports Intuit.RSG.AddonContracts.Host

''' <summary>A button the host shows in one of its areas.</summary>
Public Interface IAccessPoint
    Inherits ICommand, IDisposable
    ReadOnly Property Caption As String
End Interface

''' <summary>A worker the host creates and keeps alive while the add-on is loaded.</summary>
Public Interface IAddon
    Inherits IDisposable
End Interface

Public Enum POSAccessPoint
    POSAdmin
    SideButton
    WantToButton
End Enum

Public Enum POSArea
    Home
    Inventory
    Accounting
End Enum

Public Enum POSSchemaType
    Inventory
    Department
    AccountsPayableBill
End Enum

<MetadataAttribute, AttributeUsage(AttributeTargets.Class, AllowMultiple:=False)>
Public Class AccessPointMetadataAttribute
    Inherits Attribute
    Public Property AccessPoint As POSAccessPoint
    Public Property Area As POSArea
End Class

<MetadataAttribute, AttributeUsage(AttributeTargets.Class, AllowMultiple:=False)>
Public Class AddonMetadataAttribute
    Inherits Attribute
    Public Property Area As POSArea
End Class

Namespace Host
    ''' <summary>A document of the host, read by its field names.</summary>
    Public Interface IPOSEntityReader
        ReadOnly Property SchemaType As POSSchemaType
        ''' <summary>The field's value, or Nothing when the entity has no such field.</summary>
        Function GetValue(fieldName As String) As Object
    End Interface

    ''' <summary>A document with lines, such as a voucher.</summary>
    Public Interface IPOSEntity
        Inherits IPOSEntityReader
        ReadOnly Property Lines As IList(Of IPOSEntityReader)
    End Interface

    Public Interface IPOSService
        ReadOnly Property WhenDocumentSelected As IObservable(Of IPOSEntityReader)
        ReadOnly Property WhenDocumentChanged As IObservable(Of IPOSEntityReader)
        ''' <summary>The entities of one schema type whose TimeModified is after the given date.</summary>
        Function GetEntities(schemaType As POSSchemaType, modifiedSince As Date) As IEnumerable(Of IPOSEntityReader)
    End Interface
End Namespace

Namespace DataContract
    ''' <summary>An entity held as named fields and lines.</summary>
    Public Class POSEntity
        Implements IPOSEntity

        Public ReadOnly Property Fields As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Sub New(schemaType As POSSchemaType)
            Me.SchemaType = schemaType
        End Sub

        Public ReadOnly Property SchemaType As POSSchemaType Implements IPOSEntityReader.SchemaType

        Public ReadOnly Property Lines As IList(Of IPOSEntityReader) = New List(Of IPOSEntityReader) Implements IPOSEntity.Lines

        Public Function GetValue(fieldName As String) As Object Implements IPOSEntityReader.GetValue
            Dim value As Object = Nothing
            Fields.TryGetValue(fieldName, value)
            Return value
        End Function
    End Class
End Namespace
