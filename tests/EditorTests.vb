''' <summary>
''' Drives the ID3_editor form the way a user would, then checks the labels it fills and the bytes
''' it writes back. OpenFile clicks the open button under Dialogs.Run. Its handler types the name
''' into the open dialog, and every other modal form, such as a message box, is closed and its text
''' collected. OpenTagged builds on OpenFile with a fresh tagged file. The last test works on
''' ID3_edit_1 directly, with no form.
''' </summary>
Public Class EditorTests

    ''' <summary>Presses Open file and types the file name into the open dialog, as a user picks the file.</summary>
    Private Shared Function OpenFile(ByVal editor As ID3_editor, ByVal file As String) As List(Of String)
        ' fileNameComboBox is a non-public field of FileDialog, read by reflection so the name can
        ' be put in the open dialog's own box before its accept button is pressed.
        Dim nameBox = GetType(FileDialog).GetField("fileNameComboBox", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return Dialogs.Run(AddressOf editor.open_file_button.PerformClick,
                           Function(dialog)
                               ' A modal form with no accept button is refused here, so
                               ' Dialogs.Run closes it and keeps any message text; only the open
                               ' dialog gets the file name.
                               If dialog.AcceptButton Is Nothing Then Return False
                               CType(nameBox.GetValue(editor.OpenFileDialog), ComboBox).Text = file
                               dialog.AcceptButton.PerformClick()
                               Return True
                           End Function)
    End Function

    Private Shared Function OpenTagged(Optional ByVal name As String = "song.mp3") As ID3_editor
        Dim editor As New ID3_editor
        editor.Show()
        OpenFile(editor, Save(NewFolder(), name, Tagged("Song", "Artist", "Album")))
        Return editor
    End Function

    <Fact>
    Public Sub OpenShowsTagsThenCopyAndUpdateWriteTheID3v1Tag()
        Dim editor As ID3_editor = OpenTagged()
        ' The open dialog keeps the chosen name, so it gives the path of the file the editor now
        ' shows.
        Dim file As String = editor.OpenFileDialog.FileName
        Dim before As Byte() = System.IO.File.ReadAllBytes(file)
        Assert.Equal({"Artist", "Album", "Song", "Artist v2", "Album v2", "Song v2"},
                     {editor.artist_1_box.Text, editor.album_1_box.Text, editor.song_1_box.Text, editor.artist_2_box.Text, editor.album_2_box.Text, editor.song_2_box.Text})
        Assert.True(editor.idv1_checkbox.Checked AndAlso editor.idv2_checkbox.Checked)
        Assert.Equal({"MPEG 1", "Layer III", "Constant Bitrate", "128 Kbits/sec", "44100 Hz", "Joint Stereo", "00:00:02", "2 Sec"},
                     {editor.lblMPEGTypeT.Text, editor.lblLayerT.Text, editor.lblMp3TypeT.Text, editor.lblBitrateT.Text, editor.lblFrequencyT.Text, editor.lblChannelModeT.Text, editor.lblDurationStringT.Text, editor.lblDurationT.Text})

        ' Copy replaces all three v1 boxes with the v2 values, which the following update then
        ' writes.
        editor.CopyToV1_button.PerformClick()
        Assert.Equal({"Artist v2", "Album v2", "Song v2"}, {editor.artist_1_box.Text, editor.album_1_box.Text, editor.song_1_box.Text})
        editor.artist_1_box.Text = "New Artist"
        editor.update_button.PerformClick()

        Dim after As Byte() = System.IO.File.ReadAllBytes(file)
        ' Every byte except the last 128 must match, so update rewrites the ID3v1 block in place
        ' and leaves the audio and ID3v2 tag as they were; the block is compared whole, so the
        ' fields the editor does not show must come back unchanged.
        Assert.Equal(before.Take(before.Length - 128), after.Take(after.Length - 128))
        Assert.Equal(ID3v1("Song v2", "New Artist", "Album v2", "kept"), after.Skip(after.Length - 128))
        editor.Close()
    End Sub

    <Fact>
    Public Sub OpeningWmaShowsUnsupportedType()
        Dim editor As New ID3_editor
        editor.Show()
        ' A .wma name over 100 zero bytes is refused by its type, and the single box text is the
        ' only message collected.
        Dim messages = OpenFile(editor, Save(NewFolder(), "song.wma", New Byte(99) {}))
        Assert.Equal({"Sorry, but this file type is not supported now."}, messages)
        Assert.Equal("n/a", editor.lblBitrateT.Text)
        Assert.False(editor.idv1_checkbox.Enabled OrElse editor.idv2_checkbox.Enabled)
        Assert.EndsWith("(Unsupported file type)", editor.Text)
        editor.Close()
    End Sub

    <Fact>
    Public Sub OpeningMp3WithoutFrameShowsErrorAndUpdateStillWritesThePreviousFile()
        ' The upper-case name checks that a .MP3 extension still opens as an mp3.
        Dim editor As ID3_editor = OpenTagged("SONG.MP3")
        Dim shown As String = editor.OpenFileDialog.FileName
        ' This file is only a 128-byte ID3v1 block, so Mp3Class finds no frame header and throws,
        ' and the editor shows the exception text.
        Dim broken As String = Save(NewFolder(), "broken.mp3", ID3v1("Title", "Other", "Album"))
        Dim messages = OpenFile(editor, broken)
        Assert.Equal({"No MPEG audio frame header found in " & broken}, messages)
        ' The failed open leaves the boxes and labels of the previous file in place.
        Assert.Equal({"Artist", "Artist v2", "128 Kbits/sec"}, {editor.artist_1_box.Text, editor.artist_2_box.Text, editor.lblBitrateT.Text})

        editor.artist_1_box.Text = "New Artist"
        editor.update_button.PerformClick()
        ' Update still writes to the previously shown file: the broken one keeps its bytes and the
        ' shown one gets the new artist.
        Assert.Equal(ID3v1("Title", "Other", "Album"), System.IO.File.ReadAllBytes(broken))
        ' The tag is overwritten, not appended, so the file keeps the length it was built with and
        ' its last 128 bytes start at Tagged(...).Length - 128.
        Assert.Equal(ID3v1("Song", "New Artist", "Album", "kept"), System.IO.File.ReadAllBytes(shown).Skip(Tagged("Song", "Artist", "Album").Length - 128))
        editor.Close()
    End Sub

    <Fact>
    Public Sub WriteAppendsTagWhereNoneAndCutsLongValues()
        ' Ten frames of 417 bytes and no tag, so ReadID3 finds no "TAG" and starts an empty block.
        Dim audio As Byte() = Frames(Mpeg1Header, 417, 10)
        Dim file As String = Save(NewFolder(), "plain.mp3", audio)
        Dim edit As New ID3_edit_1(file)
        edit.ReadID3()
        Assert.Equal({"", "", ""}, {edit.Title, edit.Artist, edit.Album})
        edit.Title = New String("x"c, 35)
        edit.Artist = "Artist"
        ' No tag was read, so WriteID3 appends the block after the audio; the 35-character title
        ' is cut to its first 30 bytes.
        edit.WriteID3()

        Dim data As Byte() = System.IO.File.ReadAllBytes(file)
        Assert.Equal(audio, data.Take(audio.Length))
        ' Expected block: "TAG", 30 x's at offsets 3 to 32, "Artist" from 33, a NUL-filled album,
        ' and the genre 255 of the block ReadID3 started.
        Dim expected(127) As Byte
        Latin1.GetBytes("TAG" & New String("x"c, 30) & "Artist", 0, 39, expected, 0)
        expected(127) = 255
        Assert.Equal(expected, data.Skip(audio.Length))
    End Sub

End Class
