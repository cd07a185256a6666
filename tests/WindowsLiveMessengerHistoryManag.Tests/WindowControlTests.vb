''' <summary>
''' Checks the borderless windows' own controls on a shown frmMain and on a frmHistory over a
''' one-message log: header drag, the maximize, minimize and close pictures, and two menu items.
''' Clicks are raised through protected On methods by reflection, and Settle pumps messages before
''' and after each click so the window manager's changes land before the assertions.
''' </summary>
Public Class WindowControlTests
    Implements IDisposable

    Private ReadOnly main As New frmMain()
    Private ReadOnly history As frmHistory = Logs.OpenHistory(Logs.Write(Logs.NewFolder(), "Carol.xml", Logs.Message("12/14/2026", "10:15:00", 1, "Alice", "Carol", "Hello")))

    Public Sub New()
        ' No accounts are recorded, so the main window opens with nothing to list.
        Logs.RecordAccounts()
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Logs.CloseWindows()
    End Sub

    Private Shared Sub Click(ByVal window As Form, ByVal picture As String)
        Settle()
        Logs.Raise(window.Controls.Find(picture, True).Single(), "OnClick", EventArgs.Empty)
        Settle()
    End Sub

    ' The window manager maps a window, and answers a change of its state, a moment later.
    Private Shared Sub Settle()
        For i As Integer = 1 To 10
            Threading.Thread.Sleep(50)
            Application.DoEvents()
        Next
    End Sub

    <Fact>
    Public Sub DraggingTheHeaderMovesEachWindowWithThePointer()
        For Each window As Form In New Form() {main, history}
            Dim header As Control = window.Controls.Find("agpHeader", True).Single()
            ' Pressing at (40, 7) inside the header and then moving puts the window where that
            ' point sits under the pointer, so the location is the pointer minus (40, 7).
            Logs.Raise(header, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 40, 7, 0))
            Logs.Raise(header, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 40, 7, 0))
            Dim pointer As Point = Control.MousePosition
            Assert.Equal(New Point(pointer.X - 40, pointer.Y - 7), window.Location)
        Next
    End Sub

    <Fact>
    Public Sub MaximizeMinimizeAndCloseOnBothWindows()
        For Each window As Form In New Form() {main, history}
            Click(window, "pbMaximize")
            ' Maximizing fills the primary screen's full bounds, not just its working area.
            Assert.Equal(Screen.PrimaryScreen.Bounds.Size, window.Size)
            Click(window, "pbMinimize")
            Assert.Equal(FormWindowState.Minimized, window.WindowState)
            ' Close comes last for each window because it disposes the form.
            Click(window, "pbClose")
            Assert.True(window.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub FileExitClosesTheMainWindow()
        main.ToolStripMenuItem4.PerformClick()
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpAboutShowsTheProgramsInformationAndOkClosesIt()
        main.AboutToolStripMenuItem.PerformClick()
        Dim about As AboutBox = Application.OpenForms.OfType(Of AboutBox)().Single()
        Assert.Equal("Windows Live History Manager", about.LabelProductName.Text)
        ' The version label takes the assembly version after the "Version " prefix.
        Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
        Assert.StartsWith("Copyright", about.LabelCopyright.Text)
        Assert.StartsWith("Lists the Messenger accounts", about.TextBoxDescription.Text)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

End Class
