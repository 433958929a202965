Imports DataTools.Interop

Public Class GptPartitionFlagsTests
    <Fact>
    Public Sub AndTellsWhichFlagsAnAttributeValueHolds()
        ' Only bits 0, 2 and 63 are set here, so each assert fixes whether a flag's value touches
        ' one of those three bits or none.
        Dim attributes As ULong = &H8000000000000005UL
        Assert.NotEqual(0UL, attributes And GptPartitionFlags.RequiredPartition)
        Assert.Equal(0UL, attributes And GptPartitionFlags.NoBlockIoProtocol)
        Assert.NotEqual(0UL, attributes And GptPartitionFlags.LegacyBiosBootable)
        Assert.Equal(0UL, attributes And GptPartitionFlags.UefiReservedMask)
        Assert.NotEqual(0UL, attributes And GptPartitionFlags.PlatformReservedMask)
    End Sub
End Class
