Imports System.IO

''' <summary>
''' The ID3v1 tag and the MPEG audio details of one .mp3 file, read from its first valid frame
''' header after any ID3v2 tag.
''' </summary>
Public Class Mp3Class

    ''' <summary>
    ''' The 30-byte fields of the 128-byte "TAG" block, read as ISO-8859-1 and cut at the first
    ''' NUL. Spaces are kept; a file without the block gives "" in each field.
    ''' </summary>
    Public Class ID3v1TAG
        Public SongTitle As String = ""
        Public Artist As String = ""
        Public Album As String = ""

        Friend Sub New()
        End Sub

        ' data(offset) is the "T" of "TAG"
        Friend Sub New(ByVal data() As Byte, ByVal offset As Integer)
            SongTitle = Field(data, offset + 3)
            Artist = Field(data, offset + 33)
            Album = Field(data, offset + 63)
        End Sub

        Friend Shared Function IsTag(ByVal data() As Byte, ByVal offset As Integer) As Boolean
            Return offset >= 0 AndAlso data(offset) = 84 AndAlso data(offset + 1) = 65 AndAlso data(offset + 2) = 71
        End Function

        Private Shared Function Field(ByVal data() As Byte, ByVal offset As Integer) As String
            Dim text As String = Latin1.GetString(data, offset, 30)
            Dim nul As Integer = text.IndexOf(ChrW(0))
            If nul >= 0 Then text = text.Substring(0, nul)
            Return text
        End Function
    End Class

    Friend Shared ReadOnly Latin1 As System.Text.Encoding = System.Text.Encoding.GetEncoding(28591)

    'tabulky hlavičky rámce, kbit/s: MPEG 1 vrstva I, II, III; MPEG 2 a 2.5 vrstva I, II a III
    Private Shared ReadOnly Bitrates(,) As Integer = { _
        {0, 32, 64, 96, 128, 160, 192, 224, 256, 288, 320, 352, 384, 416, 448}, _
        {0, 32, 48, 56, 64, 80, 96, 112, 128, 160, 192, 224, 256, 320, 384}, _
        {0, 32, 40, 48, 56, 64, 80, 96, 112, 128, 160, 192, 224, 256, 320}, _
        {0, 32, 48, 56, 64, 80, 96, 112, 128, 144, 160, 176, 192, 224, 256}, _
        {0, 8, 16, 24, 32, 40, 48, 56, 64, 80, 96, 112, 128, 144, 160}}
    Private Shared ReadOnly Frequencies() As Integer = {44100, 48000, 32000}
    Private Shared ReadOnly ChannelModes() As String = {"Stereo", "Joint Stereo", "Dual Channel", "Single Channel"}

    Public ReadOnly ID3v1 As ID3v1TAG
    Public ReadOnly Mp3FileInfo As FileInfo

    Dim Version As Integer '1, 2 nebo 25 (MPEG 2.5)
    Dim Layer As Integer
    Dim Header(3) As Byte
    Dim Frequency, Bitrate, Duration As Integer
    Dim VBR As Boolean

    Public Sub New(ByVal path As String)
        Mp3FileInfo = New FileInfo(path)
        Dim data() As Byte = File.ReadAllBytes(path)
        Dim audioEnd As Integer = data.Length
        If ID3v1TAG.IsTag(data, data.Length - 128) Then
            ID3v1 = New ID3v1TAG(data, data.Length - 128)
            audioEnd -= 128
        Else
            ID3v1 = New ID3v1TAG()
        End If

        'přeskočím ID3v2 tag na začátku souboru (hlavička 10 bajtů, velikost syncsafe, patička 10)
        Dim start As Integer = 0
        Dim tagHeader() As Byte = ID3v2.ReadHeader(New MemoryStream(data))
        If tagHeader IsNot Nothing Then
            start = 10 + ID3v2.Size(tagHeader, 6, True)
            If (tagHeader(5) And 16) <> 0 Then start += 10
        End If
        Dim pos As Integer = start
        Do While pos + 3 < audioEnd AndAlso Not IsFrameHeader(data, pos)
            pos += 1
        Loop
        If pos + 3 >= audioEnd Then Throw New InvalidDataException("No MPEG audio frame header found in " & path)
        Array.Copy(data, pos, Header, 0, 4)

        Dim versionBits As Integer = (Header(1) >> 3) And 3
        Version = If(versionBits = 3, 1, If(versionBits = 2, 2, 25))
        Layer = 4 - ((Header(1) >> 1) And 3)
        Dim row As Integer = If(Version = 1, Layer - 1, If(Layer = 1, 3, 4))
        Bitrate = Bitrates(row, Header(2) >> 4) * 1000
        Frequency = Frequencies((Header(2) >> 2) And 3) \ If(Version = 1, 1, If(Version = 2, 2, 4))
        Dim samples As Integer = If(Layer = 1, 384, If(Layer = 3 AndAlso Version <> 1, 576, 1152))

        'Xing hlavička leží v prvním rámci za postranní informací
        Dim mono As Boolean = (Header(3) >> 6) = 3
        Dim xing As Integer = pos + 4 + If(Version = 1, If(mono, 17, 32), If(mono, 9, 17)) + If(GetProtection(), 2, 0)
        Dim audioBytes As Long = audioEnd - pos
        Dim frames As Long = 0
        If xing + 12 <= audioEnd AndAlso Latin1.GetString(data, xing, 4) = "Xing" Then
            VBR = True
            If (data(xing + 7) And 1) <> 0 Then frames = CLng(data(xing + 8)) << 24 Or CLng(data(xing + 9)) << 16 Or CLng(data(xing + 10)) << 8 Or data(xing + 11)
        End If
        If frames > 0 Then
            Duration = CInt(frames * samples \ Frequency)
            Bitrate = CInt(audioBytes * 8 * Frequency \ (frames * samples))
        Else
            Duration = CInt(audioBytes * 8 \ Bitrate)
        End If
    End Sub

    Private Shared Function IsFrameHeader(ByVal data() As Byte, ByVal pos As Integer) As Boolean
        If data(pos) <> 255 OrElse (data(pos + 1) And 224) <> 224 Then Return False
        If ((data(pos + 1) >> 3) And 3) = 1 OrElse ((data(pos + 1) >> 1) And 3) = 0 Then Return False
        Dim bitrateIndex As Integer = data(pos + 2) >> 4
        Return bitrateIndex <> 0 AndAlso bitrateIndex <> 15 AndAlso ((data(pos + 2) >> 2) And 3) <> 3
    End Function

    Public Function GetMPEGType() As String
        Return If(Version = 25, "MPEG 2.5", "MPEG " & Version)
    End Function

    Public Function GetLayer() As String
        Return "Layer " & New String("I"c, Layer)
    End Function

    ''' <summary>True where a CRC follows the header (the protection bit is 0).</summary>
    Public Function GetProtection() As Boolean
        Return (Header(1) And 1) = 0
    End Function

    Public Function GetChannelMode() As String
        Return ChannelModes(Header(3) >> 6)
    End Function

    Public Function GetCopyRight() As Boolean
        Return (Header(3) And 8) <> 0
    End Function

    Public Function GetSamplingRateFreq() As Integer
        Return Frequency
    End Function

    ''' <summary>Bits per second; for a VBR file the average over the audio.</summary>
    Public Function GetBitrate() As Integer
        Return Bitrate
    End Function

    Public Function IsVBR() As Boolean
        Return VBR
    End Function

    ''' <summary>Whole seconds.</summary>
    Public Function GetDuration() As Integer
        Return Duration
    End Function

    Public Function GetDurationString() As String
        Return String.Format("{0:00}:{1:00}:{2:00}", Duration \ 3600, Duration \ 60 Mod 60, Duration Mod 60)
    End Function

End Class
