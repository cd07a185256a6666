Imports System.Globalization
Imports System.IO
Imports System.Threading

Public Class HistoryTests
    Implements IDisposable

    Private ReadOnly path As String
    Private ReadOnly history As frmHistory

    Public Sub New()
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        path = Logs.Write(Logs.NewFolder(), "Carol.xml",
                          Logs.Message("12/14/2026", "10:15:00", 1, "Alice", "Carol", "Hello Carol"),
                          Logs.Message("12/15/2026", "10:16:00", 2, "Carol", "Alice", "Lunch today?"),
                          Logs.Message("12/15/2026", "10:17:00", 3, "Alice", "Carol", "Sure"))
        history = Logs.OpenHistory(path)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        history.Close()
    End Sub

    Private Function Shown() As String()
        Return history.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible).Select(Function(r) CStr(r.Cells("TimeColumn").Value)).ToArray()
    End Function

    <Fact>
    Public Sub LoadListsEachMessageAndShadesOddSessions()
        Dim grid As DataGridView = history.DataGridView1
        Assert.Equal(3, grid.RowCount)
        Assert.Equal(New Object() {"12/15/2026", "10:16:00", "Carol", "Alice", "Lunch today?"}, Enumerable.Range(0, 5).Select(Function(c) grid.Item(c, 1).Value).ToArray())
        Assert.Equal(New Color() {Color.LightCyan, Color.White, Color.LightCyan}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.InheritedStyle.BackColor).ToArray())
    End Sub

    <Fact>
    Public Sub FilterShowsRowsContainingTheTextOnAnyDateWhilePickerIsUnchecked()
        history.txtMessage.Text = "Carol"
        history.btnFilter.PerformClick()
        Assert.Equal(New String() {"10:15:00"}, Shown())

        history.txtMessage.Text = "u"
        history.btnFilter.PerformClick()
        Assert.Equal(New String() {"10:16:00", "10:17:00"}, Shown())
    End Sub

    <Fact>
    Public Sub FilterWithCheckedPickerKeepsOnlyThatDate()
        history.dtpDate.Value = New Date(2026, 12, 14)
        history.dtpDate.Checked = True
        history.btnFilter.PerformClick()
        Assert.Equal(New String() {"10:15:00"}, Shown())

        history.dtpDate.Value = New Date(2026, 12, 15)
        history.txtMessage.Text = "Sure"
        history.btnFilter.PerformClick()
        Assert.Equal(New String() {"10:17:00"}, Shown())
    End Sub

    <Fact>
    Public Sub CheckAllChecksAndUnchecksEveryRow()
        history.CheckBox1.Checked = True
        Assert.All(history.DataGridView1.Rows.Cast(Of DataGridViewRow)(), Sub(r) Assert.Equal(True, r.Cells("CheckColumn").Value))
        history.CheckBox1.Checked = False
        Assert.All(history.DataGridView1.Rows.Cast(Of DataGridViewRow)(), Sub(r) Assert.Equal(False, r.Cells("CheckColumn").Value))
    End Sub

    <Fact>
    Public Sub DeleteSelectedRemovesCheckedMessagesFromFileAndGrid()
        history.DataGridView1.Item("CheckColumn", 1).Value = True
        Dim said As String = Nothing
        Dim timer As New System.Windows.Forms.Timer() With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' Dismisses the program's message box, keeping what it said.
                                   For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                       timer.Stop()
                                       said = String.Join("|", box.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(box))))
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        history.btnDelete.PerformClick()

        Assert.Contains("Selected messages have been deleted!", said)
        Assert.Equal(New String() {"10:15:00", "10:17:00"}, Shown())
        Dim saved As String = File.ReadAllText(path)
        Assert.DoesNotContain("Lunch today?", saved)
        Assert.Contains("Hello Carol", saved)
        Assert.Contains("Sure", saved)
        ' Still written as the client writes it, so the main window can read its names.
        Assert.Contains("</Message><Message", saved)
    End Sub

End Class
