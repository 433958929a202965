Imports DTInterop.TrippLite
Imports System.Windows

Namespace ElleRa
Public Class TrippLitePropertyBagViewModel
    Inherits DependencyCollectionBase(Of TrippLitePropertyViewModel, TrippLiteViewModel)

    Public   Overrides ReadOnly Property IsReadOnly As Boolean
        Get
            Return false
        End Get
    End Property

    Public Function GetPropertyByCode(Byval c As TrippLiteCodes) As TrippLitePropertyViewModel
        For each p As TrippLitePropertyViewModel In me
            ' The first setting with a matching code wins; later ones with the same code are never
            ' returned.
            if p.Code = c Then Return p
        Next
        ' Nothing when no setting has the code, so callers must check.
        return Nothing
    End Function

    Public Sub New(owner As TrippLiteViewModel)
        MyBase.new(owner)
    End Sub
End Class

End Namespace
