Namespace DataTranslation.DeviceLayer
    ''' <summary>
    ''' Codes of the settings that an ElleRa device reports.
    ''' </summary>
    Public Enum ElleRaCodes
        DeviceName
        SerialNumber
        FirmwareVersion
        Mode
        Status
    End Enum
End Namespace
