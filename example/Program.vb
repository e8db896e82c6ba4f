''' <summary>
''' Parses arguments as WindowStyleFlag names, ORs them, and prints the hex total and each flag's
''' set state.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim flags As WindowStyleFlag
        For Each name In args
            ' An unknown name makes Enum.Parse throw ArgumentException.
            flags = flags Or CType([Enum].Parse(GetType(WindowStyleFlag), name), WindowStyleFlag)
        Next
        Console.WriteLine("{0} = &H{1:X}", flags, CUInt(flags))
        For Each flag As WindowStyleFlag In [Enum].GetValues(GetType(WindowStyleFlag))
            Console.WriteLine("{0}: {1}", flag, If((flags And flag) = flag, "set", "not set"))
        Next
    End Sub
End Module
