Imports DataTools.Interop.TrippLite

Namespace ElleRa
    ''' <summary>
    ''' One setting or reading of a Tripp Lite device.
    ''' </summary>
    Public Class TrippLitePropertyViewModel
        Public Property Code As TrippLiteCodes
    End Class
End Namespace
