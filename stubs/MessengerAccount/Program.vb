' Stand-in for the Messenger client, which this machine lacks: it records one account's settings
' where the client leaves them, under
' HKEY_CURRENT_USER\Software\Microsoft\MSNMessenger\PerPassportSettings\<subkey>.
' Usage: MessengerAccount <subkey> <UTL> <MessageLogPath>
Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length <> 3 Then
            Console.Error.WriteLine("Usage: MessengerAccount <subkey> <UTL> <MessageLogPath>")
            Return 1
        End If
        Using account As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\MSNMessenger\PerPassportSettings\" & args(0))
            account.SetValue("UTL", args(1))
            account.SetValue("MessageLogPath", args(2))
        End Using
        Console.WriteLine("Recorded account " & args(0))
        Return 0
    End Function

End Module
