Imports System.IO

''' <summary>
''' Reads a two-message log that Logs.Write produced into the typed NewDataSet, then checks typed
''' access, row counts and relations.
''' </summary>
Public Class DataSetTests

    <Fact>
    Public Sub ReadXmlFillsTypedRowsOfTheLog()
        Dim path As String = Logs.Write(Logs.NewFolder(), "Carol.xml",
                                        Logs.Message("12/14/2026", "10:15:00", 1, "Alice", "Carol", "Hello"),
                                        Logs.Message("12/15/2026", "10:16:00", 2, "Carol", "Alice", "Hi"))
        Dim ds As New NewDataSet()
        ds.ReadXml(path)

        Dim log As NewDataSet.LogRow = CType(ds.Log.Rows(0), NewDataSet.LogRow)
        ' Logs.Write stamps every log with LastSessionID 3, which the typed row exposes as a Byte.
        Assert.Equal(CByte(3), log.LastSessionID)
        Assert.Equal(New String() {"12/14/2026", "12/15/2026"}, log.GetMessageRows().Select(Function(m) m._Date).ToArray())
        ' There are four User rows: one under From and one under To for each of the two messages.
        Assert.Equal(4, ds.User.Rows.Count)
        ' Text_text holds the inner text of each Text element. Row 1 belongs to the second
        ' message.
        Assert.Equal("Hi", ds.Text.Rows(1)("Text_text"))
        Assert.Equal(12, ds.Relations.Count)
    End Sub

End Class
