Imports System.IO

''' <summary>
''' Each test builds two folders (alice with two logs and a text file, bob with one log) and records
''' four registry accounts, two of them unreadable, then shows a frmMain. Dispose closes the windows
''' and clears the recorded accounts.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    Private ReadOnly aliceLogs As String = Logs.NewFolder()
    Private ReadOnly bobLogs As String = Logs.NewFolder()
    Private ReadOnly main As New frmMain()

    Public Sub New()
        Logs.Write(aliceLogs, "Carol.xml", Logs.Message("12/14/2026", "10:15:00", 1, "Alice", "Carol", "Hello"))
        Logs.Write(aliceLogs, "Dave.xml", Logs.Message("12/14/2026", "11:00:00", 1, "Dave", "Alice", "Hey"))
        ' A file that is not XML, which must not appear among the listed logs.
        File.WriteAllText(Path.Combine(aliceLogs, "notes.txt"), "not a log")
        Logs.Write(bobLogs, "Eve.xml", Logs.Message("12/01/2026", "09:00:00", 1, "Bob", "Eve", "Yo"))
        ' Entries whose name can't be read: no "@" in UTL, and no UTL at all.
        Logs.RecordAccounts(New String() {"0000", "no-at-sign-in-this-value", bobLogs},
                            New String() {"0001", Nothing, bobLogs},
                            New String() {"1111", Logs.Utl("alice"), aliceLogs},
                            New String() {"2222", Logs.Utl("bob"), bobLogs})
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Logs.CloseWindows()
        Logs.RecordAccounts()
    End Sub

    Private Function ListedLogs() As String()
        ' Sorted so the assertions do not depend on the order in which the folder yields its
        ' files.
        Return main.dgvUsers.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Putanja").Value)).OrderBy(Function(p) p).ToArray()
    End Function

    <Fact>
    Public Sub AccountsAreListedFromRegistrySkippingUnreadableOnes()
        Assert.Equal(New String() {"alice", "bob"}, main.cmbAccounts.Items.Cast(Of String)().OrderBy(Function(n) n).ToArray())
        ' The first listed account is selected as soon as the window opens.
        Assert.Equal(0, main.cmbAccounts.SelectedIndex)
        ' Each listed account opens its own folder, whatever the skipped entries before it.
        For i As Integer = 0 To main.cmbAccounts.Items.Count - 1
            main.cmbAccounts.SelectedIndex = i
            ' The unreadable entries 0000 and 0001 also point at bobLogs. An index that counted
            ' them would open bob's folder for alice and fail here.
            Dim folder As String = If(CStr(main.cmbAccounts.Items(i)) = "alice", aliceLogs, bobLogs)
            Assert.NotEmpty(ListedLogs())
            Assert.All(ListedLogs(), Sub(p) Assert.Equal(folder, Path.GetDirectoryName(p)))
        Next
    End Sub

    <Fact>
    Public Sub ChoosingAnAccountListsOneRowPerXmlLog()
        main.cmbAccounts.SelectedIndex = main.cmbAccounts.Items.IndexOf("alice")
        Assert.Equal(New String() {Path.Combine(aliceLogs, "Carol.xml"), Path.Combine(aliceLogs, "Dave.xml")}, ListedLogs())
        Dim carol As DataGridViewRow = main.dgvUsers.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("Putanja").Value).EndsWith("Carol.xml"))
        ' Carol.xml holds one message from Alice to Carol: Contact shows the sender and UserID the
        ' recipient.
        Assert.Equal("Alice", carol.Cells("Contact").Value)
        Assert.Equal("Carol", carol.Cells("UserID").Value)
        ' The path column is kept in the grid but hidden.
        Assert.False(main.Putanja.Visible)

        main.cmbAccounts.SelectedIndex = main.cmbAccounts.Items.IndexOf("bob")
        Assert.Equal(New String() {Path.Combine(bobLogs, "Eve.xml")}, ListedLogs())
    End Sub

    <Fact>
    Public Sub HistoryButtonOpensHistoryWindowOnThatLog()
        main.cmbAccounts.SelectedIndex = main.cmbAccounts.Items.IndexOf("bob")
        ' Raises a click on row 0's History cell through the grid's protected OnCellClick, which
        ' Logs.Raise reaches by reflection.
        Logs.Raise(main.dgvUsers, "OnCellClick", New DataGridViewCellEventArgs(main.History.Index, 0))

        Dim history As frmHistory = Application.OpenForms.OfType(Of frmHistory)().Single()
        Assert.Equal(Path.Combine(bobLogs, "Eve.xml"), history.Fajl)
        Assert.True(history.Visible)
        Assert.Equal("Yo", history.DataGridView1.Item("MessageColumn", 0).Value)
    End Sub

    <Fact>
    Public Sub LogThatCantBeReadIsLeftOutAndAMissingFolderIsReported()
        Dim broken As String = Path.Combine(aliceLogs, "Broken.xml")
        ' A truncated log that cannot be parsed.
        File.WriteAllText(broken, "<?xml version=""1.0""?><Log><Message")
        ' Switching away and back makes alice's folder be read again, now with Broken.xml in it.
        main.cmbAccounts.SelectedIndex = main.cmbAccounts.Items.IndexOf("bob")
        main.cmbAccounts.SelectedIndex = main.cmbAccounts.Items.IndexOf("alice")
        Assert.Equal(New String() {Path.Combine(aliceLogs, "Carol.xml"), Path.Combine(aliceLogs, "Dave.xml")}, ListedLogs())
        ' Every log read, listed or not, is closed again.
        For Each log As String In New String() {broken, Path.Combine(aliceLogs, "Carol.xml"), Path.Combine(aliceLogs, "Dave.xml")}
            ' Opening with FileShare.None throws if any handle to the file is still open, so this
            ' proves each read released its file.
            File.Open(log, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
        Next

        ' With bob's folder gone, selecting bob shows a message box naming that folder. The grid
        ' is then empty rather than still holding alice's rows.
        Directory.Delete(bobLogs, True)
        Dim said As String = Logs.Answer(Sub() main.cmbAccounts.SelectedIndex = main.cmbAccounts.Items.IndexOf("bob"))
        Assert.Contains(bobLogs, said)
        Assert.Empty(ListedLogs())
    End Sub

End Class
