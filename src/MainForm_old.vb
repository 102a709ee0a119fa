Public Class MainForm_old

    'pomocné proměnné
    Dim SortingType As Integer = 0 '0 - interpret-album-písnička, 1 - interpret-písnička, 2 - album-písnička
    Dim SortingProc As Integer = 1 '0 - kopírovat, 1 - přesunout
    Dim MixFolder As System.IO.DirectoryInfo
    Dim MixFolderName As String

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        'klasické zavření hlavního formuláře
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim tyhle As New product_box
        tyhle.Tab = 1 'zvolím kartu s informacemi
        tyhle.ShowDialog()
        tyhle = Nothing
    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'načtení
        Me.SetClientSizeCore(873, 600)
    End Sub

    ''' <summary>
    ''' The list is cleared before the dialog opens, so cancelling leaves it empty. An empty path
    ''' stops here, and the Start controls stay as they were.
    ''' </summary>
    Private Sub OpenFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFolderToolStripMenuItem.Click
        Soubory.Items.Clear()
        DlgBrowser.ShowDialog()
        MixFolderName = DlgBrowser.SelectedPath
        If MixFolderName = "" Then Exit Sub
        MixFolder = New System.IO.DirectoryInfo(MixFolderName)
        Dim Soubor As System.IO.FileInfo
        Me.Cursor = Cursors.WaitCursor
        Me.Text = "Mp3 sorter 1.2.1 - GalviNia's Soft. - (Read: " & MixFolderName & ")"
        ' This counts every file, not only .mp3 files, because the bar advances once per file. The
        ' final message reports this same count.
        Dim pocet As Integer = MixFolder.GetFiles.GetLength(0)
        ProgressBar1.Maximum = pocet
        ProgressBar1.Value = 0
        For Each Soubor In MixFolder.GetFiles()
            ProgressBar1.Value = ProgressBar1.Value + 1
            ' The comparison ignores case, so ".MP3" is listed too. The sort uses the same
            ' filter, so it works on the same files.
            If Soubor.Extension.ToLower = ".mp3" Then
                Dim item As ListViewItem = Soubory.Items.Add(Soubor.Name)
                item.SubItems.Add(Soubor.Length.ToString)
                ' If reading the ID3v1 tag fails, the row gets empty tag cells after the name and
                ' size, so the ID3v2 answer stays in its own column.
                Try
                    Dim mp3 As New Mp3Class(Soubor.FullName)
                    ' ProgressBar2 shows the stages of one file out of its default maximum of 100,
                    ' and is reset to 0 after the loop.
                    ProgressBar2.Value = 20
                    item.SubItems.Add(mp3.ID3v1.Artist.Trim)
                    ProgressBar2.Value = 35
                    item.SubItems.Add(mp3.ID3v1.SongTitle.Trim)
                    ProgressBar2.Value = 50
                    item.SubItems.Add(mp3.ID3v1.Album.Trim)
                Catch
                    item.SubItems.AddRange(New String() {"", "", ""})
                End Try
                Try
                    ProgressBar2.Value = 65
                    Dim TestID3v2 As New ID3v2
                    TestID3v2.Filename = Soubor.FullName
                    TestID3v2.isID3v2Tag(Soubor.FullName)
                    ' A value of 0 shows "Yes" and 1 shows "No". Any other value adds no cell.
                    If TestID3v2.IsID3v2 = 0 Then
                        item.SubItems.Add("Yes")
                    ElseIf TestID3v2.IsID3v2 = 1 Then
                        item.SubItems.Add("No")
                    End If
                    ProgressBar2.Value = 80
                Catch
                End Try
                ProgressBar2.Value = 100
            End If
        Next Soubor
        MessageBox.Show("In folder " & MixFolderName & " is " & pocet & " files. Now, you can start sorting or edit some tags.", "Finished", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ProgressBar1.Value = 0
        ProgressBar2.Value = 0
        Me.Cursor = Cursors.Default
        StartToolStripMenuItem.Enabled = True
        start_button.Enabled = True
        StartSortingToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' The bottom controls follow the client size. At height 600, ProgressBar2.Top is 565 and
    ''' ProgressBar1.Top is 585.
    ''' </summary>
    Private Sub MainForm_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Soubory.Width = ClientSize.Width
        Soubory.Height = ClientSize.Height - MenuStrip1.Height - Status.Height - 20
        LinkLabel1.Top = ClientSize.Height - 15
        LinkLabel1.Left = ClientSize.Width - LinkLabel1.Width - 20
        ProgressBar1.Top = ClientSize.Height - 15
        ProgressBar1.Left = 35
        ProgressBar2.Left = 35
        ProgressBar2.Top = ClientSize.Height - 35
        start_button.Top = ClientSize.Height - 38
        start_button.Left = ClientSize.Width - start_button.Width - 20
        Label1.Top = ClientSize.Height - 23 - Label2.Height
        Label2.Top = ClientSize.Height - 15
        advanced_btn.Left = ClientSize.Width - start_button.Width - 45
        advanced_btn.Top = ClientSize.Height - 38
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.Links.Item(LinkLabel1.Links.IndexOf(e.Link)).Visited = True
        System.Diagnostics.Process.Start("http://soft.example")
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        Dim settingsform As New Properties
        If SortingType = 0 Then
            settingsform.artist_album_song_radio.Checked = True
        ElseIf SortingType = 1 Then
            settingsform.artist_song_radio.Checked = True
        ElseIf SortingType = 2 Then
            settingsform.album_song_radio.Checked = True
        End If
        ' Only 0 and 1 are ever assigned, so "not 0" here and "= 1" in the sort mean the same
        ' mode.
        If SortingProc = 0 Then
            settingsform.copy_radio.Checked = True
        Else
            settingsform.move_radio.Checked = True
        End If

        ' Settings change only on OK, so Cancel keeps the previous layout and mode.
        If settingsform.ShowDialog = Windows.Forms.DialogResult.OK Then
            If settingsform.artist_album_song_radio.Checked Then
                SortingType = 0
            ElseIf settingsform.artist_song_radio.Checked Then
                SortingType = 1
            ElseIf settingsform.album_song_radio.Checked Then
                SortingType = 2
            End If
            If settingsform.copy_radio.Checked Then
                SortingProc = 0
            Else
                SortingProc = 1
            End If
        End If
        settingsform = Nothing
    End Sub

    Private Sub ProgramUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramUpdateToolStripMenuItem.Click
        Dim update As New update_unavailable
        update.ShowDialog()
        update = Nothing
    End Sub

    Private Sub VersionHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionHistoryToolStripMenuItem.Click
        Dim history As New product_box
        history.Tab = 0
        history.ShowDialog()
        history = Nothing
    End Sub

    Private Sub EditID3TagToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditID3TagToolStripMenuItem.Click
        Dim editor As New ID3_editor
        ' The editor is modeless, so dropping the local reference does not close it.
        editor.Show()
        editor = Nothing
    End Sub

    ''' <summary>
    ''' The menu, tray item and button all run one sort.
    ''' </summary>
    Private Sub StartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartToolStripMenuItem.Click
        start_button_Click(Nothing, New System.EventArgs)
    End Sub

    Private Sub VisitProducthomepageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitProducthomepageToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://soft.example")
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        NotifyIcon1.Visible = True
        NotifyIcon1.Text = "Mp3 Sorter"
        NotifyIcon1.BalloonTipTitle = "Mp3 Sorter"
        NotifyIcon1.BalloonTipText = "Hi, i am Mp3 Sorter and i sort your mix of mp3 files. Please, visit my homepage and send me your impressions. Thanks GalviNia. made by GalviNia (c) 2005-2007"
        ' The system lengthens a 30 ms balloon timeout to its own minimum.
        NotifyIcon1.ShowBalloonTip(30)
    End Sub

    Private Sub start_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start_button.Click
        SortingBrowser.ShowDialog()
        Dim SortFolderName As String = SortingBrowser.SelectedPath
        If SortFolderName = "" Then Exit Sub
        Me.Text = "Mp3 sorter 1.2.1 - GalviNia's Soft. - (Sort: " & SortFolderName & ")"
        Me.Cursor = Cursors.WaitCursor
        ProgressBar2.Value = 0
        ' All three Start controls are disabled until the loop ends, so the sort cannot be started
        ' again while it runs.
        StartToolStripMenuItem.Enabled = False
        start_button.Enabled = False
        StartSortingToolStripMenuItem.Enabled = False
        Dim Soubor As System.IO.FileInfo
        Dim SoubEnd, SoubStart As String
        Dim Unsorted As Integer = 0
        ' MixFolder is set only by opening a folder, and the Start controls are enabled only after
        ' that, so it is set here.
        ProgressBar1.Maximum = MixFolder.GetFiles.GetLength(0)
        ProgressBar1.Value = 0
        For Each Soubor In MixFolder.GetFiles()
            ProgressBar1.Value = ProgressBar1.Value + 1
            If Soubor.Extension.ToLower = ".mp3" Then
                ' Counted as unsorted until its move or copy succeeds.
                Unsorted += 1
                Try
                    Dim mp3 As New Mp3Class(Soubor.FullName)
                    Dim Interpret As String = mp3.ID3v1.Artist.Trim
                    Dim Pisnicka As String = mp3.ID3v1.SongTitle.Trim
                    Dim Album As String = mp3.ID3v1.Album.Trim
                    SoubStart = ""
                    ProgressBar2.Value = 20
                    ' Empty tags get placeholder names so that no path segment is empty.
                    If Interpret = "" Then Interpret = "Unknown Artist"
                    If Album = "" Then Album = "Unknown Album"
                    ProgressBar2.Value = 40
                    Select Case SortingType
                        Case 0
                            ' With "D:\Sorted", artist "A", album "B" and title "C", type 0 gives
                            ' "D:\Sorted\A\B\C.mp3", type 1 gives "D:\Sorted\A\C.mp3" and type 2
                            ' gives "D:\Sorted\B\C.mp3".
                            SoubStart = SortFolderName & "\" & Interpret & "\" & Album
                        Case 1
                            SoubStart = SortFolderName & "\" & Interpret
                        Case 2
                            SoubStart = SortFolderName & "\" & Album
                    End Select
                    ProgressBar2.Value = 60
                    ' Tag text can hold "..\" or a rooted path. A target that resolves outside the
                    ' sort folder skips this file before any folder is created.
                    If Not IsInsideFolder(SortFolderName, SoubStart) Then Exit Try
                    If Dir(SoubStart) = "" Then
                        ' CreateDirectory makes every missing level, so type 0 creates the artist
                        ' and album folders together.
                        System.IO.Directory.CreateDirectory(SoubStart)
                    End If
                    If Pisnicka = "" Then
                        SoubEnd = SoubStart & "\" & Soubor.Name
                    Else
                        SoubEnd = SoubStart & "\" & Pisnicka & ".mp3"
                    End If
                    ' This is checked again because the title also becomes part of the path.
                    If Not IsInsideFolder(SortFolderName, SoubEnd) Then Exit Try
                    ProgressBar2.Value = 80
                    ' A move takes the file out of the mix folder. A copy leaves it, so a second
                    ' run copies it again.
                    If SortingProc = 1 Then
                        ' If the target already exists, MoveTo and CopyTo throw. The Catch then
                        ' skips the file, leaves it where it was and the report counts it.
                        Soubor.MoveTo(SoubEnd)
                    Else
                        Soubor.CopyTo(SoubEnd)
                    End If
                    Unsorted -= 1
                    ProgressBar2.Value = 100
                Catch
                End Try
            End If
        Next Soubor
        Me.Text = "Mp3 sorter 1.2.1 - GalviNia's Soft. - (Read: " & MixFolderName & ")"
        MessageBox.Show(If(Unsorted = 0, "Report: Your mp3 files was sorted", "Report: " & Unsorted & " of your mp3 files could not be sorted"), "Finished", MessageBoxButtons.OK, MessageBoxIcon.Information)
        StartToolStripMenuItem.Enabled = True
        start_button.Enabled = True
        StartSortingToolStripMenuItem.Enabled = True
        Me.Cursor = Cursors.Default
        ProgressBar1.Value = 0
        ProgressBar2.Value = 0
    End Sub

    ''' <summary>
    ''' Both paths are resolved and stripped of trailing separators before comparing. Adding the
    ''' separator stops "C:\Sort" from matching "C:\Sorted". "C:\Sort\..\Other" resolves to
    ''' "C:\Other" and returns False.
    ''' </summary>
    Private Function IsInsideFolder(ByVal folder As String, ByVal target As String) As Boolean
        Dim root As String = System.IO.Path.GetFullPath(folder).TrimEnd(System.IO.Path.DirectorySeparatorChar, System.IO.Path.AltDirectorySeparatorChar)
        Dim full As String = System.IO.Path.GetFullPath(target).TrimEnd(System.IO.Path.DirectorySeparatorChar, System.IO.Path.AltDirectorySeparatorChar)
        Return String.Equals(full, root, StringComparison.OrdinalIgnoreCase) OrElse full.StartsWith(root & System.IO.Path.DirectorySeparatorChar, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Sub ExitProgramToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitProgramToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        Dim history As New product_box
        history.Tab = 1
        history.Show()
        history = Nothing
    End Sub

    Private Sub StartSortingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartSortingToolStripMenuItem.Click
        start_button_Click(Nothing, New System.EventArgs)
    End Sub

    Private Sub OpenFolderToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFolderToolStripMenuItem1.Click
        OpenFolderToolStripMenuItem_Click(Nothing, New System.EventArgs)
    End Sub

    Private Sub SettingsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem1.Click
        SettingsToolStripMenuItem_Click(Nothing, New System.EventArgs)
    End Sub

    Private Sub DonateToProducerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DonateToProducerToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://soft.example")
    End Sub

    Private Sub advanced_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles advanced_btn.Click
        ContextMenuStrip1.Show()
        ContextMenuStrip1.Left = PointToScreen(advanced_btn.Location).X
        ContextMenuStrip1.Top = PointToScreen(advanced_btn.Location).Y
    End Sub
End Class
