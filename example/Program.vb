''' <summary>
''' Ors together the WindowStyleFlag members named in the arguments, prints the hex value and names,
''' then checks each defined flag.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim style As WindowStyleFlag = 0
        For Each name In args
            style = style Or CType([Enum].Parse(GetType(WindowStyleFlag), name), WindowStyleFlag)
        Next
        Console.WriteLine("&H" & CUInt(style).ToString("X") & " " & style.ToString())
        For Each flag As WindowStyleFlag In [Enum].GetValues(GetType(WindowStyleFlag))
            ' A flag counts as found only when all of its bits are set in style.
            Console.WriteLine(flag.ToString() & If((style And flag) = flag, " found", " not found"))
        Next
    End Sub
End Module
