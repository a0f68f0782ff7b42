''' <summary>
''' Prints the data file identity, then each TPS default beside its allowed range, building the
''' range tables before indexing them.
''' </summary>
Module Program
    Sub Main()
        VALUE_MIN = New Object() {TPS_LOW_UNDER, TPS_HI_UNDER}
        VALUE_MAX = New Object() {TPS_LOW_UPPER, TPS_HI_UPPER}
        Console.WriteLine($"{DATAFILENAME} {DATAFILEVER} {DATAMODEL}")
        Dim defaults() As Integer = {INIT_TPS_LOW, INIT_TPS_HIGH}
        ' Index 0 is the low TPS setting and 1 the high, in all three arrays.
        For i = 0 To 1
            Console.WriteLine($"TPS {defaults(i)} in {VALUE_MIN(i)}-{VALUE_MAX(i)}")
        Next
    End Sub
End Module
