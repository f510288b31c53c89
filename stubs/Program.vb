' A stand-in for the FENRATRA controller: the console start of Controller.
Module Program

    ''' <summary>Arguments: address:port, state file, and optionally a user name and password to ask for.</summary>
    Sub Main(args As String())
        If args.Length < 2 Then
            Console.WriteLine("usage: FenratraStandIn.exe address:port state.json [user password]")
            Environment.Exit(2)
        End If
        Dim device As New Controller(args(0), args(1), If(args.Length > 2, args(2), ""), If(args.Length > 3, args(3), ""))
        Console.WriteLine("FENRATRA stand-in on http://" & args(0) & "/ and UDP " & Controller.FinderAddress & ":" & Controller.FinderPort & "; Ctrl+C ends it.")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
