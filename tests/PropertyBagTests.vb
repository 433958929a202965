Imports DataTools.Interop.TrippLite
Imports DataTranslation.DeviceLayer
Imports ElleRa

Public Class PropertyBagTests
    <Fact>
    Public Sub TrippLiteBagFindsTheFirstEntryWithACode()
        ' BatteryCharge is added twice, so the lookup must stop at the first match, index 1.
        Dim bag As New TrippLitePropertyBagViewModel(New TrippLiteViewModel()) From {
            New TrippLitePropertyViewModel With {.Code = TrippLiteCodes.InputVoltage},
            New TrippLitePropertyViewModel With {.Code = TrippLiteCodes.BatteryCharge},
            New TrippLitePropertyViewModel With {.Code = TrippLiteCodes.BatteryCharge}}
        ' Assert.Same compares references, so returning the later duplicate at index 2 fails even
        ' though its Code is equal.
        Assert.Same(bag(1), bag.GetPropertyByCode(TrippLiteCodes.BatteryCharge))
        ' A code with no entry gives Nothing, not an exception.
        Assert.Null(bag.GetPropertyByCode(TrippLiteCodes.AutoRestart))
    End Sub

    <Fact>
    Public Sub ElleRaBagFindsTheFirstEntryWithACode()
        ' Mode is duplicated the same way, so both bag types must pick the first match.
        Dim bag As New ElleRaPropertyBagViewModel(New ElleRaViewModel()) From {
            New ElleRaPropertyViewModel With {.Code = ElleRaCodes.DeviceName},
            New ElleRaPropertyViewModel With {.Code = ElleRaCodes.Mode},
            New ElleRaPropertyViewModel With {.Code = ElleRaCodes.Mode}}
        Assert.Same(bag(1), bag.GetPropertyByCode(ElleRaCodes.Mode))
        Assert.Null(bag.GetPropertyByCode(ElleRaCodes.Status))
    End Sub
End Class
