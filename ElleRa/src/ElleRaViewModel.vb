Namespace ElleRa
    ''' <summary>
    ''' An ElleRa device; owns its ElleRaPropertyBagViewModel.
    ''' </summary>
    Public Class ElleRaViewModel
    End Class
End Namespace
