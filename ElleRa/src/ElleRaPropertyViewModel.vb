Imports DataTranslation.DeviceLayer

Namespace ElleRa
    ''' <summary>
    ''' One setting of an ElleRa device.
    ''' </summary>
    Public Class ElleRaPropertyViewModel
        Public Property Code As ElleRaCodes
    End Class
End Namespace
