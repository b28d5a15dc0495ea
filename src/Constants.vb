''' <summary>
''' Single-bit Byte masks, each valued as its binary name reads, for testing register bits.
''' </summary>
Public Module Constants
    Public Const B00000001 As Byte = &H1
    Public Const B00000010 As Byte = &H2
    Public Const B00000100 As Byte = &H4
    Public Const B00001000 As Byte = &H8
    Public Const B00010000 As Byte = &H10
    Public Const B00100000 As Byte = &H20
    Public Const B01000000 As Byte = &H40
    Public Const B10000000 As Byte = &H80
End Module
