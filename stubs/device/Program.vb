' Stand-in for the 24-output module: device <serial port path> [address, default 1].
Module Program

    Sub Main(ByVal args() As String)
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: device <serial port path> [address]")
            Environment.Exit(2)
        End If
        Dim m As New Modulo(If(args.Length > 1, CInt(args(1)), 1))
        AddHandler m.Richiesta, Sub(riga) Console.WriteLine(riga)
        m.Avvia(args(0))
        Console.WriteLine("module at address {0} on {1}", m.Indirizzo, args(0))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
