Imports System.Globalization
Imports System.IO
Imports System.Threading

''' <summary>
''' Each test gets a fresh three-message Carol.xml opened in a shown frmHistory. Dispose closes
''' every open form, so the next test starts with no windows left over.
''' </summary>
Public Class HistoryTests
    Implements IDisposable

    Private ReadOnly path As String
    Private ReadOnly history As frmHistory

    Public Sub New()
        ' Fixes the culture so that the form's date parsing and formatting do not vary with the
        ' machine's settings, which the date-filter tests rely on.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        path = Logs.Write(Logs.NewFolder(), "Carol.xml",
                          Logs.Message("12/14/2026", "10:15:00", 1, "Alice", "Carol", "Hello Carol"),
                          Logs.Message("12/15/2026", "10:16:00", 2, "Carol", "Alice", "Lunch today?"),
                          Logs.Message("12/15/2026", "10:17:00", 3, "Alice", "Carol", "Sure"))
        history = Logs.OpenHistory(path)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Logs.CloseWindows()
    End Sub

    Private Function Shown() As String()
        ' Reads only visible rows, so a filter that hides rows shows up as missing times in the
        ' result.
        Return history.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible).Select(Function(r) CStr(r.Cells("TimeColumn").Value)).ToArray()
    End Function

    <Fact>
    Public Sub LoadListsEachMessageAndShadesOddSessions()
        Dim grid As DataGridView = history.DataGridView1
        Assert.Equal(3, grid.RowCount)
        ' Row 1 is the second message: date, time, sender, recipient and text fill columns 0 to 4.
        Assert.Equal(New Object() {"12/15/2026", "10:16:00", "Carol", "Alice", "Lunch today?"}, Enumerable.Range(0, 5).Select(Function(c) grid.Item(c, 1).Value).ToArray())
        ' Session IDs 1, 2 and 3 give LightCyan, White and LightCyan, so rows with odd session IDs
        ' are shaded.
        Assert.Equal(New Color() {Color.LightCyan, Color.White, Color.LightCyan}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.InheritedStyle.BackColor).ToArray())
    End Sub

    <Fact>
    Public Sub FilterShowsRowsContainingTheTextOnAnyDateWhilePickerIsUnchecked()
        ' With the picker unchecked the date is ignored. "Carol" keeps only "Hello Carol"; the
        ' 10:16 message sent by Carol stays hidden, so the sender name is not what matches.
        history.txtMessage.Text = "Carol"
        history.btnFilter.PerformClick()
        Assert.Equal(New String() {"10:15:00"}, Shown())

        ' "u" matches "Lunch today?" and "Sure" but not "Hello Carol".
        history.txtMessage.Text = "u"
        history.btnFilter.PerformClick()
        Assert.Equal(New String() {"10:16:00", "10:17:00"}, Shown())
    End Sub

    <Fact>
    Public Sub FilterWithCheckedPickerKeepsOnlyThatDate()
        ' Checking the picker limits rows to its date. The text box is still empty here, so every
        ' message of that day is kept.
        history.dtpDate.Value = New Date(2026, 12, 14)
        history.dtpDate.Checked = True
        history.btnFilter.PerformClick()
        Assert.Equal(New String() {"10:15:00"}, Shown())

        ' Date and text combine: the later day has two messages, and only the one containing
        ' "Sure" remains.
        history.dtpDate.Value = New Date(2026, 12, 15)
        history.txtMessage.Text = "Sure"
        history.btnFilter.PerformClick()
        Assert.Equal(New String() {"10:17:00"}, Shown())
    End Sub

    <Fact>
    Public Sub CheckAllChecksAndUnchecksEveryRow()
        ' The check-all box writes its own state into every row's CheckColumn, both when checked
        ' and when cleared.
        history.CheckBox1.Checked = True
        Assert.All(history.DataGridView1.Rows.Cast(Of DataGridViewRow)(), Sub(r) Assert.Equal(True, r.Cells("CheckColumn").Value))
        history.CheckBox1.Checked = False
        Assert.All(history.DataGridView1.Rows.Cast(Of DataGridViewRow)(), Sub(r) Assert.Equal(False, r.Cells("CheckColumn").Value))
    End Sub

    <Fact>
    Public Sub DeleteSelectedRemovesCheckedMessagesFromFileAndGrid()
        ' Checks only row 1. Answer dismisses the message box the delete shows and returns its
        ' text.
        history.DataGridView1.Item("CheckColumn", 1).Value = True
        Dim said As String = Logs.Answer(Sub() history.btnDelete.PerformClick())

        Assert.Contains("Selected messages have been deleted!", said)
        Assert.Equal(New String() {"10:15:00", "10:17:00"}, Shown())
        ' The file on disk is rewritten without the checked message, and the other two are kept.
        Dim saved As String = File.ReadAllText(path)
        Assert.DoesNotContain("Lunch today?", saved)
        Assert.Contains("Hello Carol", saved)
        Assert.Contains("Sure", saved)
        ' Still written as the client writes it, so the main window can read its names.
        Assert.Contains("</Message><Message", saved)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheCheckedOneOfTwoMessagesWithTheSameDateAndTime()
        ' Both messages share date, time and session, so deleting row 1 can remove "Second" only
        ' if the match does not rest on those values alone.
        Dim twice As String = Logs.Write(Logs.NewFolder(), "Dave.xml",
                                         Logs.Message("12/15/2026", "10:16:00", 1, "Dave", "Alice", "First"),
                                         Logs.Message("12/15/2026", "10:16:00", 1, "Dave", "Alice", "Second"))
        Dim other As frmHistory = Logs.OpenHistory(twice)
        other.DataGridView1.Item("CheckColumn", 1).Value = True
        Logs.Answer(Sub() other.btnDelete.PerformClick())

        Dim saved As String = File.ReadAllText(twice)
        Assert.Contains("First", saved)
        Assert.DoesNotContain("Second", saved)
    End Sub

    <Fact>
    Public Sub LoadReadsEachRowFromItsOwnMessageAndShowsOneThatCantBeReadAsEmptyFields()
        ' The first message has no Time, the third a From with no User; an invitation comes between.
        Dim other As frmHistory = Logs.OpenHistory(Logs.Write(Logs.NewFolder(), "Dave.xml",
                                                              Logs.Message("12/15/2026", "10:16:00", 1, "Dave", "Alice", "First").Replace(" Time=""10:16:00""", ""),
                                                              "<Invitation Date=""12/15/2026"" Time=""10:16:30"" SessionID=""2""><From><User FriendlyName=""Erin""/></From><File>a.jpg</File><Text>Erin sends a.jpg</Text></Invitation>",
                                                              Logs.Message("12/15/2026", "10:17:00", 2, "Dave", "Alice", "Second"),
                                                              Logs.Message("12/15/2026", "10:18:00", 1, "Dave", "Alice", "Third").Replace("<User FriendlyName=""Dave""/>", "")))
        Dim grid As DataGridView = other.DataGridView1
        ' The invitation gives no row. Rows 0 and 2 are kept but blank, because their message
        ' lacks a Time or a sender User.
        Assert.Equal(3, grid.RowCount)
        Assert.All(New Integer() {0, 2}, Sub(r) Assert.All(Enumerable.Range(0, 5), Sub(c) Assert.Equal("", grid.Item(c, r).Value)))
        ' Row 1 shows the second Message, not the Invitation before it in the file, so the skipped
        ' element does not shift later rows.
        Assert.Equal(New Object() {"12/15/2026", "10:17:00", "Dave", "Alice", "Second"}, Enumerable.Range(0, 5).Select(Function(c) grid.Item(c, 1).Value).ToArray())
    End Sub

End Class
