''' <summary>
''' Names the two text encodings a caller can choose: Hex and Base32.
''' </summary>
Public Enum TextEncoding
	Hex
	Base32
End Enum
