' Lists the messenger accounts found under a registry key of the current user and, for the chosen
' account, the XML message logs in its log folder. Loading the form fills cmbAccounts and the
' parallel accountsPath array. Selecting index 0 then runs cmbAccounts_SelectedIndexChanged, which
' scans each log for the sender and recipient names and adds one grid row per log. Clicking a
' row's History cell opens frmHistory on that log's path. The window is dragged by its header and
' has its own minimize, maximize and close controls.
Imports System.IO
Imports System.Xml

Public Class frmMain

    ''' <summary>
    ''' Holds the negated grab point, set on MouseDown and added to the pointer position on each
    ''' MouseMove.
    ''' </summary>
    Private mouse_offset As Point
    ''' <summary>
    ''' Index i holds the log folder for combo item i, so the combo's SelectedIndex can be used on
    ''' it directly.
    ''' </summary>
    Private accountsPath As String() = Nothing
    ''' <summary>
    ''' Counts accounts added so far and sets the array's upper bound.
    ''' </summary>
    Private ukupnoAccounts As Integer = 0

    Public Sub New()
        InitializeComponent()
        ' MouseDown is wired here, while MouseMove is wired with Handles, so both must stay
        ' attached for dragging to work.
        AddHandler agpHeader.MouseDown, AddressOf agpHeader_MouseDown
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sKey As Microsoft.Win32.RegistryKey = Nothing
        Dim kljuceviniz() As String = Nothing
        Dim msnKey As Microsoft.Win32.RegistryKey = Nothing
        Dim i As Integer
        msnKey = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\MSNMessenger\PerPassportSettings")

        If msnKey IsNot Nothing Then
            kljuceviniz = msnKey.GetSubKeyNames()
            For Each kljucevic As String In kljuceviniz
                ' Subkey names of one character or less are skipped without being opened.
                If kljucevic.Length > 1 Then
                    Try
                        sKey = msnKey.OpenSubKey(kljucevic)
                        i = sKey.GetValue("UTL").ToString.IndexOf("@")
                        ' This keeps the characters from index 17 up to the "@". If "@" is at
                        ' index 25, that is 8 characters. A missing "@", or one before index 17,
                        ' throws, and the Catch skips the entry before it takes a slot below.
                        Me.cmbAccounts.Items.Add(sKey.GetValue("UTL").ToString.Substring(17, i - 17))
                        ukupnoAccounts += 1
                        ' The upper bound equals the count, leaving one spare slot at the end.
                        ' With two accounts the array has three slots and paths sit at 0 and 1,
                        ' and Length - 2 always names the newest account's slot.
                        ReDim Preserve accountsPath(ukupnoAccounts)
                        Me.accountsPath(Me.accountsPath.Length - 2) = CStr(sKey.GetValue("MessageLogPath"))
                    Catch ex As Exception
                    Finally
                        If sKey IsNot Nothing Then sKey.Close()
                    End Try
                End If
            Next
            msnKey.Close()

            ' Setting the index raises SelectedIndexChanged, which fills the grid. With no
            ' accounts the assignment throws, the error is ignored, and the grid stays empty.
            Try
                cmbAccounts.SelectedIndex = 0
            Catch ex As Exception

            End Try

        End If
    End Sub

    Private Sub agpHeader_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Keeps the point where the header was grabbed under the pointer while it moves.
        Me.mouse_offset = New Point(-e.X, -e.Y)
    End Sub

    Private Sub agpHeader_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles agpHeader.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            Dim mousePos As Point = Control.MousePosition
            ' Location becomes the pointer's screen position minus the grab point: grabbing at
            ' (30, 10) with the pointer at (500, 300) puts the form's corner at (470, 290).
            mousePos.Offset(Me.mouse_offset.X, Me.mouse_offset.Y)
            Location = mousePos
        End If
    End Sub

    
    Private Sub pbMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub pbMaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMaximize.Click
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub


    Private Sub pbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbClose.Click
        Me.Close()
    End Sub

    Private Sub dgvUsers_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvUsers.CellClick
        ' RowIndex is -1 for the header row, so header clicks are ignored.
        If e.RowIndex >= 0 AndAlso dgvUsers.Columns(e.ColumnIndex).Name = "History" Then
            Dim fHistory As New frmHistory
            ' The path is read by column name; rows are added as sender, recipient and full path,
            ' filling columns in order.
            fHistory.Fajl = CStr(dgvUsers.Item("Putanja", e.RowIndex).Value)
            fHistory.Show()
        End If
    End Sub

    Private Sub cmbAccounts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAccounts.SelectedIndexChanged
        Try
            Dim di As System.IO.DirectoryInfo = Nothing
            Dim fi As FileInfo()
            Dim ttfi As FileInfo

            Dim exit_from, exit_to As Boolean
            Dim From, To_ As String
            exit_from = False
            exit_to = False
            From = Nothing
            To_ = Nothing
            Dim podaci() As String

            ' Clearing first keeps rows from a previously selected account out of the list.
            dgvUsers.Rows.Clear()
            ' The combo's index picks the matching folder from accountsPath, filled in the same
            ' order at load.
            di = New DirectoryInfo(accountsPath(cmbAccounts.SelectedIndex))
            fi = di.GetFiles()

            For Each ttfi In fi
                ' The comparison is case-sensitive, so only the exact lowercase ".xml" extension
                ' is scanned.
                If ttfi.Extension = ".xml" Then
                    exit_from = False
                    exit_to = False
                    From = Nothing
                    To_ = Nothing
                    Dim reader As XmlTextReader = New XmlTextReader(ttfi.FullName)
                    ' With no resolver, references to external DTDs or entities are not fetched.
                    reader.XmlResolver = Nothing
                    Try
                        ' Scanning stops as soon as both names are found, so the rest of the log
                        ' is not read.
                        Do While (reader.Read() And (exit_from And exit_to) = False)
                            Select Case reader.NodeType
                                Case XmlNodeType.Element

                                    If reader.Name = "From" Then

                                        ' The name is taken from the node right after the From
                                        ' start tag, not from From itself; if that node is
                                        ' whitespace or text, it has no attributes and nothing is
                                        ' taken.
                                        reader.Read()


                                        If reader.HasAttributes Then
                                            Do While (reader.MoveToNextAttribute())
                                                If reader.Name = "FriendlyName" Then
                                                    exit_from = True
                                                    ' A later From before any To replaces the name taken
                                                    ' earlier.
                                                    From = reader.Value
                                                End If
                                            Loop
                                        End If
                                    ElseIf reader.Name = "To" Then

                                        reader.Read()


                                        If reader.HasAttributes Then
                                            Do While (reader.MoveToNextAttribute())
                                                If reader.Name = "FriendlyName" Then
                                                    exit_to = True
                                                    To_ = reader.Value
                                                End If
                                            Loop
                                        End If

                                    End If
                            End Select

                            ' Both flags turn true at most once per file, and the loop then ends,
                            ' so each log adds at most one row.
                            If (exit_from And exit_to) Then
                                podaci = New String() {From, To_, ttfi.FullName}
                                dgvUsers.Rows.Add(podaci)

                            End If

                        Loop
                    Catch ex As Exception
                        ' A log that can't be read is left out, and the others are still listed.
                    Finally
                        reader.Close()
                    End Try


                End If
            Next


        Catch ex As Exception
            ' The account's log folder can't be read.
            MsgBox(ex.Message)
        End Try
        
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' A new About window opens without blocking on each click.
        Dim who As New AboutBox
        who.Show()
    End Sub

End Class
