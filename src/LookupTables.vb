''' <summary>
''' Holds process-wide shared state: size constants plus string arrays and single string values, all
''' Public module fields that any code can reach without qualification. Nothing here assigns them,
''' so every array element and string value starts as Nothing.
''' </summary>
Module LookupTables
#Region "Old Code"
    Public SlotCapacity As Integer = &H200
    Public GroupSize As Integer = 16
    Public BlockSize As Integer = 16
    ''' <summary>
    ''' A VB array declaration gives the upper bound, so each table has SlotCapacity + 1 = 513
    ''' slots, indexed 0 to 512. Sizes are fixed when the module initializes, so later changes to
    ''' SlotCapacity do not resize these tables.
    ''' </summary>
    Public StringTable0(SlotCapacity) As [String]
    Public StringTable1(SlotCapacity) As [String]
    Public StringValue2 As [String]
    Public StringTable3(SlotCapacity) As [String]
    Public StringTable4(SlotCapacity) As [String]
    Public StringValue5 As [String]
    Public StringTable6(SlotCapacity) As [String]
    Public StringTable7(SlotCapacity) As [String]
    Public StringTable8(SlotCapacity) As [String]
    Public StringValue9 As [String]
    Public StringTable10(SlotCapacity) As [String]
    Public StringTable11(SlotCapacity) As [String]
    Public StringTable12(SlotCapacity) As [String]
    Public StringValue13 As [String]
    Public StringTable14(SlotCapacity) As [String]
    Public StringTable15(SlotCapacity) As [String]
    Public StringValue16 As [String]
    Public StringTable17(SlotCapacity) As [String]
    Public StringTable18(SlotCapacity) As [String]
    Public StringTable19(SlotCapacity) As [String]
    Public StringTable20(SlotCapacity) As [String]
    Public StringTable21(SlotCapacity) As [String]
    Public StringTable22(SlotCapacity) As [String]
    Public StringTable23(SlotCapacity) As [String]
    Public StringTable24(SlotCapacity) As [String]
    Public StringTable25(SlotCapacity) As [String]
    Public StringTable26(SlotCapacity) As [String]
    Public StringTable27(SlotCapacity) As [String]
    Public StringTable28(SlotCapacity) As [String]
    Public StringTable29(SlotCapacity) As [String]
    Public StringValue30 As [String]
#End Region
End Module
