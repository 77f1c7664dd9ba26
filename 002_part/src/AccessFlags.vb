''' <summary>
''' Names unsigned bit values; 48 combines the 16 and 32 bits, and several values carry more than
''' one name.
''' </summary>
Public Enum AccessFlags As UInteger
    HighBit = 128UI
    Mask48 = 48UI
    Sixteen = 16UI
    Bit6 = 64UI
    Bit5 = 32UI
    SixteenAlt = 16UI
    Mask48Alt = 48UI
    Bit6Alt = 64UI
    SixteenExtra = 16UI
    None = 0UI
End Enum
