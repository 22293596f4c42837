Module Program
    ' With five arguments (index, server address, user, password, pre-shared key) saves them; else prints the settings.
    Sub Main(args As String())
        Dim settings = VPN5.MySettings.Default
        If args.Length = 5 Then
            settings.index = CInt(args(0))
            settings.serveradd = args(1)
            settings.serveruser = args(2)
            settings.serverpass = args(3)
            settings.serverpskey = args(4)
            settings.Save()
        Else
            Console.WriteLine("index: " & settings.index)
            Console.WriteLine("serveradd: " & settings.serveradd)
            Console.WriteLine("serveruser: " & settings.serveruser)
            Console.WriteLine("serverpass: " & settings.serverpass)
            Console.WriteLine("serverpskey: " & settings.serverpskey)
        End If
    End Sub
End Module
