Namespace ElleRa
    ''' <summary>
    ''' An editable collection of items that keeps the owner it was created for.
    ''' </summary>
    Public MustInherit Class DependencyCollectionBase(Of TItem, TOwner)
        Inherits ObservableCollection(Of TItem)

        Public MustOverride ReadOnly Property IsReadOnly() As Boolean

        Public ReadOnly Property Owner As TOwner

        Public Sub New(owner As TOwner)
            Me.Owner = owner
        End Sub
    End Class
End Namespace
