''' <summary>
''' Describes one config-file entry: an element name with its default text, or comment text when
''' IsComment is set; ConfigDefaultList is simply a list of them.
''' </summary>
Public Class ConfigDefault
    Public Property ConfigName As String
    Public Property DefaultValue As String
    Public Property IsComment As Boolean

    Public Sub New(ByVal _ConfigName As String, Optional ByVal _DefaultValue As String = "", Optional ByVal _IsComment As Boolean = False)
        ConfigName = _ConfigName
        DefaultValue = _DefaultValue
        IsComment = _IsComment
    End Sub
End Class

Public Class ConfigDefaultList
    Inherits List(Of ConfigDefault)
End Class
