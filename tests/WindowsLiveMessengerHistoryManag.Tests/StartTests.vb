''' <summary>
''' Runs the application's startup with no recorded accounts. A timer, firing 200 ms into the
''' message loop, records the visible frmMain and closes it, which lets Run return. The borderless
''' style, the header and the title label are then checked.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ProgramStartOpensBorderlessMainWindow()
        Logs.RecordAccounts()
        Dim opened As frmMain = Nothing
        Dim timer As New Timer() With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   opened = Application.OpenForms.OfType(Of frmMain)().FirstOrDefault(Function(f) f.Visible)
                                   For Each f As Form In Application.OpenForms.OfType(Of frmMain)().ToList()
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()
        Call New Windows_Live_Messenger_History_Manager.My.MyApplication().Run(New String() {})

        Assert.NotNull(opened)
        Assert.Equal(FormBorderStyle.None, opened.FormBorderStyle)
        Assert.True(opened.agpHeader.Visible)
        Assert.Equal("Windows Live History Manager", opened.Label1.Text)
    End Sub

End Class
