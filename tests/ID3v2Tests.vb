''' <summary>
''' Builds ID3v2 tags in memory, writes each before two MPEG frames in a new file, and reads the
''' file back with isID3v2Tag and then GetId3, checking the text TTAG returns for each frame id.
''' </summary>
Public Class ID3v2Tests

    Private Shared Function Read(ByVal data() As Byte) As ID3v2
        Dim tag As New ID3v2
        tag.Filename = Save(NewFolder(), "test.mp3", Concat(data, Frames(Mpeg1Header, 417, 2)))
        tag.isID3v2Tag(tag.Filename)
        tag.GetId3()
        Return tag
    End Function

    <Theory>
    <InlineData(3)>
    <InlineData(4)>
    Public Sub FrameSizesFollowTheVersion(ByVal version As Byte)
        Dim title As String = New String("t"c, 200)
        ' A 200-byte title pushes the frame size past 127, where syncsafe and plain sizes differ,
        ' so each version must read its own kind; the 21 zero bytes after the frames are padding
        ' that ends the frame loop.
        Dim tag As ID3v2 = Read(ID3v2(version, 0, Concat(TextFrame(version, "TIT2", 0, Latin1.GetBytes(title)), TextFrame(version, "TPE1", 0, Latin1.GetBytes("Artist")), New Byte(20) {})))
        Assert.Equal(0, tag.IsID3v2)
        Assert.Equal({title, "Artist", ""}, {tag.TTAG("TIT2"), tag.TTAG("TPE1"), tag.TTAG("TALB")})
    End Sub

    <Fact>
    Public Sub TextEncodingsAreDecoded()
        Dim utf16 As Byte() = Concat(New Byte() {&HFF, &HFE}, System.Text.Encoding.Unicode.GetBytes("Žluť" & ChrW(0)))
        Dim utf16be As Byte() = Concat(New Byte() {&HFE, &HFF}, System.Text.Encoding.BigEndianUnicode.GetBytes("Kůň"))
        ' DecodeText trims the trailing NULs; for encoding 1 the BOM picks the byte order and is
        ' skipped, while encoding 2 is big-endian with no BOM.
        Dim tag As ID3v2 = Read(ID3v2(4, 0, Concat(
            TextFrame(4, "TIT2", 0, Latin1.GetBytes("Café" & ChrW(0))),
            TextFrame(4, "TPE1", 1, utf16),
            TextFrame(4, "TPE2", 1, utf16be),
            TextFrame(4, "TALB", 2, System.Text.Encoding.BigEndianUnicode.GetBytes("Ďábel")),
            TextFrame(4, "TCON", 3, System.Text.Encoding.UTF8.GetBytes("Úlet" & ChrW(0))))))
        Assert.Equal({"Café", "Žluť", "Kůň", "Ďábel", "Úlet"}, {tag.TTAG("TIT2"), tag.TTAG("TPE1"), tag.TTAG("TPE2"), tag.TTAG("TALB"), tag.TTAG("TCON")})
    End Sub

    <Fact>
    Public Sub FileWithoutTagHasNoFrames()
        ' The file starts with "TAG", not an ID3v2 header, so IsID3v2 is 1 and GetId3 leaves the
        ' frames empty.
        Dim tag As ID3v2 = Read(ID3v1("Title", "Artist", "Album"))
        Assert.Equal(1, tag.IsID3v2)
        Assert.Equal("", tag.TTAG("TIT2"))
    End Sub

    <Fact>
    Public Sub UnsynchronisedTagIsRestored()
        ' "aÿàb" is 61 FF E0 62; unsynchronisation puts 00 after FF
        Dim frame As Byte() = TextFrame(3, "TIT2", 0, New Byte() {&H61, &HFF, &HE0, &H62})
        Dim unsynced As New List(Of Byte)(frame)
        ' The 00 goes after the first FF; flag 80 on a 2.3 tag resyncs the whole body before
        ' frames are split, so the TIT2 size still counts four bytes and TPE1 is found right after
        ' it.
        unsynced.Insert(Array.IndexOf(frame, CByte(&HFF)) + 1, 0)
        Dim tag As ID3v2 = Read(ID3v2(3, &H80, Concat(unsynced.ToArray, TextFrame(3, "TPE1", 0, Latin1.GetBytes("Artist")))))
        Assert.Equal({"aÿàb", "Artist"}, {tag.TTAG("TIT2"), tag.TTAG("TPE1")})
    End Sub

End Class
