Namespace TrippLite
    ''' <summary>
    ''' Codes of the settings and readings that a Tripp Lite device reports.
    ''' </summary>
    Public Enum TrippLiteCodes
        InputVoltage
        OutputVoltage
        OutputLoad
        BatteryCharge
        RuntimeRemaining
        AutoRestart
    End Enum
End Namespace
