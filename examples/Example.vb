Module Example

    Sub Main(ByVal Args() As String)
        'Prints the left and right characters of Args(0), as many as Args(1)
        Console.WriteLine("StrLeft: [" & StrLeft(Args(0), CInt(Args(1))) & "]")
        Console.WriteLine("StrRight: [" & StrRight(Args(0), CInt(Args(1))) & "]")
    End Sub

End Module
