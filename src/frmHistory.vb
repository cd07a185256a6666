Imports System.Xml


Public Class frmHistory

    Private mouse_offset As Point

    ''' <summary>
    ''' Must be set before the form loads; the delete step reloads and overwrites this same file.
    ''' </summary>
    Public Fajl As String ' Variable for file path

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        AddHandler agpHeader.MouseDown, AddressOf agpHeader_MouseDown

    End Sub

    Private Sub frmHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DataGridView1.AutoGenerateColumns = True
        DataGridView1.Rows.Clear()

        Dim XMLFile As New XmlDocument()

        XMLFile.Load(Fajl) ' Load message history file

        ' Message tag list
        Dim XMLMessages As XmlNodeList
        ' A row takes the From, To and Text inside its own Message, since an Invitation holds a
        ' From and a Text too.
        XMLMessages = XMLFile.GetElementsByTagName("Message")

        Dim br As Integer = 0
        ' Find all messages and add them to table
        Dim rowValues() As Object
        rowValues = Nothing
        While br < XMLMessages.Count

            Try
                rowValues = New Object() {XMLMessages.Item(br).Attributes("Date").InnerText, _
                                          XMLMessages.Item(br).Attributes("Time").InnerText, _
                                          XMLMessages.Item(br)("From").ChildNodes(0).Attributes("FriendlyName").InnerText, _
                                          XMLMessages.Item(br)("To").ChildNodes(0).Attributes("FriendlyName").InnerText, _
                                          XMLMessages.Item(br)("Text").InnerText}

            Catch ex As Exception
                ' A message whose fields can't be read gets a row of empty fields.
                rowValues = New Object() {"", "", "", "", ""}
            End Try

            ' A row is added for every Message element, even when reading its fields fails, so
            ' grid row br stays aligned with element br for the shading below.
            DataGridView1.Rows.Add(rowValues)
            ' The row keeps its message's markup, so Delete Selected finds this message and not
            ' another one with the same date and time.
            DataGridView1.Rows(br).Tag = XMLMessages.Item(br).OuterXml

            Dim session As Integer
            Try
                ' Quotes are stripped before conversion. A SessionID of "3" gives 3, which is odd
                ' and shades the row, while 4 stays white. A missing or non-numeric ID leaves the
                ' row unshaded.
                session = CInt(Replace(XMLMessages.Item(br).Attributes("SessionID").InnerText, """", ""))
                If ((session And 1) = 1) Then
                    ' The row gets its own copy of the style it shares with the row template, so the
                    ' other rows stay white.
                    DataGridView1.Rows(br).DefaultCellStyle = DataGridView1.Rows(br).DefaultCellStyle.Clone()
                    DataGridView1.Rows(br).DefaultCellStyle.BackColor = Color.LightCyan 'Change the background color

                End If
            Catch ex As Exception

            End Try

            br = br + 1 ' Move to the next message
        End While


    End Sub


    Private Sub agpHeader_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        ' Remember where the header was grabbed, so that point stays under the pointer
        Me.mouse_offset = New Point(-e.X, -e.Y)

    End Sub

    Private Sub agpHeader_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles agpHeader.MouseMove

        ' If LEFT mouse button is down, move window by position of click minus screen offset position
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim loc As Point = System.Windows.Forms.Control.MousePosition
            loc.Offset(Me.mouse_offset.X, Me.mouse_offset.Y)
            Me.Location = loc
        End If

    End Sub

    ' Close the window
    Private Sub pbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbClose.Click

        Me.Close()

    End Sub

    ' Minimize the window
    Private Sub pbMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMinimize.Click

        Me.WindowState = FormWindowState.Minimized

    End Sub

    ' Maximize or restore the window
    Private Sub pbMaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMaximize.Click

        ' Change window size between max and normal
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Check or uncheck all messages
        Dim j As Integer
        ' RowCount includes rows hidden by the filter, so those are checked or unchecked too.
        For j = 0 To DataGridView1.RowCount - 1
            Try
                If CheckBox1.CheckState = CheckState.Checked Then
                    DataGridView1.Item("CheckColumn", j).Value = True
                Else
                    DataGridView1.Item("CheckColumn", j).Value = False
                End If

            Catch ex As Exception

            End Try

        Next
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Dim XMLFile As New XmlDocument()
        ' The file is saved as the client wrote it (one line), since frmMain reads the FriendlyName
        ' from the node right after From and To.
        XMLFile.PreserveWhitespace = True

        XMLFile.Load(Fajl) ' Load message history file

        Dim br As Integer

        ' Walks backwards so RemoveAt does not shift the rows still to be visited.
        For br = DataGridView1.RowCount - 1 To 0 Step -1
            Try
                ' Of the Messages under the root Log element with the row's Date and Time, the one
                ' whose markup is the row's is removed.
                If DataGridView1.Item("CheckColumn", br).Value = True Then
                    ' Find message in XML file and remove it

                    Dim porukaid As XmlNode = Nothing
                    For Each poruka As XmlNode In XMLFile.SelectNodes(CStr("Log/Message[@Date='" + DataGridView1.Item("DateColumn", br).Value + "' and @Time='" + DataGridView1.Item("TimeColumn", br).Value + "']"))
                        If poruka.OuterXml = DataGridView1.Rows(br).Tag Then porukaid = poruka
                    Next

                    If porukaid IsNot Nothing Then
                        porukaid.ParentNode.RemoveChild(porukaid)

                        DataGridView1.Item("CheckColumn", br).Value = False

                        DataGridView1.Rows.RemoveAt(br)

                    End If
                End If

            Catch ex As Exception

            End Try
        Next
        ' The file is written back even when no rows were removed.
        XMLFile.Save(Fajl)

        MsgBox("Selected messages have been deleted!")
    End Sub

    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click

        Dim p As Integer
        For p = 0 To DataGridView1.RowCount - 1
            Try
                ' An unchecked date picker skips the date test. The text test is a case-sensitive
                ' substring match, so an empty box matches every row. A row whose test throws
                ' keeps its previous visibility.
                If (((Not (dtpDate.Checked)) OrElse (dtpDate.Checked And CDate(DataGridView1.Item("DateColumn", p).Value) = CDate(dtpDate.Value.Date.ToShortDateString))) And (DataGridView1.Item("MessageColumn", p).Value.ToString.Contains(txtMessage.Text))) Then

                    DataGridView1.Rows(p).Visible = True
                Else

                    DataGridView1.Rows(p).Visible = False
                End If

            Catch ex As Exception

            End Try
        Next
    End Sub

End Class
