''' <summary>
''' Writes one console line with a label and the Boolean result of OSSupport.NativeTLS12.
''' </summary>
Module Program

    Sub Main()
        Console.WriteLine("Native TLS 1.2: " & AdvancedMouseManager.OSSupport.NativeTLS12())
    End Sub

End Module
