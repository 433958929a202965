Imports DataTools.Interop
Imports DataTools.Interop.TrippLite
Imports DataTranslation.DeviceLayer
Imports ElleRa

Module Program
    Sub Main(args As String())
        ' The argument is parsed as hexadecimal, so "5" sets bits 0 and 2; no argument or non-hex
        ' text throws.
        Dim attributes As ULong = Convert.ToUInt64(args(0), 16)
        For Each flag As GptPartitionFlags In [Enum].GetValues(GetType(GptPartitionFlags))
            ' True when any bit of the flag is set, so a several-bit mask needs only one of its
            ' bits.
            Console.WriteLine($"{flag}: {(attributes And flag) <> 0}")
        Next

        Dim trippLite As New TrippLitePropertyBagViewModel(New TrippLiteViewModel()) From {
            New TrippLitePropertyViewModel With {.Code = TrippLiteCodes.InputVoltage},
            New TrippLitePropertyViewModel With {.Code = TrippLiteCodes.BatteryCharge}}
        ' An absent code yields Nothing, which ?. passes on and If prints as "Nothing";
        ' AutoRestart below was never added, so it prints that.
        Console.WriteLine($"Tripp Lite BatteryCharge: {If(trippLite.GetPropertyByCode(TrippLiteCodes.BatteryCharge)?.Code.ToString(), "Nothing")}")
        Console.WriteLine($"Tripp Lite AutoRestart: {If(trippLite.GetPropertyByCode(TrippLiteCodes.AutoRestart)?.Code.ToString(), "Nothing")}")

        Dim elleRa As New ElleRaPropertyBagViewModel(New ElleRaViewModel()) From {
            New ElleRaPropertyViewModel With {.Code = ElleRaCodes.DeviceName},
            New ElleRaPropertyViewModel With {.Code = ElleRaCodes.Mode}}
        Console.WriteLine($"ElleRa Mode: {If(elleRa.GetPropertyByCode(ElleRaCodes.Mode)?.Code.ToString(), "Nothing")}")
        ' Status was not added, so this prints "Nothing".
        Console.WriteLine($"ElleRa Status: {If(elleRa.GetPropertyByCode(ElleRaCodes.Status)?.Code.ToString(), "Nothing")}")
    End Sub
End Module
