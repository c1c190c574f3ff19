' Prints the four settings; given NAME VALUE, first sets that setting and saves it.
Module Program
    Sub Main(args As String())
        If args.Length = 2 Then
            MySettings.Default(args(0)) = args(1)
            MySettings.Default.Save()
        End If
        Console.WriteLine(MySettings.Default.UserProfileDir)
        Console.WriteLine(MySettings.Default.UserProfileRegistryKey)
        Console.WriteLine(MySettings.Default.ProfileName)
        Console.WriteLine(MySettings.Default.PELTELINLocalDir)
    End Sub
End Module
