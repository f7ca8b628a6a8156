''' <summary>
''' Flag set where each BitN member is one bit, so values combine with Or. Mask is Bit0 and Bit2
''' through Bit22, leaving out Bit1.
''' </summary>
<Flags()> _
Public Enum ExtendedFlags
    None = 0
    Bit0 = 1
    Bit1 = 2
    Bit2 = 4
    Bit3 = 8
    Bit4 = 16
    Bit5 = 32
    Bit6 = 64
    Bit7 = 128
    Bit8 = 256
    Bit9 = 512
    Bit10 = 1024
    Bit11 = 2048
    Bit12 = 4096
    Bit13 = 8192
    Bit14 = 16384
    Bit15 = 32768
    Bit16 = 65536
    Bit17 = 131072
    Bit18 = 262144
    Bit19 = 524288
    Bit20 = 1048576
    Bit21 = 2097152
    Bit22 = 4194304
    Mask = 8388605
    Preset = 26496
End Enum
