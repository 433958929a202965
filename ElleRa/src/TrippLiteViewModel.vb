Namespace ElleRa
    ''' <summary>
    ''' A Tripp Lite device; owns its TrippLitePropertyBagViewModel.
    ''' </summary>
    Public Class TrippLiteViewModel
    End Class
End Namespace
