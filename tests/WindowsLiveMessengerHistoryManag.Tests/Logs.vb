Imports System.IO
Imports Microsoft.Win32

' Builds what the tests run on: conversation logs written as the client writes them (one line, no
' whitespace between elements) and accounts recorded in the registry where the client keeps them.
Friend Module Logs

    Friend Const AccountsKey As String = "Software\Microsoft\MSNMessenger\PerPassportSettings"

    Friend Function Message(ByVal day As String, ByVal time As String, ByVal session As Integer, ByVal from As String, ByVal [to] As String, ByVal text As String) As String
        Return String.Format("<Message Date=""{0}"" Time=""{1}"" DateTime=""2026-01-01T{1}.000Z"" SessionID=""{2}""><From><User FriendlyName=""{3}""/></From><To><User FriendlyName=""{4}""/></To><Text Style=""color:#000000;"">{5}</Text></Message>", day, time, session, from, [to], text)
    End Function

    Friend Function Write(ByVal folder As String, ByVal name As String, ByVal ParamArray messages() As String) As String
        Directory.CreateDirectory(folder)
        Dim path As String = System.IO.Path.Combine(folder, name)
        File.WriteAllText(path, "<?xml version=""1.0""?><Log FirstSessionID=""1"" LastSessionID=""3"">" & String.Join("", messages) & "</Log>")
        Return path
    End Function

    Friend Function NewFolder() As String
        Return System.IO.Path.Combine(System.IO.Path.GetTempPath(), "wlhm-" & Guid.NewGuid().ToString("N"))
    End Function

    ' Replaces every recorded account; Nothing for utl leaves the value out.
    Friend Sub RecordAccounts(ByVal ParamArray accounts()() As String)
        Registry.CurrentUser.DeleteSubKeyTree(AccountsKey, False)
        For Each account As String() In accounts
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(AccountsKey & "\" & account(0))
                If account(1) IsNot Nothing Then key.SetValue("UTL", account(1))
                key.SetValue("MessageLogPath", account(2))
            End Using
        Next
    End Sub

    ' The 17 characters before the name stand for whatever the client keeps ahead of it in UTL.
    Friend Function Utl(ByVal name As String) As String
        Return New String("x"c, 17) & name & "@example.com"
    End Function

    Friend Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public, Nothing, New Type() {e.GetType()}, Nothing).Invoke(target, New Object() {e})
    End Sub

    Friend Sub CloseWindows()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ' Runs a step that may show the program's message box, dismisses the box and returns what it
    ' said (Nothing when no box was shown).
    Friend Function Answer(ByVal steps As Action) As String
        Dim said As String = Nothing
        Dim timer As New System.Windows.Forms.Timer() With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                       timer.Stop()
                                       said = String.Join("|", box.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(box))))
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        steps()
        timer.Stop()
        Return said
    End Function

    Friend Function OpenHistory(ByVal path As String) As frmHistory
        Dim history As New frmHistory()
        history.Fajl = path
        history.Show()
        Return history
    End Function

End Module
