''' <summary>
''' Writes built byte sequences to a new file and reads them with Mp3Class. The tests check the
''' header fields, the bitrate and duration arithmetic, and the Xing path. They also check the skip
''' over an ID3v2 tag and the error for a file with no frame.
''' </summary>
Public Class Mp3ClassTests

    Private Shared Function Read(ByVal ParamArray parts()() As Byte) As Mp3Class
        Return New Mp3Class(Save(NewFolder(), "test.mp3", Concat(parts)))
    End Function

    <Fact>
    Public Sub ConstantBitrateMpeg1LayerIII()
        ' 400 frames of 417 bytes give 166800 bytes, and 166800 * 8 \ 128000 = 10 seconds; the
        ' artist keeps its trailing spaces and the album is cut at its NUL.
        Dim mp3 As Mp3Class = Read(Frames(Mpeg1Header, 417, 400), ID3v1("Title", "Artist  ", "Al" & ChrW(0) & "bum"))
        Assert.Equal({"MPEG 1", "Layer III", "Joint Stereo"}, {mp3.GetMPEGType, mp3.GetLayer, mp3.GetChannelMode})
        Assert.Equal({128000, 44100, 10}, {mp3.GetBitrate, mp3.GetSamplingRateFreq, mp3.GetDuration})
        Assert.Equal("00:00:10", mp3.GetDurationString)
        Assert.False(mp3.IsVBR OrElse mp3.GetProtection OrElse mp3.GetCopyRight)
        Assert.Equal({"Title", "Artist  ", "Al"}, {mp3.ID3v1.SongTitle, mp3.ID3v1.Artist, mp3.ID3v1.Album})
    End Sub

    <Fact>
    Public Sub Mpeg2UsesItsOwnTables()
        ' MPEG 2 Layer III, CRC, bitrate index 8, 22050 Hz, single channel, copyright
        Dim mp3 As Mp3Class = Read(Frames(New Byte() {&HFF, &HF2, &H80, &HC8}, 208, 100))
        ' Bitrate index 8 reads the last table row, 64 kbit/s, and 44100 is halved to 22050 for
        ' MPEG 2; with no Xing header the duration is 20800 * 8 \ 64000 = 2 seconds.
        Assert.Equal({"MPEG 2", "Single Channel"}, {mp3.GetMPEGType, mp3.GetChannelMode})
        Assert.Equal({64000, 22050, 2}, {mp3.GetBitrate, mp3.GetSamplingRateFreq, mp3.GetDuration})
        Assert.True(mp3.GetProtection AndAlso mp3.GetCopyRight)
    End Sub

    <Fact>
    Public Sub XingHeaderMakesVariableBitrate()
        Dim audio As Byte() = Frames(Mpeg1Header, 417, 1000)
        ' side information of a stereo MPEG 1 frame is 32 bytes; flags: frame count present
        Latin1.GetBytes("Xing", 0, 4, audio, 36)
        ' The frame starts at 0, so the Xing tag lands at 4 + 32 = 36, its flags at 40 to 43 with
        ' bit 0 set, and the frame count 2000 at 44.
        Array.Copy(Concat(Size(1, False), Size(2000, False)), 0, audio, 40, 8)
        Dim mp3 As Mp3Class = Read(audio)
        Assert.True(mp3.IsVBR)
        ' 2000 * 1152 \ 44100 = 52 seconds, and the bitrate is the average, 417000 * 8 * 44100 \
        ' 2304000 = 63853.
        Assert.Equal(52, mp3.GetDuration)
        Assert.Equal(417000L * 8 * 44100 \ (2000 * 1152), mp3.GetBitrate)
    End Sub

    <Fact>
    Public Sub FirstFrameIsSoughtAfterID3v2Tag()
        ' the tag holds bytes that look like an MPEG 2 frame header
        Dim tag As Byte() = ID3v2(3, 0, TextFrame(3, "TIT2", 0, New Byte() {&HFF, &HF3, &H80, &HC0}))
        ' The search starts after the 10-byte header plus the tag size, so the bytes inside the
        ' tag are never tried; 41700 * 8 \ 128000 = 2 seconds.
        Dim mp3 As Mp3Class = Read(tag, Frames(Mpeg1Header, 417, 100))
        Assert.Equal("MPEG 1", mp3.GetMPEGType)
        Assert.Equal(2, mp3.GetDuration)
        ' With no TAG block at the end, the ID3v1 fields stay empty.
        Assert.Equal({"", "", ""}, {mp3.ID3v1.SongTitle, mp3.ID3v1.Artist, mp3.ID3v1.Album})
    End Sub

    <Fact>
    Public Sub FileWithoutFrameThrows()
        ' 1000 zero bytes hold no FF, so the scan reaches the end and the exception message names
        ' the path.
        Dim file As String = Save(NewFolder(), "empty.mp3", New Byte(999) {})
        Dim thrown = Assert.ThrowsAny(Of Exception)(Function() New Mp3Class(file))
        Assert.Equal("No MPEG audio frame header found in " & file, thrown.Message)
    End Sub

End Class
