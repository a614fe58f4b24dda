''' <summary>
''' Prints the shared settings, then fills VALUE_MIN and VALUE_MAX with paired bounds and prints
''' them.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine($"Data file: {DATAFILENAME} {DATAFILEVER}, model {DATAMODEL}, demo {DEMO}, connect {CONNECTSTRING}")
        Console.WriteLine($"TPS low {TPS_LOW_UNDER}..{TPS_LOW_UPPER} (init {INIT_TPS_LOW}), high {TPS_HI_UNDER}..{TPS_HI_UPPER} (init {INIT_TPS_HIGH})")
        Console.WriteLine($"Sub-full RPM {SUBFULLRPM}, idle feedback {IDEL_LOW}..{IDEL_HI}, temperature {TEMPERATURE_TYPE}")
        ' Each index pairs with the same index in VALUE_MAX: 0..255, then the TPS span, then the
        ' idle span.
        VALUE_MIN = New Object() {0, TPS_LOW_UNDER, IDEL_LOW}
        VALUE_MAX = New Object() {255, TPS_HI_UPPER, IDEL_HI}
        Console.WriteLine($"VALUE_MIN: {String.Join(", ", VALUE_MIN)}")
        Console.WriteLine($"VALUE_MAX: {String.Join(", ", VALUE_MAX)}")
    End Sub
End Module
