''' <summary>
''' ULong backing lets these flags and masks span all 64 attribute bits; test flags with And, not
''' equality.
''' </summary>
<Flags> Public Enum GptPartitionFlags As ULong
	''' <summary>The partition is required for the platform to function</summary>
	RequiredPartition = &H1&

	''' <summary>The firmware should ignore the contents of the partition</summary>
	NoBlockIoProtocol = &H2&

	''' <summary>BIOS booting</summary>
	LegacyBiosBootable = &H4&

	''' <summary>Bits reserved for UEFI specifications</summary>
	UefiReservedMask = &HFFFFFFFFFFF8UL

	''' <summary>Bits reserved for platform vendors</summary>
	PlatformReservedMask = &HFFFFFFFF00000000UL
End Enum
