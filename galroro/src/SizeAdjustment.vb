''' <summary>
''' Direction of a size change by sign: 1 larger, 0 unchanged, -1 smaller.
''' </summary>
Public Enum SizeAdjustment As Int32
    Greaten = 1
    NoChange = 0
    Lessen = -1
End Enum
