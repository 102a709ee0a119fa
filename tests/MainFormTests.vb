Imports System.Reflection

''' <summary>
''' Runs MainForm_old through its menus with Dialogs.Run, which closes or answers each modal box,
''' and checks the list it fills, the folders sorting builds, and the settings and about dialogs.
''' </summary>
Public Class MainFormTests

    ''' <summary>
    ''' The folder is set on the browser dialog before the menu item is clicked; messages is ByRef
    ''' so a test can see the texts collected while the folder opened.
    ''' </summary>
    Private Shared Function OpenFolder(ByVal folder As String, Optional ByRef messages As List(Of String) = Nothing) As MainForm_old
        Dim form As New MainForm_old
        form.Show()
        form.DlgBrowser.SelectedPath = folder
        messages = Dialogs.Run(AddressOf form.OpenFolderToolStripMenuItem.PerformClick)
        Return form
    End Function

    Private Shared Sub Sort(ByVal form As MainForm_old, ByVal target As String)
        ' Start uses the path already set on SortingBrowser; the texts of any boxes it shows are
        ' dropped.
        form.SortingBrowser.SelectedPath = target
        Dialogs.Run(AddressOf form.StartToolStripMenuItem.PerformClick)
    End Sub

    <Fact>
    Public Sub StartOpensMainFormAndLaysOutBottomControls()
        Dim app As New Global.WindowsApplication1.My.MyApplication
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' OnCreateMainForm and MainForm are non-public members of the application class, reached
        ' by reflection so the form is the one the program starts with.
        app.GetType.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form As MainForm_old = CType(app.GetType.GetProperty("MainForm", flags).GetValue(app, Nothing), MainForm_old)
        form.Show()
        ' DoEvents lets the shown form finish its layout before positions are read; in the
        ' 600-pixel client height, ProgressBar2 starts 35 pixels above the bottom and ProgressBar1
        ' 15.
        Application.DoEvents()
        Assert.Equal(New Drawing.Size(873, 600), form.ClientSize)
        Assert.Equal(565, form.ProgressBar2.Top)
        Assert.Equal(585, form.ProgressBar1.Top)
        form.Close()
    End Sub

    <Fact>
    Public Sub OpenFolderListsEachMp3WithItsTags()
        Dim mix As String = NewFolder()
        ' Four files: a tagged mp3, an upper-case .MP3 with only an ID3v1 tag, an mp3 that is just
        ' the tag block, and a text file.
        Save(mix, "a.mp3", Tagged("Song", "Artist", "Album"))
        Dim onlyV1 As Byte() = Concat(Frames(Mpeg1Header, 417, 10), ID3v1("Other", "Band", "Record"))
        Save(mix, "B.MP3", onlyV1)
        Save(mix, "c.mp3", ID3v1("No", "Audio", "Frame"))
        Save(mix, "notes.txt", New Byte() {1, 2, 3})
        Dim messages As List(Of String) = Nothing
        Dim form As MainForm_old = OpenFolder(mix, messages)

        ' Only the three mp3 names make rows, yet the message counts all four files in the folder.
        Assert.Equal(3, form.Soubory.Items.Count)
        Dim rows = form.Soubory.Items.Cast(Of ListViewItem).Select(Function(row) String.Join("|", row.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(cell) cell.Text))).ToArray
        ' Each row reads name, size, artist, title and album, then a last cell that is Yes only
        ' for the file built by Tagged.
        Assert.Equal("a.mp3|" & Tagged("Song", "Artist", "Album").Length & "|Artist|Song|Album|Yes", rows(0))
        Assert.Equal("B.MP3|" & onlyV1.Length & "|Band|Other|Record|No", rows(1))
        ' c.mp3 has no audio frame, so its row keeps the 128-byte size but shows no tag text.
        Assert.Equal("c.mp3|128||||No", rows(2))
        Assert.Equal({"In folder " & mix & " is 4 files. Now, you can start sorting or edit some tags."}, messages)
        Assert.True(form.StartToolStripMenuItem.Enabled AndAlso form.start_button.Enabled AndAlso form.StartSortingToolStripMenuItem.Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub StartSortingMovesFilesIntoArtistAlbumFolders()
        Dim root As String = NewFolder()
        Dim mix As String = Path.Combine(root, "mix")
        Dim sorted As String = Path.Combine(root, "sorted")
        Directory.CreateDirectory(mix)
        Directory.CreateDirectory(sorted)
        ' File 1 has all three tags, 2 only a title, 3 no title, and 4 a title made of
        ' parent-folder steps.
        Save(mix, "1.mp3", Tagged("Song", "Artist", "Album"))
        Save(mix, "2.MP3", Concat(Frames(Mpeg1Header, 417, 10), ID3v1("Lonely", "", "")))
        Save(mix, "3.mp3", Concat(Frames(Mpeg1Header, 417, 10), ID3v1("", "Artist", "Album")))
        Save(mix, "4.mp3", Concat(Frames(Mpeg1Header, 417, 10), ID3v1("..\..\..\x", "Evil", "Evil")))
        Dim form As MainForm_old = OpenFolder(mix)
        Sort(form, sorted)

        ' The default sort puts each file under artist and album folders and names it after its
        ' title.
        Assert.True(File.Exists(Path.Combine(sorted, "Artist", "Album", "Song.mp3")))
        ' A missing artist and album become "Unknown Artist" and "Unknown Album", and the
        ' extension is written in lower case.
        Assert.True(File.Exists(Path.Combine(sorted, "Unknown Artist", "Unknown Album", "Lonely.mp3")))
        ' Without a title the file keeps its own name.
        Assert.True(File.Exists(Path.Combine(sorted, "Artist", "Album", "3.mp3")))
        ' Only 4.mp3 stays in mix, and the root holds nothing but mix and sorted, so that title
        ' created no folder or file; the other files were moved, not copied.
        Assert.Equal({Path.Combine(mix, "4.mp3")}, Directory.GetFiles(mix))
        Assert.Equal({mix, sorted}, Directory.GetFileSystemEntries(root).OrderBy(Function(entry) entry).ToArray)
        form.Close()
    End Sub

    ''' <summary>
    ''' Opens Tools > Settings, notes which radios are ticked, ticks the chosen ones and presses OK
    ''' or Cancel.
    ''' </summary>
    Private Shared Function ChooseSettings(ByVal form As MainForm_old, ByVal choose As Func(Of Properties, RadioButton()), ByVal ok As Boolean) As Boolean()
        Dim ticked() As Boolean = Nothing
        Dialogs.Run(AddressOf form.SettingsToolStripMenuItem.PerformClick,
                    Function(dialog)
                        Dim settings = CType(dialog, Properties)
                        ' The state is recorded before any radio changes, so it shows what the
                        ' dialog opened with.
                        ticked = {settings.artist_album_song_radio, settings.artist_song_radio, settings.album_song_radio, settings.copy_radio, settings.move_radio}.Select(Function(radio) radio.Checked).ToArray
                        For Each radio As RadioButton In choose(settings)
                            radio.Checked = True
                        Next
                        If ok Then settings.OK_Button.PerformClick() Else settings.Cancel_Button.PerformClick()
                        ' Returning True keeps Dialogs.Run from closing the dialog itself; the
                        ' pressed button's DialogResult ends it.
                        Return True
                    End Function)
        Return ticked
    End Function

    <Fact>
    Public Sub SettingsOkChangesTheNextSortAndCancelKeepsIt()
        Dim mix As String = NewFolder()
        Dim sorted As String = NewFolder()
        Save(mix, "1.mp3", Tagged("Song", "Artist", "Album"))
        Dim form As MainForm_old = OpenFolder(mix)
        Dim ticked As New List(Of Boolean)
        ticked.AddRange(ChooseSettings(form, Function(settings) {settings.artist_song_radio, settings.copy_radio}, True))
        ticked.AddRange(ChooseSettings(form, Function(settings) {settings.album_song_radio, settings.move_radio}, False))
        Sort(form, sorted)

        ' The first five values are the defaults, artist/album/song and move; the second five show
        ' the OK choice, artist/song and copy, so the album/song and move picked before Cancel
        ' were dropped.
        Assert.Equal({True, False, False, False, True, False, True, False, True, False}, ticked)
        ' The sort follows the OK settings: artist and song only, and the source is copied rather
        ' than moved.
        Assert.True(File.Exists(Path.Combine(sorted, "Artist", "Song.mp3")))
        Assert.True(File.Exists(Path.Combine(mix, "1.mp3")))
        Assert.False(Directory.Exists(Path.Combine(sorted, "Album")))
        form.Close()
    End Sub

    <Fact>
    Public Sub AboutAndVersionHistoryOpenTheirPages()
        Dim form As New MainForm_old
        form.Show()
        Dim pages As New List(Of String)
        ' Returning False makes Dialogs.Run close each box once its selected tab is recorded.
        Dim record = Function(dialog As Form)
                         pages.Add(CType(dialog, product_box).TabControl1.SelectedTab.Text)
                         Return False
                     End Function
        Dialogs.Run(AddressOf form.AboutToolStripMenuItem.PerformClick, record)
        Dialogs.Run(AddressOf form.VersionHistoryToolStripMenuItem.PerformClick, record)
        ' About opens on the Information tab, and version history opens on its own tab.
        Assert.Equal({"Information", "Version history"}, pages)
        form.Close()
    End Sub

End Class
