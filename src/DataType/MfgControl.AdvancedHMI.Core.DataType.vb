Namespace DataType
    ''' <summary>
    ''' Members get implicit Integer values from zero in order, so reordering renumbers them.
    ''' </summary>
    Public Enum DataType
        Bit
        [Byte]
        Int
        DInt
        Word
        DWord
        Real1
        Real2
        DReal1
        DReal2
        Long1
        Long2
    End Enum
End Namespace
